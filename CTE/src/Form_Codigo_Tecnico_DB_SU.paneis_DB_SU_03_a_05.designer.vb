Partial Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.Gbox_P01_01_02.Controls.Add(Me.CAdvertencia_P01_01)
        Me.Gbox_P01_01_02.Controls.Add(Me.Lbl_P01_03)
        Me.Gbox_P01_01_02.Controls.Add(Me.Radio_P01_02_Si)
        Me.Gbox_P01_01_02.Controls.Add(Me.Radio_P01_02_No)
        Me.Gbox_P01_01_02.Controls.Add(Me.Cinformacion_P01_02)
        Me.Gbox_P01_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox_P01_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Gbox_P01_01_02.Name = "Gbox_P01_01_02"
        Me.Gbox_P01_01_02.Size = New System.Drawing.Size(380, 114)
        Me.Gbox_P01_01_02.TabIndex = 136
        Me.Gbox_P01_01_02.TabStop = False
        Me.Gbox_P01_01_02.Text = Nothing
        '
        'CAdvertencia_P01_01
        '
        Me.CAdvertencia_P01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P01_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P01_01.Location = New System.Drawing.Point(350, 85)
        Me.CAdvertencia_P01_01.mensaxe = "ADVERTENCIA: " & Global.Microsoft.VisualBasic.ChrW(34) & "Se debe cumplir la clase mínima" & Global.Microsoft.VisualBasic.ChrW(34) & "."
        Me.CAdvertencia_P01_01.Name = "CAdvertencia_P01_01"
        Me.CAdvertencia_P01_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P01_01.TabIndex = 4
        Me.CAdvertencia_P01_01.Visible = False
        '
        'Lbl_P01_03
        '
        Me.Lbl_P01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P01_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P01_03.Name = "Lbl_P01_03"
        Me.Lbl_P01_03.Size = New System.Drawing.Size(330, 60)
        Me.Lbl_P01_03.TabIndex = 0
        Me.Lbl_P01_03.Text = "¿Los suelos tendrán una clase mínima, en función de su localización que se mantend" & _
            "rá durante la vida útil del pavimento según la tabla 1.2 del DB SU, Sección SU 1" & _
            "?"
        '
        'Radio_P01_02_Si
        '
        Me.Radio_P01_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_02_Si.Checked = True
        Me.Radio_P01_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_02_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P01_02_Si.Name = "Radio_P01_02_Si"
        Me.Radio_P01_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P01_02_Si.TabIndex = 3
        Me.Radio_P01_02_Si.TabStop = True
        Me.Radio_P01_02_Si.Tag = "1"
        Me.Radio_P01_02_Si.Text = "Si"
        '
        'Radio_P01_02_No
        '
        Me.Radio_P01_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_02_No.Location = New System.Drawing.Point(16, 89)
        Me.Radio_P01_02_No.Name = "Radio_P01_02_No"
        Me.Radio_P01_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P01_02_No.TabIndex = 2
        Me.Radio_P01_02_No.Tag = "2"
        Me.Radio_P01_02_No.Text = "No"
        '
        'Cinformacion_P01_02
        '
        Me.Cinformacion_P01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Cinformacion_P01_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Cinformacion_P01_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cinformacion_P01_02.Location = New System.Drawing.Point(350, 12)
        Me.Cinformacion_P01_02.Name = "Cinformacion_P01_02"
        Me.Cinformacion_P01_02.Size = New System.Drawing.Size(26, 26)
        Me.Cinformacion_P01_02.TabIndex = 9
        '
        'Gbox_P01_01_01
        '
        Me.Gbox_P01_01_01.BackColor = System.Drawing.Color.White
        Me.Gbox_P01_01_01.BorderColor = System.Drawing.Color.Black
        Me.Gbox_P01_01_01.Controls.Add(Me.Radio_P01_01_Si)
        Me.Gbox_P01_01_01.Controls.Add(Me.Radio_P01_01_No)
        Me.Gbox_P01_01_01.Controls.Add(Me.Lkl_P01_01)
        Me.Gbox_P01_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox_P01_01_01.Location = New System.Drawing.Point(8, 25)
        Me.Gbox_P01_01_01.Name = "Gbox_P01_01_01"
        Me.Gbox_P01_01_01.Size = New System.Drawing.Size(380, 114)
        Me.Gbox_P01_01_01.TabIndex = 136
        Me.Gbox_P01_01_01.TabStop = False
        Me.Gbox_P01_01_01.Text = Nothing
        '
        'Radio_P01_01_Si
        '
        Me.Radio_P01_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_01_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P01_01_Si.Name = "Radio_P01_01_Si"
        Me.Radio_P01_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P01_01_Si.TabIndex = 3
        Me.Radio_P01_01_Si.Tag = "1"
        Me.Radio_P01_01_Si.Text = "Si"
        '
        'Radio_P01_01_No
        '
        Me.Radio_P01_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_01_No.Checked = True
        Me.Radio_P01_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_01_No.Location = New System.Drawing.Point(16, 89)
        Me.Radio_P01_01_No.Name = "Radio_P01_01_No"
        Me.Radio_P01_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P01_01_No.TabIndex = 2
        Me.Radio_P01_01_No.TabStop = True
        Me.Radio_P01_01_No.Tag = "2"
        Me.Radio_P01_01_No.Text = "No"
        '
        'Lkl_P01_01
        '
        Me.Lkl_P01_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_P01_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P01_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P01_01.Location = New System.Drawing.Point(8, 12)
        Me.Lkl_P01_01.Name = "Lkl_P01_01"
        Me.Lkl_P01_01.Size = New System.Drawing.Size(336, 52)
        Me.Lkl_P01_01.TabIndex = 137
        Me.Lkl_P01_01.TabStop = True
        Me.Lkl_P01_01.Text = "Existe alguna zona de uso Sanitario, Docente, Comercial, Administrativo, Aparcamie" & _
            "nto y Pública concurrencia?"
        Me.Lkl_P01_01.VisitedLinkColor = System.Drawing.Color.Black
        '
        'Lbl_P01_01
        '
        Me.Lbl_P01_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P01_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P01_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P01_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P01_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P01_01.Name = "Lbl_P01_01"
        Me.Lbl_P01_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P01_01.TabIndex = 119
        Me.Lbl_P01_01.Text = "Resbaladicidad de los suelos (artículo 1) y Discontinuidades en el pavimento (artí" & _
            "culo 2). Sección SU 1 Seguridad frente al riesgo de caídas."
        Me.Lbl_P01_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_P02_01
        '
        Me.Lbl_P02_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P02_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P02_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P02_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P02_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P02_01.Name = "Lbl_P02_01"
        Me.Lbl_P02_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P02_01.TabIndex = 120
        Me.Lbl_P02_01.Text = "Discontinuidades en el pavimento (artículo 2). Sección SU 1 Seguridad frente al ri" & _
            "esgo de caídas"
        Me.Lbl_P02_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_SU_03
        '
        Me.Panel_DB_SU_03.Controls.Add(Me.GBox_P03_01)
        Me.Panel_DB_SU_03.Controls.Add(Me.Lbl_P03_01)
        Me.Panel_DB_SU_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_03.Name = "Panel_DB_SU_03"
        Me.Panel_DB_SU_03.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_03.TabIndex = 347
        '
        'GBox_P03_01
        '
        Me.GBox_P03_01.BackColor = System.Drawing.Color.White
        Me.GBox_P03_01.BorderColor = System.Drawing.Color.Black
        Me.GBox_P03_01.Controls.Add(Me.GBox_P03_01_02)
        Me.GBox_P03_01.Controls.Add(Me.TPanel_P03_01)
        Me.GBox_P03_01.Controls.Add(Me.GBox_P03_01_01)
        Me.GBox_P03_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P03_01.Location = New System.Drawing.Point(4, 60)
        Me.GBox_P03_01.Name = "GBox_P03_01"
        Me.GBox_P03_01.Size = New System.Drawing.Size(809, 456)
        Me.GBox_P03_01.TabIndex = 141
        Me.GBox_P03_01.TabStop = False
        Me.GBox_P03_01.Text = "Protección de los desniveles (artículo 3.1)"
        '
        'GBox_P03_01_02
        '
        Me.GBox_P03_01_02.BackColor = System.Drawing.Color.White
        Me.GBox_P03_01_02.BorderColor = System.Drawing.Color.Black
        Me.GBox_P03_01_02.Controls.Add(Me.Lbl_P03_04)
        Me.GBox_P03_01_02.Controls.Add(Me.Radio_P03_02_Si)
        Me.GBox_P03_01_02.Controls.Add(Me.Radio_P03_02_No)
        Me.GBox_P03_01_02.Controls.Add(Me.CAdvertencia_P03_01)
        Me.GBox_P03_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P03_01_02.Location = New System.Drawing.Point(8, 125)
        Me.GBox_P03_01_02.Name = "GBox_P03_01_02"
        Me.GBox_P03_01_02.Size = New System.Drawing.Size(380, 148)
        Me.GBox_P03_01_02.TabIndex = 138
        Me.GBox_P03_01_02.TabStop = False
        Me.GBox_P03_01_02.Text = Nothing
        '
        'Lbl_P03_04
        '
        Me.Lbl_P03_04.BackColor = System.Drawing.Color.White
        Me.Lbl_P03_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P03_04.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P03_04.Name = "Lbl_P03_04"
        Me.Lbl_P03_04.Size = New System.Drawing.Size(360, 94)
        Me.Lbl_P03_04.TabIndex = 0
        Me.Lbl_P03_04.Text = "¿En las zonas de público (personas no familiarizadas con el edificio) se facilitar" & _
            "á la percepción de las diferencias de nivel que no excedan de 550 mm y que sean " & _
            "susceptibles de causar caídas, mediante diferenciación visual y táctil. La difer" & _
            "enciación estará a una distancia de 250 mm del borde, como mínimo?"
        '
        'Radio_P03_02_Si
        '
        Me.Radio_P03_02_Si.BackColor = System.Drawing.Color.White
        Me.Radio_P03_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_02_Si.Checked = True
        Me.Radio_P03_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P03_02_Si.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P03_02_Si.Name = "Radio_P03_02_Si"
        Me.Radio_P03_02_Si.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P03_02_Si.TabIndex = 3
        Me.Radio_P03_02_Si.TabStop = True
        Me.Radio_P03_02_Si.Tag = "1"
        Me.Radio_P03_02_Si.Text = "Si"
        '
        'Radio_P03_02_No
        '
        Me.Radio_P03_02_No.BackColor = System.Drawing.Color.White
        Me.Radio_P03_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P03_02_No.Location = New System.Drawing.Point(16, 123)
        Me.Radio_P03_02_No.Name = "Radio_P03_02_No"
        Me.Radio_P03_02_No.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P03_02_No.TabIndex = 2
        Me.Radio_P03_02_No.Tag = "2"
        Me.Radio_P03_02_No.Text = "No"
        '
        'CAdvertencia_P03_01
        '
        Me.CAdvertencia_P03_01.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P03_01.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P03_01.Location = New System.Drawing.Point(344, 119)
        Me.CAdvertencia_P03_01.mensaxe = "ADVERTENCIA: " & Global.Microsoft.VisualBasic.ChrW(34) & "Se deben cumplir las condiciones indicadas" & Global.Microsoft.VisualBasic.ChrW(34) & "."
        Me.CAdvertencia_P03_01.Name = "CAdvertencia_P03_01"
        Me.CAdvertencia_P03_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P03_01.TabIndex = 2
        Me.CAdvertencia_P03_01.Visible = False
        '
        'TPanel_P03_01
        '
        Me.TPanel_P03_01.Alto_fijo = 92
        Me.TPanel_P03_01.Ancho_fijo = 379
        Me.TPanel_P03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P03_01.Controls.Add(Me.GBox_P03_01_01_01)
        Me.TPanel_P03_01.DATO10 = Nothing
        Me.TPanel_P03_01.DATO11 = Nothing
        Me.TPanel_P03_01.DATO11a = Nothing
        Me.TPanel_P03_01.DATO12 = Nothing
        Me.TPanel_P03_01.DATO3 = Nothing
        Me.TPanel_P03_01.DATO8 = Nothing
        Me.TPanel_P03_01.DATO9 = Nothing
        Me.TPanel_P03_01.Location = New System.Drawing.Point(421, 33)
        Me.TPanel_P03_01.Name = "TPanel_P03_01"
        Me.TPanel_P03_01.Size = New System.Drawing.Size(379, 92)
        Me.TPanel_P03_01.TabIndex = 137
        Me.TPanel_P03_01.Visible = False
        '
        'GBox_P03_01_01_01
        '
        Me.GBox_P03_01_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GBox_P03_01_01_01.Controls.Add(Me.Lbl_P03_03)
        Me.GBox_P03_01_01_01.Controls.Add(Me.Radio_P03_01_Si_Si)
        Me.GBox_P03_01_01_01.Controls.Add(Me.Radio_P03_01_Si_No)
        Me.GBox_P03_01_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P03_01_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.GBox_P03_01_01_01.Name = "GBox_P03_01_01_01"
        Me.GBox_P03_01_01_01.Size = New System.Drawing.Size(380, 100)
        Me.GBox_P03_01_01_01.TabIndex = 136
        Me.GBox_P03_01_01_01.TabStop = False
        Me.GBox_P03_01_01_01.Text = Nothing
        '
        'Lbl_P03_03
        '
        Me.Lbl_P03_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P03_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P03_03.Name = "Lbl_P03_03"
        Me.Lbl_P03_03.Size = New System.Drawing.Size(360, 46)
        Me.Lbl_P03_03.TabIndex = 0
        Me.Lbl_P03_03.Text = "¿Se trata de una disposición constructiva que hace muy improbable la caída o de u" & _
            "na barrera incompatible con el uso previsto?"
        '
        'Radio_P03_01_Si_Si
        '
        Me.Radio_P03_01_Si_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_Si_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_Si_Si.Checked = True
        Me.Radio_P03_01_Si_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_Si_Si.Location = New System.Drawing.Point(16, 58)
        Me.Radio_P03_01_Si_Si.Name = "Radio_P03_01_Si_Si"
        Me.Radio_P03_01_Si_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P03_01_Si_Si.TabIndex = 3
        Me.Radio_P03_01_Si_Si.TabStop = True
        Me.Radio_P03_01_Si_Si.Tag = "1"
        Me.Radio_P03_01_Si_Si.Text = "Si"
        '
        'Radio_P03_01_Si_No
        '
        Me.Radio_P03_01_Si_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_Si_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_Si_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_Si_No.Location = New System.Drawing.Point(16, 75)
        Me.Radio_P03_01_Si_No.Name = "Radio_P03_01_Si_No"
        Me.Radio_P03_01_Si_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P03_01_Si_No.TabIndex = 2
        Me.Radio_P03_01_Si_No.Tag = "2"
        Me.Radio_P03_01_Si_No.Text = "No"
        '
        'GBox_P03_01_01
        '
        Me.GBox_P03_01_01.BackColor = System.Drawing.Color.White
        Me.GBox_P03_01_01.BorderColor = System.Drawing.Color.Black
        Me.GBox_P03_01_01.Controls.Add(Me.Lbl_P03_02)
        Me.GBox_P03_01_01.Controls.Add(Me.Radio_P03_01_Si)
        Me.GBox_P03_01_01.Controls.Add(Me.Radio_P03_01_No)
        Me.GBox_P03_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P03_01_01.Location = New System.Drawing.Point(8, 25)
        Me.GBox_P03_01_01.Name = "GBox_P03_01_01"
        Me.GBox_P03_01_01.Size = New System.Drawing.Size(380, 100)
        Me.GBox_P03_01_01.TabIndex = 136
        Me.GBox_P03_01_01.TabStop = False
        Me.GBox_P03_01_01.Text = Nothing
        '
        'Lbl_P03_02
        '
        Me.Lbl_P03_02.BackColor = System.Drawing.Color.White
        Me.Lbl_P03_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P03_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P03_02.Name = "Lbl_P03_02"
        Me.Lbl_P03_02.Size = New System.Drawing.Size(360, 46)
        Me.Lbl_P03_02.TabIndex = 0
        Me.Lbl_P03_02.Text = "¿Existen desniveles, huecos y aberturas (tanto horizontales como verticales) balc" & _
            "ones, ventanas, etc. con una diferencia de cota mayor que 550 mm?"
        '
        'Radio_P03_01_Si
        '
        Me.Radio_P03_01_Si.BackColor = System.Drawing.Color.White
        Me.Radio_P03_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P03_01_Si.Location = New System.Drawing.Point(16, 58)
        Me.Radio_P03_01_Si.Name = "Radio_P03_01_Si"
        Me.Radio_P03_01_Si.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P03_01_Si.TabIndex = 3
        Me.Radio_P03_01_Si.Tag = "1"
        Me.Radio_P03_01_Si.Text = "Si"
        '
        'Radio_P03_01_No
        '
        Me.Radio_P03_01_No.BackColor = System.Drawing.Color.White
        Me.Radio_P03_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_No.Checked = True
        Me.Radio_P03_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P03_01_No.Location = New System.Drawing.Point(16, 75)
        Me.Radio_P03_01_No.Name = "Radio_P03_01_No"
        Me.Radio_P03_01_No.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P03_01_No.TabIndex = 2
        Me.Radio_P03_01_No.TabStop = True
        Me.Radio_P03_01_No.Tag = "2"
        Me.Radio_P03_01_No.Text = "No"
        '
        'Lbl_P03_01
        '
        Me.Lbl_P03_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P03_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P03_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P03_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P03_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P03_01.Name = "Lbl_P03_01"
        Me.Lbl_P03_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P03_01.TabIndex = 121
        Me.Lbl_P03_01.Text = "Desniveles (artículo 3). Sección SU 1 Seguridad frente al riesgo de caídas"
        Me.Lbl_P03_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_SU_04
        '
        Me.Panel_DB_SU_04.Controls.Add(Me.Lbl_P04_01)
        Me.Panel_DB_SU_04.Controls.Add(Me.GBox_P04_01)
        Me.Panel_DB_SU_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_04.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_04.Name = "Panel_DB_SU_04"
        Me.Panel_DB_SU_04.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_04.TabIndex = 348
        '
        'Lbl_P04_01
        '
        Me.Lbl_P04_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P04_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P04_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P04_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P04_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P04_01.Name = "Lbl_P04_01"
        Me.Lbl_P04_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P04_01.TabIndex = 121
        Me.Lbl_P04_01.Text = "Desniveles (artículo 3). Sección SU 1 Seguridad frente al riesgo de caídas"
        Me.Lbl_P04_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GBox_P04_01
        '
        Me.GBox_P04_01.BackColor = System.Drawing.Color.White
        Me.GBox_P04_01.BorderColor = System.Drawing.Color.Black
        Me.GBox_P04_01.Controls.Add(Me.GBox_P04_01_02)
        Me.GBox_P04_01.Controls.Add(Me.GBox_P04_01_01)
        Me.GBox_P04_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P04_01.Location = New System.Drawing.Point(4, 60)
        Me.GBox_P04_01.Name = "GBox_P04_01"
        Me.GBox_P04_01.Size = New System.Drawing.Size(809, 456)
        Me.GBox_P04_01.TabIndex = 141
        Me.GBox_P04_01.TabStop = False
        Me.GBox_P04_01.Text = "Características de las barreras de protección (artículo 3.2)"
        '
        'GBox_P04_01_02
        '
        Me.GBox_P04_01_02.BackColor = System.Drawing.Color.White
        Me.GBox_P04_01_02.BorderColor = System.Drawing.Color.Black
        Me.GBox_P04_01_02.Controls.Add(Me.GBox_P04_01_02_01)
        Me.GBox_P04_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P04_01_02.Location = New System.Drawing.Point(4, 286)
        Me.GBox_P04_01_02.Name = "GBox_P04_01_02"
        Me.GBox_P04_01_02.Size = New System.Drawing.Size(801, 166)
        Me.GBox_P04_01_02.TabIndex = 139
        Me.GBox_P04_01_02.TabStop = False
        Me.GBox_P04_01_02.Text = "Resistencia (artículo 3.2.2)"
        '
        'GBox_P04_01_02_01
        '
        Me.GBox_P04_01_02_01.BackColor = System.Drawing.Color.White
        Me.GBox_P04_01_02_01.BorderColor = System.Drawing.Color.Black
        Me.GBox_P04_01_02_01.Controls.Add(Me.CAdvertencia_P04_02)
        Me.GBox_P04_01_02_01.Controls.Add(Me.CInformacion_P04_02)
        Me.GBox_P04_01_02_01.Controls.Add(Me.Lbl_P04_04)
        Me.GBox_P04_01_02_01.Controls.Add(Me.Radio_P04_02_Si)
        Me.GBox_P04_01_02_01.Controls.Add(Me.Radio_P04_02_No)
        Me.GBox_P04_01_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P04_01_02_01.Location = New System.Drawing.Point(4, 25)
        Me.GBox_P04_01_02_01.Name = "GBox_P04_01_02_01"
        Me.GBox_P04_01_02_01.Size = New System.Drawing.Size(380, 120)
        Me.GBox_P04_01_02_01.TabIndex = 136
        Me.GBox_P04_01_02_01.TabStop = False
        Me.GBox_P04_01_02_01.Text = Nothing
        '
        'CAdvertencia_P04_02
        '
        Me.CAdvertencia_P04_02.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P04_02.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P04_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P04_02.Location = New System.Drawing.Point(350, 91)
        Me.CAdvertencia_P04_02.mensaxe = "ADVERTENCIA: " & Global.Microsoft.VisualBasic.ChrW(34) & "Se deberían cumplir las condiciones indicadas" & Global.Microsoft.VisualBasic.ChrW(34) & "."
        Me.CAdvertencia_P04_02.Name = "CAdvertencia_P04_02"
        Me.CAdvertencia_P04_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P04_02.TabIndex = 12
        Me.CAdvertencia_P04_02.Visible = False
        '
        'CInformacion_P04_02
        '
        Me.CInformacion_P04_02.BackColor = System.Drawing.Color.White
        Me.CInformacion_P04_02.CorDeFondo = System.Drawing.Color.White
        Me.CInformacion_P04_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P04_02.Location = New System.Drawing.Point(348, 12)
        Me.CInformacion_P04_02.Name = "CInformacion_P04_02"
        Me.CInformacion_P04_02.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P04_02.TabIndex = 10
        '
        'Lbl_P04_04
        '
        Me.Lbl_P04_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P04_04.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P04_04.Name = "Lbl_P04_04"
        Me.Lbl_P04_04.Size = New System.Drawing.Size(330, 64)
        Me.Lbl_P04_04.TabIndex = 0
        Me.Lbl_P04_04.Text = "¿Las barreras de protección tendrán una resistencia y una rigidez suficiente para" & _
            " resistir la fuerza horizontal establecida en el apartado 3.2.1 del Documento Bá" & _
            "sico SE-AE, en función de la zona en que se encuentren?"
        '
        'Radio_P04_02_Si
        '
        Me.Radio_P04_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_02_Si.Checked = True
        Me.Radio_P04_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_02_Si.Location = New System.Drawing.Point(16, 78)
        Me.Radio_P04_02_Si.Name = "Radio_P04_02_Si"
        Me.Radio_P04_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_02_Si.TabIndex = 3
        Me.Radio_P04_02_Si.TabStop = True
        Me.Radio_P04_02_Si.Tag = "1"
        Me.Radio_P04_02_Si.Text = "Si"
        '
        'Radio_P04_02_No
        '
        Me.Radio_P04_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_02_No.Location = New System.Drawing.Point(16, 95)
        Me.Radio_P04_02_No.Name = "Radio_P04_02_No"
        Me.Radio_P04_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_02_No.TabIndex = 2
        Me.Radio_P04_02_No.Tag = "2"
        Me.Radio_P04_02_No.Text = "No"
        '
        'GBox_P04_01_01
        '
        Me.GBox_P04_01_01.BackColor = System.Drawing.Color.White
        Me.GBox_P04_01_01.BorderColor = System.Drawing.Color.Black
        Me.GBox_P04_01_01.Controls.Add(Me.GBox_P04_01_01_01)
        Me.GBox_P04_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P04_01_01.Location = New System.Drawing.Point(4, 25)
        Me.GBox_P04_01_01.Name = "GBox_P04_01_01"
        Me.GBox_P04_01_01.Size = New System.Drawing.Size(801, 251)
        Me.GBox_P04_01_01.TabIndex = 138
        Me.GBox_P04_01_01.TabStop = False
        Me.GBox_P04_01_01.Text = "Altura (artículo 3.2.1)"
        '
        'GBox_P04_01_01_01
        '
        Me.GBox_P04_01_01_01.BackColor = System.Drawing.Color.White
        Me.GBox_P04_01_01_01.BorderColor = System.Drawing.Color.Black
        Me.GBox_P04_01_01_01.Controls.Add(Me.CAdvertencia_P04_01)
        Me.GBox_P04_01_01_01.Controls.Add(Me.Lbl_P04_03)
        Me.GBox_P04_01_01_01.Controls.Add(Me.CInformacion_P04_01)
        Me.GBox_P04_01_01_01.Controls.Add(Me.Lbl_P04_02)
        Me.GBox_P04_01_01_01.Controls.Add(Me.Radio_P04_01_Si)
        Me.GBox_P04_01_01_01.Controls.Add(Me.Radio_P04_01_No)
        Me.GBox_P04_01_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P04_01_01_01.Location = New System.Drawing.Point(4, 25)
        Me.GBox_P04_01_01_01.Name = "GBox_P04_01_01_01"
        Me.GBox_P04_01_01_01.Size = New System.Drawing.Size(380, 222)
        Me.GBox_P04_01_01_01.TabIndex = 136
        Me.GBox_P04_01_01_01.TabStop = False
        Me.GBox_P04_01_01_01.Text = Nothing
        '
        'CAdvertencia_P04_01
        '
        Me.CAdvertencia_P04_01.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P04_01.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P04_01.Location = New System.Drawing.Point(350, 193)
        Me.CAdvertencia_P04_01.mensaxe = "ADVERTENCIA: " & Global.Microsoft.VisualBasic.ChrW(34) & "Se deberían cumplir las condiciones indicadas" & Global.Microsoft.VisualBasic.ChrW(34) & "."
        Me.CAdvertencia_P04_01.Name = "CAdvertencia_P04_01"
        Me.CAdvertencia_P04_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P04_01.TabIndex = 12
        Me.CAdvertencia_P04_01.Visible = False
        '
        'Lbl_P04_03
        '
        Me.Lbl_P04_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P04_03.Location = New System.Drawing.Point(8, 124)
        Me.Lbl_P04_03.Name = "Lbl_P04_03"
        Me.Lbl_P04_03.Size = New System.Drawing.Size(360, 54)
        Me.Lbl_P04_03.TabIndex = 11
        Me.Lbl_P04_03.Text = "Nota: La altura se medirá verticalmente desde el nivel de suelo o, en el caso de " & _
            "escaleras, desde la línea de inclinación definida por los vértices de los peldaño" & _
            "s, hasta el límite superior de la barrera (ver info)."
        '
        'CInformacion_P04_01
        '
        Me.CInformacion_P04_01.BackColor = System.Drawing.Color.White
        Me.CInformacion_P04_01.CorDeFondo = System.Drawing.Color.White
        Me.CInformacion_P04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P04_01.Location = New System.Drawing.Point(348, 12)
        Me.CInformacion_P04_01.Name = "CInformacion_P04_01"
        Me.CInformacion_P04_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P04_01.TabIndex = 10
        '
        'Lbl_P04_02
        '
        Me.Lbl_P04_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P04_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P04_02.Name = "Lbl_P04_02"
        Me.Lbl_P04_02.Size = New System.Drawing.Size(330, 110)
        Me.Lbl_P04_02.TabIndex = 0
        Me.Lbl_P04_02.Text = "¿Las barreras de protección tendrán, como mínimo, una altura de 900 mm cuando la " & _
            "diferencia de cota que protegen no exceda de 6 m y de 1.100 mm en el resto de lo" & _
            "s casos, excepto en el caso de huecos de escaleras de anchura menor que 400 mm, " & _
            "en los que el pasamanos tendrá una altura de 900 mm, como mínimo?"
        '
        'Radio_P04_01_Si
        '
        Me.Radio_P04_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_Si.Checked = True
        Me.Radio_P04_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_Si.Location = New System.Drawing.Point(16, 180)
        Me.Radio_P04_01_Si.Name = "Radio_P04_01_Si"
        Me.Radio_P04_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_01_Si.TabIndex = 3
        Me.Radio_P04_01_Si.TabStop = True
        Me.Radio_P04_01_Si.Tag = "1"
        Me.Radio_P04_01_Si.Text = "Si"
        '
        'Radio_P04_01_No
        '
        Me.Radio_P04_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_No.Location = New System.Drawing.Point(16, 197)
        Me.Radio_P04_01_No.Name = "Radio_P04_01_No"
        Me.Radio_P04_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_01_No.TabIndex = 2
        Me.Radio_P04_01_No.Tag = "2"
        Me.Radio_P04_01_No.Text = "No"
        '
        'Panel_DB_SU_05
        '
        Me.Panel_DB_SU_05.Controls.Add(Me.Label6)
        Me.Panel_DB_SU_05.Controls.Add(Me.GBox_P05_01)
        Me.Panel_DB_SU_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_05.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_05.Name = "Panel_DB_SU_05"
        Me.Panel_DB_SU_05.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_05.TabIndex = 349
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(5, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(807, 40)
        Me.Label6.TabIndex = 124
        Me.Label6.Text = "Desniveles (artículo 3). Sección SU 1 Seguridad frente al riesgo de caídas"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GBox_P05_01
        '
        Me.GBox_P05_01.BackColor = System.Drawing.Color.White
        Me.GBox_P05_01.BorderColor = System.Drawing.Color.Black
        Me.GBox_P05_01.Controls.Add(Me.Groupb77)
        Me.GBox_P05_01.Controls.Add(Me.GBox_P05_01_01)
        Me.GBox_P05_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P05_01.Location = New System.Drawing.Point(4, 60)
        Me.GBox_P05_01.Name = "GBox_P05_01"
        Me.GBox_P05_01.Size = New System.Drawing.Size(809, 456)
        Me.GBox_P05_01.TabIndex = 142
        Me.GBox_P05_01.TabStop = False
        Me.GBox_P05_01.Text = "Características de las barreras de protección (artículo 3.2)"
        '
        'Groupb77
        '
        Me.Groupb77.BackColor = System.Drawing.Color.White
        Me.Groupb77.BorderColor = System.Drawing.Color.Black
        Me.Groupb77.Controls.Add(Me.GBox_P05_01_01_02)
        Me.Groupb77.Controls.Add(Me.TPanel_P05_03)
        Me.Groupb77.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb77.Location = New System.Drawing.Point(4, 322)
        Me.Groupb77.Name = "Groupb77"
        Me.Groupb77.Size = New System.Drawing.Size(801, 129)
        Me.Groupb77.TabIndex = 140
        Me.Groupb77.TabStop = False
        Me.Groupb77.Text = "Barreras situadas delante de una fila de asientos fijos (artículo 3.2.4)"
        '
        'GBox_P05_01_01_02
        '
        Me.GBox_P05_01_01_02.BackColor = System.Drawing.Color.White
        Me.GBox_P05_01_01_02.BorderColor = System.Drawing.Color.Black
        Me.GBox_P05_01_01_02.Controls.Add(Me.Label43)
        Me.GBox_P05_01_01_02.Controls.Add(Me.Radio_P05_02_Si)
        Me.GBox_P05_01_01_02.Controls.Add(Me.Radio_P05_02_No)
        Me.GBox_P05_01_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P05_01_01_02.Location = New System.Drawing.Point(4, 25)
        Me.GBox_P05_01_01_02.Name = "GBox_P05_01_01_02"
        Me.GBox_P05_01_01_02.Size = New System.Drawing.Size(380, 100)
        Me.GBox_P05_01_01_02.TabIndex = 142
        Me.GBox_P05_01_01_02.TabStop = False
        Me.GBox_P05_01_01_02.Text = Nothing
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(8, 12)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(360, 46)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "¿Existen barreras de protección situadas delante de una fila de asientos fijos?"
        '
        'Radio_P05_02_Si
        '
        Me.Radio_P05_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_Si.Location = New System.Drawing.Point(16, 58)
        Me.Radio_P05_02_Si.Name = "Radio_P05_02_Si"
        Me.Radio_P05_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_02_Si.TabIndex = 3
        Me.Radio_P05_02_Si.Tag = "1"
        Me.Radio_P05_02_Si.Text = "Si"
        '
        'Radio_P05_02_No
        '
        Me.Radio_P05_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_No.Checked = True
        Me.Radio_P05_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_No.Location = New System.Drawing.Point(16, 75)
        Me.Radio_P05_02_No.Name = "Radio_P05_02_No"
        Me.Radio_P05_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_02_No.TabIndex = 2
        Me.Radio_P05_02_No.TabStop = True
        Me.Radio_P05_02_No.Tag = "2"
        Me.Radio_P05_02_No.Text = "No"
        '
        'TPanel_P05_03
        '
        Me.TPanel_P05_03.Alto_fijo = 92
        Me.TPanel_P05_03.Ancho_fijo = 379
        Me.TPanel_P05_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P05_03.Controls.Add(Me.GBox_P05_01_01_02_01)
        Me.TPanel_P05_03.DATO10 = Nothing
        Me.TPanel_P05_03.DATO11 = Nothing
        Me.TPanel_P05_03.DATO11a = Nothing
        Me.TPanel_P05_03.DATO12 = Nothing
        Me.TPanel_P05_03.DATO3 = Nothing
        Me.TPanel_P05_03.DATO8 = Nothing
        Me.TPanel_P05_03.DATO9 = Nothing
        Me.TPanel_P05_03.Location = New System.Drawing.Point(418, 33)
        Me.TPanel_P05_03.Name = "TPanel_P05_03"
        Me.TPanel_P05_03.Size = New System.Drawing.Size(379, 92)
        Me.TPanel_P05_03.TabIndex = 144
        Me.TPanel_P05_03.Visible = False
    End Sub

End Class
