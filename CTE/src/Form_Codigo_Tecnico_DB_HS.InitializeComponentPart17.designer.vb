Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        '
        'Radio_P07_01_Si_01_No
        '
        Me.Radio_P07_01_Si_01_No.Name = "Radio_P07_01_Si_01_No"
        Me.Radio_P07_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_01_Si_01_No.TabIndex = 1
        Me.Radio_P07_01_Si_01_No.Tag = "2"
        Me.Radio_P07_01_Si_01_No.Text = "No"
        '
        'Label169
        '
        Me.Label169.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(8, 12)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(336, 74)
        Me.Label169.TabIndex = 73
        Me.Label169.Text = "¿La cubierta dispondrá de un sistema de formación de pendientes cuando la cubiert" & _
            "a sea plana o cuando sea inclinada y su soporte resistente no tenga la pendiente" & _
            " adecuada al tipo de protección y de impermeabilización que se vaya a utilizar? " & _
            " (apartado 2.4.2.1.a)"
        '
        'Panel_DB_HS_08
        '
        Me.Panel_DB_HS_08.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_08.Controls.Add(Me.Label153)
        Me.Panel_DB_HS_08.Controls.Add(Me.Groupb174)
        Me.Panel_DB_HS_08.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_08.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_08.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_08.Name = "Panel_DB_HS_08"
        Me.Panel_DB_HS_08.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_08.TabIndex = 425
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.White
        Me.Label153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label153.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Location = New System.Drawing.Point(5, 8)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(807, 40)
        Me.Label153.TabIndex = 128
        Me.Label153.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb174
        '
        Me.Groupb174.BackColor = System.Drawing.Color.White
        Me.Groupb174.BorderColor = System.Drawing.Color.Black
        Me.Groupb174.Controls.Add(Me.Groupb180)
        Me.Groupb174.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb174.Location = New System.Drawing.Point(4, 60)
        Me.Groupb174.Name = "Groupb174"
        Me.Groupb174.Size = New System.Drawing.Size(809, 456)
        Me.Groupb174.TabIndex = 139
        Me.Groupb174.TabStop = False
        Me.Groupb174.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb180
        '
        Me.Groupb180.BorderColor = System.Drawing.Color.Black
        Me.Groupb180.Controls.Add(Me.TPanel_P08_03_01)
        Me.Groupb180.Controls.Add(Me.TPanel_P08_02)
        Me.Groupb180.Controls.Add(Me.TPanel_P08_01_02)
        Me.Groupb180.Controls.Add(Me.TPanel_P08_01)
        Me.Groupb180.Controls.Add(Me.TPanel_P08_03)
        Me.Groupb180.Controls.Add(Me.TPanel_P08_01_01)
        Me.Groupb180.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb180.Location = New System.Drawing.Point(4, 22)
        Me.Groupb180.Name = "Groupb180"
        Me.Groupb180.Size = New System.Drawing.Size(801, 430)
        Me.Groupb180.TabIndex = 144
        Me.Groupb180.TabStop = False
        Me.Groupb180.Text = "Condiciones de las soluciones constructivas (artículo 2.4.2)"
        '
        'TPanel_P08_03_01
        '
        Me.TPanel_P08_03_01.Alto_fijo = 91
        Me.TPanel_P08_03_01.Ancho_fijo = 378
        Me.TPanel_P08_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_03_01.Controls.Add(Me.Groupb182)
        Me.TPanel_P08_03_01.DATO10 = Nothing
        Me.TPanel_P08_03_01.DATO11 = Nothing
        Me.TPanel_P08_03_01.DATO11a = Nothing
        Me.TPanel_P08_03_01.DATO12 = Nothing
        Me.TPanel_P08_03_01.DATO3 = Nothing
        Me.TPanel_P08_03_01.DATO8 = Nothing
        Me.TPanel_P08_03_01.DATO9 = Nothing
        Me.TPanel_P08_03_01.Location = New System.Drawing.Point(418, 290)
        Me.TPanel_P08_03_01.Name = "TPanel_P08_03_01"
        Me.TPanel_P08_03_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P08_03_01.TabIndex = 177
        Me.TPanel_P08_03_01.Visible = False
        '
        'Groupb182
        '
        Me.Groupb182.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb182.BorderColor = System.Drawing.Color.Black
        Me.Groupb182.Controls.Add(Me.Control_advertencia_P08_04)
        Me.Groupb182.Controls.Add(Me.Radio_P08_03_Si_01_Si)
        Me.Groupb182.Controls.Add(Me.Radio_P08_03_Si_01_No)
        Me.Groupb182.Controls.Add(Me.Label163)
        Me.Groupb182.Controls.Add(Me.Control_informacion_P08_03)
        Me.Groupb182.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb182.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb182.Name = "Groupb182"
        Me.Groupb182.Size = New System.Drawing.Size(380, 100)
        Me.Groupb182.TabIndex = 166
        Me.Groupb182.TabStop = False
        Me.Groupb182.Text = Nothing
        '
        'Control_advertencia_P08_04
        '
        Me.Control_advertencia_P08_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P08_04.Location = New System.Drawing.Point(350, 70)
        Me.Control_advertencia_P08_04.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P08_04.Name = "Control_advertencia_P08_04"
        Me.Control_advertencia_P08_04.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P08_04.TabIndex = 87
        Me.Control_advertencia_P08_04.Visible = False
        '
        'Radio_P08_03_Si_01_Si
        '
        Me.Radio_P08_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_03_Si_01_Si.Checked = True
        Me.Radio_P08_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_03_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P08_03_Si_01_Si.Name = "Radio_P08_03_Si_01_Si"
        Me.Radio_P08_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_03_Si_01_Si.TabIndex = 0
        Me.Radio_P08_03_Si_01_Si.TabStop = True
        Me.Radio_P08_03_Si_01_Si.Tag = "1"
        Me.Radio_P08_03_Si_01_Si.Text = "Si"
        '
        'Radio_P08_03_Si_01_No
        '
        Me.Radio_P08_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_03_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P08_03_Si_01_No.Name = "Radio_P08_03_Si_01_No"
        Me.Radio_P08_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_03_Si_01_No.TabIndex = 1
        Me.Radio_P08_03_Si_01_No.Tag = "2"
        Me.Radio_P08_03_Si_01_No.Text = "No"
        '
        'Label163
        '
        Me.Label163.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(8, 12)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(342, 44)
        Me.Label163.TabIndex = 73
        Me.Label163.Text = "¿La cubierta dispondrá de  una capa separadora bajo la capa de impermeabilización" & _
            "? (apartado 2.4.2.1.e)"
        '
        'Control_informacion_P08_03
        '
        Me.Control_informacion_P08_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P08_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P08_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P08_03.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P08_03.Name = "Control_informacion_P08_03"
        Me.Control_informacion_P08_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P08_03.TabIndex = 174
        '
        'TPanel_P08_02
        '
        Me.TPanel_P08_02.Alto_fijo = 93
        Me.TPanel_P08_02.Ancho_fijo = 378
        Me.TPanel_P08_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_02.Controls.Add(Me.Groupb186)
        Me.TPanel_P08_02.DATO10 = Nothing
        Me.TPanel_P08_02.DATO11 = Nothing
        Me.TPanel_P08_02.DATO11a = Nothing
        Me.TPanel_P08_02.DATO12 = Nothing
        Me.TPanel_P08_02.DATO3 = Nothing
        Me.TPanel_P08_02.DATO8 = Nothing
        Me.TPanel_P08_02.DATO9 = Nothing
        Me.TPanel_P08_02.Location = New System.Drawing.Point(5, 192)
        Me.TPanel_P08_02.Name = "TPanel_P08_02"
        Me.TPanel_P08_02.Size = New System.Drawing.Size(379, 93)
        Me.TPanel_P08_02.TabIndex = 176
        '
        'Groupb186
        '
        Me.Groupb186.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb186.BorderColor = System.Drawing.Color.Black
        Me.Groupb186.Controls.Add(Me.Control_advertencia_P08_03)
        Me.Groupb186.Controls.Add(Me.Radio_P08_02_Si)
        Me.Groupb186.Controls.Add(Me.Radio_P08_02_No)
        Me.Groupb186.Controls.Add(Me.Label168)
        Me.Groupb186.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb186.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb186.Name = "Groupb186"
        Me.Groupb186.Size = New System.Drawing.Size(380, 102)
        Me.Groupb186.TabIndex = 166
        Me.Groupb186.TabStop = False
        Me.Groupb186.Text = Nothing
        '
        'Control_advertencia_P08_03
        '
        Me.Control_advertencia_P08_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P08_03.Location = New System.Drawing.Point(350, 72)
        Me.Control_advertencia_P08_03.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P08_03.Name = "Control_advertencia_P08_03"
        Me.Control_advertencia_P08_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P08_03.TabIndex = 87
        Me.Control_advertencia_P08_03.Visible = False
        '
        'Radio_P08_02_Si
        '
        Me.Radio_P08_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_02_Si.Checked = True
        Me.Radio_P08_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_02_Si.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P08_02_Si.Name = "Radio_P08_02_Si"
        Me.Radio_P08_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_02_Si.TabIndex = 0
        Me.Radio_P08_02_Si.TabStop = True
        Me.Radio_P08_02_Si.Tag = "1"
        Me.Radio_P08_02_Si.Text = "Si"
        '
        'Radio_P08_02_No
        '
        Me.Radio_P08_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_02_No.Location = New System.Drawing.Point(16, 78)
        Me.Radio_P08_02_No.Name = "Radio_P08_02_No"
        Me.Radio_P08_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_02_No.TabIndex = 1
        Me.Radio_P08_02_No.Tag = "2"
        Me.Radio_P08_02_No.Text = "No"
        '
        'Label168
        '
        Me.Label168.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(8, 12)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(342, 44)
        Me.Label168.TabIndex = 73
        Me.Label168.Text = "¿La cubierta dispondrá de un aislante térmico, según se determine en la sección HE" & _
            "1 del DB ""Ahorro de energía""? (apartado 2.4.2.1.d)"
        '
        'TPanel_P08_01_02
        '
        Me.TPanel_P08_01_02.Alto_fijo = 77
        Me.TPanel_P08_01_02.Ancho_fijo = 378
        Me.TPanel_P08_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_01_02.Controls.Add(Me.Groupb185)
        Me.TPanel_P08_01_02.DATO10 = Nothing
        Me.TPanel_P08_01_02.DATO11 = Nothing
        Me.TPanel_P08_01_02.DATO11a = Nothing
        Me.TPanel_P08_01_02.DATO12 = Nothing
        Me.TPanel_P08_01_02.DATO3 = Nothing
        Me.TPanel_P08_01_02.DATO8 = Nothing
        Me.TPanel_P08_01_02.DATO9 = Nothing
        Me.TPanel_P08_01_02.Location = New System.Drawing.Point(418, 110)
        Me.TPanel_P08_01_02.Name = "TPanel_P08_01_02"
        Me.TPanel_P08_01_02.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P08_01_02.TabIndex = 175
        Me.TPanel_P08_01_02.Visible = False
        '
        'Groupb185
        '
        Me.Groupb185.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb185.BorderColor = System.Drawing.Color.Black
        Me.Groupb185.Controls.Add(Me.Control_advertencia_P08_02)
        Me.Groupb185.Controls.Add(Me.Radio_P08_01_Si_02_Si)
        Me.Groupb185.Controls.Add(Me.Radio_P08_01_Si_02_No)
        Me.Groupb185.Controls.Add(Me.Label167)
        Me.Groupb185.Controls.Add(Me.Control_informacion_P08_02)
        Me.Groupb185.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb185.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb185.Name = "Groupb185"
        Me.Groupb185.Size = New System.Drawing.Size(380, 86)
        Me.Groupb185.TabIndex = 166
        Me.Groupb185.TabStop = False
        Me.Groupb185.Text = Nothing
        '
        'Control_advertencia_P08_02
        '
        Me.Control_advertencia_P08_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P08_02.Location = New System.Drawing.Point(350, 56)
        Me.Control_advertencia_P08_02.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P08_02.Name = "Control_advertencia_P08_02"
        Me.Control_advertencia_P08_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P08_02.TabIndex = 87
        Me.Control_advertencia_P08_02.Visible = False
        '
        'Radio_P08_01_Si_02_Si
        '
        Me.Radio_P08_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_Si_02_Si.Checked = True
        Me.Radio_P08_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_Si_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P08_01_Si_02_Si.Name = "Radio_P08_01_Si_02_Si"
        Me.Radio_P08_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_Si_02_Si.TabIndex = 0
        Me.Radio_P08_01_Si_02_Si.TabStop = True
        Me.Radio_P08_01_Si_02_Si.Tag = "1"
        Me.Radio_P08_01_Si_02_Si.Text = "Si"
        '
        'Radio_P08_01_Si_02_No
        '
        Me.Radio_P08_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_Si_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P08_01_Si_02_No.Name = "Radio_P08_01_Si_02_No"
        Me.Radio_P08_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_Si_02_No.TabIndex = 1
        Me.Radio_P08_01_Si_02_No.Tag = "2"
        Me.Radio_P08_01_Si_02_No.Text = "No"
        '
        'Label167
        '
        Me.Label167.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(8, 12)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(342, 30)
        Me.Label167.TabIndex = 73
        Me.Label167.Text = "¿La cubierta dispondrá de  una capa separadora bajo la capa de impermeabilización" & _
            "? (apartado 2.4.2.1.e)"
        '
        'Control_informacion_P08_02
        '
        Me.Control_informacion_P08_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P08_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P08_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P08_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P08_02.Name = "Control_informacion_P08_02"
        Me.Control_informacion_P08_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P08_02.TabIndex = 174
        '
        'TPanel_P08_01
        '
        Me.TPanel_P08_01.Alto_fijo = 159
        Me.TPanel_P08_01.Ancho_fijo = 378
        Me.TPanel_P08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_01.Controls.Add(Me.Groupb183)
        Me.TPanel_P08_01.DATO10 = Nothing
        Me.TPanel_P08_01.DATO11 = Nothing
        Me.TPanel_P08_01.DATO11a = Nothing
        Me.TPanel_P08_01.DATO12 = Nothing
        Me.TPanel_P08_01.DATO3 = Nothing
        Me.TPanel_P08_01.DATO8 = Nothing
        Me.TPanel_P08_01.DATO9 = Nothing
        Me.TPanel_P08_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P08_01.Name = "TPanel_P08_01"
        Me.TPanel_P08_01.Size = New System.Drawing.Size(379, 159)
        Me.TPanel_P08_01.TabIndex = 174
        '
        'Groupb183
        '
        Me.Groupb183.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb183.BorderColor = System.Drawing.Color.Black
        Me.Groupb183.Controls.Add(Me.Radio_P08_01_Si)
        Me.Groupb183.Controls.Add(Me.Radio_P08_01_No)
        Me.Groupb183.Controls.Add(Me.Label164)
        Me.Groupb183.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb183.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb183.Name = "Groupb183"
        Me.Groupb183.Size = New System.Drawing.Size(380, 168)
        Me.Groupb183.TabIndex = 166
        Me.Groupb183.TabStop = False
        Me.Groupb183.Text = Nothing
        '
        'Radio_P08_01_Si
        '
        Me.Radio_P08_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_Si.Location = New System.Drawing.Point(16, 128)
        Me.Radio_P08_01_Si.Name = "Radio_P08_01_Si"
        Me.Radio_P08_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_Si.TabIndex = 0
        Me.Radio_P08_01_Si.Tag = "1"
        Me.Radio_P08_01_Si.Text = "Si"
        '
        'Radio_P08_01_No
        '
        Me.Radio_P08_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_No.Checked = True
        Me.Radio_P08_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_No.Location = New System.Drawing.Point(16, 144)
        Me.Radio_P08_01_No.Name = "Radio_P08_01_No"
        Me.Radio_P08_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_No.TabIndex = 1
        Me.Radio_P08_01_No.TabStop = True
        Me.Radio_P08_01_No.Tag = "2"
        Me.Radio_P08_01_No.Text = "No"
        '
        'Label164
        '
        Me.Label164.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(8, 12)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(342, 86)
        Me.Label164.TabIndex = 73
        Me.Label164.Text = "¿Debe evitarse el contacto entre materiales químicamente incompatibles entre el a" & _
            "islante y su soporte?"
        '
        'TPanel_P08_03
        '
        Me.TPanel_P08_03.Alto_fijo = 91
        Me.TPanel_P08_03.Ancho_fijo = 378
        Me.TPanel_P08_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_03.Controls.Add(Me.Groupb181)
        Me.TPanel_P08_03.DATO10 = Nothing
        Me.TPanel_P08_03.DATO11 = Nothing
        Me.TPanel_P08_03.DATO11a = Nothing
        Me.TPanel_P08_03.DATO12 = Nothing
        Me.TPanel_P08_03.DATO3 = Nothing
        Me.TPanel_P08_03.DATO8 = Nothing
        Me.TPanel_P08_03.DATO9 = Nothing
        Me.TPanel_P08_03.Location = New System.Drawing.Point(5, 290)
        Me.TPanel_P08_03.Name = "TPanel_P08_03"
        Me.TPanel_P08_03.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P08_03.TabIndex = 172
        '
        'Groupb181
        '
        Me.Groupb181.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb181.BorderColor = System.Drawing.Color.Black
        Me.Groupb181.Controls.Add(Me.Label155)
        Me.Groupb181.Controls.Add(Me.Radio_P08_03_Si)
        Me.Groupb181.Controls.Add(Me.Radio_P08_03_No)
        Me.Groupb181.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb181.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb181.Name = "Groupb181"
        Me.Groupb181.Size = New System.Drawing.Size(380, 100)
        Me.Groupb181.TabIndex = 166
        Me.Groupb181.TabStop = False
        Me.Groupb181.Text = Nothing
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(8, 12)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(342, 44)
        Me.Label155.TabIndex = 73
        Me.Label155.Text = "¿Debe evitarse el contacto entre materiales químicamente incompatibles o la adher" & _
            "encia entre la impermeabilización y el elemento que sirve de soporte en sistemas" & _
            " no adheridos?"
        '
        'Radio_P08_03_Si
        '
        Me.Radio_P08_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P08_03_Si.Name = "Radio_P08_03_Si"
        Me.Radio_P08_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_03_Si.TabIndex = 0
        Me.Radio_P08_03_Si.Tag = "1"
        Me.Radio_P08_03_Si.Text = "Si"
        '
        'Radio_P08_03_No
        '
        Me.Radio_P08_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_03_No.Checked = True
        Me.Radio_P08_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P08_03_No.Name = "Radio_P08_03_No"
        Me.Radio_P08_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_03_No.TabIndex = 1
        Me.Radio_P08_03_No.TabStop = True
        Me.Radio_P08_03_No.Tag = "2"
        Me.Radio_P08_03_No.Text = "No"
        '
        'TPanel_P08_01_01
        '
        Me.TPanel_P08_01_01.Alto_fijo = 77
        Me.TPanel_P08_01_01.Ancho_fijo = 378
        Me.TPanel_P08_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_01_01.Controls.Add(Me.Groupb184)
        Me.TPanel_P08_01_01.DATO10 = Nothing
        Me.TPanel_P08_01_01.DATO11 = Nothing
        Me.TPanel_P08_01_01.DATO11a = Nothing
        Me.TPanel_P08_01_01.DATO12 = Nothing
        Me.TPanel_P08_01_01.DATO3 = Nothing
        Me.TPanel_P08_01_01.DATO8 = Nothing
        Me.TPanel_P08_01_01.DATO9 = Nothing
        Me.TPanel_P08_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P08_01_01.Name = "TPanel_P08_01_01"
        Me.TPanel_P08_01_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P08_01_01.TabIndex = 173
        Me.TPanel_P08_01_01.Visible = False
        '
        'Groupb184
        '
        Me.Groupb184.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb184.BorderColor = System.Drawing.Color.Black
        Me.Groupb184.Controls.Add(Me.Control_advertencia_P08_01)
        Me.Groupb184.Controls.Add(Me.Radio_P08_01_Si_01_Si)
        Me.Groupb184.Controls.Add(Me.Radio_P08_01_Si_01_No)
        Me.Groupb184.Controls.Add(Me.Label165)
        Me.Groupb184.Controls.Add(Me.Control_informacion_P08_01)
        Me.Groupb184.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb184.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb184.Name = "Groupb184"
        Me.Groupb184.Size = New System.Drawing.Size(380, 86)
        Me.Groupb184.TabIndex = 166
        Me.Groupb184.TabStop = False
        Me.Groupb184.Text = Nothing
        '
        'Control_advertencia_P08_01
        '
        Me.Control_advertencia_P08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P08_01.Location = New System.Drawing.Point(350, 56)
        Me.Control_advertencia_P08_01.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P08_01.Name = "Control_advertencia_P08_01"
        Me.Control_advertencia_P08_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P08_01.TabIndex = 87
        Me.Control_advertencia_P08_01.Visible = False
        '
        'Radio_P08_01_Si_01_Si
        '
        Me.Radio_P08_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_Si_01_Si.Checked = True
        Me.Radio_P08_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P08_01_Si_01_Si.Name = "Radio_P08_01_Si_01_Si"
        Me.Radio_P08_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_Si_01_Si.TabIndex = 0
        Me.Radio_P08_01_Si_01_Si.TabStop = True
        Me.Radio_P08_01_Si_01_Si.Tag = "1"
        Me.Radio_P08_01_Si_01_Si.Text = "Si"
        '
        'Radio_P08_01_Si_01_No
        '
        Me.Radio_P08_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P08_01_Si_01_No.Name = "Radio_P08_01_Si_01_No"
        Me.Radio_P08_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_Si_01_No.TabIndex = 1
        Me.Radio_P08_01_Si_01_No.Tag = "2"
        Me.Radio_P08_01_Si_01_No.Text = "No"
        '
        'Label165
        '
        Me.Label165.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(8, 12)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(342, 30)
        Me.Label165.TabIndex = 73
        Me.Label165.Text = "¿La cubierta dispondrá de  una capa separadora bajo el aislante térmico? (apartad" & _
            "o 2.4.2.1.c)"
        '
        'Control_informacion_P08_01
        '
        Me.Control_informacion_P08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P08_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P08_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P08_01.Name = "Control_informacion_P08_01"
        Me.Control_informacion_P08_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P08_01.TabIndex = 174
        '
        'Panel_DB_HS_09
        '
        Me.Panel_DB_HS_09.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_09.Controls.Add(Me.Label170)
        Me.Panel_DB_HS_09.Controls.Add(Me.Groupb187)
        Me.Panel_DB_HS_09.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_09.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_09.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_09.Name = "Panel_DB_HS_09"
        Me.Panel_DB_HS_09.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_09.TabIndex = 426
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.White
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label170.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.Location = New System.Drawing.Point(5, 8)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(807, 40)
        Me.Label170.TabIndex = 128
        Me.Label170.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb187
        '
        Me.Groupb187.BackColor = System.Drawing.Color.White
        Me.Groupb187.BorderColor = System.Drawing.Color.Black
        Me.Groupb187.Controls.Add(Me.Groupb188)
        Me.Groupb187.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb187.Location = New System.Drawing.Point(4, 60)
        Me.Groupb187.Name = "Groupb187"
        Me.Groupb187.Size = New System.Drawing.Size(809, 456)
        Me.Groupb187.TabIndex = 139
        Me.Groupb187.TabStop = False
        Me.Groupb187.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb188
        '
        Me.Groupb188.BorderColor = System.Drawing.Color.Black
        Me.Groupb188.Controls.Add(Me.Ctrl_imagen_P09_01)
        Me.Groupb188.Controls.Add(Me.TPanel_P09_01)
        Me.Groupb188.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb188.Location = New System.Drawing.Point(4, 22)
        Me.Groupb188.Name = "Groupb188"
        Me.Groupb188.Size = New System.Drawing.Size(801, 430)
        Me.Groupb188.TabIndex = 144
        Me.Groupb188.TabStop = False
        Me.Groupb188.Text = "Condiciones de las soluciones constructivas (artículo 2.4.2)"
        '
        'Ctrl_imagen_P09_01
        '
        Me.Ctrl_imagen_P09_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P09_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P09_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P09_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P09_01.Location = New System.Drawing.Point(396, 28)
        Me.Ctrl_imagen_P09_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P09_01.Name = "Ctrl_imagen_P09_01"
        Me.Ctrl_imagen_P09_01.Size = New System.Drawing.Size(401, 398)
        Me.Ctrl_imagen_P09_01.TabIndex = 180
        Me.Ctrl_imagen_P09_01.Titulo = "Tabla 2.10 Pendientes de cubiertas inclinadas"
        Me.Ctrl_imagen_P09_01.ToolTip_mensaje = "Pulse para ver la imagen"
        '
        'TPanel_P09_01
        '
        Me.TPanel_P09_01.Alto_fijo = 179
        Me.TPanel_P09_01.Ancho_fijo = 378
        Me.TPanel_P09_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P09_01.Controls.Add(Me.Groupb192)
        Me.TPanel_P09_01.DATO10 = Nothing
        Me.TPanel_P09_01.DATO11 = Nothing
        Me.TPanel_P09_01.DATO11a = Nothing
        Me.TPanel_P09_01.DATO12 = Nothing
        Me.TPanel_P09_01.DATO3 = Nothing
        Me.TPanel_P09_01.DATO8 = Nothing
        Me.TPanel_P09_01.DATO9 = Nothing
        Me.TPanel_P09_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P09_01.Name = "TPanel_P09_01"
        Me.TPanel_P09_01.Size = New System.Drawing.Size(378, 179)
        Me.TPanel_P09_01.TabIndex = 174
        '
        'Groupb192
        '
        Me.Groupb192.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb192.BorderColor = System.Drawing.Color.Black
        Me.Groupb192.Controls.Add(Me.TPanel_P09_01_01)
        Me.Groupb192.Controls.Add(Me.Radio_P09_01_Si)
        Me.Groupb192.Controls.Add(Me.Radio_P09_01_No)
        Me.Groupb192.Controls.Add(Me.Label175)
        Me.Groupb192.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb192.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb192.Name = "Groupb192"
        Me.Groupb192.Size = New System.Drawing.Size(380, 188)
        Me.Groupb192.TabIndex = 166
        Me.Groupb192.TabStop = False
        Me.Groupb192.Text = Nothing
        '
        'TPanel_P09_01_01
        '
        Me.TPanel_P09_01_01.Alto_fijo = 77
        Me.TPanel_P09_01_01.Ancho_fijo = 358
        Me.TPanel_P09_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P09_01_01.Controls.Add(Me.Groupb38)
        Me.TPanel_P09_01_01.DATO10 = Nothing
        Me.TPanel_P09_01_01.DATO11 = Nothing
        Me.TPanel_P09_01_01.DATO11a = Nothing
        Me.TPanel_P09_01_01.DATO12 = Nothing
        Me.TPanel_P09_01_01.DATO3 = Nothing
        Me.TPanel_P09_01_01.DATO8 = Nothing
        Me.TPanel_P09_01_01.DATO9 = Nothing
        Me.TPanel_P09_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P09_01_01.Location = New System.Drawing.Point(18, 84)
        Me.TPanel_P09_01_01.Name = "TPanel_P09_01_01"
        Me.TPanel_P09_01_01.Size = New System.Drawing.Size(358, 77)
        Me.TPanel_P09_01_01.TabIndex = 171
        Me.TPanel_P09_01_01.Visible = False
        '
        'Groupb38
        '
        Me.Groupb38.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb38.BorderColor = System.Drawing.Color.Black
        Me.Groupb38.Controls.Add(Me.Control_informacion_P09_01)
        Me.Groupb38.Controls.Add(Me.Control_advertencia_P09_01)
        Me.Groupb38.Controls.Add(Me.Label27)
        Me.Groupb38.Controls.Add(Me.Radio_P09_01_Si_01_Si)
        Me.Groupb38.Controls.Add(Me.Radio_P09_01_Si_01_No)
        Me.Groupb38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb38.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb38.Name = "Groupb38"
        Me.Groupb38.Size = New System.Drawing.Size(360, 86)
        Me.Groupb38.TabIndex = 166
        Me.Groupb38.TabStop = False
        Me.Groupb38.Text = Nothing
    End Sub

End Class
