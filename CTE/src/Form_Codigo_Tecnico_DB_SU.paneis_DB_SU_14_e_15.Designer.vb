Partial Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Me.TPanel_P13_01.Size = New System.Drawing.Size(379, 94)
        Me.TPanel_P13_01.TabIndex = 131
        Me.Groupb28.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb28.Controls.Add(Me.Label62)
        Me.Groupb28.Controls.Add(Me.Radio_P13_01_Si)
        Me.Groupb28.Controls.Add(Me.Radio_P13_01_No)
        Me.Groupb28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb28.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb28.Name = "Groupb28"
        Me.Groupb28.Size = New System.Drawing.Size(380, 102)
        Me.Groupb28.TabIndex = 132
        Me.Groupb28.TabStop = False
        Me.Groupb28.Text = Nothing
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(8, 16)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(352, 16)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "¿Existen mesetas?"
        Me.Radio_P13_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P13_01_Si.Name = "Radio_P13_01_Si"
        Me.Radio_P13_01_Si.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P13_01_Si.TabIndex = 3
        Me.Radio_P13_01_Si.Tag = "1"
        Me.Radio_P13_01_Si.Text = "Si"
        Me.Radio_P13_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_No.Checked = True
        Me.Radio_P13_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_No.Location = New System.Drawing.Point(16, 77)
        Me.Radio_P13_01_No.Name = "Radio_P13_01_No"
        Me.Radio_P13_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P13_01_No.TabIndex = 2
        Me.Radio_P13_01_No.TabStop = True
        Me.Radio_P13_01_No.Tag = "2"
        Me.Radio_P13_01_No.Text = "No"
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(5, 8)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(807, 40)
        Me.Label61.TabIndex = 128
        Me.Label61.Text = "Escaleras y rampas (artículo 4). Sección SU 1 Seguridad frente al riesgo de caída" &
    "s"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel_DB_SU_14.BackColor = System.Drawing.Color.White
        Me.Panel_DB_SU_14.Controls.Add(Me.Label68)
        Me.Panel_DB_SU_14.Controls.Add(Me.Groupb24)
        Me.Panel_DB_SU_14.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_14.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_14.Name = "Panel_DB_SU_14"
        Me.Panel_DB_SU_14.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_14.TabIndex = 358
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(5, 8)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(807, 40)
        Me.Label68.TabIndex = 128
        Me.Label68.Text = "Escaleras y rampas (artículo 4). Sección SU 1 Seguridad frente al riesgo de caída" &
    "s"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb24.BackColor = System.Drawing.Color.White
        Me.Groupb24.BorderColor = System.Drawing.Color.Black
        Me.Groupb24.Controls.Add(Me.Groupb131)
        Me.Groupb24.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb24.Location = New System.Drawing.Point(4, 60)
        Me.Groupb24.Name = "Groupb24"
        Me.Groupb24.Size = New System.Drawing.Size(809, 456)
        Me.Groupb24.TabIndex = 151
        Me.Groupb24.TabStop = False
        Me.Groupb24.Text = "Rampas (artículo 4.3)"
        Me.Groupb131.BorderColor = System.Drawing.Color.Black
        Me.Groupb131.Controls.Add(Me.TPanel_P14_01_01_02)
        Me.Groupb131.Controls.Add(Me.TPanel_P14_01_01_03)
        Me.Groupb131.Controls.Add(Me.TPanel_P14_01_01_01)
        Me.Groupb131.Controls.Add(Me.TPanel_P14_01)
        Me.Groupb131.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb131.Location = New System.Drawing.Point(4, 25)
        Me.Groupb131.Name = "Groupb131"
        Me.Groupb131.Size = New System.Drawing.Size(801, 427)
        Me.Groupb131.TabIndex = 135
        Me.Groupb131.TabStop = False
        Me.Groupb131.Text = "Rampas de uso general. Pasamanos"
        Me.TPanel_P14_01_01_02.Alto_fijo = 118
        Me.TPanel_P14_01_01_02.Ancho_fijo = 379
        Me.TPanel_P14_01_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P14_01_01_02.Controls.Add(Me.Groupb32)
        Me.TPanel_P14_01_01_02.DATO10 = Nothing
        Me.TPanel_P14_01_01_02.DATO11 = Nothing
        Me.TPanel_P14_01_01_02.DATO11a = Nothing
        Me.TPanel_P14_01_01_02.DATO12 = Nothing
        Me.TPanel_P14_01_01_02.DATO3 = Nothing
        Me.TPanel_P14_01_01_02.DATO8 = Nothing
        Me.TPanel_P14_01_01_02.DATO9 = Nothing
        Me.TPanel_P14_01_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P14_01_01_02.Location = New System.Drawing.Point(419, 204)
        Me.TPanel_P14_01_01_02.Name = "TPanel_P14_01_01_02"
        Me.TPanel_P14_01_01_02.Size = New System.Drawing.Size(379, 118)
        Me.TPanel_P14_01_01_02.TabIndex = 136
        Me.TPanel_P14_01_01_02.Visible = False
        Me.Groupb32.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb32.Controls.Add(Me.CAdvertencia_P14_03)
        Me.Groupb32.Controls.Add(Me.Label65)
        Me.Groupb32.Controls.Add(Me.Radio_P14_01_Si_01_Si_02_Si)
        Me.Groupb32.Controls.Add(Me.Radio_P14_01_Si_01_Si_02_No)
        Me.Groupb32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb32.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb32.Name = "Groupb32"
        Me.Groupb32.Size = New System.Drawing.Size(380, 126)
        Me.Groupb32.TabIndex = 131
        Me.Groupb32.TabStop = False
        Me.Groupb32.Text = Nothing
        Me.CAdvertencia_P14_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P14_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P14_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P14_03.Location = New System.Drawing.Point(350, 97)
        Me.CAdvertencia_P14_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P14_03.Name = "CAdvertencia_P14_03"
        Me.CAdvertencia_P14_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P14_03.TabIndex = 6
        Me.CAdvertencia_P14_03.Visible = False
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(8, 12)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(360, 72)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "¿El pasamanos estará a una altura comprendida entre 900 y 1.100 mm. Cuando la ram" &
    "pa esté prevista para usuarios en sillas de ruedas o usos en los que se dé presen" &
    "cia habitual de niños, tales como docente infantil y primaria, se dispondrá otro" &
    " pasamanos a una altura comprendida entre 650 y 750 mm?"
        Me.Radio_P14_01_Si_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_Si_02_Si.Checked = True
        Me.Radio_P14_01_Si_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_Si_02_Si.Location = New System.Drawing.Point(16, 84)
        Me.Radio_P14_01_Si_01_Si_02_Si.Name = "Radio_P14_01_Si_01_Si_02_Si"
        Me.Radio_P14_01_Si_01_Si_02_Si.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P14_01_Si_01_Si_02_Si.TabIndex = 3
        Me.Radio_P14_01_Si_01_Si_02_Si.TabStop = True
        Me.Radio_P14_01_Si_01_Si_02_Si.Tag = "1"
        Me.Radio_P14_01_Si_01_Si_02_Si.Text = "Si"
        Me.Radio_P14_01_Si_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_Si_02_No.Location = New System.Drawing.Point(16, 101)
        Me.Radio_P14_01_Si_01_Si_02_No.Name = "Radio_P14_01_Si_01_Si_02_No"
        Me.Radio_P14_01_Si_01_Si_02_No.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P14_01_Si_01_Si_02_No.TabIndex = 2
        Me.Radio_P14_01_Si_01_Si_02_No.Tag = "2"
        Me.Radio_P14_01_Si_01_Si_02_No.Text = "No"
        Me.TPanel_P14_01_01_03.Alto_fijo = 94
        Me.TPanel_P14_01_01_03.Ancho_fijo = 379
        Me.TPanel_P14_01_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P14_01_01_03.Controls.Add(Me.Groupb31)
        Me.TPanel_P14_01_01_03.DATO10 = Nothing
        Me.TPanel_P14_01_01_03.DATO11 = Nothing
        Me.TPanel_P14_01_01_03.DATO11a = Nothing
        Me.TPanel_P14_01_01_03.DATO12 = Nothing
        Me.TPanel_P14_01_01_03.DATO3 = Nothing
        Me.TPanel_P14_01_01_03.DATO8 = Nothing
        Me.TPanel_P14_01_01_03.DATO9 = Nothing
        Me.TPanel_P14_01_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P14_01_01_03.Location = New System.Drawing.Point(419, 330)
        Me.TPanel_P14_01_01_03.Name = "TPanel_P14_01_01_03"
        Me.TPanel_P14_01_01_03.Size = New System.Drawing.Size(379, 94)
        Me.TPanel_P14_01_01_03.TabIndex = 135
        Me.TPanel_P14_01_01_03.Visible = False
        Me.Groupb31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb31.Controls.Add(Me.CAdvertencia_P14_04)
        Me.Groupb31.Controls.Add(Me.Label64)
        Me.Groupb31.Controls.Add(Me.Radio_P14_01_Si_01_Si_03_Si)
        Me.Groupb31.Controls.Add(Me.Radio_P14_01_Si_01_Si_03_No)
        Me.Groupb31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb31.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb31.Name = "Groupb31"
        Me.Groupb31.Size = New System.Drawing.Size(380, 102)
        Me.Groupb31.TabIndex = 132
        Me.Groupb31.TabStop = False
        Me.Groupb31.Text = Nothing
        Me.CAdvertencia_P14_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P14_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P14_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P14_04.Location = New System.Drawing.Point(350, 73)
        Me.CAdvertencia_P14_04.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P14_04.Name = "CAdvertencia_P14_04"
        Me.CAdvertencia_P14_04.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P14_04.TabIndex = 6
        Me.CAdvertencia_P14_04.Visible = False
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(8, 12)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(368, 44)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "¿El pasamanos será firme y fácil de asir, estará separado del paramento al menos " &
    "40 mm y su sistema de sujeción no interferirá el paso continuo de la mano?"
        Me.Radio_P14_01_Si_01_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_Si_03_Si.Checked = True
        Me.Radio_P14_01_Si_01_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_Si_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P14_01_Si_01_Si_03_Si.Name = "Radio_P14_01_Si_01_Si_03_Si"
        Me.Radio_P14_01_Si_01_Si_03_Si.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P14_01_Si_01_Si_03_Si.TabIndex = 3
        Me.Radio_P14_01_Si_01_Si_03_Si.TabStop = True
        Me.Radio_P14_01_Si_01_Si_03_Si.Tag = "1"
        Me.Radio_P14_01_Si_01_Si_03_Si.Text = "Si"
        Me.Radio_P14_01_Si_01_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_Si_03_No.Location = New System.Drawing.Point(16, 77)
        Me.Radio_P14_01_Si_01_Si_03_No.Name = "Radio_P14_01_Si_01_Si_03_No"
        Me.Radio_P14_01_Si_01_Si_03_No.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P14_01_Si_01_Si_03_No.TabIndex = 2
        Me.Radio_P14_01_Si_01_Si_03_No.Tag = "2"
        Me.Radio_P14_01_Si_01_Si_03_No.Text = "No"
        Me.TPanel_P14_01_01_01.Alto_fijo = 163
        Me.TPanel_P14_01_01_01.Ancho_fijo = 379
        Me.TPanel_P14_01_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P14_01_01_01.Controls.Add(Me.Groupb33)
        Me.TPanel_P14_01_01_01.DATO10 = Nothing
        Me.TPanel_P14_01_01_01.DATO11 = Nothing
        Me.TPanel_P14_01_01_01.DATO11a = Nothing
        Me.TPanel_P14_01_01_01.DATO12 = Nothing
        Me.TPanel_P14_01_01_01.DATO3 = Nothing
        Me.TPanel_P14_01_01_01.DATO8 = Nothing
        Me.TPanel_P14_01_01_01.DATO9 = Nothing
        Me.TPanel_P14_01_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P14_01_01_01.Location = New System.Drawing.Point(419, 33)
        Me.TPanel_P14_01_01_01.Name = "TPanel_P14_01_01_01"
        Me.TPanel_P14_01_01_01.Size = New System.Drawing.Size(379, 163)
        Me.TPanel_P14_01_01_01.TabIndex = 134
        Me.TPanel_P14_01_01_01.Visible = False
        Me.Groupb33.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb33.Controls.Add(Me.CAdvertencia_P14_02)
        Me.Groupb33.Controls.Add(Me.Radio_P14_01_Si_01_Si_01_Si)
        Me.Groupb33.Controls.Add(Me.Radio_P14_01_Si_01_Si_01_No)
        Me.Groupb33.Controls.Add(Me.Label66)
        Me.Groupb33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb33.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb33.Name = "Groupb33"
        Me.Groupb33.Size = New System.Drawing.Size(380, 171)
        Me.Groupb33.TabIndex = 130
        Me.Groupb33.TabStop = False
        Me.Groupb33.Text = Nothing
        Me.CAdvertencia_P14_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P14_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P14_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P14_02.Location = New System.Drawing.Point(350, 140)
        Me.CAdvertencia_P14_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P14_02.Name = "CAdvertencia_P14_02"
        Me.CAdvertencia_P14_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P14_02.TabIndex = 5
        Me.CAdvertencia_P14_02.Visible = False
        Me.Radio_P14_01_Si_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_Si_01_Si.Checked = True
        Me.Radio_P14_01_Si_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_Si_01_Si.Location = New System.Drawing.Point(16, 129)
        Me.Radio_P14_01_Si_01_Si_01_Si.Name = "Radio_P14_01_Si_01_Si_01_Si"
        Me.Radio_P14_01_Si_01_Si_01_Si.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P14_01_Si_01_Si_01_Si.TabIndex = 3
        Me.Radio_P14_01_Si_01_Si_01_Si.TabStop = True
        Me.Radio_P14_01_Si_01_Si_01_Si.Tag = "1"
        Me.Radio_P14_01_Si_01_Si_01_Si.Text = "Si"
        Me.Radio_P14_01_Si_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_Si_01_No.Location = New System.Drawing.Point(16, 146)
        Me.Radio_P14_01_Si_01_Si_01_No.Name = "Radio_P14_01_Si_01_Si_01_No"
        Me.Radio_P14_01_Si_01_Si_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P14_01_Si_01_Si_01_No.TabIndex = 2
        Me.Radio_P14_01_Si_01_Si_01_No.Tag = "2"
        Me.Radio_P14_01_Si_01_Si_01_No.Text = "No"
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(8, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(352, 72)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "¿Las rampas que salven una diferencia de altura de más de 550 mm, o de 150 mm si " &
    "se destinan a personas con movilidad reducida, dispondrán de un pasamanos contin" &
    "uo al menos en un lado y  cuando su anchura libre exceda de 1.200 mm dispondrán d" &
    "e pasamanos en ambos lados?"
        Me.TPanel_P14_01.Alto_fijo = 163
        Me.TPanel_P14_01.Ancho_fijo = 379
        Me.TPanel_P14_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P14_01.Controls.Add(Me.Groupb34)
        Me.TPanel_P14_01.DATO10 = Nothing
        Me.TPanel_P14_01.DATO11 = Nothing
        Me.TPanel_P14_01.DATO11a = Nothing
        Me.TPanel_P14_01.DATO12 = Nothing
        Me.TPanel_P14_01.DATO3 = Nothing
        Me.TPanel_P14_01.DATO8 = Nothing
        Me.TPanel_P14_01.DATO9 = Nothing
        Me.TPanel_P14_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P14_01.Location = New System.Drawing.Point(4, 33)
        Me.TPanel_P14_01.Name = "TPanel_P14_01"
        Me.TPanel_P14_01.Size = New System.Drawing.Size(379, 163)
        Me.TPanel_P14_01.TabIndex = 131
        Me.Groupb34.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb34.Controls.Add(Me.Radio_P14_01_No)
        Me.Groupb34.Controls.Add(Me.Label70)
        Me.Groupb34.Controls.Add(Me.TPanel_P14_01_01)
        Me.Groupb34.Controls.Add(Me.Radio_P14_01_Si)
        Me.Groupb34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb34.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb34.Name = "Groupb34"
        Me.Groupb34.Size = New System.Drawing.Size(380, 171)
        Me.Groupb34.TabIndex = 138
        Me.Groupb34.TabStop = False
        Me.Groupb34.Text = Nothing
        Me.Radio_P14_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_No.Checked = True
        Me.Radio_P14_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_No.Location = New System.Drawing.Point(16, 146)
        Me.Radio_P14_01_No.Name = "Radio_P14_01_No"
        Me.Radio_P14_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P14_01_No.TabIndex = 64
        Me.Radio_P14_01_No.TabStop = True
        Me.Radio_P14_01_No.Tag = "2"
        Me.Radio_P14_01_No.Text = "No"
        Me.Label70.Location = New System.Drawing.Point(8, 12)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(356, 45)
        Me.Label70.TabIndex = 62
        Me.Label70.Text = "¿Existen rampas que salvan una diferencia de altura de más de 550 mm, o de 150 mm" &
    " si se destinan a personas con movilidad reducida?"
        Me.TPanel_P14_01_01.Alto_fijo = 62
        Me.TPanel_P14_01_01.Ancho_fijo = 371
        Me.TPanel_P14_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P14_01_01.Controls.Add(Me.Groupb35)
        Me.TPanel_P14_01_01.DATO10 = Nothing
        Me.TPanel_P14_01_01.DATO11 = Nothing
        Me.TPanel_P14_01_01.DATO11a = Nothing
        Me.TPanel_P14_01_01.DATO12 = Nothing
        Me.TPanel_P14_01_01.DATO3 = Nothing
        Me.TPanel_P14_01_01.DATO8 = Nothing
        Me.TPanel_P14_01_01.DATO9 = Nothing
        Me.TPanel_P14_01_01.Location = New System.Drawing.Point(4, 80)
        Me.TPanel_P14_01_01.Name = "TPanel_P14_01_01"
        Me.TPanel_P14_01_01.Size = New System.Drawing.Size(371, 62)
        Me.TPanel_P14_01_01.TabIndex = 139
        Me.TPanel_P14_01_01.Visible = False
        Me.Groupb35.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb35.Controls.Add(Me.CAdvertencia_P14_01)
        Me.Groupb35.Controls.Add(Me.Radio_P14_01_Si_01_No)
        Me.Groupb35.Controls.Add(Me.Radio_P14_01_Si_01_Si)
        Me.Groupb35.Controls.Add(Me.Label69)
        Me.Groupb35.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb35.Name = "Groupb35"
        Me.Groupb35.Size = New System.Drawing.Size(372, 70)
        Me.Groupb35.TabIndex = 66
        Me.Groupb35.TabStop = False
        Me.Groupb35.Text = Nothing
        Me.CAdvertencia_P14_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P14_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P14_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P14_01.Location = New System.Drawing.Point(342, 41)
        Me.CAdvertencia_P14_01.mensaxe = "ADVERTENCIA: ""En esas condiciones es necesario instalar pasamanos""."
        Me.CAdvertencia_P14_01.Name = "CAdvertencia_P14_01"
        Me.CAdvertencia_P14_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P14_01.TabIndex = 125
        Me.CAdvertencia_P14_01.Visible = False
        Me.Radio_P14_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_No.Location = New System.Drawing.Point(16, 45)
        Me.Radio_P14_01_Si_01_No.Name = "Radio_P14_01_Si_01_No"
        Me.Radio_P14_01_Si_01_No.Size = New System.Drawing.Size(294, 17)
        Me.Radio_P14_01_Si_01_No.TabIndex = 57
        Me.Radio_P14_01_Si_01_No.Tag = "2"
        Me.Radio_P14_01_Si_01_No.Text = "No"
        Me.Radio_P14_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_Si.Checked = True
        Me.Radio_P14_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_Si.Location = New System.Drawing.Point(16, 28)
        Me.Radio_P14_01_Si_01_Si.Name = "Radio_P14_01_Si_01_Si"
        Me.Radio_P14_01_Si_01_Si.Size = New System.Drawing.Size(294, 17)
        Me.Radio_P14_01_Si_01_Si.TabIndex = 58
        Me.Radio_P14_01_Si_01_Si.TabStop = True
        Me.Radio_P14_01_Si_01_Si.Tag = "1"
        Me.Radio_P14_01_Si_01_Si.Text = "Si"
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(8, 12)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(336, 14)
        Me.Label69.TabIndex = 56
        Me.Label69.Text = "¿Existirán pasamanos?"
        Me.Radio_P14_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P14_01_Si.Name = "Radio_P14_01_Si"
        Me.Radio_P14_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P14_01_Si.TabIndex = 65
        Me.Radio_P14_01_Si.Tag = "1"
        Me.Radio_P14_01_Si.Text = "Si"
        Me.Panel_DB_SU_15.Controls.Add(Me.Groupb132)
        Me.Panel_DB_SU_15.Controls.Add(Me.Label71)
        Me.Panel_DB_SU_15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_15.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_15.Name = "Panel_DB_SU_15"
        Me.Panel_DB_SU_15.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_15.TabIndex = 359
        Me.Groupb132.BackColor = System.Drawing.Color.White
        Me.Groupb132.BorderColor = System.Drawing.Color.Black
        Me.Groupb132.Controls.Add(Me.TPanel_P15_01)
        Me.Groupb132.Controls.Add(Me.TPanel_P15_01_01)
        Me.Groupb132.Controls.Add(Me.TPanel_P15_01_02)
        Me.Groupb132.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb132.Location = New System.Drawing.Point(4, 60)
        Me.Groupb132.Name = "Groupb132"
        Me.Groupb132.Size = New System.Drawing.Size(809, 456)
        Me.Groupb132.TabIndex = 152
        Me.Groupb132.TabStop = False
        Me.Groupb132.Text = "Pasillos escalonados de acceso a localidades en graderíos y tribunas (artículo 4.4" &
    ")"
        Me.TPanel_P15_01.Alto_fijo = 136
        Me.TPanel_P15_01.Ancho_fijo = 379
        Me.TPanel_P15_01.BackColor = System.Drawing.Color.White
        Me.TPanel_P15_01.Controls.Add(Me.Groupb143)
        Me.TPanel_P15_01.DATO10 = Nothing
        Me.TPanel_P15_01.DATO11 = Nothing
        Me.TPanel_P15_01.DATO11a = Nothing
        Me.TPanel_P15_01.DATO12 = Nothing
        Me.TPanel_P15_01.DATO3 = Nothing
        Me.TPanel_P15_01.DATO8 = Nothing
        Me.TPanel_P15_01.DATO9 = Nothing
        Me.TPanel_P15_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P15_01.Location = New System.Drawing.Point(8, 58)
        Me.TPanel_P15_01.Name = "TPanel_P15_01"
        Me.TPanel_P15_01.Size = New System.Drawing.Size(379, 136)
        Me.TPanel_P15_01.TabIndex = 131
        Me.Groupb143.BackColor = System.Drawing.Color.White
        Me.Groupb143.BorderColor = System.Drawing.Color.Black
        Me.Groupb143.Controls.Add(Me.Radio_P15_01_Si)
        Me.Groupb143.Controls.Add(Me.Radio_P15_01_No)
        Me.Groupb143.Controls.Add(Me.Label55)
        Me.Groupb143.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb143.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb143.Name = "Groupb143"
        Me.Groupb143.Size = New System.Drawing.Size(380, 144)
        Me.Groupb143.TabIndex = 138
        Me.Groupb143.TabStop = False
        Me.Groupb143.Text = Nothing
        Me.Radio_P15_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_Si.Location = New System.Drawing.Point(16, 102)
        Me.Radio_P15_01_Si.Name = "Radio_P15_01_Si"
        Me.Radio_P15_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P15_01_Si.TabIndex = 65
        Me.Radio_P15_01_Si.Tag = "1"
        Me.Radio_P15_01_Si.Text = "Si"
        Me.Radio_P15_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_No.Checked = True
        Me.Radio_P15_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_No.Location = New System.Drawing.Point(16, 119)
        Me.Radio_P15_01_No.Name = "Radio_P15_01_No"
        Me.Radio_P15_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P15_01_No.TabIndex = 64
        Me.Radio_P15_01_No.TabStop = True
        Me.Radio_P15_01_No.Tag = "2"
        Me.Radio_P15_01_No.Text = "No"
        Me.Label55.Location = New System.Drawing.Point(8, 12)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(356, 68)
        Me.Label55.TabIndex = 62
        Me.Label55.Text = "¿Existen pasillos escalonados de acceso a localidades en graderíos y tribunas?"
        Me.TPanel_P15_01_01.Alto_fijo = 136
        Me.TPanel_P15_01_01.Ancho_fijo = 379
        Me.TPanel_P15_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P15_01_01.Controls.Add(Me.Groupb37)
        Me.TPanel_P15_01_01.DATO10 = Nothing
        Me.TPanel_P15_01_01.DATO11 = Nothing
        Me.TPanel_P15_01_01.DATO11a = Nothing
        Me.TPanel_P15_01_01.DATO12 = Nothing
        Me.TPanel_P15_01_01.DATO3 = Nothing
        Me.TPanel_P15_01_01.DATO8 = Nothing
        Me.TPanel_P15_01_01.DATO9 = Nothing
        Me.TPanel_P15_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P15_01_01.Location = New System.Drawing.Point(423, 58)
        Me.TPanel_P15_01_01.Name = "TPanel_P15_01_01"
        Me.TPanel_P15_01_01.Size = New System.Drawing.Size(379, 136)
        Me.TPanel_P15_01_01.TabIndex = 52
        Me.TPanel_P15_01_01.Visible = False
        Me.Groupb37.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb37.Controls.Add(Me.Label74)
        Me.Groupb37.Controls.Add(Me.Radio_P15_01_Si_01_Si)
        Me.Groupb37.Controls.Add(Me.Radio_P15_01_Si_01_No)
        Me.Groupb37.Controls.Add(Me.CAdvertencia_P15_01)
        Me.Groupb37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb37.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb37.Name = "Groupb37"
        Me.Groupb37.Size = New System.Drawing.Size(380, 144)
        Me.Groupb37.TabIndex = 130
        Me.Groupb37.TabStop = False
        Me.Groupb37.Text = Nothing
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(8, 12)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(360, 86)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "¿Los pasillos escalonados de acceso a localidades en zonas de espectadores tales " &
    "como patios de butacas, anfiteatros, graderíos o similares, tendrán escalones co" &
    "n una dimensión constante de contrahuella?. Las huellas podrán tener dos dimensi" &
    "ones que se repitan en peldaños alternativos, con el fin de permitir el acceso a" &
    " nivel a las filas de espectadores."
        Me.Radio_P15_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_Si_01_Si.Checked = True
        Me.Radio_P15_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_Si_01_Si.Location = New System.Drawing.Point(16, 102)
        Me.Radio_P15_01_Si_01_Si.Name = "Radio_P15_01_Si_01_Si"
        Me.Radio_P15_01_Si_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P15_01_Si_01_Si.TabIndex = 3
        Me.Radio_P15_01_Si_01_Si.TabStop = True
        Me.Radio_P15_01_Si_01_Si.Tag = "1"
        Me.Radio_P15_01_Si_01_Si.Text = "Si"
        Me.Radio_P15_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_Si_01_No.Location = New System.Drawing.Point(16, 119)
        Me.Radio_P15_01_Si_01_No.Name = "Radio_P15_01_Si_01_No"
        Me.Radio_P15_01_Si_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P15_01_Si_01_No.TabIndex = 2
        Me.Radio_P15_01_Si_01_No.Tag = "2"
        Me.Radio_P15_01_Si_01_No.Text = "No"
        Me.CAdvertencia_P15_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P15_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P15_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P15_01.Location = New System.Drawing.Point(350, 115)
        Me.CAdvertencia_P15_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P15_01.Name = "CAdvertencia_P15_01"
        Me.CAdvertencia_P15_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P15_01.TabIndex = 4
        Me.CAdvertencia_P15_01.Visible = False
        Me.TPanel_P15_01_02.Alto_fijo = 94
        Me.TPanel_P15_01_02.Ancho_fijo = 379
        Me.TPanel_P15_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P15_01_02.Controls.Add(Me.Groupb29)
        Me.TPanel_P15_01_02.DATO10 = Nothing
        Me.TPanel_P15_01_02.DATO11 = Nothing
        Me.TPanel_P15_01_02.DATO11a = Nothing
        Me.TPanel_P15_01_02.DATO12 = Nothing
        Me.TPanel_P15_01_02.DATO3 = Nothing
        Me.TPanel_P15_01_02.DATO8 = Nothing
        Me.TPanel_P15_01_02.DATO9 = Nothing
        Me.TPanel_P15_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P15_01_02.Location = New System.Drawing.Point(423, 202)
        Me.TPanel_P15_01_02.Name = "TPanel_P15_01_02"
        Me.TPanel_P15_01_02.Size = New System.Drawing.Size(379, 94)
        Me.TPanel_P15_01_02.TabIndex = 134
        Me.TPanel_P15_01_02.Visible = False
        Me.Groupb29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb29.Controls.Add(Me.Label72)
        Me.Groupb29.Controls.Add(Me.CAdvertencia_P15_02)
        Me.Groupb29.Controls.Add(Me.Radio_P15_01_Si_02_Si)
        Me.Groupb29.Controls.Add(Me.Radio_P15_01_Si_02_No)
        Me.Groupb29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb29.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb29.Name = "Groupb29"
        Me.Groupb29.Size = New System.Drawing.Size(380, 102)
        Me.Groupb29.TabIndex = 132
        Me.Groupb29.TabStop = False
        Me.Groupb29.Text = Nothing
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(8, 12)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(356, 44)
        Me.Label72.TabIndex = 62
    End Sub

End Class
