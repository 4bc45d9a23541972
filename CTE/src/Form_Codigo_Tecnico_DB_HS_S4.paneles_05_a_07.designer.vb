Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se debe modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label6.Location = New System.Drawing.Point(24, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 16)
        Me.Label6.TabIndex = 104
        Me.Label6.Text = "c)"
        Me.Lbl_P04_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P04_04.Location = New System.Drawing.Point(40, 78)
        Me.Lbl_P04_04.Name = "Lbl_P04_04"
        Me.Lbl_P04_04.Size = New System.Drawing.Size(722, 16)
        Me.Lbl_P04_04.TabIndex = 103
        Me.Lbl_P04_04.Text = "no deben modificar las características organolépticas ni la salubridad del agua s" & _
            "uministrada;"
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(24, 78)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 16)
        Me.Label8.TabIndex = 102
        Me.Label8.Text = "b)"
        Me.Lbl_P04_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P04_02.Location = New System.Drawing.Point(40, 46)
        Me.Lbl_P04_02.Name = "Lbl_P04_02"
        Me.Lbl_P04_02.Size = New System.Drawing.Size(722, 30)
        Me.Lbl_P04_02.TabIndex = 101
        Me.Lbl_P04_02.Text = "para las tuberías y accesorios deben emplearse materiales que no produzcan concen" & _
            "traciones de sustancias nocivas que excedan los valores permitidos por el Real D" & _
            "ecreto 140/2003, de 7 de febrero;"
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(24, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 16)
        Me.Label10.TabIndex = 100
        Me.Label10.Text = "a)"
        Me.Radio_P04_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P04_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_Si.Checked = True
        Me.Radio_P04_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P04_01_Si.Location = New System.Drawing.Point(16, 234)
        Me.Radio_P04_01_Si.Name = "Radio_P04_01_Si"
        Me.Radio_P04_01_Si.Size = New System.Drawing.Size(314, 19)
        Me.Radio_P04_01_Si.TabIndex = 0
        Me.Radio_P04_01_Si.TabStop = True
        Me.Radio_P04_01_Si.Tag = "1"
        Me.Radio_P04_01_Si.Text = "Si"
        Me.Radio_P04_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P04_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P04_01_No.Location = New System.Drawing.Point(16, 250)
        Me.Radio_P04_01_No.Name = "Radio_P04_01_No"
        Me.Radio_P04_01_No.sAdvertencia = "Control_advertencia_P04_01"
        Me.Radio_P04_01_No.Size = New System.Drawing.Size(314, 19)
        Me.Radio_P04_01_No.TabIndex = 1
        Me.Radio_P04_01_No.Tag = "2"
        Me.Radio_P04_01_No.Text = "No"
        Me.Control_advertencia_P04_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P04_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P04_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_01.Location = New System.Drawing.Point(764, 246)
        Me.Control_advertencia_P04_01.mensaxe = "ADVERTENCIA: ""Debe ajustarse a lo establecido""."
        Me.Control_advertencia_P04_01.Name = "Control_advertencia_P04_01"
        Me.Control_advertencia_P04_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P04_01.TabIndex = 74
        Me.Control_advertencia_P04_01.Visible = False
        Me.Lbl_P04_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P04_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P04_01.Name = "Lbl_P04_01"
        Me.Lbl_P04_01.Size = New System.Drawing.Size(742, 30)
        Me.Lbl_P04_01.TabIndex = 73
        Me.Lbl_P04_01.Text = "¿Los materiales que se vayan a utilizar en la instalación, en relación con su afe" & _
            "ctación al agua que suministren, se ajustarán a los siguientes requisitos? (apart" & _
            "ado 2.1.1.3 HS4)"
        Me.Panel_DB_HS4_05.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_05.Controls.Add(Me.Lbl_P05_titulo)
        Me.Panel_DB_HS4_05.Controls.Add(Me.Groupb5)
        Me.Panel_DB_HS4_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_05.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_05.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_05.Name = "Panel_DB_HS4_05"
        Me.Panel_DB_HS4_05.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_05.TabIndex = 509
        Me.Lbl_P05_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P05_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P05_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P05_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P05_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P05_titulo.Name = "Lbl_P05_titulo"
        Me.Lbl_P05_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P05_titulo.TabIndex = 128
        Me.Lbl_P05_titulo.Text = "Caracterización y cuantificación de las exigencias (artículo 2). Sección HS 4 Sum" & _
            "inistro de agua"
        Me.Lbl_P05_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb5.BackColor = System.Drawing.Color.White
        Me.Groupb5.BorderColor = System.Drawing.Color.Black
        Me.Groupb5.Controls.Add(Me.Groupb6)
        Me.Groupb5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb5.Location = New System.Drawing.Point(4, 60)
        Me.Groupb5.Name = "Groupb5"
        Me.Groupb5.Size = New System.Drawing.Size(809, 456)
        Me.Groupb5.TabIndex = 139
        Me.Groupb5.TabStop = False
        Me.Groupb5.Text = "Propiedades de la instalación (artículo 2.1)"
        Me.Groupb6.BackColor = System.Drawing.Color.White
        Me.Groupb6.BorderColor = System.Drawing.Color.Black
        Me.Groupb6.Controls.Add(Me.Groupb9)
        Me.Groupb6.Controls.Add(Me.Groupb8)
        Me.Groupb6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb6.Location = New System.Drawing.Point(4, 22)
        Me.Groupb6.Name = "Groupb6"
        Me.Groupb6.Size = New System.Drawing.Size(801, 430)
        Me.Groupb6.TabIndex = 167
        Me.Groupb6.TabStop = False
        Me.Groupb6.Text = "Calidad del agua (artículo 2.1.1)"
        Me.Groupb9.BackColor = System.Drawing.Color.White
        Me.Groupb9.BorderColor = System.Drawing.Color.Black
        Me.Groupb9.Controls.Add(Me.Radio_P05_01_Si)
        Me.Groupb9.Controls.Add(Me.Radio_P05_01_No)
        Me.Groupb9.Controls.Add(Me.Lbl_P05_01)
        Me.Groupb9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb9.Location = New System.Drawing.Point(4, 20)
        Me.Groupb9.Name = "Groupb9"
        Me.Groupb9.Size = New System.Drawing.Size(793, 86)
        Me.Groupb9.TabIndex = 166
        Me.Groupb9.TabStop = False
        Me.Groupb9.Text = Nothing
        Me.Radio_P05_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P05_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_Si.Checked = True
        Me.Radio_P05_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P05_01_Si.Name = "Radio_P05_01_Si"
        Me.Radio_P05_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_01_Si.TabIndex = 0
        Me.Radio_P05_01_Si.TabStop = True
        Me.Radio_P05_01_Si.Tag = "1"
        Me.Radio_P05_01_Si.Text = "Si"
        Me.Radio_P05_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P05_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P05_01_No.Name = "Radio_P05_01_No"
        Me.Radio_P05_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_01_No.TabIndex = 1
        Me.Radio_P05_01_No.Tag = "2"
        Me.Radio_P05_01_No.Text = "No"
        Me.Lbl_P05_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P05_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P05_01.Name = "Lbl_P05_01"
        Me.Lbl_P05_01.Size = New System.Drawing.Size(750, 30)
        Me.Lbl_P05_01.TabIndex = 73
        Me.Lbl_P05_01.Text = "¿Para cumplir las condiciones anteriores se utilizarán revestimientos, sistemas d" & _
            "e protección o sistemas de tratamiento de agua? (apartado 2.1.1.4 HS4)"
        Me.Groupb8.BackColor = System.Drawing.Color.White
        Me.Groupb8.BorderColor = System.Drawing.Color.Black
        Me.Groupb8.Controls.Add(Me.Radio_P05_02_Si)
        Me.Groupb8.Controls.Add(Me.Radio_P05_02_No)
        Me.Groupb8.Controls.Add(Me.Control_advertencia_P05_01)
        Me.Groupb8.Controls.Add(Me.Lbl_P05_02)
        Me.Groupb8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb8.Location = New System.Drawing.Point(4, 102)
        Me.Groupb8.Name = "Groupb8"
        Me.Groupb8.Size = New System.Drawing.Size(793, 86)
        Me.Groupb8.TabIndex = 166
        Me.Groupb8.TabStop = False
        Me.Groupb8.Text = Nothing
        Me.Radio_P05_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P05_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_Si.Checked = True
        Me.Radio_P05_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_02_Si.Location = New System.Drawing.Point(18, 46)
        Me.Radio_P05_02_Si.Name = "Radio_P05_02_Si"
        Me.Radio_P05_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_02_Si.TabIndex = 178
        Me.Radio_P05_02_Si.TabStop = True
        Me.Radio_P05_02_Si.Tag = "1"
        Me.Radio_P05_02_Si.Text = "Si"
        Me.Radio_P05_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P05_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_02_No.Location = New System.Drawing.Point(18, 62)
        Me.Radio_P05_02_No.Name = "Radio_P05_02_No"
        Me.Radio_P05_02_No.sAdvertencia = "Control_advertencia_P05_01"
        Me.Radio_P05_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_02_No.TabIndex = 179
        Me.Radio_P05_02_No.Tag = "2"
        Me.Radio_P05_02_No.Text = "No"
        Me.Control_advertencia_P05_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P05_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P05_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P05_01.Location = New System.Drawing.Point(765, 58)
        Me.Control_advertencia_P05_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P05_01.Name = "Control_advertencia_P05_01"
        Me.Control_advertencia_P05_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P05_01.TabIndex = 180
        Me.Control_advertencia_P05_01.Visible = False
        Me.Lbl_P05_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P05_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P05_02.Name = "Lbl_P05_02"
        Me.Lbl_P05_02.Size = New System.Drawing.Size(750, 30)
        Me.Lbl_P05_02.TabIndex = 73
        Me.Lbl_P05_02.Text = "¿La instalación de suministro de agua tendrá características adecuadas para evita" & _
            "r el desarrollo de gérmenes patógenos y no favorecer el desarrollo de la biocapa" & _
            " (biofilm)? (apartado 2.1.1.5 HS4)"
        Me.Panel_DB_HS4_06.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_06.Controls.Add(Me.Lbl_P06_titulo)
        Me.Panel_DB_HS4_06.Controls.Add(Me.Groupb7)
        Me.Panel_DB_HS4_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_06.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_06.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_06.Name = "Panel_DB_HS4_06"
        Me.Panel_DB_HS4_06.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_06.TabIndex = 510
        Me.Lbl_P06_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P06_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P06_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P06_titulo.Name = "Lbl_P06_titulo"
        Me.Lbl_P06_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P06_titulo.TabIndex = 128
        Me.Lbl_P06_titulo.Text = "Caracterización y cuantificación de las exigencias (artículo 2). Sección HS 4 Sum" & _
            "inistro de agua"
        Me.Lbl_P06_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb7.BackColor = System.Drawing.Color.White
        Me.Groupb7.BorderColor = System.Drawing.Color.Black
        Me.Groupb7.Controls.Add(Me.Groupb10)
        Me.Groupb7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb7.Location = New System.Drawing.Point(4, 60)
        Me.Groupb7.Name = "Groupb7"
        Me.Groupb7.Size = New System.Drawing.Size(809, 456)
        Me.Groupb7.TabIndex = 139
        Me.Groupb7.TabStop = False
        Me.Groupb7.Text = "Propiedades de la instalación (artículo 2.1)"
        Me.Groupb10.BackColor = System.Drawing.Color.White
        Me.Groupb10.BorderColor = System.Drawing.Color.Black
        Me.Groupb10.Controls.Add(Me.Groupb11)
        Me.Groupb10.Controls.Add(Me.Groupb12)
        Me.Groupb10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb10.Location = New System.Drawing.Point(4, 22)
        Me.Groupb10.Name = "Groupb10"
        Me.Groupb10.Size = New System.Drawing.Size(801, 430)
        Me.Groupb10.TabIndex = 167
        Me.Groupb10.TabStop = False
        Me.Groupb10.Text = "Protección contra retornos (artículo 2.1.2)"
        Me.Groupb11.BackColor = System.Drawing.Color.White
        Me.Groupb11.BorderColor = System.Drawing.Color.Black
        Me.Groupb11.Controls.Add(Me.Lbl_P06_07)
        Me.Groupb11.Controls.Add(Me.Label14)
        Me.Groupb11.Controls.Add(Me.Lbl_P06_06)
        Me.Groupb11.Controls.Add(Me.Label16)
        Me.Groupb11.Controls.Add(Me.Lbl_P06_04)
        Me.Groupb11.Controls.Add(Me.Label18)
        Me.Groupb11.Controls.Add(Me.Lbl_P06_03)
        Me.Groupb11.Controls.Add(Me.Label22)
        Me.Groupb11.Controls.Add(Me.Lbl_P06_02)
        Me.Groupb11.Controls.Add(Me.Label26)
        Me.Groupb11.Controls.Add(Me.Radio_P06_01_Si)
        Me.Groupb11.Controls.Add(Me.Radio_P06_01_No)
        Me.Groupb11.Controls.Add(Me.Control_advertencia_P06_01)
        Me.Groupb11.Controls.Add(Me.Lbl_P06_01)
        Me.Groupb11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb11.Location = New System.Drawing.Point(4, 20)
        Me.Groupb11.Name = "Groupb11"
        Me.Groupb11.Size = New System.Drawing.Size(793, 178)
        Me.Groupb11.TabIndex = 166
        Me.Groupb11.TabStop = False
        Me.Groupb11.Text = Nothing
        Me.Lbl_P06_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_07.Location = New System.Drawing.Point(40, 117)
        Me.Lbl_P06_07.Name = "Lbl_P06_07"
        Me.Lbl_P06_07.Size = New System.Drawing.Size(712, 16)
        Me.Lbl_P06_07.TabIndex = 109
        Me.Lbl_P06_07.Text = "antes de los aparatos de refrigeración o climatización."
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(24, 117)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 16)
        Me.Label14.TabIndex = 108
        Me.Label14.Text = "e)"
        Me.Lbl_P06_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_06.Location = New System.Drawing.Point(40, 99)
        Me.Lbl_P06_06.Name = "Lbl_P06_06"
        Me.Lbl_P06_06.Size = New System.Drawing.Size(712, 16)
        Me.Lbl_P06_06.TabIndex = 107
        Me.Lbl_P06_06.Text = "en los tubos de alimentación no destinados a usos domésticos;"
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(24, 99)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 16)
        Me.Label16.TabIndex = 106
        Me.Label16.Text = "d)"
        Me.Lbl_P06_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_04.Location = New System.Drawing.Point(40, 81)
        Me.Lbl_P06_04.Name = "Lbl_P06_04"
        Me.Lbl_P06_04.Size = New System.Drawing.Size(712, 16)
        Me.Lbl_P06_04.TabIndex = 105
        Me.Lbl_P06_04.Text = "antes del equipo de tratamiento de agua;"
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(24, 81)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 16)
        Me.Label18.TabIndex = 104
        Me.Label18.Text = "c)"
        Me.Lbl_P06_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_03.Location = New System.Drawing.Point(40, 64)
        Me.Lbl_P06_03.Name = "Lbl_P06_03"
        Me.Lbl_P06_03.Size = New System.Drawing.Size(712, 16)
        Me.Lbl_P06_03.TabIndex = 103
        Me.Lbl_P06_03.Text = "en la base de las ascendentes;"
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(24, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 16)
        Me.Label22.TabIndex = 102
        Me.Label22.Text = "b)"
        Me.Lbl_P06_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_02.Location = New System.Drawing.Point(40, 46)
        Me.Lbl_P06_02.Name = "Lbl_P06_02"
        Me.Lbl_P06_02.Size = New System.Drawing.Size(712, 16)
        Me.Lbl_P06_02.TabIndex = 101
        Me.Lbl_P06_02.Text = "después de los contadores;"
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(24, 46)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 16)
        Me.Label26.TabIndex = 100
        Me.Label26.Text = "a)"
        Me.Radio_P06_01_Si.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Radio_P06_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_01_Si.Checked = True
        Me.Radio_P06_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_01_Si.Location = New System.Drawing.Point(16, 138)
        Me.Radio_P06_01_Si.Name = "Radio_P06_01_Si"
        Me.Radio_P06_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_01_Si.TabIndex = 0
        Me.Radio_P06_01_Si.TabStop = True
        Me.Radio_P06_01_Si.Tag = "1"
        Me.Radio_P06_01_Si.Text = "Si"
        Me.Radio_P06_01_No.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Radio_P06_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_01_No.Location = New System.Drawing.Point(16, 154)
        Me.Radio_P06_01_No.Name = "Radio_P06_01_No"
        Me.Radio_P06_01_No.sAdvertencia = "Control_advertencia_P06_01"
        Me.Radio_P06_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_01_No.TabIndex = 1
        Me.Radio_P06_01_No.Tag = "2"
        Me.Radio_P06_01_No.Text = "No"
        Me.Control_advertencia_P06_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P06_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P06_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P06_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_01.Location = New System.Drawing.Point(765, 150)
        Me.Control_advertencia_P06_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P06_01.Name = "Control_advertencia_P06_01"
        Me.Control_advertencia_P06_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P06_01.TabIndex = 74
        Me.Control_advertencia_P06_01.Visible = False
        Me.Lbl_P06_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P06_01.Name = "Lbl_P06_01"
        Me.Lbl_P06_01.Size = New System.Drawing.Size(750, 30)
        Me.Lbl_P06_01.TabIndex = 73
        Me.Lbl_P06_01.Text = "¿Se dispondrán sistemas antirretorno para evitar la inversión del sentido del flu" & _
            "jo en los puntos que figuran a continuación, así como en cualquier otro que resu" & _
            "lte necesario?: (apartado 2.1.2.1 HS4)"
        Me.Groupb12.BackColor = System.Drawing.Color.White
        Me.Groupb12.BorderColor = System.Drawing.Color.Black
        Me.Groupb12.Controls.Add(Me.Radio_P06_02_Si)
        Me.Groupb12.Controls.Add(Me.Radio_P06_02_No)
        Me.Groupb12.Controls.Add(Me.Control_advertencia_P06_02)
        Me.Groupb12.Controls.Add(Me.Lbl_P06_08)
        Me.Groupb12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb12.Location = New System.Drawing.Point(4, 194)
        Me.Groupb12.Name = "Groupb12"
        Me.Groupb12.Size = New System.Drawing.Size(793, 86)
        Me.Groupb12.TabIndex = 166
        Me.Groupb12.TabStop = False
        Me.Groupb12.Text = Nothing
        Me.Radio_P06_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P06_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_02_Si.Checked = True
        Me.Radio_P06_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P06_02_Si.Name = "Radio_P06_02_Si"
        Me.Radio_P06_02_Si.sAdvertencia = "Control_advertencia_P06_02"
        Me.Radio_P06_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_02_Si.TabIndex = 0
        Me.Radio_P06_02_Si.TabStop = True
        Me.Radio_P06_02_Si.Tag = "1"
        Me.Radio_P06_02_Si.Text = "Si"
        Me.Radio_P06_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P06_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P06_02_No.Name = "Radio_P06_02_No"
        Me.Radio_P06_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_02_No.TabIndex = 1
        Me.Radio_P06_02_No.Tag = "2"
        Me.Radio_P06_02_No.Text = "No"
        Me.Control_advertencia_P06_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P06_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P06_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P06_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_02.Location = New System.Drawing.Point(765, 58)
        Me.Control_advertencia_P06_02.mensaxe = "ADVERTENCIA:""Las instalaciones de suministro de agua no podrán conectarse direct" & _
            "amente a instalaciones de evacuación ni a instalaciones de suministro de agua pr" & _
            "oveniente de otro origen que la red pública (apartado 2.1.2.2 HS4)""."
        Me.Control_advertencia_P06_02.Name = "Control_advertencia_P06_02"
        Me.Control_advertencia_P06_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P06_02.TabIndex = 74
        Me.Control_advertencia_P06_02.Visible = False
        Me.Lbl_P06_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_08.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P06_08.Name = "Lbl_P06_08"
        Me.Lbl_P06_08.Size = New System.Drawing.Size(750, 30)
        Me.Lbl_P06_08.TabIndex = 73
        Me.Lbl_P06_08.Text = "¿Las instalaciones de suministro de agua se conectarán directamente a instalacion" & _
            "es de evacuación o a instalaciones de suministro de agua proveniente de otro orig" & _
            "en que la red pública? (apartado 2.1.2.2 HS4)"
        Me.Panel_DB_HS4_07.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_07.Controls.Add(Me.Lbl_P07_titulo)
        Me.Panel_DB_HS4_07.Controls.Add(Me.Groupb13)
        Me.Panel_DB_HS4_07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_07.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_07.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_07.Name = "Panel_DB_HS4_07"
        Me.Panel_DB_HS4_07.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_07.TabIndex = 511
        Me.Lbl_P07_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P07_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P07_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P07_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P07_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P07_titulo.Name = "Lbl_P07_titulo"
        Me.Lbl_P07_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P07_titulo.TabIndex = 128
        Me.Lbl_P07_titulo.Text = "Caracterización y cuantificación de las exigencias (artículo 2). Sección HS 4 Sum" & _
            "inistro de agua"
        Me.Lbl_P07_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb13.BackColor = System.Drawing.Color.White
        Me.Groupb13.BorderColor = System.Drawing.Color.Black
        Me.Groupb13.Controls.Add(Me.Groupb14)
        Me.Groupb13.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb13.Location = New System.Drawing.Point(4, 60)
        Me.Groupb13.Name = "Groupb13"
        Me.Groupb13.Size = New System.Drawing.Size(809, 456)
        Me.Groupb13.TabIndex = 139
        Me.Groupb13.TabStop = False
        Me.Groupb13.Text = "Propiedades de la instalación (artículo 2.1) "
        Me.Groupb14.BackColor = System.Drawing.Color.White
        Me.Groupb14.BorderColor = System.Drawing.Color.Black
        Me.Groupb14.Controls.Add(Me.Groupb16)
        Me.Groupb14.Controls.Add(Me.Groupb15)
        Me.Groupb14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb14.Location = New System.Drawing.Point(4, 22)
        Me.Groupb14.Name = "Groupb14"
        Me.Groupb14.Size = New System.Drawing.Size(801, 430)
        Me.Groupb14.TabIndex = 167
        Me.Groupb14.TabStop = False
        Me.Groupb14.Text = "Protección contra retornos (artículo 2.1.2)"
        Me.Groupb16.BackColor = System.Drawing.Color.White
        Me.Groupb16.BorderColor = System.Drawing.Color.Black
        Me.Groupb16.Controls.Add(Me.Radio_P07_01_Si)
        Me.Groupb16.Controls.Add(Me.Radio_P07_01_No)
        Me.Groupb16.Controls.Add(Me.Control_advertencia_P07_01)
        Me.Groupb16.Controls.Add(Me.Lbl_P07_01)
        Me.Groupb16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb16.Location = New System.Drawing.Point(4, 20)
        Me.Groupb16.Name = "Groupb16"
        Me.Groupb16.Size = New System.Drawing.Size(793, 86)
        Me.Groupb16.TabIndex = 166
        Me.Groupb16.TabStop = False
        Me.Groupb16.Text = Nothing
        Me.Radio_P07_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P07_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_01_Si.Checked = True
        Me.Radio_P07_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P07_01_Si.Name = "Radio_P07_01_Si"
        Me.Radio_P07_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_01_Si.TabIndex = 0
        Me.Radio_P07_01_Si.TabStop = True
        Me.Radio_P07_01_Si.Tag = "1"
        Me.Radio_P07_01_Si.Text = "Si"
        Me.Radio_P07_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P07_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P07_01_No.Name = "Radio_P07_01_No"
        Me.Radio_P07_01_No.sAdvertencia = "Control_advertencia_P07_01"
        Me.Radio_P07_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_01_No.TabIndex = 1
        Me.Radio_P07_01_No.Tag = "2"
        Me.Radio_P07_01_No.Text = "No"
        Me.Control_advertencia_P07_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P07_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P07_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P07_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P07_01.Location = New System.Drawing.Point(765, 58)
        Me.Control_advertencia_P07_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P07_01.Name = "Control_advertencia_P07_01"
        Me.Control_advertencia_P07_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P07_01.TabIndex = 74
        Me.Control_advertencia_P07_01.Visible = False
        Me.Lbl_P07_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P07_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P07_01.Name = "Lbl_P07_01"
        Me.Lbl_P07_01.Size = New System.Drawing.Size(750, 30)
        Me.Lbl_P07_01.TabIndex = 73
        Me.Lbl_P07_01.Text = "¿En los aparatos y equipos de la instalación, la llegada de agua se realizará de " & _
            "tal modo que no se produzcan retornos? (apartado 2.1.2.3 HS4)"
        Me.Groupb15.BackColor = System.Drawing.Color.White
        Me.Groupb15.BorderColor = System.Drawing.Color.Black
        Me.Groupb15.Controls.Add(Me.Radio_P07_02_Si)
        Me.Groupb15.Controls.Add(Me.Radio_P07_02_No)
        Me.Groupb15.Controls.Add(Me.Control_advertencia_P07_02)
        Me.Groupb15.Controls.Add(Me.Lbl_P07_02)
        Me.Groupb15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb15.Location = New System.Drawing.Point(4, 102)
        Me.Groupb15.Name = "Groupb15"
        Me.Groupb15.Size = New System.Drawing.Size(793, 86)
        Me.Groupb15.TabIndex = 166
        Me.Groupb15.TabStop = False
        Me.Groupb15.Text = Nothing
        Me.Radio_P07_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P07_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_02_Si.Checked = True
        Me.Radio_P07_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub
End Class
