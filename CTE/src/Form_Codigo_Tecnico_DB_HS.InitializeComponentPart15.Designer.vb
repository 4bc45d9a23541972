Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.Panel_DB_HS_06_12.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_06_12.TabIndex = 421
        Me.Label136.BackColor = System.Drawing.Color.White
        Me.Label136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label136.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Black
        Me.Label136.Location = New System.Drawing.Point(5, 8)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(807, 40)
        Me.Label136.TabIndex = 128
        Me.Label136.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb149.BackColor = System.Drawing.Color.White
        Me.Groupb149.BorderColor = System.Drawing.Color.Black
        Me.Groupb149.Controls.Add(Me.Groupb150)
        Me.Groupb149.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb149.Location = New System.Drawing.Point(4, 60)
        Me.Groupb149.Name = "Groupb149"
        Me.Groupb149.Size = New System.Drawing.Size(809, 456)
        Me.Groupb149.TabIndex = 139
        Me.Groupb149.TabStop = False
        Me.Groupb149.Text = "Fachadas (artículo 2.3)"
        Me.Groupb150.BackColor = System.Drawing.Color.White
        Me.Groupb150.BorderColor = System.Drawing.Color.Black
        Me.Groupb150.Controls.Add(Me.Groupb151)
        Me.Groupb150.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb150.Location = New System.Drawing.Point(4, 22)
        Me.Groupb150.Name = "Groupb150"
        Me.Groupb150.Size = New System.Drawing.Size(801, 430)
        Me.Groupb150.TabIndex = 142
        Me.Groupb150.TabStop = False
        Me.Groupb150.Text = "Condiciones de los puntos singulares (artículo 2.3.3)"
        Me.Groupb151.BorderColor = System.Drawing.Color.Black
        Me.Groupb151.Controls.Add(Me.TPanel_P06_12_03)
        Me.Groupb151.Controls.Add(Me.TPanel_P06_12_02)
        Me.Groupb151.Controls.Add(Me.TPanel_P06_12_01)
        Me.Groupb151.Controls.Add(Me.Groupb155)
        Me.Groupb151.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb151.Location = New System.Drawing.Point(4, 22)
        Me.Groupb151.Name = "Groupb151"
        Me.Groupb151.Size = New System.Drawing.Size(792, 404)
        Me.Groupb151.TabIndex = 144
        Me.Groupb151.TabStop = False
        Me.Groupb151.Text = "Antepechos y remates superiores de las fachadas  (artículo 2.3.3.7)"
        Me.TPanel_P06_12_03.Alto_fijo = CType(105, Short)
        Me.TPanel_P06_12_03.Ancho_fijo = CType(378, Short)
        Me.TPanel_P06_12_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_12_03.Controls.Add(Me.Groupb153)
        Me.TPanel_P06_12_03.DATO10 = Nothing
        Me.TPanel_P06_12_03.DATO11 = Nothing
        Me.TPanel_P06_12_03.DATO11a = Nothing
        Me.TPanel_P06_12_03.DATO12 = Nothing
        Me.TPanel_P06_12_03.DATO3 = Nothing
        Me.TPanel_P06_12_03.DATO8 = Nothing
        Me.TPanel_P06_12_03.DATO9 = Nothing
        Me.TPanel_P06_12_03.Location = New System.Drawing.Point(409, 292)
        Me.TPanel_P06_12_03.Name = "TPanel_P06_12_03"
        Me.TPanel_P06_12_03.Size = New System.Drawing.Size(379, 105)
        Me.TPanel_P06_12_03.TabIndex = 152
        Me.TPanel_P06_12_03.Visible = False
        Me.Groupb153.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb153.BorderColor = System.Drawing.Color.Black
        Me.Groupb153.Controls.Add(Me.Control_advertencia_P06_12_03)
        Me.Groupb153.Controls.Add(Me.Radio_P06_12_01_Si_03_Si)
        Me.Groupb153.Controls.Add(Me.Label138)
        Me.Groupb153.Controls.Add(Me.Radio_P06_12_01_Si_03_No)
        Me.Groupb153.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb153.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb153.Name = "Groupb153"
        Me.Groupb153.Size = New System.Drawing.Size(380, 114)
        Me.Groupb153.TabIndex = 166
        Me.Groupb153.TabStop = False
        Me.Groupb153.Text = Nothing
        Me.Control_advertencia_P06_12_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_12_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_12_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_12_03.Location = New System.Drawing.Point(348, 84)
        Me.Control_advertencia_P06_12_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_12_03.Name = "Control_advertencia_P06_12_03"
        Me.Control_advertencia_P06_12_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_12_03.TabIndex = 155
        Me.Control_advertencia_P06_12_03.Visible = False
        Me.Radio_P06_12_01_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_12_01_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_12_01_Si_03_Si.Checked = True
        Me.Radio_P06_12_01_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_12_01_Si_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_12_01_Si_03_Si.Location = New System.Drawing.Point(16, 74)
        Me.Radio_P06_12_01_Si_03_Si.Name = "Radio_P06_12_01_Si_03_Si"
        Me.Radio_P06_12_01_Si_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_12_01_Si_03_Si.TabIndex = 152
        Me.Radio_P06_12_01_Si_03_Si.TabStop = True
        Me.Radio_P06_12_01_Si_03_Si.Tag = "1"
        Me.Radio_P06_12_01_Si_03_Si.Text = "Si"
        Me.Label138.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(8, 12)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(352, 60)
        Me.Label138.TabIndex = 73
        Me.Label138.Text = "¿Se dispondrán juntas de dilatación cada dos piezas cuando sean de piedra o prefab" & _
            "ricadas y cada 2 m cuando sean cerámicas y las juntas entre las albardillas se re" & _
            "alizarán de tal manera que sean impermeables con un sellado adecuado?"
        Me.Radio_P06_12_01_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_12_01_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_12_01_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_12_01_Si_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_12_01_Si_03_No.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P06_12_01_Si_03_No.Name = "Radio_P06_12_01_Si_03_No"
        Me.Radio_P06_12_01_Si_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_12_01_Si_03_No.TabIndex = 1
        Me.Radio_P06_12_01_Si_03_No.Tag = "2"
        Me.Radio_P06_12_01_Si_03_No.Text = "No"
        Me.TPanel_P06_12_02.Alto_fijo = CType(147, Short)
        Me.TPanel_P06_12_02.Ancho_fijo = CType(378, Short)
        Me.TPanel_P06_12_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_12_02.Controls.Add(Me.Groupb152)
        Me.TPanel_P06_12_02.DATO10 = Nothing
        Me.TPanel_P06_12_02.DATO11 = Nothing
        Me.TPanel_P06_12_02.DATO11a = Nothing
        Me.TPanel_P06_12_02.DATO12 = Nothing
        Me.TPanel_P06_12_02.DATO3 = Nothing
        Me.TPanel_P06_12_02.DATO8 = Nothing
        Me.TPanel_P06_12_02.DATO9 = Nothing
        Me.TPanel_P06_12_02.Location = New System.Drawing.Point(409, 139)
        Me.TPanel_P06_12_02.Name = "TPanel_P06_12_02"
        Me.TPanel_P06_12_02.Size = New System.Drawing.Size(379, 147)
        Me.TPanel_P06_12_02.TabIndex = 151
        Me.TPanel_P06_12_02.Visible = False
        Me.Groupb152.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb152.BorderColor = System.Drawing.Color.Black
        Me.Groupb152.Controls.Add(Me.Control_advertencia_P06_12_02)
        Me.Groupb152.Controls.Add(Me.Radio_P06_12_01_Si_02_Si)
        Me.Groupb152.Controls.Add(Me.Label137)
        Me.Groupb152.Controls.Add(Me.Radio_P06_12_01_Si_02_No)
        Me.Groupb152.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb152.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb152.Name = "Groupb152"
        Me.Groupb152.Size = New System.Drawing.Size(380, 156)
        Me.Groupb152.TabIndex = 166
        Me.Groupb152.TabStop = False
        Me.Groupb152.Text = Nothing
        Me.Control_advertencia_P06_12_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_12_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_12_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_12_02.Location = New System.Drawing.Point(350, 126)
        Me.Control_advertencia_P06_12_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_12_02.Name = "Control_advertencia_P06_12_02"
        Me.Control_advertencia_P06_12_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_12_02.TabIndex = 155
        Me.Control_advertencia_P06_12_02.Visible = False
        Me.Radio_P06_12_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_12_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_12_01_Si_02_Si.Checked = True
        Me.Radio_P06_12_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_12_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_12_01_Si_02_Si.Location = New System.Drawing.Point(16, 116)
        Me.Radio_P06_12_01_Si_02_Si.Name = "Radio_P06_12_01_Si_02_Si"
        Me.Radio_P06_12_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_12_01_Si_02_Si.TabIndex = 152
        Me.Radio_P06_12_01_Si_02_Si.TabStop = True
        Me.Radio_P06_12_01_Si_02_Si.Tag = "1"
        Me.Radio_P06_12_01_Si_02_Si.Text = "Si"
        Me.Label137.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(8, 12)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(364, 102)
        Me.Label137.TabIndex = 73
        Me.Label137.Text = "¿Las albardillas tendrán tener una inclinación de 10º como mínimo, dispondrán de " & _
            "goterones en la cara inferior de los salientes hacia los que discurre el agua, se" & _
            "parados de los paramentos correspondientes del antepecho al menos 2 cm y serán i" & _
            "mpermeables o se dispondrán sobre una barrera impermeable que tenga una pendient" & _
            "e hacia el exterior de 10º como mínimo?"
        Me.Radio_P06_12_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_12_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_12_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_12_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_12_01_Si_02_No.Location = New System.Drawing.Point(16, 132)
        Me.Radio_P06_12_01_Si_02_No.Name = "Radio_P06_12_01_Si_02_No"
        Me.Radio_P06_12_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_12_01_Si_02_No.TabIndex = 1
        Me.Radio_P06_12_01_Si_02_No.Tag = "2"
        Me.Radio_P06_12_01_Si_02_No.Text = "No"
        Me.TPanel_P06_12_01.Alto_fijo = CType(105, Short)
        Me.TPanel_P06_12_01.Ancho_fijo = CType(378, Short)
        Me.TPanel_P06_12_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_12_01.Controls.Add(Me.Groupb154)
        Me.TPanel_P06_12_01.DATO10 = Nothing
        Me.TPanel_P06_12_01.DATO11 = Nothing
        Me.TPanel_P06_12_01.DATO11a = Nothing
        Me.TPanel_P06_12_01.DATO12 = Nothing
        Me.TPanel_P06_12_01.DATO3 = Nothing
        Me.TPanel_P06_12_01.DATO8 = Nothing
        Me.TPanel_P06_12_01.DATO9 = Nothing
        Me.TPanel_P06_12_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P06_12_01.Name = "TPanel_P06_12_01"
        Me.TPanel_P06_12_01.Size = New System.Drawing.Size(379, 105)
        Me.TPanel_P06_12_01.TabIndex = 150
        Me.TPanel_P06_12_01.Visible = False
        Me.Groupb154.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb154.BorderColor = System.Drawing.Color.Black
        Me.Groupb154.Controls.Add(Me.Control_advertencia_P06_12_01)
        Me.Groupb154.Controls.Add(Me.Radio_P06_12_01_Si_01_Si)
        Me.Groupb154.Controls.Add(Me.Label139)
        Me.Groupb154.Controls.Add(Me.Radio_P06_12_01_Si_01_No)
        Me.Groupb154.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb154.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb154.Name = "Groupb154"
        Me.Groupb154.Size = New System.Drawing.Size(380, 114)
        Me.Groupb154.TabIndex = 166
        Me.Groupb154.TabStop = False
        Me.Groupb154.Text = Nothing
        Me.Control_advertencia_P06_12_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_12_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_12_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_12_01.Location = New System.Drawing.Point(350, 84)
        Me.Control_advertencia_P06_12_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_12_01.Name = "Control_advertencia_P06_12_01"
        Me.Control_advertencia_P06_12_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_12_01.TabIndex = 155
        Me.Control_advertencia_P06_12_01.Visible = False
        Me.Radio_P06_12_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_12_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_12_01_Si_01_Si.Checked = True
        Me.Radio_P06_12_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_12_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_12_01_Si_01_Si.Location = New System.Drawing.Point(16, 74)
        Me.Radio_P06_12_01_Si_01_Si.Name = "Radio_P06_12_01_Si_01_Si"
        Me.Radio_P06_12_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_12_01_Si_01_Si.TabIndex = 152
        Me.Radio_P06_12_01_Si_01_Si.TabStop = True
        Me.Radio_P06_12_01_Si_01_Si.Tag = "1"
        Me.Radio_P06_12_01_Si_01_Si.Text = "Si"
        Me.Label139.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(8, 12)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(362, 60)
        Me.Label139.TabIndex = 73
        Me.Label139.Text = "¿Los antepechos se rematarán con albardillas para evacuar el agua de lluvia que l" & _
            "legue a su parte superior y evitar que alcance la parte de la fachada inmediatam" & _
            "ente inferior al mismo o se adoptará otra solución que produzca el mismo efecto?"
        Me.Radio_P06_12_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_12_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_12_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_12_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_12_01_Si_01_No.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P06_12_01_Si_01_No.Name = "Radio_P06_12_01_Si_01_No"
        Me.Radio_P06_12_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_12_01_Si_01_No.TabIndex = 1
        Me.Radio_P06_12_01_Si_01_No.Tag = "2"
        Me.Radio_P06_12_01_Si_01_No.Text = "No"
        Me.Groupb155.BorderColor = System.Drawing.Color.Black
        Me.Groupb155.Controls.Add(Me.Label140)
        Me.Groupb155.Controls.Add(Me.Radio_P06_12_01_Si)
        Me.Groupb155.Controls.Add(Me.Radio_P06_12_01_No)
        Me.Groupb155.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb155.Location = New System.Drawing.Point(4, 20)
        Me.Groupb155.Name = "Groupb155"
        Me.Groupb155.Size = New System.Drawing.Size(380, 114)
        Me.Groupb155.TabIndex = 144
        Me.Groupb155.TabStop = False
        Me.Groupb155.Text = Nothing
        Me.Label140.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(8, 12)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(332, 30)
        Me.Label140.TabIndex = 0
        Me.Label140.Text = "¿En el proyecto existen antepechos y remates superiores de las fachadas?"
        Me.Radio_P06_12_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_12_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_12_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_12_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P06_12_01_Si.Name = "Radio_P06_12_01_Si"
        Me.Radio_P06_12_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_12_01_Si.TabIndex = 3
        Me.Radio_P06_12_01_Si.Tag = "1"
        Me.Radio_P06_12_01_Si.Text = "Si"
        Me.Radio_P06_12_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_12_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_12_01_No.Checked = True
        Me.Radio_P06_12_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_12_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P06_12_01_No.Name = "Radio_P06_12_01_No"
        Me.Radio_P06_12_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_12_01_No.TabIndex = 2
        Me.Radio_P06_12_01_No.TabStop = True
        Me.Radio_P06_12_01_No.Tag = "2"
        Me.Radio_P06_12_01_No.Text = "No"
        Me.Panel_DB_HS_06_13.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_06_13.Controls.Add(Me.Label141)
        Me.Panel_DB_HS_06_13.Controls.Add(Me.Groupb156)
        Me.Panel_DB_HS_06_13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_06_13.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_06_13.Name = "Panel_DB_HS_06_13"
        Me.Panel_DB_HS_06_13.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_06_13.TabIndex = 422
        Me.Label141.BackColor = System.Drawing.Color.White
        Me.Label141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label141.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Location = New System.Drawing.Point(5, 8)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(807, 40)
        Me.Label141.TabIndex = 128
        Me.Label141.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb156.BackColor = System.Drawing.Color.White
        Me.Groupb156.BorderColor = System.Drawing.Color.Black
        Me.Groupb156.Controls.Add(Me.Groupb157)
        Me.Groupb156.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb156.Location = New System.Drawing.Point(4, 60)
        Me.Groupb156.Name = "Groupb156"
        Me.Groupb156.Size = New System.Drawing.Size(809, 456)
        Me.Groupb156.TabIndex = 139
        Me.Groupb156.TabStop = False
        Me.Groupb156.Text = "Fachadas (artículo 2.3)"
        Me.Groupb157.BackColor = System.Drawing.Color.White
        Me.Groupb157.BorderColor = System.Drawing.Color.Black
        Me.Groupb157.Controls.Add(Me.Groupb159)
        Me.Groupb157.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb157.Location = New System.Drawing.Point(4, 22)
        Me.Groupb157.Name = "Groupb157"
        Me.Groupb157.Size = New System.Drawing.Size(801, 430)
        Me.Groupb157.TabIndex = 142
        Me.Groupb157.TabStop = False
        Me.Groupb157.Text = "Condiciones de los puntos singulares (artículo 2.3.3)"
        Me.Groupb159.BorderColor = System.Drawing.Color.Black
        Me.Groupb159.Controls.Add(Me.TPanel_P06_13_01)
        Me.Groupb159.Controls.Add(Me.Groupb166)
        Me.Groupb159.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb159.Location = New System.Drawing.Point(4, 22)
        Me.Groupb159.Name = "Groupb159"
        Me.Groupb159.Size = New System.Drawing.Size(792, 404)
        Me.Groupb159.TabIndex = 144
        Me.Groupb159.TabStop = False
        Me.Groupb159.Text = "Anclajes a la fachada (artículo 2.3.3.8)"
        Me.TPanel_P06_13_01.Alto_fijo = CType(177, Short)
        Me.TPanel_P06_13_01.Ancho_fijo = CType(378, Short)
        Me.TPanel_P06_13_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_13_01.Controls.Add(Me.Groupb160)
        Me.TPanel_P06_13_01.DATO10 = Nothing
        Me.TPanel_P06_13_01.DATO11 = Nothing
        Me.TPanel_P06_13_01.DATO11a = Nothing
        Me.TPanel_P06_13_01.DATO12 = Nothing
        Me.TPanel_P06_13_01.DATO3 = Nothing
        Me.TPanel_P06_13_01.DATO8 = Nothing
        Me.TPanel_P06_13_01.DATO9 = Nothing
        Me.TPanel_P06_13_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P06_13_01.Name = "TPanel_P06_13_01"
        Me.TPanel_P06_13_01.Size = New System.Drawing.Size(378, 177)
        Me.TPanel_P06_13_01.TabIndex = 172
        Me.TPanel_P06_13_01.Visible = False
        Me.Groupb160.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb160.BorderColor = System.Drawing.Color.Black
        Me.Groupb160.Controls.Add(Me.Label142)
        Me.Groupb160.Controls.Add(Me.Radio_P06_13_01_Si_01_Si)
        Me.Groupb160.Controls.Add(Me.Radio_P06_13_01_Si_01_No)
        Me.Groupb160.Controls.Add(Me.TPanel_P06_13_01_01)
        Me.Groupb160.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb160.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb160.Name = "Groupb160"
        Me.Groupb160.Size = New System.Drawing.Size(380, 186)
        Me.Groupb160.TabIndex = 166
        Me.Groupb160.TabStop = False
        Me.Groupb160.Text = Nothing
        Me.Label142.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(8, 12)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(336, 30)
        Me.Label142.TabIndex = 73
        Me.Label142.Text = "¿Los anclajes de elementos tales como barandillas o mástiles se realizan en un pla" &
            "no horizontal de la fachada?"
        Me.Radio_P06_13_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_13_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_13_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_13_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_13_01_Si_01_Si.Location = New System.Drawing.Point(16, 42)
        Me.Radio_P06_13_01_Si_01_Si.Name = "Radio_P06_13_01_Si_01_Si"
        Me.Radio_P06_13_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_13_01_Si_01_Si.TabIndex = 0
        Me.Radio_P06_13_01_Si_01_Si.Tag = "1"
        Me.Radio_P06_13_01_Si_01_Si.Text = "Si"
        Me.Radio_P06_13_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_13_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_13_01_Si_01_No.Checked = True
        Me.Radio_P06_13_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_13_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_13_01_Si_01_No.Location = New System.Drawing.Point(16, 162)
        Me.Radio_P06_13_01_Si_01_No.Name = "Radio_P06_13_01_Si_01_No"
        Me.Radio_P06_13_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_13_01_Si_01_No.TabIndex = 1
        Me.Radio_P06_13_01_Si_01_No.TabStop = True
        Me.Radio_P06_13_01_Si_01_No.Tag = "2"
        Me.Radio_P06_13_01_Si_01_No.Text = "No"
        Me.TPanel_P06_13_01_01.Alto_fijo = CType(99, Short)
        Me.TPanel_P06_13_01_01.Ancho_fijo = CType(358, Short)
        Me.TPanel_P06_13_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_13_01_01.Controls.Add(Me.Groupb161)
        Me.TPanel_P06_13_01_01.DATO10 = Nothing
        Me.TPanel_P06_13_01_01.DATO11 = Nothing
        Me.TPanel_P06_13_01_01.DATO11a = Nothing
        Me.TPanel_P06_13_01_01.DATO12 = Nothing
        Me.TPanel_P06_13_01_01.DATO3 = Nothing
        Me.TPanel_P06_13_01_01.DATO8 = Nothing
        Me.TPanel_P06_13_01_01.DATO9 = Nothing
        Me.TPanel_P06_13_01_01.Location = New System.Drawing.Point(18, 62)
        Me.TPanel_P06_13_01_01.Name = "TPanel_P06_13_01_01"
        Me.TPanel_P06_13_01_01.Size = New System.Drawing.Size(358, 99)
        Me.TPanel_P06_13_01_01.TabIndex = 170
        Me.TPanel_P06_13_01_01.Visible = False
        Me.Groupb161.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb161.BorderColor = System.Drawing.Color.Black
        Me.Groupb161.Controls.Add(Me.Control_advertencia_P06_13_01)
        Me.Groupb161.Controls.Add(Me.Label143)
        Me.Groupb161.Controls.Add(Me.Radio_P06_13_01_Si_01_Si_01_Si)
        Me.Groupb161.Controls.Add(Me.Radio_P06_13_01_Si_01_Si_01_No)
        Me.Groupb161.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb161.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb161.Name = "Groupb161"
        Me.Groupb161.Size = New System.Drawing.Size(360, 108)
        Me.Groupb161.TabIndex = 166
        Me.Groupb161.TabStop = False
        Me.Groupb161.Text = Nothing
        Me.Control_advertencia_P06_13_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_13_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_13_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_13_01.Location = New System.Drawing.Point(328, 80)
        Me.Control_advertencia_P06_13_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_13_01.Name = "Control_advertencia_P06_13_01"
        Me.Control_advertencia_P06_13_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_13_01.TabIndex = 87
        Me.Control_advertencia_P06_13_01.Visible = False
        Me.Label143.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(8, 12)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(344, 58)
        Me.Label143.TabIndex = 73
        Me.Label143.Text = "¿La junta entre el anclaje y la fachada se realizará de tal forma que se impida l" &
            "a entrada de agua a través de ella mediante el sellado, un elemento de goma, una" &
            " pieza metálica u otro elemento que produzca el mismo efecto?"
        Me.Radio_P06_13_01_Si_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_13_01_Si_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_13_01_Si_01_Si_01_Si.Checked = True
        Me.Radio_P06_13_01_Si_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_13_01_Si_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_13_01_Si_01_Si_01_Si.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P06_13_01_Si_01_Si_01_Si.Name = "Radio_P06_13_01_Si_01_Si_01_Si"
        Me.Radio_P06_13_01_Si_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_13_01_Si_01_Si_01_Si.TabIndex = 0
        Me.Radio_P06_13_01_Si_01_Si_01_Si.TabStop = True
        Me.Radio_P06_13_01_Si_01_Si_01_Si.Tag = "1"
        Me.Radio_P06_13_01_Si_01_Si_01_Si.Text = "Si"
        Me.Radio_P06_13_01_Si_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_13_01_Si_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_13_01_Si_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_13_01_Si_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_13_01_Si_01_Si_01_No.Location = New System.Drawing.Point(16, 86)
        Me.Radio_P06_13_01_Si_01_Si_01_No.Name = "Radio_P06_13_01_Si_01_Si_01_No"
        Me.Radio_P06_13_01_Si_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_13_01_Si_01_Si_01_No.TabIndex = 1
        Me.Radio_P06_13_01_Si_01_Si_01_No.Tag = "2"
        Me.Radio_P06_13_01_Si_01_Si_01_No.Text = "No"
        Me.Groupb166.BorderColor = System.Drawing.Color.Black
        Me.Groupb166.Controls.Add(Me.Label145)
        Me.Groupb166.Controls.Add(Me.Radio_P06_13_01_Si)
        Me.Groupb166.Controls.Add(Me.Radio_P06_13_01_No)
        Me.Groupb166.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb166.Location = New System.Drawing.Point(4, 20)
        Me.Groupb166.Name = "Groupb166"
        Me.Groupb166.Size = New System.Drawing.Size(380, 186)
        Me.Groupb166.TabIndex = 144
        Me.Groupb166.TabStop = False
        Me.Groupb166.Text = Nothing
        Me.Label145.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(8, 12)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(332, 132)
        Me.Label145.TabIndex = 0
        Me.Label145.Text = "¿En el proyecto existen anclajes a la fachada?"
        Me.Radio_P06_13_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_13_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_13_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_13_01_Si.Location = New System.Drawing.Point(16, 148)
        Me.Radio_P06_13_01_Si.Name = "Radio_P06_13_01_Si"
        Me.Radio_P06_13_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_13_01_Si.TabIndex = 3
        Me.Radio_P06_13_01_Si.Tag = "1"
        Me.Radio_P06_13_01_Si.Text = "Si"
        Me.Radio_P06_13_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_13_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_13_01_No.Checked = True
        Me.Radio_P06_13_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_13_01_No.Location = New System.Drawing.Point(16, 164)
        Me.Radio_P06_13_01_No.Name = "Radio_P06_13_01_No"
        Me.Radio_P06_13_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_13_01_No.TabIndex = 2
        Me.Radio_P06_13_01_No.TabStop = True
        Me.Radio_P06_13_01_No.Tag = "2"
        Me.Radio_P06_13_01_No.Text = "No"
        Me.Panel_DB_HS_06_14.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_06_14.Controls.Add(Me.Label144)
        Me.Panel_DB_HS_06_14.Controls.Add(Me.Groupb163)
        Me.Panel_DB_HS_06_14.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_06_14.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_06_14.Name = "Panel_DB_HS_06_14"
        Me.Panel_DB_HS_06_14.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_06_14.TabIndex = 423
        Me.Label144.BackColor = System.Drawing.Color.White
        Me.Label144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label144.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.Location = New System.Drawing.Point(5, 8)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(807, 40)
        Me.Label144.TabIndex = 128
        Me.Label144.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb163.BackColor = System.Drawing.Color.White
        Me.Groupb163.BorderColor = System.Drawing.Color.Black
        Me.Groupb163.Controls.Add(Me.Groupb167)
        Me.Groupb163.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb163.Location = New System.Drawing.Point(4, 60)
        Me.Groupb163.Name = "Groupb163"
        Me.Groupb163.Size = New System.Drawing.Size(809, 456)
        Me.Groupb163.TabIndex = 139
        Me.Groupb163.TabStop = False
        Me.Groupb163.Text = "Fachadas (artículo 2.3)"
        Me.Groupb167.BackColor = System.Drawing.Color.White
        Me.Groupb167.BorderColor = System.Drawing.Color.Black
        Me.Groupb167.Controls.Add(Me.Groupb168)
        Me.Groupb167.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb167.Location = New System.Drawing.Point(4, 22)
        Me.Groupb167.Name = "Groupb167"
        Me.Groupb167.Size = New System.Drawing.Size(801, 430)
        Me.Groupb167.TabIndex = 142
        Me.Groupb167.TabStop = False
        Me.Groupb167.Text = "Condiciones de los puntos singulares (artículo 2.3.3)"
        Me.Groupb168.BorderColor = System.Drawing.Color.Black
        Me.Groupb168.Controls.Add(Me.TPanel_P06_14_02)
        Me.Groupb168.Controls.Add(Me.Groupb172)
        Me.Groupb168.Controls.Add(Me.TPanel_P06_14_01)
        Me.Groupb168.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb168.Location = New System.Drawing.Point(4, 22)
        Me.Groupb168.Name = "Groupb168"
        Me.Groupb168.Size = New System.Drawing.Size(792, 404)
        Me.Groupb168.TabIndex = 144
        Me.Groupb168.TabStop = False
        Me.Groupb168.Text = "Aleros y cornisas (artículo 2.3.3.9)"
        Me.TPanel_P06_14_02.Alto_fijo = CType(175, Short)
        Me.TPanel_P06_14_02.Ancho_fijo = CType(378, Short)
        Me.TPanel_P06_14_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_14_02.Controls.Add(Me.Groupb169)
        Me.TPanel_P06_14_02.DATO10 = Nothing
        Me.TPanel_P06_14_02.DATO11 = Nothing
        Me.TPanel_P06_14_02.DATO11a = Nothing
        Me.TPanel_P06_14_02.DATO12 = Nothing
        Me.TPanel_P06_14_02.DATO3 = Nothing
        Me.TPanel_P06_14_02.DATO8 = Nothing
        Me.TPanel_P06_14_02.DATO9 = Nothing
        Me.TPanel_P06_14_02.Location = New System.Drawing.Point(5, 199)
        Me.TPanel_P06_14_02.Name = "TPanel_P06_14_02"
        Me.TPanel_P06_14_02.Size = New System.Drawing.Size(379, 175)
        Me.TPanel_P06_14_02.TabIndex = 172
        Me.TPanel_P06_14_02.Visible = False
        Me.Groupb169.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb169.BorderColor = System.Drawing.Color.Black
        Me.Groupb169.Controls.Add(Me.Label146)
    End Sub

End Class
