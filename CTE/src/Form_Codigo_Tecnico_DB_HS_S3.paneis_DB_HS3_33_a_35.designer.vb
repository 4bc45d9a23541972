Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))

        '
        'Control_advertencia_P32_02
        '
        Me.Control_advertencia_P32_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P32_02.Name = "Control_advertencia_P32_02"
        Me.Control_advertencia_P32_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P32_02.TabIndex = 77
        Me.Control_advertencia_P32_02.Visible = False
        '
        'Radio_P32_02_Si_01_Si
        '
        Me.Radio_P32_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_02_Si_01_Si.Checked = True
        Me.Radio_P32_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_02_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P32_02_Si_01_Si.Name = "Radio_P32_02_Si_01_Si"
        Me.Radio_P32_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_02_Si_01_Si.TabIndex = 74
        Me.Radio_P32_02_Si_01_Si.TabStop = True
        Me.Radio_P32_02_Si_01_Si.Tag = "1"
        Me.Radio_P32_02_Si_01_Si.Text = "Si"
        '
        'Radio_P32_02_Si_01_No
        '
        Me.Radio_P32_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_02_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P32_02_Si_01_No.Name = "Radio_P32_02_Si_01_No"
        Me.Radio_P32_02_Si_01_No.sAdvertencia = "Control_advertencia_P32_02"
        Me.Radio_P32_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_02_Si_01_No.TabIndex = 75
        Me.Radio_P32_02_Si_01_No.Tag = "2"
        Me.Radio_P32_02_Si_01_No.Text = "No"
        '
        'Label161
        '
        Me.Label161.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(8, 12)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(342, 60)
        Me.Label161.TabIndex = 73
        Me.Label161.Text = "Debido a que se prevé que en las paredes de los conductos pueda alcanzarse la tem" & _
            "peratura de rocío ¿éstos se aislarán térmicamente de tal forma que se evite que " & _
            "se produzcan condensaciones? (apartado 3.2.4.5 HS3)"
        '
        'TPanel_P32_01
        '
        Me.TPanel_P32_01.Alto_fijo = 107
        Me.TPanel_P32_01.Ancho_fijo = 378
        Me.TPanel_P32_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P32_01.Controls.Add(Me.Groupb163)
        Me.TPanel_P32_01.DATO10 = Nothing
        Me.TPanel_P32_01.DATO11 = Nothing
        Me.TPanel_P32_01.DATO11a = Nothing
        Me.TPanel_P32_01.DATO12 = Nothing
        Me.TPanel_P32_01.DATO3 = Nothing
        Me.TPanel_P32_01.DATO8 = Nothing
        Me.TPanel_P32_01.DATO9 = Nothing
        Me.TPanel_P32_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P32_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P32_01.Name = "TPanel_P32_01"
        Me.TPanel_P32_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P32_01.TabIndex = 190
        '
        'Groupb163
        '
        Me.Groupb163.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb163.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb163.Controls.Add(Me.Control_advertencia_P32_01)
        Me.Groupb163.Controls.Add(Me.Radio_P32_01_Si)
        Me.Groupb163.Controls.Add(Me.Radio_P32_01_No)
        Me.Groupb163.Controls.Add(Me.Label162)
        Me.Groupb163.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb163.ForeColor = System.Drawing.Color.Black
        Me.Groupb163.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb163.Name = "Groupb163"
        Me.Groupb163.Size = New System.Drawing.Size(380, 116)
        Me.Groupb163.TabIndex = 187
        Me.Groupb163.TabStop = False
        Me.Groupb163.Text = Nothing
        '
        'Control_advertencia_P32_01
        '
        Me.Control_advertencia_P32_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P32_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P32_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P32_01.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P32_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P32_01.Name = "Control_advertencia_P32_01"
        Me.Control_advertencia_P32_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P32_01.TabIndex = 76
        Me.Control_advertencia_P32_01.Visible = False
        '
        'Radio_P32_01_Si
        '
        Me.Radio_P32_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si.Checked = True
        Me.Radio_P32_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P32_01_Si.Name = "Radio_P32_01_Si"
        Me.Radio_P32_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_01_Si.TabIndex = 74
        Me.Radio_P32_01_Si.TabStop = True
        Me.Radio_P32_01_Si.Tag = "1"
        Me.Radio_P32_01_Si.Text = "Si"
        '
        'Radio_P32_01_No
        '
        Me.Radio_P32_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P32_01_No.Name = "Radio_P32_01_No"
        Me.Radio_P32_01_No.sAdvertencia = "Control_advertencia_P32_01"
        Me.Radio_P32_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_01_No.TabIndex = 75
        Me.Radio_P32_01_No.Tag = "2"
        Me.Radio_P32_01_No.Text = "No"
        '
        'Label162
        '
        Me.Label162.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(8, 12)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(342, 60)
        Me.Label162.TabIndex = 73
        Me.Label162.Text = "¿Los conductos tendrán un acabado que dificulte su ensuciamiento y serán practica" & _
            "bles para su registro y limpieza en la coronación y en el arranque de los tramos " & _
            "verticales? (apartado 3.2.4.4 HS3)"
        '
        'TPanel_P32_02
        '
        Me.TPanel_P32_02.Alto_fijo = 107
        Me.TPanel_P32_02.Ancho_fijo = 378
        Me.TPanel_P32_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P32_02.Controls.Add(Me.Groupb164)
        Me.TPanel_P32_02.DATO10 = Nothing
        Me.TPanel_P32_02.DATO11 = Nothing
        Me.TPanel_P32_02.DATO11a = Nothing
        Me.TPanel_P32_02.DATO12 = Nothing
        Me.TPanel_P32_02.DATO3 = Nothing
        Me.TPanel_P32_02.DATO8 = Nothing
        Me.TPanel_P32_02.DATO9 = Nothing
        Me.TPanel_P32_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P32_02.Location = New System.Drawing.Point(5, 140)
        Me.TPanel_P32_02.Name = "TPanel_P32_02"
        Me.TPanel_P32_02.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P32_02.TabIndex = 188
        '
        'Groupb164
        '
        Me.Groupb164.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb164.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb164.Controls.Add(Me.Radio_P32_02_Si)
        Me.Groupb164.Controls.Add(Me.Radio_P32_02_No)
        Me.Groupb164.Controls.Add(Me.Label166)
        Me.Groupb164.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb164.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb164.Name = "Groupb164"
        Me.Groupb164.Size = New System.Drawing.Size(380, 116)
        Me.Groupb164.TabIndex = 186
        Me.Groupb164.TabStop = False
        Me.Groupb164.Text = Nothing
        '
        'Radio_P32_02_Si
        '
        Me.Radio_P32_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P32_02_Si.Name = "Radio_P32_02_Si"
        Me.Radio_P32_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_02_Si.sPanel = "TPanel_P32_02_01"
        Me.Radio_P32_02_Si.TabIndex = 74
        Me.Radio_P32_02_Si.Tag = "1"
        Me.Radio_P32_02_Si.Text = "Si"
        '
        'Radio_P32_02_No
        '
        Me.Radio_P32_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_02_No.Checked = True
        Me.Radio_P32_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P32_02_No.Name = "Radio_P32_02_No"
        Me.Radio_P32_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_02_No.TabIndex = 75
        Me.Radio_P32_02_No.TabStop = True
        Me.Radio_P32_02_No.Tag = "2"
        Me.Radio_P32_02_No.Text = "No"
        '
        'Label166
        '
        Me.Label166.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(8, 12)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(342, 30)
        Me.Label166.TabIndex = 73
        Me.Label166.Text = "¿Se prevé que en las paredes de los conductos pueda alcanzarse la temperatura de " & _
            "rocío? (apartado 3.2.4.5 HS3)"
        '
        'Panel_DB_HS3_33
        '
        Me.Panel_DB_HS3_33.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_33.Controls.Add(Me.Groupb165)
        Me.Panel_DB_HS3_33.Controls.Add(Me.Label167)
        Me.Panel_DB_HS3_33.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_33.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_33.Name = "Panel_DB_HS3_33"
        Me.Panel_DB_HS3_33.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_33.TabIndex = 542
        '
        'Groupb165
        '
        Me.Groupb165.BackColor = System.Drawing.Color.White
        Me.Groupb165.BorderColor = System.Drawing.Color.Black
        Me.Groupb165.Controls.Add(Me.Groupb166)
        Me.Groupb165.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb165.Location = New System.Drawing.Point(4, 60)
        Me.Groupb165.Name = "Groupb165"
        Me.Groupb165.Size = New System.Drawing.Size(809, 456)
        Me.Groupb165.TabIndex = 139
        Me.Groupb165.TabStop = False
        Me.Groupb165.Text = "Condiciones particulares de los elementos (artículo 3.2)"
        '
        'Groupb166
        '
        Me.Groupb166.BackColor = System.Drawing.Color.White
        Me.Groupb166.BorderColor = System.Drawing.Color.Black
        Me.Groupb166.Controls.Add(Me.TransPanel12)
        Me.Groupb166.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb166.Location = New System.Drawing.Point(4, 22)
        Me.Groupb166.Name = "Groupb166"
        Me.Groupb166.Size = New System.Drawing.Size(801, 430)
        Me.Groupb166.TabIndex = 191
        Me.Groupb166.TabStop = False
        Me.Groupb166.Text = "Conductos de extracción para ventilación mecánica (3.2.4)"
        '
        'TransPanel12
        '
        Me.TransPanel12.Alto_fijo = 249
        Me.TransPanel12.Ancho_fijo = 791
        Me.TransPanel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel12.Controls.Add(Me.Groupb168)
        Me.TransPanel12.DATO10 = Nothing
        Me.TransPanel12.DATO11 = Nothing
        Me.TransPanel12.DATO11a = Nothing
        Me.TransPanel12.DATO12 = Nothing
        Me.TransPanel12.DATO3 = Nothing
        Me.TransPanel12.DATO8 = Nothing
        Me.TransPanel12.DATO9 = Nothing
        Me.TransPanel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel12.Location = New System.Drawing.Point(4, 28)
        Me.TransPanel12.Name = "TransPanel12"
        Me.TransPanel12.Size = New System.Drawing.Size(791, 249)
        Me.TransPanel12.TabIndex = 193
        '
        'Groupb168
        '
        Me.Groupb168.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb168.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb168.Controls.Add(Me.Label169)
        Me.Groupb168.Controls.Add(Me.Label170)
        Me.Groupb168.Controls.Add(Me.Label171)
        Me.Groupb168.Controls.Add(Me.Label172)
        Me.Groupb168.Controls.Add(Me.Label173)
        Me.Groupb168.Controls.Add(Me.Label174)
        Me.Groupb168.Controls.Add(Me.Label175)
        Me.Groupb168.Controls.Add(Me.Label176)
        Me.Groupb168.Controls.Add(Me.Label177)
        Me.Groupb168.Controls.Add(Me.Radio_P33_01_Si)
        Me.Groupb168.Controls.Add(Me.Radio_P33_01_No)
        Me.Groupb168.Controls.Add(Me.Control_advertencia_P33_01)
        Me.Groupb168.Controls.Add(Me.Label178)
        Me.Groupb168.Controls.Add(Me.Label179)
        Me.Groupb168.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb168.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb168.Name = "Groupb168"
        Me.Groupb168.Size = New System.Drawing.Size(793, 258)
        Me.Groupb168.TabIndex = 166
        Me.Groupb168.TabStop = False
        Me.Groupb168.Text = Nothing
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label169.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(44, 186)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(718, 28)
        Me.Label169.TabIndex = 111
        Me.Label169.Text = "Elementos pasantes que aporten una resistencia al menos igual a la del elemento a" & _
            "travesado, por ejemplo, conductos de ventilación EI t (i<->o) siendo t el tiempo " & _
            "de resistencia al fuego requerida al elemento de compartimentación atravesado."
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label170.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(26, 186)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(16, 16)
        Me.Label170.TabIndex = 110
        Me.Label170.Text = "b)"
        '
        'Label171
        '
        Me.Label171.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(26, 144)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(16, 16)
        Me.Label171.TabIndex = 108
        Me.Label171.Text = "a)"
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label172.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(28, 96)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(734, 44)
        Me.Label172.TabIndex = 107
        Me.Label172.Text = "La resistencia al fuego requerida a los elementos de compartimentación de incendi" & _
            "os se debe mantener en los puntos en los que dichos elementos son atravesados po" & _
            "r elementos de las instalaciones, tales como cables, tuberías, conducciones, con" & _
            "ductos de ventilación, etc. Para ello puede optarse por una de las siguientes al" & _
            "ternativas:"
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label173.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(12, 96)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(16, 16)
        Me.Label173.TabIndex = 106
        Me.Label173.Text = "3."
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label174.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(28, 78)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(734, 16)
        Me.Label174.TabIndex = 105
        Me.Label174.Text = "Independientemente de lo anterior, se limita a tres plantas y a 10 m el desarroll" & _
            "o vertical de las cámaras no estancas (ventiladas)."
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label175.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(12, 78)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(16, 16)
        Me.Label175.TabIndex = 104
        Me.Label175.Text = "2."
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label176.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(28, 32)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(734, 44)
        Me.Label176.TabIndex = 101
        Me.Label176.Text = "La compartimentación contra incendios de los espacios ocupables debe tener contin" & _
            "uidad en los espacios ocultos, tales como patinillos, cámaras, falsos techos, su" & _
            "elos elevados, etc., salvo cuando éstos estén compartimentados respecto de los p" & _
            "rimeros al menos con la misma resistencia al fuego, pudiendo reducirse ésta a la" & _
            " mitad en los registros para mantenimiento."
        '
        'Label177
        '
        Me.Label177.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(12, 32)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(16, 16)
        Me.Label177.TabIndex = 100
        Me.Label177.Text = "1."
        '
        'Radio_P33_01_Si
        '
        Me.Radio_P33_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_Si.Checked = True
        Me.Radio_P33_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P33_01_Si.Location = New System.Drawing.Point(16, 218)
        Me.Radio_P33_01_Si.Name = "Radio_P33_01_Si"
        Me.Radio_P33_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P33_01_Si.TabIndex = 0
        Me.Radio_P33_01_Si.TabStop = True
        Me.Radio_P33_01_Si.Tag = "1"
        Me.Radio_P33_01_Si.Text = "Si"
        '
        'Radio_P33_01_No
        '
        Me.Radio_P33_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P33_01_No.Location = New System.Drawing.Point(16, 234)
        Me.Radio_P33_01_No.Name = "Radio_P33_01_No"
        Me.Radio_P33_01_No.sAdvertencia = "Control_advertencia_P33_01"
        Me.Radio_P33_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P33_01_No.TabIndex = 1
        Me.Radio_P33_01_No.Tag = "2"
        Me.Radio_P33_01_No.Text = "No"
        '
        'Control_advertencia_P33_01
        '
        Me.Control_advertencia_P33_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P33_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P33_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P33_01.Location = New System.Drawing.Point(764, 230)
        Me.Control_advertencia_P33_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P33_01.Name = "Control_advertencia_P33_01"
        Me.Control_advertencia_P33_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P33_01.TabIndex = 74
        Me.Control_advertencia_P33_01.Visible = False
        '
        'Label178
        '
        Me.Label178.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(8, 12)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(754, 16)
        Me.Label178.TabIndex = 73
        Me.Label178.Text = "¿Los conductos que atraviesen elementos separadores de sectores de incendio cumpl" & _
            "irán estas condiciones? (apartado 3.2.4.6 HS3)"
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label179.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(44, 144)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(718, 40)
        Me.Label179.TabIndex = 109
        Me.Label179.Text = "Disponer un elemento que, en caso de incendio, obture automáticamente la sección " & _
            "de paso y garantice en dicho punto una resistencia al fuego al menos igual a la " & _
            "del elemento atravesado, por ejemplo, una compuerta cortafuegos automática EI t " & _
            "(i<->o) siendo t el tiempo de resistencia al fuego requerida al elemento de compartimentación atravesado, o un dispositivo in" & _
            "tumescente de obturación."
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.White
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label167.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Location = New System.Drawing.Point(5, 8)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(807, 40)
        Me.Label167.TabIndex = 128
        Me.Label167.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS3_34
        '
        Me.Panel_DB_HS3_34.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_34.Controls.Add(Me.Label181)
        Me.Panel_DB_HS3_34.Controls.Add(Me.Groupb170)
        Me.Panel_DB_HS3_34.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_34.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_34.Name = "Panel_DB_HS3_34"
        Me.Panel_DB_HS3_34.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_34.TabIndex = 543
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.White
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label181.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Black
        Me.Label181.Location = New System.Drawing.Point(5, 8)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(807, 40)
        Me.Label181.TabIndex = 128
        Me.Label181.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb170
        '
        Me.Groupb170.BackColor = System.Drawing.Color.White
        Me.Groupb170.BorderColor = System.Drawing.Color.Black
        Me.Groupb170.Controls.Add(Me.Groupb171)
        Me.Groupb170.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb170.Location = New System.Drawing.Point(4, 60)
        Me.Groupb170.Name = "Groupb170"
        Me.Groupb170.Size = New System.Drawing.Size(809, 456)
        Me.Groupb170.TabIndex = 139
        Me.Groupb170.TabStop = False
        Me.Groupb170.Text = "Condiciones particulares de los elementos (artículo 3.2)"
        '
        'Groupb171
        '
        Me.Groupb171.BackColor = System.Drawing.Color.White
        Me.Groupb171.BorderColor = System.Drawing.Color.Black
        Me.Groupb171.Controls.Add(Me.Ctrl_imagen_P34_01)
        Me.Groupb171.Controls.Add(Me.TPanel_P34_01)
        Me.Groupb171.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb171.Location = New System.Drawing.Point(4, 22)
        Me.Groupb171.Name = "Groupb171"
        Me.Groupb171.Size = New System.Drawing.Size(801, 430)
        Me.Groupb171.TabIndex = 191
        Me.Groupb171.TabStop = False
        Me.Groupb171.Text = "Conductos de extracción para ventilación mecánica (3.2.4)"
        '
        'Ctrl_imagen_P34_01
        '
        Me.Ctrl_imagen_P34_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P34_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P34_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P34_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P34_01.Location = New System.Drawing.Point(418, 28)
        Me.Ctrl_imagen_P34_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P34_01.Name = "Ctrl_imagen_P34_01"
        Me.Ctrl_imagen_P34_01.Size = New System.Drawing.Size(378, 227)
        Me.Ctrl_imagen_P34_01.TabIndex = 194
        Me.Ctrl_imagen_P34_01.Titulo = "Figura 3.6 Ejemplos de conductos para la ventilación específica adicional de las c" & _
            "ocinas"
        Me.Ctrl_imagen_P34_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'TPanel_P34_01
        '
        Me.TPanel_P34_01.Alto_fijo = 227
        Me.TPanel_P34_01.Ancho_fijo = 378
        Me.TPanel_P34_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P34_01.Controls.Add(Me.Groupb173)
        Me.TPanel_P34_01.DATO10 = Nothing
        Me.TPanel_P34_01.DATO11 = Nothing
        Me.TPanel_P34_01.DATO11a = Nothing
        Me.TPanel_P34_01.DATO12 = Nothing
        Me.TPanel_P34_01.DATO3 = Nothing
        Me.TPanel_P34_01.DATO8 = Nothing
        Me.TPanel_P34_01.DATO9 = Nothing
        Me.TPanel_P34_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P34_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P34_01.Name = "TPanel_P34_01"
        Me.TPanel_P34_01.Size = New System.Drawing.Size(378, 227)
        Me.TPanel_P34_01.TabIndex = 190
        '
        'Groupb173
        '
        Me.Groupb173.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb173.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb173.Controls.Add(Me.TPanel_P34_01_01)
        Me.Groupb173.Controls.Add(Me.Radio_P34_01_Si)
        Me.Groupb173.Controls.Add(Me.Radio_P34_01_No)
        Me.Groupb173.Controls.Add(Me.Label183)
        Me.Groupb173.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb173.ForeColor = System.Drawing.Color.Black
        Me.Groupb173.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb173.Name = "Groupb173"
        Me.Groupb173.Size = New System.Drawing.Size(380, 236)
        Me.Groupb173.TabIndex = 187
        Me.Groupb173.TabStop = False
        Me.Groupb173.Text = Nothing
        '
        'TPanel_P34_01_01
        '
        Me.TPanel_P34_01_01.Alto_fijo = 135
        Me.TPanel_P34_01_01.Ancho_fijo = 355
        Me.TPanel_P34_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P34_01_01.Controls.Add(Me.Groupb253)
        Me.TPanel_P34_01_01.DATO10 = Nothing
        Me.TPanel_P34_01_01.DATO11 = Nothing
        Me.TPanel_P34_01_01.DATO11a = Nothing
        Me.TPanel_P34_01_01.DATO12 = Nothing
        Me.TPanel_P34_01_01.DATO3 = Nothing
        Me.TPanel_P34_01_01.DATO8 = Nothing
        Me.TPanel_P34_01_01.DATO9 = Nothing
        Me.TPanel_P34_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P34_01_01.Location = New System.Drawing.Point(18, 70)
        Me.TPanel_P34_01_01.Name = "TPanel_P34_01_01"
        Me.TPanel_P34_01_01.Size = New System.Drawing.Size(355, 135)
        Me.TPanel_P34_01_01.TabIndex = 178
        Me.TPanel_P34_01_01.Visible = False
        '
        'Groupb253
        '
        Me.Groupb253.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb253.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb253.Controls.Add(Me.Control_advertencia_P34_01)
        Me.Groupb253.Controls.Add(Me.Label235)
        Me.Groupb253.Controls.Add(Me.Radio_P34_01_Si_01_Si)
        Me.Groupb253.Controls.Add(Me.Radio_P34_01_Si_01_No)
        Me.Groupb253.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb253.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb253.Name = "Groupb253"
        Me.Groupb253.Size = New System.Drawing.Size(357, 144)
        Me.Groupb253.TabIndex = 166
        Me.Groupb253.TabStop = False
        Me.Groupb253.Text = Nothing
        '
        'Control_advertencia_P34_01
        '
        Me.Control_advertencia_P34_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P34_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P34_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P34_01.Location = New System.Drawing.Point(326, 114)
        Me.Control_advertencia_P34_01.mensaxe = "ADVERTENCIA: ""La grava suelta sólo puede emplearse en cubiertas cuya pendiente s" & _
            "ea menor que el 5 %""."
        Me.Control_advertencia_P34_01.Name = "Control_advertencia_P34_01"
        Me.Control_advertencia_P34_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P34_01.TabIndex = 87
        Me.Control_advertencia_P34_01.Visible = False
        '
        'Label235
        '
        Me.Label235.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(8, 12)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(332, 88)
        Me.Label235.TabIndex = 73
        Me.Label235.Text = "En el caso de conducto para la ventilación específica adicional de las cocinas co" & _
            "lectivo, ¿Cada extractor se conectará al conducto mediante un ramal que desembo" & _
            "ca en el conducto de extracción inmediatamente por debajo del ramal siguiente? " & _
            "(véanse los ejemplos de la figura). (apartado 3.2.4.7 HS3)"
        '
        'Radio_P34_01_Si_01_Si
        '
        Me.Radio_P34_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_01_Si_01_Si.Checked = True
        Me.Radio_P34_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P34_01_Si_01_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P34_01_Si_01_Si.Name = "Radio_P34_01_Si_01_Si"
        Me.Radio_P34_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P34_01_Si_01_Si.TabIndex = 0
        Me.Radio_P34_01_Si_01_Si.TabStop = True
        Me.Radio_P34_01_Si_01_Si.Tag = "1"
        Me.Radio_P34_01_Si_01_Si.Text = "Si"
        '
        'Radio_P34_01_Si_01_No
        '
        Me.Radio_P34_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P34_01_Si_01_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P34_01_Si_01_No.Name = "Radio_P34_01_Si_01_No"
        Me.Radio_P34_01_Si_01_No.sAdvertencia = "Control_advertencia_P34_01"
        Me.Radio_P34_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P34_01_Si_01_No.TabIndex = 1
        Me.Radio_P34_01_Si_01_No.Tag = "2"
        Me.Radio_P34_01_Si_01_No.Text = "No"
        '
        'Radio_P34_01_Si
        '
        Me.Radio_P34_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P34_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P34_01_Si.Name = "Radio_P34_01_Si"
        Me.Radio_P34_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P34_01_Si.sPanel = "TPanel_P34_01_01"
        Me.Radio_P34_01_Si.TabIndex = 74
        Me.Radio_P34_01_Si.Tag = "1"
        Me.Radio_P34_01_Si.Text = "Si"
        '
        'Radio_P34_01_No
        '
        Me.Radio_P34_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_01_No.Checked = True
        Me.Radio_P34_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P34_01_No.Location = New System.Drawing.Point(16, 212)
        Me.Radio_P34_01_No.Name = "Radio_P34_01_No"
        Me.Radio_P34_01_No.sAdvertencia = Nothing
        Me.Radio_P34_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P34_01_No.TabIndex = 75
        Me.Radio_P34_01_No.TabStop = True
        Me.Radio_P34_01_No.Tag = "2"
        Me.Radio_P34_01_No.Text = "No"
        '
        'Label183
        '
        Me.Label183.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(8, 12)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(342, 30)
        Me.Label183.TabIndex = 73
        Me.Label183.Text = "¿Existen algún conducto para la ventilación específica adicional de las cocinas co" & _
            "lectivo?"
        '
        'Panel_DB_HS3_35
        '
        Me.Panel_DB_HS3_35.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_35.Controls.Add(Me.Label182)
        Me.Panel_DB_HS3_35.Controls.Add(Me.Groupb172)
        Me.Panel_DB_HS3_35.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_35.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_35.Name = "Panel_DB_HS3_35"
        Me.Panel_DB_HS3_35.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_35.TabIndex = 544
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.White
        Me.Label182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label182.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.Black
        Me.Label182.Location = New System.Drawing.Point(5, 8)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(807, 40)
        Me.Label182.TabIndex = 128
        Me.Label182.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb172
        '
        Me.Groupb172.BackColor = System.Drawing.Color.White
        Me.Groupb172.BorderColor = System.Drawing.Color.Black
        Me.Groupb172.Controls.Add(Me.Groupb180)
        Me.Groupb172.Controls.Add(Me.Groupb174)
        Me.Groupb172.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb172.Location = New System.Drawing.Point(4, 60)
    End Sub

End Class
