Partial Public Class Form_Codigo_Tecnico_DB_HS_S2
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.Control_advertencia_P10_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P10_03.TabIndex = 74
        Me.Control_advertencia_P10_03.Visible = False
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(342, 88)
        Me.Label22.TabIndex = 73
        Me.Label22.Text = "¿El extremo superior de la bajante en los sistemas de traslado por gravedad desem" & _
        "bocará en un espacio exterior adecuado de tal manera que (véase la figura 2.2) e" & _
        "l tramo exterior sobre la cubierta tenga una altura de 1 m como mínimo y supere " & _
        "las siguientes alturas en función de su emplazamiento:"
        Me.TPanel_P10_02_01.Alto_fijo = 93
        Me.TPanel_P10_02_01.Ancho_fijo = 379
        Me.TPanel_P10_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_02_01.Controls.Add(Me.Groupb15)
        Me.TPanel_P10_02_01.DATO10 = Nothing
        Me.TPanel_P10_02_01.DATO11 = Nothing
        Me.TPanel_P10_02_01.DATO11a = Nothing
        Me.TPanel_P10_02_01.DATO12 = Nothing
        Me.TPanel_P10_02_01.DATO3 = Nothing
        Me.TPanel_P10_02_01.DATO8 = Nothing
        Me.TPanel_P10_02_01.DATO9 = Nothing
        Me.TPanel_P10_02_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P10_02_01.Location = New System.Drawing.Point(418, 110)
        Me.TPanel_P10_02_01.Name = "TPanel_P10_02_01"
        Me.TPanel_P10_02_01.Size = New System.Drawing.Size(379, 93)
        Me.TPanel_P10_02_01.TabIndex = 182
        Me.TPanel_P10_02_01.Visible = False
        Me.Groupb15.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb15.Controls.Add(Me.Radio_P10_02_Si_01_Si)
        Me.Groupb15.Controls.Add(Me.Radio_P10_02_Si_01_No)
        Me.Groupb15.Controls.Add(Me.Control_advertencia_P10_02)
        Me.Groupb15.Controls.Add(Me.Label23)
        Me.Groupb15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb15.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb15.Name = "Groupb15"
        Me.Groupb15.Size = New System.Drawing.Size(380, 102)
        Me.Groupb15.TabIndex = 166
        Me.Groupb15.TabStop = False
        Me.Groupb15.Text = Nothing
        Me.Radio_P10_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_02_Si_01_Si.Checked = True
        Me.Radio_P10_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P10_02_Si_01_Si.Name = "Radio_P10_02_Si_01_Si"
        Me.Radio_P10_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_02_Si_01_Si.TabIndex = 0
        Me.Radio_P10_02_Si_01_Si.TabStop = True
        Me.Radio_P10_02_Si_01_Si.Tag = "1"
        Me.Radio_P10_02_Si_01_Si.Text = "Si"
        Me.Radio_P10_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P10_02_Si_01_No.Name = "Radio_P10_02_Si_01_No"
        Me.Radio_P10_02_Si_01_No.sAdvertencia = "Control_advertencia_P10_02"
        Me.Radio_P10_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_02_Si_01_No.TabIndex = 1
        Me.Radio_P10_02_Si_01_No.Tag = "2"
        Me.Radio_P10_02_Si_01_No.Text = "No"
        Me.Control_advertencia_P10_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P10_02.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P10_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P10_02.Name = "Control_advertencia_P10_02"
        Me.Control_advertencia_P10_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P10_02.TabIndex = 74
        Me.Control_advertencia_P10_02.Visible = False
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(358, 44)
        Me.Label23.TabIndex = 73
        Me.Label23.Text = "¿Las bajantes de los sistemas neumáticos se conectarán a un conducto de ventilació" & _
        "n de una sección no menor que 350 cm²? (apartado 2.2.2.7)"
        Me.TPanel_P10_02.Alto_fijo = 93
        Me.TPanel_P10_02.Ancho_fijo = 379
        Me.TPanel_P10_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_02.Controls.Add(Me.Groupb16)
        Me.TPanel_P10_02.DATO10 = Nothing
        Me.TPanel_P10_02.DATO11 = Nothing
        Me.TPanel_P10_02.DATO11a = Nothing
        Me.TPanel_P10_02.DATO12 = Nothing
        Me.TPanel_P10_02.DATO3 = Nothing
        Me.TPanel_P10_02.DATO8 = Nothing
        Me.TPanel_P10_02.DATO9 = Nothing
        Me.TPanel_P10_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P10_02.Location = New System.Drawing.Point(5, 110)
        Me.TPanel_P10_02.Name = "TPanel_P10_02"
        Me.TPanel_P10_02.Size = New System.Drawing.Size(378, 93)
        Me.TPanel_P10_02.TabIndex = 181
        Me.Groupb16.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb16.Controls.Add(Me.Radio_P10_02_Si)
        Me.Groupb16.Controls.Add(Me.Radio_P10_02_No)
        Me.Groupb16.Controls.Add(Me.Label24)
        Me.Groupb16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb16.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb16.Name = "Groupb16"
        Me.Groupb16.Size = New System.Drawing.Size(380, 102)
        Me.Groupb16.TabIndex = 166
        Me.Groupb16.TabStop = False
        Me.Groupb16.Text = Nothing
        Me.Radio_P10_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_02_Si.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P10_02_Si.Name = "Radio_P10_02_Si"
        Me.Radio_P10_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_02_Si.TabIndex = 0
        Me.Radio_P10_02_Si.Tag = "1"
        Me.Radio_P10_02_Si.Text = "Si"
        Me.Radio_P10_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_02_No.Checked = True
        Me.Radio_P10_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_02_No.Location = New System.Drawing.Point(16, 78)
        Me.Radio_P10_02_No.Name = "Radio_P10_02_No"
        Me.Radio_P10_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_02_No.TabIndex = 1
        Me.Radio_P10_02_No.TabStop = True
        Me.Radio_P10_02_No.Tag = "2"
        Me.Radio_P10_02_No.Text = "No"
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(342, 46)
        Me.Label24.TabIndex = 73
        Me.Label24.Text = "¿Existen sistemas neumáticos?"
        Me.TPanel_P10_01.Alto_fijo = 77
        Me.TPanel_P10_01.Ancho_fijo = 379
        Me.TPanel_P10_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_01.Controls.Add(Me.Groupb17)
        Me.TPanel_P10_01.DATO10 = Nothing
        Me.TPanel_P10_01.DATO11 = Nothing
        Me.TPanel_P10_01.DATO11a = Nothing
        Me.TPanel_P10_01.DATO12 = Nothing
        Me.TPanel_P10_01.DATO3 = Nothing
        Me.TPanel_P10_01.DATO8 = Nothing
        Me.TPanel_P10_01.DATO9 = Nothing
        Me.TPanel_P10_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P10_01.Name = "TPanel_P10_01"
        Me.TPanel_P10_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P10_01.TabIndex = 179
        Me.Groupb17.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb17.Controls.Add(Me.Radio_P10_01_Si)
        Me.Groupb17.Controls.Add(Me.Radio_P10_01_No)
        Me.Groupb17.Controls.Add(Me.Control_advertencia_P10_01)
        Me.Groupb17.Controls.Add(Me.Label25)
        Me.Groupb17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb17.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb17.Name = "Groupb17"
        Me.Groupb17.Size = New System.Drawing.Size(380, 86)
        Me.Groupb17.TabIndex = 166
        Me.Groupb17.TabStop = False
        Me.Groupb17.Text = Nothing
        Me.Radio_P10_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_01_Si.Checked = True
        Me.Radio_P10_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P10_01_Si.Name = "Radio_P10_01_Si"
        Me.Radio_P10_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_01_Si.TabIndex = 0
        Me.Radio_P10_01_Si.TabStop = True
        Me.Radio_P10_01_Si.Tag = "1"
        Me.Radio_P10_01_Si.Text = "Si"
        Me.Radio_P10_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P10_01_No.Name = "Radio_P10_01_No"
        Me.Radio_P10_01_No.sAdvertencia = "Control_advertencia_P10_01"
        Me.Radio_P10_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_01_No.TabIndex = 1
        Me.Radio_P10_01_No.Tag = "2"
        Me.Radio_P10_01_No.Text = "No"
        Me.Control_advertencia_P10_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P10_01.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P10_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P10_01.Name = "Control_advertencia_P10_01"
        Me.Control_advertencia_P10_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P10_01.TabIndex = 74
        Me.Control_advertencia_P10_01.Visible = False
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(356, 30)
        Me.Label25.TabIndex = 73
        Me.Label25.Text = "¿Las bajantes tendrán un diámetro de 450 mm como mínimo? (apartado 2.2.2.5)"
        Me.Panel_DB_HS2_11.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_11.Controls.Add(Me.Label19)
        Me.Panel_DB_HS2_11.Controls.Add(Me.Groupb10)
        Me.Panel_DB_HS2_11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS2_11.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_11.Name = "Panel_DB_HS2_11"
        Me.Panel_DB_HS2_11.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_11.TabIndex = 508
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(5, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(807, 40)
        Me.Label19.TabIndex = 128
        Me.Label19.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residuo" & _
        "s"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb10.BackColor = System.Drawing.Color.White
        Me.Groupb10.BorderColor = System.Drawing.Color.Black
        Me.Groupb10.Controls.Add(Me.Groupb11)
        Me.Groupb10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb10.Location = New System.Drawing.Point(4, 60)
        Me.Groupb10.Name = "Groupb10"
        Me.Groupb10.Size = New System.Drawing.Size(809, 456)
        Me.Groupb10.TabIndex = 139
        Me.Groupb10.TabStop = False
        Me.Groupb10.Text = "Instalaciones de traslado por bajantes (artículo 2.2)"
        Me.Groupb11.BackColor = System.Drawing.Color.White
        Me.Groupb11.BorderColor = System.Drawing.Color.Black
        Me.Groupb11.Controls.Add(Me.TPanel_P11_06)
        Me.Groupb11.Controls.Add(Me.TPanel_P11_05)
        Me.Groupb11.Controls.Add(Me.TPanel_P11_02)
        Me.Groupb11.Controls.Add(Me.TPanel_P11_04)
        Me.Groupb11.Controls.Add(Me.TPanel_P11_01)
        Me.Groupb11.Controls.Add(Me.TPanel_P11_03)
        Me.Groupb11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb11.Location = New System.Drawing.Point(4, 22)
        Me.Groupb11.Name = "Groupb11"
        Me.Groupb11.Size = New System.Drawing.Size(801, 430)
        Me.Groupb11.TabIndex = 167
        Me.Groupb11.TabStop = False
        Me.Groupb11.Text = "Condiciones particulares de las compuertas de vertido (artículo 2.2.3)"
        Me.TPanel_P11_06.Alto_fijo = 121
        Me.TPanel_P11_06.Ancho_fijo = 379
        Me.TPanel_P11_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P11_06.Controls.Add(Me.Groupb21)
        Me.TPanel_P11_06.DATO10 = Nothing
        Me.TPanel_P11_06.DATO11 = Nothing
        Me.TPanel_P11_06.DATO11a = Nothing
        Me.TPanel_P11_06.DATO12 = Nothing
        Me.TPanel_P11_06.DATO3 = Nothing
        Me.TPanel_P11_06.DATO8 = Nothing
        Me.TPanel_P11_06.DATO9 = Nothing
        Me.TPanel_P11_06.Location = New System.Drawing.Point(419, 222)
        Me.TPanel_P11_06.Name = "TPanel_P11_06"
        Me.TPanel_P11_06.Size = New System.Drawing.Size(379, 121)
        Me.TPanel_P11_06.TabIndex = 186
        Me.Groupb21.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb21.Controls.Add(Me.Radio_P11_06_Si)
        Me.Groupb21.Controls.Add(Me.Radio_P11_06_No)
        Me.Groupb21.Controls.Add(Me.Control_advertencia_P11_06)
        Me.Groupb21.Controls.Add(Me.Label26)
        Me.Groupb21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb21.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb21.Name = "Groupb21"
        Me.Groupb21.Size = New System.Drawing.Size(380, 130)
        Me.Groupb21.TabIndex = 166
        Me.Groupb21.TabStop = False
        Me.Groupb21.Text = Nothing
        Me.Radio_P11_06_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_06_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_06_Si.Checked = True
        Me.Radio_P11_06_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_06_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_06_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P11_06_Si.Name = "Radio_P11_06_Si"
        Me.Radio_P11_06_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_06_Si.TabIndex = 0
        Me.Radio_P11_06_Si.TabStop = True
        Me.Radio_P11_06_Si.Tag = "1"
        Me.Radio_P11_06_Si.Text = "Si"
        Me.Radio_P11_06_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_06_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_06_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_06_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_06_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P11_06_No.Name = "Radio_P11_06_No"
        Me.Radio_P11_06_No.sAdvertencia = "Control_advertencia_P11_06"
        Me.Radio_P11_06_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_06_No.TabIndex = 1
        Me.Radio_P11_06_No.Tag = "2"
        Me.Radio_P11_06_No.Text = "No"
        Me.Control_advertencia_P11_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_06.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P11_06.Location = New System.Drawing.Point(352, 102)
        Me.Control_advertencia_P11_06.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P11_06.Name = "Control_advertencia_P11_06"
        Me.Control_advertencia_P11_06.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P11_06.TabIndex = 74
        Me.Control_advertencia_P11_06.Visible = False
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 12)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(340, 74)
        Me.Label26.TabIndex = 73
        Me.Label26.Text = "¿Las compuertas irán provistas de cierre hermético y silencioso y para evitar que" & _
        " cuando haya una compuerta abierta se pueda abrir otra, se dispondrá un sistema " & _
        "de enclavamiento eléctrico o adoptarse otra solución que produzca el mismo efect" & _
        "o? (apartado 2.2.3.4)"
        Me.TPanel_P11_05.Alto_fijo = 121
        Me.TPanel_P11_05.Ancho_fijo = 379
        Me.TPanel_P11_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P11_05.Controls.Add(Me.Groupb22)
        Me.TPanel_P11_05.DATO10 = Nothing
        Me.TPanel_P11_05.DATO11 = Nothing
        Me.TPanel_P11_05.DATO11a = Nothing
        Me.TPanel_P11_05.DATO12 = Nothing
        Me.TPanel_P11_05.DATO3 = Nothing
        Me.TPanel_P11_05.DATO8 = Nothing
        Me.TPanel_P11_05.DATO9 = Nothing
        Me.TPanel_P11_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P11_05.Location = New System.Drawing.Point(5, 222)
        Me.TPanel_P11_05.Name = "TPanel_P11_05"
        Me.TPanel_P11_05.Size = New System.Drawing.Size(379, 121)
        Me.TPanel_P11_05.TabIndex = 185
        Me.Groupb22.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb22.Controls.Add(Me.Control_informacion_P11_02)
        Me.Groupb22.Controls.Add(Me.Radio_P11_05_Si)
        Me.Groupb22.Controls.Add(Me.Radio_P11_05_No)
        Me.Groupb22.Controls.Add(Me.Control_advertencia_P11_05)
        Me.Groupb22.Controls.Add(Me.Label27)
        Me.Groupb22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb22.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb22.Name = "Groupb22"
        Me.Groupb22.Size = New System.Drawing.Size(380, 130)
        Me.Groupb22.TabIndex = 166
        Me.Groupb22.TabStop = False
        Me.Groupb22.Text = Nothing
        Me.Control_informacion_P11_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P11_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P11_02.Name = "Control_informacion_P11_02"
        Me.Control_informacion_P11_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P11_02.TabIndex = 101
        Me.Radio_P11_05_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_05_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_05_Si.Checked = True
        Me.Radio_P11_05_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_05_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_05_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P11_05_Si.Name = "Radio_P11_05_Si"
        Me.Radio_P11_05_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_05_Si.TabIndex = 0
        Me.Radio_P11_05_Si.TabStop = True
        Me.Radio_P11_05_Si.Tag = "1"
        Me.Radio_P11_05_Si.Text = "Si"
        Me.Radio_P11_05_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_05_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_05_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_05_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_05_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P11_05_No.Name = "Radio_P11_05_No"
        Me.Radio_P11_05_No.sAdvertencia = "Control_advertencia_P11_05"
        Me.Radio_P11_05_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_05_No.TabIndex = 1
        Me.Radio_P11_05_No.Tag = "2"
        Me.Radio_P11_05_No.Text = "No"
        Me.Control_advertencia_P11_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P11_05.Location = New System.Drawing.Point(352, 102)
        Me.Control_advertencia_P11_05.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P11_05.Name = "Control_advertencia_P11_05"
        Me.Control_advertencia_P11_05.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P11_05.TabIndex = 74
        Me.Control_advertencia_P11_05.Visible = False
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 12)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(342, 74)
        Me.Label27.TabIndex = 73
        Me.Label27.Text = "¿Las compuertas serán de tal forma que permitan el vertido de los residuos con fac" & _
        "ilidad, su limpieza interior con facilidad y el acceso para eliminar los atascos" & _
        " que se produzcan en las bajantes? (apartado 2.2.3.3)"
        Me.TPanel_P11_02.Alto_fijo = 107
        Me.TPanel_P11_02.Ancho_fijo = 379
        Me.TPanel_P11_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P11_02.Controls.Add(Me.Groupb19)
        Me.TPanel_P11_02.DATO10 = Nothing
        Me.TPanel_P11_02.DATO11 = Nothing
        Me.TPanel_P11_02.DATO11a = Nothing
        Me.TPanel_P11_02.DATO12 = Nothing
        Me.TPanel_P11_02.DATO3 = Nothing
        Me.TPanel_P11_02.DATO8 = Nothing
        Me.TPanel_P11_02.DATO9 = Nothing
        Me.TPanel_P11_02.Location = New System.Drawing.Point(419, 28)
        Me.TPanel_P11_02.Name = "TPanel_P11_02"
        Me.TPanel_P11_02.Size = New System.Drawing.Size(379, 107)
        Me.TPanel_P11_02.TabIndex = 184
        Me.Groupb19.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb19.Controls.Add(Me.Control_informacion_P11_01)
        Me.Groupb19.Controls.Add(Me.Radio_P11_02_Si)
        Me.Groupb19.Controls.Add(Me.Radio_P11_02_No)
        Me.Groupb19.Controls.Add(Me.Control_advertencia_P11_02)
        Me.Groupb19.Controls.Add(Me.Label21)
        Me.Groupb19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb19.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb19.Name = "Groupb19"
        Me.Groupb19.Size = New System.Drawing.Size(380, 116)
        Me.Groupb19.TabIndex = 166
        Me.Groupb19.TabStop = False
        Me.Groupb19.Text = Nothing
        Me.Control_informacion_P11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P11_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P11_01.Name = "Control_informacion_P11_01"
        Me.Control_informacion_P11_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P11_01.TabIndex = 100
        Me.Radio_P11_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_02_Si.Checked = True
        Me.Radio_P11_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P11_02_Si.Name = "Radio_P11_02_Si"
        Me.Radio_P11_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_02_Si.TabIndex = 0
        Me.Radio_P11_02_Si.TabStop = True
        Me.Radio_P11_02_Si.Tag = "1"
        Me.Radio_P11_02_Si.Text = "Si"
        Me.Radio_P11_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P11_02_No.Name = "Radio_P11_02_No"
        Me.Radio_P11_02_No.sAdvertencia = "Control_advertencia_P11_02"
        Me.Radio_P11_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_02_No.TabIndex = 1
        Me.Radio_P11_02_No.Tag = "2"
        Me.Radio_P11_02_No.Text = "No"
        Me.Control_advertencia_P11_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P11_02.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P11_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P11_02.Name = "Control_advertencia_P11_02"
        Me.Control_advertencia_P11_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P11_02.TabIndex = 74
        Me.Control_advertencia_P11_02.Visible = False
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(342, 60)
        Me.Label21.TabIndex = 73
        Me.Label21.Text = "Para que la unión de las compuertas con las bajantes sea estanca, ¿Se dispondrá u" & _
        "n cierre con burlete elástico o se adoptará otra solución que produzca el mismo " & _
        "efecto? (apartado 2.2.3.2)"
        Me.TPanel_P11_04.Alto_fijo = 77
        Me.TPanel_P11_04.Ancho_fijo = 379
        Me.TPanel_P11_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P11_04.Controls.Add(Me.Groupb12)
        Me.TPanel_P11_04.DATO10 = Nothing
        Me.TPanel_P11_04.DATO11 = Nothing
        Me.TPanel_P11_04.DATO11a = Nothing
        Me.TPanel_P11_04.DATO12 = Nothing
        Me.TPanel_P11_04.DATO3 = Nothing
        Me.TPanel_P11_04.DATO8 = Nothing
        Me.TPanel_P11_04.DATO9 = Nothing
        Me.TPanel_P11_04.Location = New System.Drawing.Point(419, 140)
        Me.TPanel_P11_04.Name = "TPanel_P11_04"
        Me.TPanel_P11_04.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P11_04.TabIndex = 183
        Me.Groupb12.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb12.Controls.Add(Me.Radio_P11_04_Si)
        Me.Groupb12.Controls.Add(Me.Radio_P11_04_No)
        Me.Groupb12.Controls.Add(Me.Control_advertencia_P11_04)
        Me.Groupb12.Controls.Add(Me.Label20)
        Me.Groupb12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb12.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb12.Name = "Groupb12"
        Me.Groupb12.Size = New System.Drawing.Size(380, 86)
        Me.Groupb12.TabIndex = 166
        Me.Groupb12.TabStop = False
        Me.Groupb12.Text = Nothing
        Me.Radio_P11_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_04_Si.Checked = True
        Me.Radio_P11_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_04_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P11_04_Si.Name = "Radio_P11_04_Si"
        Me.Radio_P11_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_04_Si.TabIndex = 0
        Me.Radio_P11_04_Si.TabStop = True
        Me.Radio_P11_04_Si.Tag = "1"
        Me.Radio_P11_04_Si.Text = "Si"
        Me.Radio_P11_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_04_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P11_04_No.Name = "Radio_P11_04_No"
        Me.Radio_P11_04_No.sAdvertencia = "Control_advertencia_P11_04"
        Me.Radio_P11_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_04_No.TabIndex = 1
        Me.Radio_P11_04_No.Tag = "2"
        Me.Radio_P11_04_No.Text = "No"
        Me.Control_advertencia_P11_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P11_04.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P11_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P11_04.Name = "Control_advertencia_P11_04"
        Me.Control_advertencia_P11_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P11_04.TabIndex = 74
        Me.Control_advertencia_P11_04.Visible = False
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(344, 30)
        Me.Label20.TabIndex = 73
        Me.Label20.Text = "¿Las superficies interiores de las compuertas de vertido serán lisas? (apartado 2" & _
        ".2.3.1)"
        Me.TPanel_P11_01.Alto_fijo = 107
        Me.TPanel_P11_01.Ancho_fijo = 379
        Me.TPanel_P11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P11_01.Controls.Add(Me.Groupb18)
        Me.TPanel_P11_01.DATO10 = Nothing
        Me.TPanel_P11_01.DATO11 = Nothing
        Me.TPanel_P11_01.DATO11a = Nothing
        Me.TPanel_P11_01.DATO12 = Nothing
        Me.TPanel_P11_01.DATO3 = Nothing
        Me.TPanel_P11_01.DATO8 = Nothing
        Me.TPanel_P11_01.DATO9 = Nothing
        Me.TPanel_P11_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P11_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P11_01.Name = "TPanel_P11_01"
        Me.TPanel_P11_01.Size = New System.Drawing.Size(379, 107)
        Me.TPanel_P11_01.TabIndex = 182
        Me.Groupb18.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb18.Controls.Add(Me.Radio_P11_01_Si)
        Me.Groupb18.Controls.Add(Me.Radio_P11_01_No)
        Me.Groupb18.Controls.Add(Me.Control_advertencia_P11_01)
        Me.Groupb18.Controls.Add(Me.Label31)
        Me.Groupb18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb18.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb18.Name = "Groupb18"
        Me.Groupb18.Size = New System.Drawing.Size(380, 116)
        Me.Groupb18.TabIndex = 166
        Me.Groupb18.TabStop = False
        Me.Groupb18.Text = Nothing
        Me.Radio_P11_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_01_Si.Checked = True
        Me.Radio_P11_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P11_01_Si.Name = "Radio_P11_01_Si"
        Me.Radio_P11_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_01_Si.TabIndex = 0
        Me.Radio_P11_01_Si.TabStop = True
        Me.Radio_P11_01_Si.Tag = "1"
        Me.Radio_P11_01_Si.Text = "Si"
        Me.Radio_P11_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
