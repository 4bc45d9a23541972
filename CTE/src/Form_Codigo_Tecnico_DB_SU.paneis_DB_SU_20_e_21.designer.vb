Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.CAdvertencia_P19_03.Visible = False
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(8, 12)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(360, 58)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "¿Las puertas de vaivén situadas entre zonas de circulación tendrán partes transpa" & _
            "rentes o translucidas que permitan percibir la aproximación de las personas y qu" & _
            "e cubran la altura comprendida entre 0,7 m y 1,5 m, como mínimo?"
        Me.Radio_P19_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_03_Si_01_No.Location = New System.Drawing.Point(16, 87)
        Me.Radio_P19_03_Si_01_No.Name = "Radio_P19_03_Si_01_No"
        Me.Radio_P19_03_Si_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P19_03_Si_01_No.TabIndex = 2
        Me.Radio_P19_03_Si_01_No.Tag = "2"
        Me.Radio_P19_03_Si_01_No.Text = "No"
        Me.Radio_P19_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_03_Si_01_Si.Checked = True
        Me.Radio_P19_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_03_Si_01_Si.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P19_03_Si_01_Si.Name = "Radio_P19_03_Si_01_Si"
        Me.Radio_P19_03_Si_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P19_03_Si_01_Si.TabIndex = 3
        Me.Radio_P19_03_Si_01_Si.TabStop = True
        Me.Radio_P19_03_Si_01_Si.Tag = "1"
        Me.Radio_P19_03_Si_01_Si.Text = "Si"
        Me.Label103.BackColor = System.Drawing.Color.White
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(5, 8)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(807, 40)
        Me.Label103.TabIndex = 128
        Me.Label103.Text = "Impacto (artículo 1). Sección SU 2 Seguridad frente al riesgo de impacto o de atr" & _
            "apamiento"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb140.BackColor = System.Drawing.Color.White
        Me.Groupb140.BorderColor = System.Drawing.Color.Black
        Me.Groupb140.Controls.Add(Me.Groupb141)
        Me.Groupb140.Controls.Add(Me.TPanel_P19_01)
        Me.Groupb140.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb140.Location = New System.Drawing.Point(4, 60)
        Me.Groupb140.Name = "Groupb140"
        Me.Groupb140.Size = New System.Drawing.Size(809, 147)
        Me.Groupb140.TabIndex = 162
        Me.Groupb140.TabStop = False
        Me.Groupb140.Text = "Impacto con elementos fijos (artículo 1.1)"
        Me.Groupb141.BorderColor = System.Drawing.Color.Black
        Me.Groupb141.Controls.Add(Me.Label12)
        Me.Groupb141.Controls.Add(Me.Radio_P19_01_Si)
        Me.Groupb141.Controls.Add(Me.Radio_P19_01_No)
        Me.Groupb141.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb141.Location = New System.Drawing.Point(8, 25)
        Me.Groupb141.Name = "Groupb141"
        Me.Groupb141.Size = New System.Drawing.Size(380, 114)
        Me.Groupb141.TabIndex = 134
        Me.Groupb141.TabStop = False
        Me.Groupb141.Text = Nothing
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(352, 30)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "¿Existen elementos volados cuya altura sea menor que 2.000 mm?"
        Me.Radio_P19_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_01_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P19_01_Si.Name = "Radio_P19_01_Si"
        Me.Radio_P19_01_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P19_01_Si.TabIndex = 3
        Me.Radio_P19_01_Si.Tag = "1"
        Me.Radio_P19_01_Si.Text = "Si"
        Me.Radio_P19_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_01_No.Checked = True
        Me.Radio_P19_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_01_No.Location = New System.Drawing.Point(16, 89)
        Me.Radio_P19_01_No.Name = "Radio_P19_01_No"
        Me.Radio_P19_01_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P19_01_No.TabIndex = 2
        Me.Radio_P19_01_No.TabStop = True
        Me.Radio_P19_01_No.Tag = "2"
        Me.Radio_P19_01_No.Text = "No"
        Me.TPanel_P19_01.Alto_fijo = 106
        Me.TPanel_P19_01.Ancho_fijo = 379
        Me.TPanel_P19_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P19_01.Controls.Add(Me.Groupb148)
        Me.TPanel_P19_01.DATO10 = Nothing
        Me.TPanel_P19_01.DATO11 = Nothing
        Me.TPanel_P19_01.DATO11a = Nothing
        Me.TPanel_P19_01.DATO12 = Nothing
        Me.TPanel_P19_01.DATO3 = Nothing
        Me.TPanel_P19_01.DATO8 = Nothing
        Me.TPanel_P19_01.DATO9 = Nothing
        Me.TPanel_P19_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P19_01.Location = New System.Drawing.Point(422, 33)
        Me.TPanel_P19_01.Name = "TPanel_P19_01"
        Me.TPanel_P19_01.Size = New System.Drawing.Size(379, 106)
        Me.TPanel_P19_01.TabIndex = 134
        Me.TPanel_P19_01.Visible = False
        Me.Groupb148.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb148.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb148.Controls.Add(Me.CAdvertencia_P19_01)
        Me.Groupb148.Controls.Add(Me.Radio_P19_01_Si_01_No)
        Me.Groupb148.Controls.Add(Me.Radio_P19_01_Si_01_Si)
        Me.Groupb148.Controls.Add(Me.Label67)
        Me.Groupb148.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb148.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb148.Name = "Groupb148"
        Me.Groupb148.Size = New System.Drawing.Size(380, 114)
        Me.Groupb148.TabIndex = 60
        Me.Groupb148.TabStop = False
        Me.Groupb148.Text = Nothing
        Me.CAdvertencia_P19_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P19_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P19_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P19_01.Location = New System.Drawing.Point(352, 85)
        Me.CAdvertencia_P19_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P19_01.Name = "CAdvertencia_P19_01"
        Me.CAdvertencia_P19_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P19_01.TabIndex = 124
        Me.CAdvertencia_P19_01.Visible = False
        Me.Radio_P19_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_01_Si_01_No.Location = New System.Drawing.Point(16, 89)
        Me.Radio_P19_01_Si_01_No.Name = "Radio_P19_01_Si_01_No"
        Me.Radio_P19_01_Si_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P19_01_Si_01_No.TabIndex = 2
        Me.Radio_P19_01_Si_01_No.Tag = "2"
        Me.Radio_P19_01_Si_01_No.Text = "No"
        Me.Radio_P19_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_01_Si_01_Si.Checked = True
        Me.Radio_P19_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_01_Si_01_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P19_01_Si_01_Si.Name = "Radio_P19_01_Si_01_Si"
        Me.Radio_P19_01_Si_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P19_01_Si_01_Si.TabIndex = 3
        Me.Radio_P19_01_Si_01_Si.TabStop = True
        Me.Radio_P19_01_Si_01_Si.Tag = "1"
        Me.Radio_P19_01_Si_01_Si.Text = "Si"
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(8, 12)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(368, 60)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "¿Se limitará el riesgo de impacto con elementos volados cuya altura sea menor que" & _
            " 2.000 mm, tales como mesetas o tramos de escalera, de rampas, etc., disponiendo" & _
            " elementos fijos que restrinjan el acceso hasta ellos?"
        Me.Panel_DB_SU_20.Controls.Add(Me.Groupb44)
        Me.Panel_DB_SU_20.Controls.Add(Me.Label107)
        Me.Panel_DB_SU_20.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_20.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_20.Name = "Panel_DB_SU_20"
        Me.Panel_DB_SU_20.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_20.TabIndex = 364
        Me.Groupb44.BackColor = System.Drawing.Color.White
        Me.Groupb44.BorderColor = System.Drawing.Color.Black
        Me.Groupb44.Controls.Add(Me.Groupb51)
        Me.Groupb44.Controls.Add(Me.TPanel_P20_02)
        Me.Groupb44.Controls.Add(Me.Groupb52)
        Me.Groupb44.Controls.Add(Me.TPanel_P20_04)
        Me.Groupb44.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb44.Location = New System.Drawing.Point(4, 60)
        Me.Groupb44.Name = "Groupb44"
        Me.Groupb44.Size = New System.Drawing.Size(809, 456)
        Me.Groupb44.TabIndex = 163
        Me.Groupb44.TabStop = False
        Me.Groupb44.Text = "Impacto con elementos frágiles (artículo 1.3)"
        Me.Groupb51.BorderColor = System.Drawing.Color.Black
        Me.Groupb51.Controls.Add(Me.Label100)
        Me.Groupb51.Controls.Add(Me.Radio_P20_02_Si)
        Me.Groupb51.Controls.Add(Me.Radio_P20_02_No)
        Me.Groupb51.Location = New System.Drawing.Point(8, 197)
        Me.Groupb51.Name = "Groupb51"
        Me.Groupb51.Size = New System.Drawing.Size(380, 130)
        Me.Groupb51.TabIndex = 130
        Me.Groupb51.TabStop = False
        Me.Groupb51.Text = Nothing
        Me.Label100.BackColor = System.Drawing.Color.White
        Me.Label100.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(8, 12)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(332, 44)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "¿Existen partes vidriadas de puertas y de cerramientos de duchas y bañeras?"
        Me.Radio_P20_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_02_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_02_Si.Location = New System.Drawing.Point(16, 88)
        Me.Radio_P20_02_Si.Name = "Radio_P20_02_Si"
        Me.Radio_P20_02_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P20_02_Si.TabIndex = 3
        Me.Radio_P20_02_Si.Tag = "1"
        Me.Radio_P20_02_Si.Text = "Si"
        Me.Radio_P20_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_02_No.Checked = True
        Me.Radio_P20_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_02_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_02_No.Location = New System.Drawing.Point(16, 105)
        Me.Radio_P20_02_No.Name = "Radio_P20_02_No"
        Me.Radio_P20_02_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P20_02_No.TabIndex = 2
        Me.Radio_P20_02_No.TabStop = True
        Me.Radio_P20_02_No.Tag = "2"
        Me.Radio_P20_02_No.Text = "No"
        Me.TPanel_P20_02.Alto_fijo = 164
        Me.TPanel_P20_02.Ancho_fijo = 379
        Me.TPanel_P20_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P20_02.Controls.Add(Me.Groupb58)
        Me.TPanel_P20_02.DATO10 = Nothing
        Me.TPanel_P20_02.DATO11 = Nothing
        Me.TPanel_P20_02.DATO11a = Nothing
        Me.TPanel_P20_02.DATO12 = Nothing
        Me.TPanel_P20_02.DATO3 = Nothing
        Me.TPanel_P20_02.DATO8 = Nothing
        Me.TPanel_P20_02.DATO9 = Nothing
        Me.TPanel_P20_02.Location = New System.Drawing.Point(422, 33)
        Me.TPanel_P20_02.Name = "TPanel_P20_02"
        Me.TPanel_P20_02.Size = New System.Drawing.Size(379, 164)
        Me.TPanel_P20_02.TabIndex = 136
        Me.TPanel_P20_02.Visible = False
        Me.Groupb58.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb58.Controls.Add(Me.Radio_P20_01_Si_01_Si_01_Si)
        Me.Groupb58.Controls.Add(Me.Radio_P20_01_Si_01_Si_01_No)
        Me.Groupb58.Controls.Add(Me.TPanel_P20_03)
        Me.Groupb58.Controls.Add(Me.Label109)
        Me.Groupb58.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb58.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb58.Name = "Groupb58"
        Me.Groupb58.Size = New System.Drawing.Size(380, 172)
        Me.Groupb58.TabIndex = 136
        Me.Groupb58.TabStop = False
        Me.Groupb58.Text = Nothing
        Me.Radio_P20_01_Si_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_Si_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_Si_01_Si_01_Si.Checked = True
        Me.Radio_P20_01_Si_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_Si_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_Si_01_Si_01_Si.Location = New System.Drawing.Point(16, 42)
        Me.Radio_P20_01_Si_01_Si_01_Si.Name = "Radio_P20_01_Si_01_Si_01_Si"
        Me.Radio_P20_01_Si_01_Si_01_Si.Size = New System.Drawing.Size(328, 19)
        Me.Radio_P20_01_Si_01_Si_01_Si.TabIndex = 3
        Me.Radio_P20_01_Si_01_Si_01_Si.TabStop = True
        Me.Radio_P20_01_Si_01_Si_01_Si.Tag = "1"
        Me.Radio_P20_01_Si_01_Si_01_Si.Text = "Si"
        Me.Radio_P20_01_Si_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_Si_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_Si_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_Si_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_Si_01_Si_01_No.Location = New System.Drawing.Point(16, 59)
        Me.Radio_P20_01_Si_01_Si_01_No.Name = "Radio_P20_01_Si_01_Si_01_No"
        Me.Radio_P20_01_Si_01_Si_01_No.Size = New System.Drawing.Size(328, 19)
        Me.Radio_P20_01_Si_01_Si_01_No.TabIndex = 2
        Me.Radio_P20_01_Si_01_Si_01_No.Tag = "2"
        Me.Radio_P20_01_Si_01_Si_01_No.Text = "No"
        Me.TPanel_P20_03.Alto_fijo = 80
        Me.TPanel_P20_03.Ancho_fijo = 358
        Me.TPanel_P20_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P20_03.Controls.Add(Me.Groupb59)
        Me.TPanel_P20_03.DATO10 = Nothing
        Me.TPanel_P20_03.DATO11 = Nothing
        Me.TPanel_P20_03.DATO11a = Nothing
        Me.TPanel_P20_03.DATO12 = Nothing
        Me.TPanel_P20_03.DATO3 = Nothing
        Me.TPanel_P20_03.DATO8 = Nothing
        Me.TPanel_P20_03.DATO9 = Nothing
        Me.TPanel_P20_03.Location = New System.Drawing.Point(16, 86)
        Me.TPanel_P20_03.Name = "TPanel_P20_03"
        Me.TPanel_P20_03.Size = New System.Drawing.Size(358, 80)
        Me.TPanel_P20_03.TabIndex = 133
        Me.TPanel_P20_03.Visible = False
        Me.Groupb59.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb59.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb59.Controls.Add(Me.CInformacion_P20_02)
        Me.Groupb59.Controls.Add(Me.CAdvertencia_P20_01)
        Me.Groupb59.Controls.Add(Me.Radio_P20_01_Si_01_Si_01_No_01_No)
        Me.Groupb59.Controls.Add(Me.Radio_P20_01_Si_01_Si_01_No_01_Si)
        Me.Groupb59.Controls.Add(Me.Label110)
        Me.Groupb59.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb59.Name = "Groupb59"
        Me.Groupb59.Size = New System.Drawing.Size(360, 88)
        Me.Groupb59.TabIndex = 132
        Me.Groupb59.TabStop = False
        Me.Groupb59.Text = Nothing
        Me.CInformacion_P20_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P20_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P20_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P20_02.Location = New System.Drawing.Point(330, 12)
        Me.CInformacion_P20_02.Name = "CInformacion_P20_02"
        Me.CInformacion_P20_02.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P20_02.TabIndex = 135
        Me.CAdvertencia_P20_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P20_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P20_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P20_01.Location = New System.Drawing.Point(328, 59)
        Me.CAdvertencia_P20_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P20_01.Name = "CAdvertencia_P20_01"
        Me.CAdvertencia_P20_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P20_01.TabIndex = 125
        Me.CAdvertencia_P20_01.Visible = False
        Me.Radio_P20_01_Si_01_Si_01_No_01_No.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Radio_P20_01_Si_01_Si_01_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_Si_01_Si_01_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_Si_01_Si_01_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_Si_01_Si_01_No_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_Si_01_Si_01_No_01_No.Location = New System.Drawing.Point(16, 63)
        Me.Radio_P20_01_Si_01_Si_01_No_01_No.Name = "Radio_P20_01_Si_01_Si_01_No_01_No"
        Me.Radio_P20_01_Si_01_Si_01_No_01_No.Size = New System.Drawing.Size(294, 19)
        Me.Radio_P20_01_Si_01_Si_01_No_01_No.TabIndex = 57
        Me.Radio_P20_01_Si_01_Si_01_No_01_No.Tag = "2"
        Me.Radio_P20_01_Si_01_Si_01_No_01_No.Text = "No"
        Me.Radio_P20_01_Si_01_Si_01_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_Si_01_Si_01_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_Si_01_Si_01_No_01_Si.Checked = True
        Me.Radio_P20_01_Si_01_Si_01_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_Si_01_Si_01_No_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_Si_01_Si_01_No_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P20_01_Si_01_Si_01_No_01_Si.Name = "Radio_P20_01_Si_01_Si_01_No_01_Si"
        Me.Radio_P20_01_Si_01_Si_01_No_01_Si.Size = New System.Drawing.Size(294, 19)
        Me.Radio_P20_01_Si_01_Si_01_No_01_Si.TabIndex = 58
        Me.Radio_P20_01_Si_01_Si_01_No_01_Si.TabStop = True
        Me.Radio_P20_01_Si_01_Si_01_No_01_Si.Tag = "1"
        Me.Radio_P20_01_Si_01_Si_01_No_01_Si.Text = "Si"
        Me.Label110.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(8, 12)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(320, 30)
        Me.Label110.TabIndex = 56
        Me.Label110.Text = "¿Las superficies acristaladas cumplen las condiciones necesarias para evitar riesg" & _
            "os de impacto?"
        Me.Label109.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label109.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(8, 12)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(332, 30)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "¿Disponen de una barrera de protección conforme al apartado 3.2 de SU 1?"
        Me.Groupb52.BorderColor = System.Drawing.Color.Black
        Me.Groupb52.Controls.Add(Me.CInformacion_P20_01)
        Me.Groupb52.Controls.Add(Me.Label105)
        Me.Groupb52.Controls.Add(Me.Radio_P20_01_Si)
        Me.Groupb52.Controls.Add(Me.Radio_P20_01_No)
        Me.Groupb52.Controls.Add(Me.TPanel_P20_01)
        Me.Groupb52.Location = New System.Drawing.Point(8, 25)
        Me.Groupb52.Name = "Groupb52"
        Me.Groupb52.Size = New System.Drawing.Size(380, 172)
        Me.Groupb52.TabIndex = 135
        Me.Groupb52.TabStop = False
        Me.Groupb52.Text = Nothing
        Me.CInformacion_P20_01.BackColor = System.Drawing.Color.White
        Me.CInformacion_P20_01.CorDeFondo = System.Drawing.Color.White
        Me.CInformacion_P20_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P20_01.Location = New System.Drawing.Point(350, 12)
        Me.CInformacion_P20_01.Name = "CInformacion_P20_01"
        Me.CInformacion_P20_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P20_01.TabIndex = 134
        Me.Label105.BackColor = System.Drawing.Color.White
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(8, 12)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(332, 16)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "¿Existen áreas con riesgo de impacto?"
        Me.Radio_P20_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_P20_01_Si.Name = "Radio_P20_01_Si"
        Me.Radio_P20_01_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P20_01_Si.TabIndex = 3
        Me.Radio_P20_01_Si.Tag = "1"
        Me.Radio_P20_01_Si.Text = "Si"
        Me.Radio_P20_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_No.Checked = True
        Me.Radio_P20_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_No.Location = New System.Drawing.Point(16, 147)
        Me.Radio_P20_01_No.Name = "Radio_P20_01_No"
        Me.Radio_P20_01_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P20_01_No.TabIndex = 2
        Me.Radio_P20_01_No.TabStop = True
        Me.Radio_P20_01_No.Tag = "2"
        Me.Radio_P20_01_No.Text = "No"
        Me.TPanel_P20_01.Alto_fijo = 80
        Me.TPanel_P20_01.Ancho_fijo = 358
        Me.TPanel_P20_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P20_01.Controls.Add(Me.Groupb56)
        Me.TPanel_P20_01.DATO10 = Nothing
        Me.TPanel_P20_01.DATO11 = Nothing
        Me.TPanel_P20_01.DATO11a = Nothing
        Me.TPanel_P20_01.DATO12 = Nothing
        Me.TPanel_P20_01.DATO3 = Nothing
        Me.TPanel_P20_01.DATO8 = Nothing
        Me.TPanel_P20_01.DATO9 = Nothing
        Me.TPanel_P20_01.Location = New System.Drawing.Point(16, 57)
        Me.TPanel_P20_01.Name = "TPanel_P20_01"
        Me.TPanel_P20_01.Size = New System.Drawing.Size(358, 80)
        Me.TPanel_P20_01.TabIndex = 133
        Me.TPanel_P20_01.Visible = False
        Me.Groupb56.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb56.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb56.Controls.Add(Me.Radio_P20_01_Si_01_No)
        Me.Groupb56.Controls.Add(Me.Radio_P20_01_Si_01_Si)
        Me.Groupb56.Controls.Add(Me.Label106)
        Me.Groupb56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb56.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb56.Name = "Groupb56"
        Me.Groupb56.Size = New System.Drawing.Size(360, 88)
        Me.Groupb56.TabIndex = 132
        Me.Groupb56.TabStop = False
        Me.Groupb56.Text = Nothing
        Me.Radio_P20_01_Si_01_No.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Radio_P20_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_Si_01_No.Checked = True
        Me.Radio_P20_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_Si_01_No.Location = New System.Drawing.Point(16, 63)
        Me.Radio_P20_01_Si_01_No.Name = "Radio_P20_01_Si_01_No"
        Me.Radio_P20_01_Si_01_No.Size = New System.Drawing.Size(294, 19)
        Me.Radio_P20_01_Si_01_No.TabIndex = 57
        Me.Radio_P20_01_Si_01_No.TabStop = True
        Me.Radio_P20_01_Si_01_No.Tag = "2"
        Me.Radio_P20_01_Si_01_No.Text = "No"
        Me.Radio_P20_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P20_01_Si_01_Si.Name = "Radio_P20_01_Si_01_Si"
        Me.Radio_P20_01_Si_01_Si.Size = New System.Drawing.Size(294, 19)
        Me.Radio_P20_01_Si_01_Si.TabIndex = 58
        Me.Radio_P20_01_Si_01_Si.Tag = "1"
        Me.Radio_P20_01_Si_01_Si.Text = "Si"
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(8, 12)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(320, 30)
        Me.Label106.TabIndex = 56
        Me.Label106.Text = "¿Existen superficies acristaladas situadas en las áreas con riesgo de impacto?"
        Me.TPanel_P20_04.Alto_fijo = 122
        Me.TPanel_P20_04.Ancho_fijo = 379
        Me.TPanel_P20_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P20_04.Controls.Add(Me.Groupb57)
        Me.TPanel_P20_04.DATO10 = Nothing
        Me.TPanel_P20_04.DATO11 = Nothing
        Me.TPanel_P20_04.DATO11a = Nothing
        Me.TPanel_P20_04.DATO12 = Nothing
        Me.TPanel_P20_04.DATO3 = Nothing
        Me.TPanel_P20_04.DATO8 = Nothing
        Me.TPanel_P20_04.DATO9 = Nothing
        Me.TPanel_P20_04.Location = New System.Drawing.Point(422, 205)
        Me.TPanel_P20_04.Name = "TPanel_P20_04"
        Me.TPanel_P20_04.Size = New System.Drawing.Size(379, 122)
        Me.TPanel_P20_04.TabIndex = 130
        Me.TPanel_P20_04.Visible = False
        Me.Groupb57.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb57.Controls.Add(Me.CAdvertencia_P20_02)
        Me.Groupb57.Controls.Add(Me.Label108)
        Me.Groupb57.Controls.Add(Me.Radio_P20_02_Si_01_No)
        Me.Groupb57.Controls.Add(Me.Radio_P20_02_Si_01_Si)
        Me.Groupb57.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb57.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb57.Name = "Groupb57"
        Me.Groupb57.Size = New System.Drawing.Size(380, 130)
        Me.Groupb57.TabIndex = 60
        Me.Groupb57.TabStop = False
        Me.Groupb57.Text = Nothing
        Me.CAdvertencia_P20_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P20_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P20_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P20_02.Location = New System.Drawing.Point(352, 101)
        Me.CAdvertencia_P20_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P20_02.Name = "CAdvertencia_P20_02"
        Me.CAdvertencia_P20_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P20_02.TabIndex = 124
        Me.CAdvertencia_P20_02.Visible = False
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(8, 12)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(336, 72)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "¿Las partes vidriadas de puertas y de cerramientos de duchas y bañeras estarán co" & _
            "nstituidas por elementos laminados o templados que resistan sin rotura un impact" & _
            "o de nivel 3, conforme al procedimiento descrito en la norma UNE EN 12600:2003?"
        Me.Radio_P20_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_02_Si_01_No.Location = New System.Drawing.Point(16, 105)
        Me.Radio_P20_02_Si_01_No.Name = "Radio_P20_02_Si_01_No"
        Me.Radio_P20_02_Si_01_No.Size = New System.Drawing.Size(328, 19)
        Me.Radio_P20_02_Si_01_No.TabIndex = 2
        Me.Radio_P20_02_Si_01_No.Tag = "2"
        Me.Radio_P20_02_Si_01_No.Text = "No"
        Me.Radio_P20_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_02_Si_01_Si.Checked = True
        Me.Radio_P20_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_02_Si_01_Si.Location = New System.Drawing.Point(16, 88)
        Me.Radio_P20_02_Si_01_Si.Name = "Radio_P20_02_Si_01_Si"
        Me.Radio_P20_02_Si_01_Si.Size = New System.Drawing.Size(328, 19)
        Me.Radio_P20_02_Si_01_Si.TabIndex = 3
        Me.Radio_P20_02_Si_01_Si.TabStop = True
        Me.Radio_P20_02_Si_01_Si.Tag = "1"
        Me.Radio_P20_02_Si_01_Si.Text = "Si"
        Me.Label107.BackColor = System.Drawing.Color.White
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(5, 8)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(807, 40)
        Me.Label107.TabIndex = 128
        Me.Label107.Text = "Impacto (artículo 1). Sección SU 2 Seguridad frente al riesgo de impacto o de atr" & _
            "apamiento"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel_DB_SU_21.Controls.Add(Me.Groupb49)
        Me.Panel_DB_SU_21.Controls.Add(Me.Label117)
        Me.Panel_DB_SU_21.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_21.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_21.Name = "Panel_DB_SU_21"
        Me.Panel_DB_SU_21.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_21.TabIndex = 365
        Me.Groupb49.BackColor = System.Drawing.Color.White
        Me.Groupb49.BorderColor = System.Drawing.Color.Black
        Me.Groupb49.Controls.Add(Me.Groupb62)
        Me.Groupb49.Controls.Add(Me.Groupb65)
        Me.Groupb49.Controls.Add(Me.TPanel_P21_01)
        Me.Groupb49.Controls.Add(Me.TPanel_P21_04)
        Me.Groupb49.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb49.Location = New System.Drawing.Point(4, 60)
        Me.Groupb49.Name = "Groupb49"
        Me.Groupb49.Size = New System.Drawing.Size(809, 456)
        Me.Groupb49.TabIndex = 164
        Me.Groupb49.TabStop = False
        Me.Groupb49.Text = "Impacto con elementos insuficientemente perceptibles (artículo 1.4)"
        Me.Groupb62.BorderColor = System.Drawing.Color.Black
        Me.Groupb62.Controls.Add(Me.Label113)
        Me.Groupb62.Controls.Add(Me.Radio_P21_01_Si)
        Me.Groupb62.Controls.Add(Me.Radio_P21_01_No)
        Me.Groupb62.Location = New System.Drawing.Point(8, 25)
        Me.Groupb62.Name = "Groupb62"
        Me.Groupb62.Size = New System.Drawing.Size(380, 212)
        Me.Groupb62.TabIndex = 135
        Me.Groupb62.TabStop = False
        Me.Groupb62.Text = Nothing
        Me.Label113.BackColor = System.Drawing.Color.White
        Me.Label113.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(8, 12)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(332, 52)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "¿Existen grandes superficies acristaladas que se puedan confundir con puertas o a" & _
            "berturas? (lo que excluye el interior de viviendas)"
        Me.Radio_P21_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
