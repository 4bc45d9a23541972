Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    '''<summary>
    '''Requerido por el Diseñador de Windows Forms
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'Groupb172
        '
        Me.Groupb172.Name = "Groupb172"
        Me.Groupb172.Size = New System.Drawing.Size(809, 456)
        Me.Groupb172.TabIndex = 139
        Me.Groupb172.TabStop = False
        Me.Groupb172.Text = "Condiciones particulares de los elementos (artículo 3.2)"
        '
        'Groupb180
        '
        Me.Groupb180.BackColor = System.Drawing.Color.White
        Me.Groupb180.BorderColor = System.Drawing.Color.Black
        Me.Groupb180.Controls.Add(Me.TPanel_P35_04)
        Me.Groupb180.Controls.Add(Me.Groupb182)
        Me.Groupb180.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb180.Location = New System.Drawing.Point(4, 298)
        Me.Groupb180.Name = "Groupb180"
        Me.Groupb180.Size = New System.Drawing.Size(801, 154)
        Me.Groupb180.TabIndex = 193
        Me.Groupb180.TabStop = False
        Me.Groupb180.Text = "Ventanas y puertas exteriores (3.2.6)"
        '
        'TPanel_P35_04
        '
        Me.TPanel_P35_04.Alto_fijo = 107
        Me.TPanel_P35_04.Ancho_fijo = 378
        Me.TPanel_P35_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P35_04.Controls.Add(Me.Groupb181)
        Me.TPanel_P35_04.DATO10 = Nothing
        Me.TPanel_P35_04.DATO11 = Nothing
        Me.TPanel_P35_04.DATO11a = Nothing
        Me.TPanel_P35_04.DATO12 = Nothing
        Me.TPanel_P35_04.DATO3 = Nothing
        Me.TPanel_P35_04.DATO8 = Nothing
        Me.TPanel_P35_04.DATO9 = Nothing
        Me.TPanel_P35_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P35_04.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P35_04.Name = "TPanel_P35_04"
        Me.TPanel_P35_04.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P35_04.TabIndex = 190
        Me.TPanel_P35_04.Visible = False
        '
        'Groupb181
        '
        Me.Groupb181.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb181.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb181.Controls.Add(Me.Control_informacion_P35_03)
        Me.Groupb181.Controls.Add(Me.Control_advertencia_P35_04)
        Me.Groupb181.Controls.Add(Me.Radio_P35_02_Si_01_Si)
        Me.Groupb181.Controls.Add(Me.Radio_P35_02_Si_01_No)
        Me.Groupb181.Controls.Add(Me.Label190)
        Me.Groupb181.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb181.ForeColor = System.Drawing.Color.Black
        Me.Groupb181.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb181.Name = "Groupb181"
        Me.Groupb181.Size = New System.Drawing.Size(380, 116)
        Me.Groupb181.TabIndex = 187
        Me.Groupb181.TabStop = False
        Me.Groupb181.Text = Nothing
        '
        'Control_informacion_P35_03
        '
        Me.Control_informacion_P35_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P35_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P35_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P35_03.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P35_03.Name = "Control_informacion_P35_03"
        Me.Control_informacion_P35_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P35_03.TabIndex = 77
        '
        'Control_advertencia_P35_04
        '
        Me.Control_advertencia_P35_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P35_04.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P35_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P35_04.Name = "Control_advertencia_P35_04"
        Me.Control_advertencia_P35_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P35_04.TabIndex = 76
        Me.Control_advertencia_P35_04.Visible = False
        '
        'Radio_P35_02_Si_01_Si
        '
        Me.Radio_P35_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_02_Si_01_Si.Checked = True
        Me.Radio_P35_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_02_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P35_02_Si_01_Si.Name = "Radio_P35_02_Si_01_Si"
        Me.Radio_P35_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_02_Si_01_Si.TabIndex = 74
        Me.Radio_P35_02_Si_01_Si.TabStop = True
        Me.Radio_P35_02_Si_01_Si.Tag = "1"
        Me.Radio_P35_02_Si_01_Si.Text = "Si"
        '
        'Radio_P35_02_Si_01_No
        '
        Me.Radio_P35_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_02_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P35_02_Si_01_No.Name = "Radio_P35_02_Si_01_No"
        Me.Radio_P35_02_Si_01_No.sAdvertencia = "Control_advertencia_P35_04"
        Me.Radio_P35_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_02_Si_01_No.TabIndex = 75
        Me.Radio_P35_02_Si_01_No.Tag = "2"
        Me.Radio_P35_02_Si_01_No.Text = "No"
        '
        'Label190
        '
        Me.Label190.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(8, 12)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(342, 60)
        Me.Label190.TabIndex = 73
        Me.Label190.Text = "¿Estas ventanas o puertas exteriores estarán en contacto con un espacio que tenga" & _
            " las mismas características que el exigido para las aberturas de admisión? (aparta" & _
            "do 3.2.6.1 HS3)"
        '
        'Groupb182
        '
        Me.Groupb182.BackColor = System.Drawing.Color.White
        Me.Groupb182.BorderColor = System.Drawing.Color.Black
        Me.Groupb182.Controls.Add(Me.Radio_P35_02_Si)
        Me.Groupb182.Controls.Add(Me.Radio_P35_02_No)
        Me.Groupb182.Controls.Add(Me.Label191)
        Me.Groupb182.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb182.Location = New System.Drawing.Point(4, 20)
        Me.Groupb182.Name = "Groupb182"
        Me.Groupb182.Size = New System.Drawing.Size(380, 116)
        Me.Groupb182.TabIndex = 189
        Me.Groupb182.TabStop = False
        Me.Groupb182.Text = Nothing
        '
        'Radio_P35_02_Si
        '
        Me.Radio_P35_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P35_02_Si.Name = "Radio_P35_02_Si"
        Me.Radio_P35_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_02_Si.sPanel = "TPanel_P35_04"
        Me.Radio_P35_02_Si.TabIndex = 74
        Me.Radio_P35_02_Si.Tag = "1"
        Me.Radio_P35_02_Si.Text = "Si"
        '
        'Radio_P35_02_No
        '
        Me.Radio_P35_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_02_No.Checked = True
        Me.Radio_P35_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P35_02_No.Name = "Radio_P35_02_No"
        Me.Radio_P35_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_02_No.TabIndex = 75
        Me.Radio_P35_02_No.TabStop = True
        Me.Radio_P35_02_No.Tag = "2"
        Me.Radio_P35_02_No.Text = "No"
        '
        'Label191
        '
        Me.Label191.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(8, 12)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(342, 60)
        Me.Label191.TabIndex = 73
        Me.Label191.Text = "¿Existen ventanas y puertas exteriores que se dispongan para la ventilación natur" & _
            "al complementaria? (apartado 3.2.6.1 HS3)"
        '
        'Groupb174
        '
        Me.Groupb174.BackColor = System.Drawing.Color.White
        Me.Groupb174.BorderColor = System.Drawing.Color.Black
        Me.Groupb174.Controls.Add(Me.TPanel_P35_03)
        Me.Groupb174.Controls.Add(Me.TPanel_P35_01)
        Me.Groupb174.Controls.Add(Me.Groupb178)
        Me.Groupb174.Controls.Add(Me.TPanel_P35_02)
        Me.Groupb174.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb174.Location = New System.Drawing.Point(4, 22)
        Me.Groupb174.Name = "Groupb174"
        Me.Groupb174.Size = New System.Drawing.Size(801, 272)
        Me.Groupb174.TabIndex = 192
        Me.Groupb174.TabStop = False
        Me.Groupb174.Text = "Aspiradores híbridos, aspiradores mecánicos y extractores (3.2.5)"
        '
        'TPanel_P35_03
        '
        Me.TPanel_P35_03.Alto_fijo = 121
        Me.TPanel_P35_03.Ancho_fijo = 378
        Me.TPanel_P35_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P35_03.Controls.Add(Me.Groupb234)
        Me.TPanel_P35_03.DATO10 = Nothing
        Me.TPanel_P35_03.DATO11 = Nothing
        Me.TPanel_P35_03.DATO11a = Nothing
        Me.TPanel_P35_03.DATO12 = Nothing
        Me.TPanel_P35_03.DATO3 = Nothing
        Me.TPanel_P35_03.DATO8 = Nothing
        Me.TPanel_P35_03.DATO9 = Nothing
        Me.TPanel_P35_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P35_03.Location = New System.Drawing.Point(5, 124)
        Me.TPanel_P35_03.Name = "TPanel_P35_03"
        Me.TPanel_P35_03.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P35_03.TabIndex = 191
        Me.TPanel_P35_03.Visible = False
        '
        'Groupb234
        '
        Me.Groupb234.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb234.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb234.Controls.Add(Me.Control_advertencia_P35_03)
        Me.Groupb234.Controls.Add(Me.Radio_P35_01_Si_03_Si)
        Me.Groupb234.Controls.Add(Me.Radio_P35_01_Si_03_No)
        Me.Groupb234.Controls.Add(Me.Label261)
        Me.Groupb234.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb234.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb234.Name = "Groupb234"
        Me.Groupb234.Size = New System.Drawing.Size(380, 130)
        Me.Groupb234.TabIndex = 186
        Me.Groupb234.TabStop = False
        Me.Groupb234.Text = Nothing
        '
        'Control_advertencia_P35_03
        '
        Me.Control_advertencia_P35_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P35_03.Location = New System.Drawing.Point(352, 102)
        Me.Control_advertencia_P35_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P35_03.Name = "Control_advertencia_P35_03"
        Me.Control_advertencia_P35_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P35_03.TabIndex = 76
        Me.Control_advertencia_P35_03.Visible = False
        '
        'Radio_P35_01_Si_03_Si
        '
        Me.Radio_P35_01_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si_03_Si.Checked = True
        Me.Radio_P35_01_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_01_Si_03_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P35_01_Si_03_Si.Name = "Radio_P35_01_Si_03_Si"
        Me.Radio_P35_01_Si_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_01_Si_03_Si.TabIndex = 74
        Me.Radio_P35_01_Si_03_Si.TabStop = True
        Me.Radio_P35_01_Si_03_Si.Tag = "1"
        Me.Radio_P35_01_Si_03_Si.Text = "Si"
        '
        'Radio_P35_01_Si_03_No
        '
        Me.Radio_P35_01_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_01_Si_03_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P35_01_Si_03_No.Name = "Radio_P35_01_Si_03_No"
        Me.Radio_P35_01_Si_03_No.sAdvertencia = "Control_advertencia_P35_03"
        Me.Radio_P35_01_Si_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_01_Si_03_No.TabIndex = 75
        Me.Radio_P35_01_Si_03_No.Tag = "2"
        Me.Radio_P35_01_Si_03_No.Text = "No"
        '
        'Label261
        '
        Me.Label261.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(8, 12)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(340, 74)
        Me.Label261.TabIndex = 73
        Me.Label261.Text = "¿Se dispondrá un sistema automático que actúe de tal forma que todos los aspirado" & _
            "res híbridos y mecánicos de cada vivienda funcionen simultáneamente o bien se ad" & _
            "optará otra solución que impida la inversión del desplazamiento del aire en todos" & _
            " los puntos? (apartado 3.2.5.3 HS3)"
        '
        'TPanel_P35_01
        '
        Me.TPanel_P35_01.Alto_fijo = 91
        Me.TPanel_P35_01.Ancho_fijo = 378
        Me.TPanel_P35_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P35_01.Controls.Add(Me.Groupb176)
        Me.TPanel_P35_01.DATO10 = Nothing
        Me.TPanel_P35_01.DATO11 = Nothing
        Me.TPanel_P35_01.DATO11a = Nothing
        Me.TPanel_P35_01.DATO12 = Nothing
        Me.TPanel_P35_01.DATO3 = Nothing
        Me.TPanel_P35_01.DATO8 = Nothing
        Me.TPanel_P35_01.DATO9 = Nothing
        Me.TPanel_P35_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P35_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P35_01.Name = "TPanel_P35_01"
        Me.TPanel_P35_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P35_01.TabIndex = 190
        Me.TPanel_P35_01.Visible = False
        '
        'Groupb176
        '
        Me.Groupb176.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb176.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb176.Controls.Add(Me.Control_informacion_P35_01)
        Me.Groupb176.Controls.Add(Me.Control_advertencia_P35_01)
        Me.Groupb176.Controls.Add(Me.Radio_P35_01_Si_01_Si)
        Me.Groupb176.Controls.Add(Me.Radio_P35_01_Si_01_No)
        Me.Groupb176.Controls.Add(Me.Label187)
        Me.Groupb176.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb176.ForeColor = System.Drawing.Color.Black
        Me.Groupb176.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb176.Name = "Groupb176"
        Me.Groupb176.Size = New System.Drawing.Size(380, 100)
        Me.Groupb176.TabIndex = 187
        Me.Groupb176.TabStop = False
        Me.Groupb176.Text = Nothing
        '
        'Control_informacion_P35_01
        '
        Me.Control_informacion_P35_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P35_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P35_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P35_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P35_01.Name = "Control_informacion_P35_01"
        Me.Control_informacion_P35_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P35_01.TabIndex = 77
        '
        'Control_advertencia_P35_01
        '
        Me.Control_advertencia_P35_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P35_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P35_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P35_01.Name = "Control_advertencia_P35_01"
        Me.Control_advertencia_P35_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P35_01.TabIndex = 76
        Me.Control_advertencia_P35_01.Visible = False
        '
        'Radio_P35_01_Si_01_Si
        '
        Me.Radio_P35_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si_01_Si.Checked = True
        Me.Radio_P35_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P35_01_Si_01_Si.Name = "Radio_P35_01_Si_01_Si"
        Me.Radio_P35_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_01_Si_01_Si.TabIndex = 74
        Me.Radio_P35_01_Si_01_Si.TabStop = True
        Me.Radio_P35_01_Si_01_Si.Tag = "1"
        Me.Radio_P35_01_Si_01_Si.Text = "Si"
        '
        'Radio_P35_01_Si_01_No
        '
        Me.Radio_P35_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P35_01_Si_01_No.Name = "Radio_P35_01_Si_01_No"
        Me.Radio_P35_01_Si_01_No.sAdvertencia = "Control_advertencia_P35_01"
        Me.Radio_P35_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_01_Si_01_No.TabIndex = 75
        Me.Radio_P35_01_Si_01_No.Tag = "2"
        Me.Radio_P35_01_Si_01_No.Text = "No"
        '
        'Label187
        '
        Me.Label187.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(8, 12)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(342, 44)
        Me.Label187.TabIndex = 73
        Me.Label187.Text = "¿Los aspiradores mecánicos y los aspiradores híbridos se dispondrán en un lugar a" & _
            "ccesible para realizar su limpieza? (apartado 3.2.5.1 HS3)"
        '
        'Groupb178
        '
        Me.Groupb178.BackColor = System.Drawing.Color.White
        Me.Groupb178.BorderColor = System.Drawing.Color.Black
        Me.Groupb178.Controls.Add(Me.Radio_P35_01_Si)
        Me.Groupb178.Controls.Add(Me.Radio_P35_01_No)
        Me.Groupb178.Controls.Add(Me.Label188)
        Me.Groupb178.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb178.Location = New System.Drawing.Point(4, 20)
        Me.Groupb178.Name = "Groupb178"
        Me.Groupb178.Size = New System.Drawing.Size(380, 100)
        Me.Groupb178.TabIndex = 189
        Me.Groupb178.TabStop = False
        Me.Groupb178.Text = Nothing
        '
        'Radio_P35_01_Si
        '
        Me.Radio_P35_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P35_01_Si.Name = "Radio_P35_01_Si"
        Me.Radio_P35_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_01_Si.TabIndex = 74
        Me.Radio_P35_01_Si.Tag = "1"
        Me.Radio_P35_01_Si.Text = "Si"
        '
        'Radio_P35_01_No
        '
        Me.Radio_P35_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_No.Checked = True
        Me.Radio_P35_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P35_01_No.Name = "Radio_P35_01_No"
        Me.Radio_P35_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_01_No.TabIndex = 75
        Me.Radio_P35_01_No.TabStop = True
        Me.Radio_P35_01_No.Tag = "2"
        Me.Radio_P35_01_No.Text = "No"
        '
        'Label188
        '
        Me.Label188.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(8, 12)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(342, 30)
        Me.Label188.TabIndex = 73
        Me.Label188.Text = "¿Existen Aspiradores híbridos, aspiradores mecánicos o extractores?"
        '
        'TPanel_P35_02
        '
        Me.TPanel_P35_02.Alto_fijo = 121
        Me.TPanel_P35_02.Ancho_fijo = 378
        Me.TPanel_P35_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P35_02.Controls.Add(Me.Groupb179)
        Me.TPanel_P35_02.DATO10 = Nothing
        Me.TPanel_P35_02.DATO11 = Nothing
        Me.TPanel_P35_02.DATO11a = Nothing
        Me.TPanel_P35_02.DATO12 = Nothing
        Me.TPanel_P35_02.DATO3 = Nothing
        Me.TPanel_P35_02.DATO8 = Nothing
        Me.TPanel_P35_02.DATO9 = Nothing
        Me.TPanel_P35_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P35_02.Location = New System.Drawing.Point(418, 124)
        Me.TPanel_P35_02.Name = "TPanel_P35_02"
        Me.TPanel_P35_02.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P35_02.TabIndex = 188
        Me.TPanel_P35_02.Visible = False
        '
        'Groupb179
        '
        Me.Groupb179.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb179.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb179.Controls.Add(Me.Control_informacion_P35_02)
        Me.Groupb179.Controls.Add(Me.Control_advertencia_P35_02)
        Me.Groupb179.Controls.Add(Me.Radio_P35_01_Si_02_Si)
        Me.Groupb179.Controls.Add(Me.Radio_P35_01_Si_02_No)
        Me.Groupb179.Controls.Add(Me.Label189)
        Me.Groupb179.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb179.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb179.Name = "Groupb179"
        Me.Groupb179.Size = New System.Drawing.Size(380, 130)
        Me.Groupb179.TabIndex = 186
        Me.Groupb179.TabStop = False
        Me.Groupb179.Text = Nothing
        '
        'Control_informacion_P35_02
        '
        Me.Control_informacion_P35_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P35_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P35_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P35_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P35_02.Name = "Control_informacion_P35_02"
        Me.Control_informacion_P35_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P35_02.TabIndex = 77
        '
        'Control_advertencia_P35_02
        '
        Me.Control_advertencia_P35_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P35_02.Location = New System.Drawing.Point(352, 102)
        Me.Control_advertencia_P35_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P35_02.Name = "Control_advertencia_P35_02"
        Me.Control_advertencia_P35_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P35_02.TabIndex = 76
        Me.Control_advertencia_P35_02.Visible = False
        '
        'Radio_P35_01_Si_02_Si
        '
        Me.Radio_P35_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si_02_Si.Checked = True
        Me.Radio_P35_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_01_Si_02_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P35_01_Si_02_Si.Name = "Radio_P35_01_Si_02_Si"
        Me.Radio_P35_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_01_Si_02_Si.TabIndex = 74
        Me.Radio_P35_01_Si_02_Si.TabStop = True
        Me.Radio_P35_01_Si_02_Si.Tag = "1"
        Me.Radio_P35_01_Si_02_Si.Text = "Si"
        '
        'Radio_P35_01_Si_02_No
        '
        Me.Radio_P35_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_01_Si_02_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P35_01_Si_02_No.Name = "Radio_P35_01_Si_02_No"
        Me.Radio_P35_01_Si_02_No.sAdvertencia = "Control_advertencia_P35_02"
        Me.Radio_P35_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_01_Si_02_No.TabIndex = 75
        Me.Radio_P35_01_Si_02_No.Tag = "2"
        Me.Radio_P35_01_Si_02_No.Text = "No"
        '
        'Label189
        '
        Me.Label189.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(8, 12)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(342, 60)
        Me.Label189.TabIndex = 73
        Me.Label189.Text = "Previo a los extractores de las cocinas ¿Se dispondrá un filtro de grasas y aceite" & _
            "s dotado de un dispositivo que indique cuando debe reemplazarse o limpiarse dich" & _
            "o filtro? (apartado 3.2.5.2 HS3)"
        '
        'Label184
        '
        Me.Label184.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(8, 12)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(342, 44)
        Me.Label184.TabIndex = 73
        '
        'Groupb175
        '
        Me.Groupb175.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb175.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb175.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb175.ForeColor = System.Drawing.Color.Black
        Me.Groupb175.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb175.Name = "Groupb175"
        Me.Groupb175.Size = New System.Drawing.Size(380, 100)
        Me.Groupb175.TabIndex = 187
        Me.Groupb175.TabStop = False
        Me.Groupb175.Text = Nothing
        '
        'Label185
        '
        Me.Label185.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(8, 12)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(342, 30)
        Me.Label185.TabIndex = 73
        '
        'Label186
        '
        Me.Label186.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(8, 12)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(342, 60)
        Me.Label186.TabIndex = 73
        '
        'Groupb177
        '
        Me.Groupb177.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb177.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb177.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb177.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb177.Name = "Groupb177"
        Me.Groupb177.Size = New System.Drawing.Size(380, 116)
        Me.Groupb177.TabIndex = 186
        Me.Groupb177.TabStop = False
        Me.Groupb177.Text = Nothing
        '
        'Panel_DB_HS3_36
        '
        Me.Panel_DB_HS3_36.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_36.Controls.Add(Me.Label192)
        Me.Panel_DB_HS3_36.Controls.Add(Me.Groupb183)
        Me.Panel_DB_HS3_36.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_36.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_36.Name = "Panel_DB_HS3_36"
        Me.Panel_DB_HS3_36.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_36.TabIndex = 545
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.White
        Me.Label192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label192.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Black
        Me.Label192.Location = New System.Drawing.Point(5, 8)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(807, 40)
        Me.Label192.TabIndex = 128
        Me.Label192.Text = "Dimensionado (artículo 4). Sección HS 3 Calidad del aire interior"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb183
        '
        Me.Groupb183.BackColor = System.Drawing.Color.White
        Me.Groupb183.BorderColor = System.Drawing.Color.Black
        Me.Groupb183.Controls.Add(Me.Ctrl_locais_aberturas_ventilacion_HS3)
        Me.Groupb183.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb183.Location = New System.Drawing.Point(4, 60)
        Me.Groupb183.Name = "Groupb183"
        Me.Groupb183.Size = New System.Drawing.Size(809, 456)
        Me.Groupb183.TabIndex = 139
        Me.Groupb183.TabStop = False
        Me.Groupb183.Text = "Aberturas de ventilación (artículo 4.1)"
        '
        'Ctrl_locais_aberturas_ventilacion_HS3
        '
        Me.Ctrl_locais_aberturas_ventilacion_HS3.BackColor = System.Drawing.Color.White
        Me.Ctrl_locais_aberturas_ventilacion_HS3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_locais_aberturas_ventilacion_HS3.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Ctrl_locais_aberturas_ventilacion_HS3.Locais_programa_de_necesidades = Nothing
        Me.Ctrl_locais_aberturas_ventilacion_HS3.Location = New System.Drawing.Point(8, 28)
        Me.Ctrl_locais_aberturas_ventilacion_HS3.Modificado = False
        Me.Ctrl_locais_aberturas_ventilacion_HS3.Name = "Ctrl_locais_aberturas_ventilacion_HS3"
        Me.Ctrl_locais_aberturas_ventilacion_HS3.Size = New System.Drawing.Size(797, 420)
        Me.Ctrl_locais_aberturas_ventilacion_HS3.TabIndex = 0
        Me.Ctrl_locais_aberturas_ventilacion_HS3.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Obras_e_edificacions
        '
        'Panel_DB_HS3_37
        '
        Me.Panel_DB_HS3_37.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_37.Controls.Add(Me.Label193)
        Me.Panel_DB_HS3_37.Controls.Add(Me.Groupb184)
        Me.Panel_DB_HS3_37.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_37.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_37.Name = "Panel_DB_HS3_37"
        Me.Panel_DB_HS3_37.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_37.TabIndex = 546
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.White
        Me.Label193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label193.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Location = New System.Drawing.Point(5, 8)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(807, 40)
        Me.Label193.TabIndex = 128
        Me.Label193.Text = "Dimensionado (artículo 4). Sección HS 3 Calidad del aire interior"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb184
        '
        Me.Groupb184.BackColor = System.Drawing.Color.White
        Me.Groupb184.BorderColor = System.Drawing.Color.Black
        Me.Groupb184.Controls.Add(Me.Groupb185)
        Me.Groupb184.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb184.Location = New System.Drawing.Point(4, 60)
        Me.Groupb184.Name = "Groupb184"
        Me.Groupb184.Size = New System.Drawing.Size(809, 456)
        Me.Groupb184.TabIndex = 139
        Me.Groupb184.TabStop = False
        Me.Groupb184.Text = "Conductos de extracción (artículo 4.2)"
        '
        'Groupb185
        '
        Me.Groupb185.BackColor = System.Drawing.Color.White
        Me.Groupb185.BorderColor = System.Drawing.Color.Black
        Me.Groupb185.Controls.Add(Me.Ctrl_cond_extraccion_hib_HS3)
        Me.Groupb185.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb185.Location = New System.Drawing.Point(4, 22)
        Me.Groupb185.Name = "Groupb185"
        Me.Groupb185.Size = New System.Drawing.Size(801, 430)
        Me.Groupb185.TabIndex = 192
        Me.Groupb185.TabStop = False
        Me.Groupb185.Text = "Conductos de extracción para ventilación híbrida (4.2.1)"
        '
        'Ctrl_cond_extraccion_hib_HS3
        '
        Me.Ctrl_cond_extraccion_hib_HS3.BackColor = System.Drawing.Color.White
        Me.Ctrl_cond_extraccion_hib_HS3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_cond_extraccion_hib_HS3.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Ctrl_cond_extraccion_hib_HS3.Location = New System.Drawing.Point(8, 28)
        Me.Ctrl_cond_extraccion_hib_HS3.Modificado = True
        Me.Ctrl_cond_extraccion_hib_HS3.Name = "Ctrl_cond_extraccion_hib_HS3"
        Me.Ctrl_cond_extraccion_hib_HS3.Size = New System.Drawing.Size(786, 398)
        Me.Ctrl_cond_extraccion_hib_HS3.TabIndex = 0
        Me.Ctrl_cond_extraccion_hib_HS3.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Obras_e_edificacions
        '
        'Panel_Db_HS3_38
        '
        Me.Panel_Db_HS3_38.BackColor = System.Drawing.Color.White
        Me.Panel_Db_HS3_38.Controls.Add(Me.Label194)
        Me.Panel_Db_HS3_38.Controls.Add(Me.Groupb186)
        Me.Panel_Db_HS3_38.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Db_HS3_38.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Db_HS3_38.Name = "Panel_Db_HS3_38"
        Me.Panel_Db_HS3_38.Size = New System.Drawing.Size(817, 520)
        Me.Panel_Db_HS3_38.TabIndex = 547
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.White
        Me.Label194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label194.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Black
        Me.Label194.Location = New System.Drawing.Point(5, 8)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(807, 40)
        Me.Label194.TabIndex = 128
        Me.Label194.Text = "Dimensionado (artículo 4). Sección HS 3 Calidad del aire interior"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb186
        '
        Me.Groupb186.BackColor = System.Drawing.Color.White
        Me.Groupb186.BorderColor = System.Drawing.Color.Black
        Me.Groupb186.Controls.Add(Me.Groupb187)
        Me.Groupb186.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
