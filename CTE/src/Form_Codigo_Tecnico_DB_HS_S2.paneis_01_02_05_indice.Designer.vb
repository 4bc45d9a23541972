Partial Public Class Form_Codigo_Tecnico_DB_HS_S2
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.Radio_P82_04_No.Tag = "2"
        Me.Radio_P82_04_No.Text = "No"
        Me.Control_advertencia_P82_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P82_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P82_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P82_04.Location = New System.Drawing.Point(352, 56)
        Me.Control_advertencia_P82_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P82_04.Name = "Control_advertencia_P82_04"
        Me.Control_advertencia_P82_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P82_04.TabIndex = 74
        Me.Control_advertencia_P82_04.Visible = False
        Me.Lbl_P82_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P82_10.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P82_10.Name = "Lbl_P82_10"
        Me.Lbl_P82_10.Size = New System.Drawing.Size(342, 30)
        Me.Lbl_P82_10.TabIndex = 73
        Me.Lbl_P82_10.Text = "¿Las superficies interiores de las bajantes serán lisas? (apartado 2.2.2.1) "
        Me.TPanel_P82_03.Alto_fijo = 91
        Me.TPanel_P82_03.Ancho_fijo = 379
        Me.TPanel_P82_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P82_03.Controls.Add(Me.Groupb_P82_01_02_01)
        Me.TPanel_P82_03.DATO10 = Nothing
        Me.TPanel_P82_03.DATO11 = Nothing
        Me.TPanel_P82_03.DATO11a = Nothing
        Me.TPanel_P82_03.DATO12 = Nothing
        Me.TPanel_P82_03.DATO3 = Nothing
        Me.TPanel_P82_03.DATO8 = Nothing
        Me.TPanel_P82_03.DATO9 = Nothing
        Me.TPanel_P82_03.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P82_03.Name = "TPanel_P82_03"
        Me.TPanel_P82_03.Size = New System.Drawing.Size(379, 91)
        Me.TPanel_P82_03.TabIndex = 179
        Me.Groupb_P82_01_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P82_01_02_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P82_01_02_01.Controls.Add(Me.Radio_P82_03_Si)
        Me.Groupb_P82_01_02_01.Controls.Add(Me.Radio_P82_03_No)
        Me.Groupb_P82_01_02_01.Controls.Add(Me.Control_advertencia_P82_03)
        Me.Groupb_P82_01_02_01.Controls.Add(Me.Lbl_P82_09)
        Me.Groupb_P82_01_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P82_01_02_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P82_01_02_01.Name = "Groupb_P82_01_02_01"
        Me.Groupb_P82_01_02_01.Size = New System.Drawing.Size(380, 100)
        Me.Groupb_P82_01_02_01.TabIndex = 166
        Me.Groupb_P82_01_02_01.TabStop = False
        Me.Groupb_P82_01_02_01.Text = Nothing
        Me.Radio_P82_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P82_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P82_03_Si.Checked = True
        Me.Radio_P82_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P82_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P82_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P82_03_Si.Name = "Radio_P82_03_Si"
        Me.Radio_P82_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P82_03_Si.TabIndex = 0
        Me.Radio_P82_03_Si.TabStop = True
        Me.Radio_P82_03_Si.Tag = "1"
        Me.Radio_P82_03_Si.Text = "Si"
        Me.Radio_P82_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P82_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P82_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P82_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P82_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P82_03_No.Name = "Radio_P82_03_No"
        Me.Radio_P82_03_No.sAdvertencia = "Control_advertencia_P82_03"
        Me.Radio_P82_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P82_03_No.TabIndex = 1
        Me.Radio_P82_03_No.Tag = "2"
        Me.Radio_P82_03_No.Text = "No"
        Me.Control_advertencia_P82_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P82_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P82_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P82_03.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P82_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P82_03.Name = "Control_advertencia_P82_03"
        Me.Control_advertencia_P82_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P82_03.TabIndex = 74
        Me.Control_advertencia_P82_03.Visible = False
        Me.Lbl_P82_09.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P82_09.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P82_09.Name = "Lbl_P82_09"
        Me.Lbl_P82_09.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P82_09.TabIndex = 73
        Me.Lbl_P82_09.Text = "¿Las bajantes serán metálicas o de cualquier material de clase de reacción al fueg" & _
            "o A1, impermeable, anticorrosivo, imputrescible y resistente a los golpes? (apar" & _
            "tado 2.2.2.1)"
        Me.Groupb_P82_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P82_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P82_02.Controls.Add(Me.TPanel_P82_02)
        Me.Groupb_P82_02.Controls.Add(Me.TPanel_P82_01)
        Me.Groupb_P82_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P82_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P82_02.Name = "Groupb_P82_02"
        Me.Groupb_P82_02.Size = New System.Drawing.Size(801, 204)
        Me.Groupb_P82_02.TabIndex = 167
        Me.Groupb_P82_02.TabStop = False
        Me.Groupb_P82_02.Text = "Condiciones generales (artículo 2.2.1)"
        Me.TPanel_P82_02.Alto_fijo = 75
        Me.TPanel_P82_02.Ancho_fijo = 379
        Me.TPanel_P82_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P82_02.Controls.Add(Me.Groupb_P82_02_02_01)
        Me.TPanel_P82_02.DATO10 = Nothing
        Me.TPanel_P82_02.DATO11 = Nothing
        Me.TPanel_P82_02.DATO11a = Nothing
        Me.TPanel_P82_02.DATO12 = Nothing
        Me.TPanel_P82_02.DATO3 = Nothing
        Me.TPanel_P82_02.DATO8 = Nothing
        Me.TPanel_P82_02.DATO9 = Nothing
        Me.TPanel_P82_02.Location = New System.Drawing.Point(5, 124)
        Me.TPanel_P82_02.Name = "TPanel_P82_02"
        Me.TPanel_P82_02.Size = New System.Drawing.Size(379, 75)
        Me.TPanel_P82_02.TabIndex = 181
        Me.Groupb_P82_02_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P82_02_02_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P82_02_02_01.Controls.Add(Me.Radio_P82_02_Si)
        Me.Groupb_P82_02_02_01.Controls.Add(Me.Radio_P82_02_No)
        Me.Groupb_P82_02_02_01.Controls.Add(Me.Control_advertencia_P82_02)
        Me.Groupb_P82_02_02_01.Controls.Add(Me.Label_P82_05)
        Me.Groupb_P82_02_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P82_02_02_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P82_02_02_01.Name = "Groupb_P82_02_02_01"
        Me.Groupb_P82_02_02_01.Size = New System.Drawing.Size(380, 84)
        Me.Groupb_P82_02_02_01.TabIndex = 166
        Me.Groupb_P82_02_02_01.TabStop = False
        Me.Groupb_P82_02_02_01.Text = Nothing
        Me.Radio_P82_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P82_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P82_02_Si.Checked = True
        Me.Radio_P82_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P82_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P82_02_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P82_02_Si.Name = "Radio_P82_02_Si"
        Me.Radio_P82_02_Si.sAdvertencia = "Control_advertencia_P82_02"
        Me.Radio_P82_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P82_02_Si.TabIndex = 0
        Me.Radio_P82_02_Si.TabStop = True
        Me.Radio_P82_02_Si.Tag = "1"
        Me.Radio_P82_02_Si.Text = "Si"
        Me.Radio_P82_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P82_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P82_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P82_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P82_02_No.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P82_02_No.Name = "Radio_P82_02_No"
        Me.Radio_P82_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P82_02_No.TabIndex = 1
        Me.Radio_P82_02_No.Tag = "2"
        Me.Radio_P82_02_No.Text = "No"
        Me.Control_advertencia_P82_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P82_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P82_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P82_02.Location = New System.Drawing.Point(352, 56)
        Me.Control_advertencia_P82_02.mensaxe = "ADVERTENCIA: ""El traslado del vidrio no se debe realizar mediante el sistema de t" & _
            "raslado por bajantes""."
        Me.Control_advertencia_P82_02.Name = "Control_advertencia_P82_02"
        Me.Control_advertencia_P82_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P82_02.TabIndex = 74
        Me.Control_advertencia_P82_02.Visible = False
        Me.Label_P82_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P82_05.Location = New System.Drawing.Point(8, 12)
        Me.Label_P82_05.Name = "Label_P82_05"
        Me.Label_P82_05.Size = New System.Drawing.Size(342, 30)
        Me.Label_P82_05.TabIndex = 73
        Me.Label_P82_05.Text = "¿El traslado del vidrio se pretende realizar mediante el sistema de traslado por " & _
            "bajantes?"
        Me.TPanel_P82_01.Alto_fijo = 91
        Me.TPanel_P82_01.Ancho_fijo = 379
        Me.TPanel_P82_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P82_01.Controls.Add(Me.Groupb_P82_01_02)
        Me.TPanel_P82_01.DATO10 = Nothing
        Me.TPanel_P82_01.DATO11 = Nothing
        Me.TPanel_P82_01.DATO11a = Nothing
        Me.TPanel_P82_01.DATO12 = Nothing
        Me.TPanel_P82_01.DATO3 = Nothing
        Me.TPanel_P82_01.DATO8 = Nothing
        Me.TPanel_P82_01.DATO9 = Nothing
        Me.TPanel_P82_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P82_01.Name = "TPanel_P82_01"
        Me.TPanel_P82_01.Size = New System.Drawing.Size(379, 91)
        Me.TPanel_P82_01.TabIndex = 179
        Me.Groupb_P82_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P82_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P82_01_02.Controls.Add(Me.Radio_P82_01_Si)
        Me.Groupb_P82_01_02.Controls.Add(Me.Radio_P82_01_No)
        Me.Groupb_P82_01_02.Controls.Add(Me.Control_advertencia_P82_01)
        Me.Groupb_P82_01_02.Controls.Add(Me.Label_P82_03)
        Me.Groupb_P82_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P82_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P82_01_02.Name = "Groupb_P82_01_02"
        Me.Groupb_P82_01_02.Size = New System.Drawing.Size(380, 100)
        Me.Groupb_P82_01_02.TabIndex = 166
        Me.Groupb_P82_01_02.TabStop = False
        Me.Groupb_P82_01_02.Text = Nothing
        Me.Radio_P82_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P82_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P82_01_Si.Checked = True
        Me.Radio_P82_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P82_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P82_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P82_01_Si.Name = "Radio_P82_01_Si"
        Me.Radio_P82_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P82_01_Si.TabIndex = 0
        Me.Radio_P82_01_Si.TabStop = True
        Me.Radio_P82_01_Si.Tag = "1"
        Me.Radio_P82_01_Si.Text = "Si"
        Me.Radio_P82_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P82_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P82_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P82_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P82_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P82_01_No.Name = "Radio_P82_01_No"
        Me.Radio_P82_01_No.sAdvertencia = "Control_advertencia_P82_01"
        Me.Radio_P82_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P82_01_No.TabIndex = 1
        Me.Radio_P82_01_No.Tag = "2"
        Me.Radio_P82_01_No.Text = "No"
        Me.Control_advertencia_P82_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P82_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P82_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P82_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P82_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P82_01.Name = "Control_advertencia_P82_01"
        Me.Control_advertencia_P82_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P82_01.TabIndex = 74
        Me.Control_advertencia_P82_01.Visible = False
        Me.Label_P82_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P82_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P82_03.Name = "Label_P82_03"
        Me.Label_P82_03.Size = New System.Drawing.Size(342, 44)
        Me.Label_P82_03.TabIndex = 73
        Me.Label_P82_03.Text = "¿Las compuertas de vertido se situarán en zonas comunes y a una distancia de las " & _
            "viviendas menor que 30 m, medidos horizontalmente?"
        Me.Panel_DB_HS2_05.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_05.Controls.Add(Me.Lbl_P81_01)
        Me.Panel_DB_HS2_05.Controls.Add(Me.Groupb_P81_01)
        Me.Panel_DB_HS2_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_05.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_05.Name = "Panel_DB_HS2_05"
        Me.Panel_DB_HS2_05.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_05.TabIndex = 498
        Me.Lbl_P81_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P81_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P81_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P81_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P81_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P81_01.Name = "Lbl_P81_01"
        Me.Lbl_P81_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P81_01.TabIndex = 128
        Me.Lbl_P81_01.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residuo" & _
            "s"
        Me.Lbl_P81_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb_P81_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P81_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P81_01.Controls.Add(Me.Groupb_P81_01_01)
        Me.Groupb_P81_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P81_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P81_01.Name = "Groupb_P81_01"
        Me.Groupb_P81_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P81_01.TabIndex = 139
        Me.Groupb_P81_01.TabStop = False
        Me.Groupb_P81_01.Text = "Instalaciones de traslado por bajantes (artículo 2.2)"
        Me.Groupb_P81_01_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P81_01_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P81_01_01.Controls.Add(Me.Radio_P05_01_Si)
        Me.Groupb_P81_01_01.Controls.Add(Me.Radio_P05_01_No)
        Me.Groupb_P81_01_01.Controls.Add(Me.Label_P81_02)
        Me.Groupb_P81_01_01.Controls.Add(Me.Control_informacion_P05_01)
        Me.Groupb_P81_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P81_01_01.Location = New System.Drawing.Point(7, 20)
        Me.Groupb_P81_01_01.Name = "Groupb_P81_01_01"
        Me.Groupb_P81_01_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P81_01_01.TabIndex = 166
        Me.Groupb_P81_01_01.TabStop = False
        Me.Groupb_P81_01_01.Text = Nothing
        Me.Radio_P05_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P05_01_Si.Name = "Radio_P05_01_Si"
        Me.Radio_P05_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_01_Si.TabIndex = 0
        Me.Radio_P05_01_Si.Tag = "1"
        Me.Radio_P05_01_Si.Text = "Si"
        Me.Radio_P05_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_No.Checked = True
        Me.Radio_P05_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P05_01_No.Name = "Radio_P05_01_No"
        Me.Radio_P05_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_01_No.TabIndex = 1
        Me.Radio_P05_01_No.TabStop = True
        Me.Radio_P05_01_No.Tag = "2"
        Me.Radio_P05_01_No.Text = "No"
        Me.Label_P81_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P81_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P81_02.Name = "Label_P81_02"
        Me.Label_P81_02.Size = New System.Drawing.Size(342, 30)
        Me.Label_P81_02.TabIndex = 73
        Me.Label_P81_02.Text = "¿Existen instalaciones de traslado por bajantes?"
        Me.Control_informacion_P05_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P05_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P05_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P05_01.Name = "Control_informacion_P05_01"
        Me.Control_informacion_P05_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P05_01.TabIndex = 99
        Me.Panel_DB_HS2_01.Controls.Add(Me.Label_P78_01)
        Me.Panel_DB_HS2_01.Controls.Add(Me.Groupb_P78_01)
        Me.Panel_DB_HS2_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_01.Name = "Panel_DB_HS2_01"
        Me.Panel_DB_HS2_01.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_01.TabIndex = 499
        Me.Label_P78_01.BackColor = System.Drawing.Color.White
        Me.Label_P78_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_P78_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P78_01.ForeColor = System.Drawing.Color.Black
        Me.Label_P78_01.Location = New System.Drawing.Point(5, 8)
        Me.Label_P78_01.Name = "Label_P78_01"
        Me.Label_P78_01.Size = New System.Drawing.Size(807, 40)
        Me.Label_P78_01.TabIndex = 155
        Me.Label_P78_01.Text = "Sección HS 2 Recogida y evacuación de residuos"
        Me.Label_P78_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb_P78_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P78_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P78_01.Controls.Add(Me.Groupb_P78_01_01)
        Me.Groupb_P78_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P78_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P78_01.Name = "Groupb_P78_01"
        Me.Groupb_P78_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P78_01.TabIndex = 154
        Me.Groupb_P78_01.TabStop = False
        Me.Groupb_P78_01.Text = Nothing
        Me.Groupb_P78_01_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P78_01_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P78_01_01.Controls.Add(Me.Label_P78_02)
        Me.Groupb_P78_01_01.Controls.Add(Me.Radio_P01_01_No)
        Me.Groupb_P78_01_01.Controls.Add(Me.Radio_P01_01_Si)
        Me.Groupb_P78_01_01.Controls.Add(Me.Control_informacion_P01_01)
        Me.Groupb_P78_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P78_01_01.ForeColor = System.Drawing.Color.Black
        Me.Groupb_P78_01_01.Location = New System.Drawing.Point(7, 20)
        Me.Groupb_P78_01_01.Name = "Groupb_P78_01_01"
        Me.Groupb_P78_01_01.Size = New System.Drawing.Size(380, 95)
        Me.Groupb_P78_01_01.TabIndex = 143
        Me.Groupb_P78_01_01.TabStop = False
        Me.Groupb_P78_01_01.Text = Nothing
        Me.Label_P78_02.BackColor = System.Drawing.Color.White
        Me.Label_P78_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P78_02.ForeColor = System.Drawing.Color.Black
        Me.Label_P78_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P78_02.Name = "Label_P78_02"
        Me.Label_P78_02.Size = New System.Drawing.Size(328, 36)
        Me.Label_P78_02.TabIndex = 46
        Me.Label_P78_02.Text = "¿Es de aplicación la sección HS 2 (""Recogida y evacuación de residuos"")? (Ver inf" & _
            "ormación)"
        Me.Radio_P01_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_01_No.Checked = True
        Me.Radio_P01_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_01_No.Location = New System.Drawing.Point(8, 72)
        Me.Radio_P01_01_No.Name = "Radio_P01_01_No"
        Me.Radio_P01_01_No.Size = New System.Drawing.Size(288, 17)
        Me.Radio_P01_01_No.TabIndex = 1
        Me.Radio_P01_01_No.TabStop = True
        Me.Radio_P01_01_No.Tag = "2"
        Me.Radio_P01_01_No.Text = "No"
        Me.Radio_P01_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P01_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_01_Si.Location = New System.Drawing.Point(8, 56)
        Me.Radio_P01_01_Si.Name = "Radio_P01_01_Si"
        Me.Radio_P01_01_Si.Size = New System.Drawing.Size(288, 17)
        Me.Radio_P01_01_Si.TabIndex = 0
        Me.Radio_P01_01_Si.Tag = "1"
        Me.Radio_P01_01_Si.Text = "Si"
        Me.Control_informacion_P01_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P01_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P01_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P01_01.Name = "Control_informacion_P01_01"
        Me.Control_informacion_P01_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P01_01.TabIndex = 47
        Me.Panel_DB_HS2_00_indice.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_00_indice.Controls.Add(Me.Lbl_P77_05)
        Me.Panel_DB_HS2_00_indice.Controls.Add(Me.Lbl_P77_04)
        Me.Panel_DB_HS2_00_indice.Controls.Add(Me.Lbl_P77_03)
        Me.Panel_DB_HS2_00_indice.Controls.Add(Me.Lbl_P77_02)
        Me.Panel_DB_HS2_00_indice.Controls.Add(Me.Lbl_P77_01)
        Me.Panel_DB_HS2_00_indice.Controls.Add(Me.Panel_indice_P77)
        Me.Panel_DB_HS2_00_indice.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_00_indice.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_00_indice.Name = "Panel_DB_HS2_00_indice"
        Me.Panel_DB_HS2_00_indice.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_00_indice.TabIndex = 500
        Me.Lbl_P77_05.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lbl_P77_05.Location = New System.Drawing.Point(676, 116)
        Me.Lbl_P77_05.Name = "Lbl_P77_05"
        Me.Lbl_P77_05.Size = New System.Drawing.Size(20, 32)
        Me.Lbl_P77_05.TabIndex = 131
        Me.Lbl_P77_04.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lbl_P77_04.Location = New System.Drawing.Point(110, 112)
        Me.Lbl_P77_04.Name = "Lbl_P77_04"
        Me.Lbl_P77_04.Size = New System.Drawing.Size(20, 40)
        Me.Lbl_P77_04.TabIndex = 130
        Me.Lbl_P77_03.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P77_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_03.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_03.Location = New System.Drawing.Point(128, 116)
        Me.Lbl_P77_03.Name = "Lbl_P77_03"
        Me.Lbl_P77_03.Size = New System.Drawing.Size(552, 32)
        Me.Lbl_P77_03.TabIndex = 126
        Me.Lbl_P77_03.Text = "Salubridad"
        Me.Lbl_P77_02.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_02.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_02.Location = New System.Drawing.Point(524, 60)
        Me.Lbl_P77_02.Name = "Lbl_P77_02"
        Me.Lbl_P77_02.Size = New System.Drawing.Size(168, 56)
        Me.Lbl_P77_02.TabIndex = 129
        Me.Lbl_P77_02.Text = "HS"
        Me.Lbl_P77_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_P77_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_01.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_01.Location = New System.Drawing.Point(120, 64)
        Me.Lbl_P77_01.Name = "Lbl_P77_01"
        Me.Lbl_P77_01.Size = New System.Drawing.Size(428, 56)
        Me.Lbl_P77_01.TabIndex = 128
        Me.Lbl_P77_01.Text = "Documento Básico "
        Me.Lbl_P77_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel_indice_P77.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_P77_11)
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_P77_10)
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_P77_09)
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_P77_08)
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_P77_07)
        Me.Panel_indice_P77.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_indice_P77.Location = New System.Drawing.Point(128, 144)
        Me.Panel_indice_P77.Name = "Panel_indice_P77"
        Me.Panel_indice_P77.Size = New System.Drawing.Size(552, 345)
        Me.Panel_indice_P77.TabIndex = 127
        Me.Lbl_P77_11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_11.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_11.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_P77_11.Location = New System.Drawing.Point(4, 136)
        Me.Lbl_P77_11.Name = "Lbl_P77_11"
        Me.Lbl_P77_11.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_P77_11.TabIndex = 4
        Me.Lbl_P77_11.Text = "HS 5 Evacuación de aguas"
        Me.Lbl_P77_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_10.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_10.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_P77_10.Location = New System.Drawing.Point(4, 106)
        Me.Lbl_P77_10.Name = "Lbl_P77_10"
        Me.Lbl_P77_10.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_P77_10.TabIndex = 3
        Me.Lbl_P77_10.Text = "HS 4 Suministro de agua"
        Me.Lbl_P77_09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_09.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_09.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_P77_09.Location = New System.Drawing.Point(4, 76)
        Me.Lbl_P77_09.Name = "Lbl_P77_09"
        Me.Lbl_P77_09.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_P77_09.TabIndex = 2
        Me.Lbl_P77_09.Text = "HS 3 Calidad del aire interior"
        Me.Lbl_P77_08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_08.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_08.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P77_08.Location = New System.Drawing.Point(4, 46)
        Me.Lbl_P77_08.Name = "Lbl_P77_08"
        Me.Lbl_P77_08.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_P77_08.TabIndex = 1
        Me.Lbl_P77_08.Text = "HS 2 Recogida y evacuación de residuos"
        Me.Lbl_P77_07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_07.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_07.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_P77_07.Location = New System.Drawing.Point(4, 16)
        Me.Lbl_P77_07.Name = "Lbl_P77_07"
        Me.Lbl_P77_07.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_P77_07.TabIndex = 0
        Me.Lbl_P77_07.Text = "HS 1 Protección frente a la humedad"
        Me.Panel_DB_HS2_02.Controls.Add(Me.Label73)
        Me.Panel_DB_HS2_02.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel_DB_HS2_02.Controls.Add(Me.TPanel_P01_01_01)
        Me.Panel_DB_HS2_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel_DB_HS2_02.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_02.Name = "Panel_DB_HS2_02"
        Me.Panel_DB_HS2_02.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_02.TabIndex = 503
        Me.Label73.BackColor = System.Drawing.Color.White
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(5, 8)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(807, 40)
        Me.Label73.TabIndex = 320
        Me.Label73.Text = "Sección HS 2 Recogida y evacuación de residuos"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label12)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 56)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 318
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(676, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "¿De que manera desea describir y justificar la Sección 2 ""Recogida y evacuación d" & _
            "e residuos"" del DB-HS?"
        Me.Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_asistencia.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_asistencia.Location = New System.Drawing.Point(16, 32)
        Me.Radio_01_asistencia.Name = "Radio_01_asistencia"
        Me.Radio_01_asistencia.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_asistencia.TabIndex = 3
        Me.Radio_01_asistencia.Tag = "1"
        Me.Radio_01_asistencia.Text = "Mediante asistencia del programa"
        Me.Radio_01_texto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_texto.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_texto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_texto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_texto.Location = New System.Drawing.Point(16, 52)
        Me.Radio_01_texto.Name = "Radio_01_texto"
        Me.Radio_01_texto.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_texto.TabIndex = 2
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        Me.TPanel_P01_01_01.Alto_fijo = 374
        Me.TPanel_P01_01_01.Ancho_fijo = 725
        Me.TPanel_P01_01_01.Controls.Add(Me.TextControl_011)
        Me.TPanel_P01_01_01.DATO10 = Nothing
        Me.TPanel_P01_01_01.DATO11 = Nothing
        Me.TPanel_P01_01_01.DATO11a = Nothing
        Me.TPanel_P01_01_01.DATO12 = Nothing
        Me.TPanel_P01_01_01.DATO3 = Nothing
        Me.TPanel_P01_01_01.DATO8 = Nothing
        Me.TPanel_P01_01_01.DATO9 = Nothing
        Me.TPanel_P01_01_01.Location = New System.Drawing.Point(45, 140)
    End Sub

End Class
