Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Radio_P12_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P12_01_Si_01_Si.Name = "Radio_P12_01_Si_01_Si"
        Me.Radio_P12_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_01_Si_01_Si.TabIndex = 0
        Me.Radio_P12_01_Si_01_Si.TabStop = True
        Me.Radio_P12_01_Si_01_Si.Tag = "1"
        Me.Radio_P12_01_Si_01_Si.Text = "Si"
        Me.Radio_P12_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P12_01_Si_01_No.Name = "Radio_P12_01_Si_01_No"
        Me.Radio_P12_01_Si_01_No.sAdvertencia = "Control_advertencia_P12_01"
        Me.Radio_P12_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_01_Si_01_No.TabIndex = 1
        Me.Radio_P12_01_Si_01_No.Tag = "2"
        Me.Radio_P12_01_Si_01_No.Text = "No"
        Me.Control_advertencia_P12_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P12_01.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P12_01.mensaxe = "ADVERTENCIA: ""Las aberturas de extracción deben conectarse a conductos de extracc" & _
            "ión""."
        Me.Control_advertencia_P12_01.Name = "Control_advertencia_P12_01"
        Me.Control_advertencia_P12_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P12_01.TabIndex = 74
        Me.Control_advertencia_P12_01.Visible = False
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(8, 12)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(342, 30)
        Me.Label53.TabIndex = 73
        Me.Label53.Text = "¿Las aberturas de extracción se conectarán a conductos de extracción? (apartado 3" & _
            ".1.2.2.3 del HS3)"
        Me.TPanel_P12_01.Alto_fijo = 77
        Me.TPanel_P12_01.Ancho_fijo = 378
        Me.TPanel_P12_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P12_01.Controls.Add(Me.Groupb60)
        Me.TPanel_P12_01.DATO10 = Nothing
        Me.TPanel_P12_01.DATO11 = Nothing
        Me.TPanel_P12_01.DATO11a = Nothing
        Me.TPanel_P12_01.DATO12 = Nothing
        Me.TPanel_P12_01.DATO3 = Nothing
        Me.TPanel_P12_01.DATO8 = Nothing
        Me.TPanel_P12_01.DATO9 = Nothing
        Me.TPanel_P12_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P12_01.Name = "TPanel_P12_01"
        Me.TPanel_P12_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P12_01.TabIndex = 179
        Me.Groupb60.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb60.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb60.Controls.Add(Me.Control_informacion_P12_01)
        Me.Groupb60.Controls.Add(Me.Radio_P12_01_Si)
        Me.Groupb60.Controls.Add(Me.Radio_P12_01_No)
        Me.Groupb60.Controls.Add(Me.Label55)
        Me.Groupb60.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb60.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb60.Name = "Groupb60"
        Me.Groupb60.Size = New System.Drawing.Size(380, 86)
        Me.Groupb60.TabIndex = 166
        Me.Groupb60.TabStop = False
        Me.Groupb60.Text = Nothing
        Me.Control_informacion_P12_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P12_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P12_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P12_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P12_01.Name = "Control_informacion_P12_01"
        Me.Control_informacion_P12_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P12_01.TabIndex = 74
        Me.Radio_P12_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P12_01_Si.Name = "Radio_P12_01_Si"
        Me.Radio_P12_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_01_Si.TabIndex = 0
        Me.Radio_P12_01_Si.Tag = "1"
        Me.Radio_P12_01_Si.Text = "Si"
        Me.Radio_P12_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_01_No.Checked = True
        Me.Radio_P12_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P12_01_No.Name = "Radio_P12_01_No"
        Me.Radio_P12_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_01_No.TabIndex = 1
        Me.Radio_P12_01_No.TabStop = True
        Me.Radio_P12_01_No.Tag = "2"
        Me.Radio_P12_01_No.Text = "No"
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(8, 12)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(342, 30)
        Me.Label55.TabIndex = 73
        Me.Label55.Text = "¿Se utilizarán aberturas de extracción? (apartado 3.1.2.2.2 del HS3)"
        Me.Panel_DB_HS3_14.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_14.Controls.Add(Me.Label47)
        Me.Panel_DB_HS3_14.Controls.Add(Me.Groupb55)
        Me.Panel_DB_HS3_14.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS3_14.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_14.Name = "Panel_DB_HS3_14"
        Me.Panel_DB_HS3_14.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_14.TabIndex = 522
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(5, 8)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(807, 40)
        Me.Label47.TabIndex = 128
        Me.Label47.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb55.BackColor = System.Drawing.Color.White
        Me.Groupb55.BorderColor = System.Drawing.Color.Black
        Me.Groupb55.Controls.Add(Me.Groupb57)
        Me.Groupb55.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb55.Location = New System.Drawing.Point(4, 60)
        Me.Groupb55.Name = "Groupb55"
        Me.Groupb55.Size = New System.Drawing.Size(809, 456)
        Me.Groupb55.TabIndex = 139
        Me.Groupb55.TabStop = False
        Me.Groupb55.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        Me.Groupb57.BackColor = System.Drawing.Color.White
        Me.Groupb57.BorderColor = System.Drawing.Color.Black
        Me.Groupb57.Controls.Add(Me.TPanel_P14_01_02)
        Me.Groupb57.Controls.Add(Me.TPanel_P14_01_01)
        Me.Groupb57.Controls.Add(Me.TPanel_P14_01)
        Me.Groupb57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb57.Location = New System.Drawing.Point(4, 22)
        Me.Groupb57.Name = "Groupb57"
        Me.Groupb57.Size = New System.Drawing.Size(801, 430)
        Me.Groupb57.TabIndex = 167
        Me.Groupb57.TabStop = False
        Me.Groupb57.Text = "Almacenes de residuos (artículo 3.1.2) (3.1.2.2 Medios de ventilación mecánica)"
        Me.TPanel_P14_01_02.Alto_fijo = 77
        Me.TPanel_P14_01_02.Ancho_fijo = 378
        Me.TPanel_P14_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P14_01_02.Controls.Add(Me.Groupb59)
        Me.TPanel_P14_01_02.DATO10 = Nothing
        Me.TPanel_P14_01_02.DATO11 = Nothing
        Me.TPanel_P14_01_02.DATO11a = Nothing
        Me.TPanel_P14_01_02.DATO12 = Nothing
        Me.TPanel_P14_01_02.DATO3 = Nothing
        Me.TPanel_P14_01_02.DATO8 = Nothing
        Me.TPanel_P14_01_02.DATO9 = Nothing
        Me.TPanel_P14_01_02.Location = New System.Drawing.Point(419, 110)
        Me.TPanel_P14_01_02.Name = "TPanel_P14_01_02"
        Me.TPanel_P14_01_02.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P14_01_02.TabIndex = 185
        Me.TPanel_P14_01_02.Visible = False
        Me.Groupb59.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb59.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb59.Controls.Add(Me.Control_informacion_P14_03)
        Me.Groupb59.Controls.Add(Me.Radio_P14_01_Si_02_Si)
        Me.Groupb59.Controls.Add(Me.Radio_P14_01_Si_02_No)
        Me.Groupb59.Controls.Add(Me.Control_advertencia_P14_02)
        Me.Groupb59.Controls.Add(Me.Label52)
        Me.Groupb59.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb59.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb59.Name = "Groupb59"
        Me.Groupb59.Size = New System.Drawing.Size(380, 86)
        Me.Groupb59.TabIndex = 166
        Me.Groupb59.TabStop = False
        Me.Groupb59.Text = Nothing
        Me.Control_informacion_P14_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P14_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P14_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P14_03.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P14_03.Name = "Control_informacion_P14_03"
        Me.Control_informacion_P14_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P14_03.TabIndex = 75
        Me.Radio_P14_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_Si_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P14_01_Si_02_Si.Name = "Radio_P14_01_Si_02_Si"
        Me.Radio_P14_01_Si_02_Si.sAdvertencia = "Control_advertencia_P14_02"
        Me.Radio_P14_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_Si_02_Si.TabIndex = 0
        Me.Radio_P14_01_Si_02_Si.Tag = "1"
        Me.Radio_P14_01_Si_02_Si.Text = "Si"
        Me.Radio_P14_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_02_No.Checked = True
        Me.Radio_P14_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_Si_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P14_01_Si_02_No.Name = "Radio_P14_01_Si_02_No"
        Me.Radio_P14_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_Si_02_No.TabIndex = 1
        Me.Radio_P14_01_Si_02_No.TabStop = True
        Me.Radio_P14_01_Si_02_No.Tag = "2"
        Me.Radio_P14_01_Si_02_No.Text = "No"
        Me.Control_advertencia_P14_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P14_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P14_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P14_02.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P14_02.mensaxe = "ADVERTENCIA: ""Los conductos de extracción no pueden compartirse con locales de ot" & _
            "ro uso (apartado 3.1.2.2.4 del HS3)""."
        Me.Control_advertencia_P14_02.Name = "Control_advertencia_P14_02"
        Me.Control_advertencia_P14_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P14_02.TabIndex = 74
        Me.Control_advertencia_P14_02.Visible = False
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(8, 12)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(342, 30)
        Me.Label52.TabIndex = 73
        Me.Label52.Text = "¿Los conductos de extracción se comparten con locales de otros usos? (apartado 3." & _
            "1.2.2.4 del HS3)"
        Me.TPanel_P14_01_01.Alto_fijo = 77
        Me.TPanel_P14_01_01.Ancho_fijo = 378
        Me.TPanel_P14_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P14_01_01.Controls.Add(Me.Groupb61)
        Me.TPanel_P14_01_01.DATO10 = Nothing
        Me.TPanel_P14_01_01.DATO11 = Nothing
        Me.TPanel_P14_01_01.DATO11a = Nothing
        Me.TPanel_P14_01_01.DATO12 = Nothing
        Me.TPanel_P14_01_01.DATO3 = Nothing
        Me.TPanel_P14_01_01.DATO8 = Nothing
        Me.TPanel_P14_01_01.DATO9 = Nothing
        Me.TPanel_P14_01_01.Location = New System.Drawing.Point(419, 28)
        Me.TPanel_P14_01_01.Name = "TPanel_P14_01_01"
        Me.TPanel_P14_01_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P14_01_01.TabIndex = 183
        Me.TPanel_P14_01_01.Visible = False
        Me.Groupb61.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb61.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb61.Controls.Add(Me.Control_informacion_P14_02)
        Me.Groupb61.Controls.Add(Me.Radio_P14_01_Si_01_Si)
        Me.Groupb61.Controls.Add(Me.Radio_P14_01_Si_01_No)
        Me.Groupb61.Controls.Add(Me.Label54)
        Me.Groupb61.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb61.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb61.Name = "Groupb61"
        Me.Groupb61.Size = New System.Drawing.Size(380, 86)
        Me.Groupb61.TabIndex = 166
        Me.Groupb61.TabStop = False
        Me.Groupb61.Text = Nothing
        Me.Control_informacion_P14_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P14_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P14_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P14_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P14_02.Name = "Control_informacion_P14_02"
        Me.Control_informacion_P14_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P14_02.TabIndex = 74
        Me.Radio_P14_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_Si.Checked = True
        Me.Radio_P14_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P14_01_Si_01_Si.Name = "Radio_P14_01_Si_01_Si"
        Me.Radio_P14_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_Si_01_Si.TabIndex = 0
        Me.Radio_P14_01_Si_01_Si.TabStop = True
        Me.Radio_P14_01_Si_01_Si.Tag = "1"
        Me.Radio_P14_01_Si_01_Si.Text = "Si"
        Me.Radio_P14_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P14_01_Si_01_No.Name = "Radio_P14_01_Si_01_No"
        Me.Radio_P14_01_Si_01_No.sAdvertencia = "Control_advertencia_P14_01"
        Me.Radio_P14_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_Si_01_No.TabIndex = 1
        Me.Radio_P14_01_Si_01_No.Tag = "2"
        Me.Radio_P14_01_Si_01_No.Text = "No"
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(8, 12)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(342, 30)
        Me.Label54.TabIndex = 73
        Me.Label54.Text = "¿Las aberturas de extracción se conectarán a conductos de extracción? (apartado 3" & _
            ".1.2.2.3 del HS3)"
        Me.TPanel_P14_01.Alto_fijo = 77
        Me.TPanel_P14_01.Ancho_fijo = 378
        Me.TPanel_P14_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P14_01.Controls.Add(Me.Groupb62)
        Me.TPanel_P14_01.DATO10 = Nothing
        Me.TPanel_P14_01.DATO11 = Nothing
        Me.TPanel_P14_01.DATO11a = Nothing
        Me.TPanel_P14_01.DATO12 = Nothing
        Me.TPanel_P14_01.DATO3 = Nothing
        Me.TPanel_P14_01.DATO8 = Nothing
        Me.TPanel_P14_01.DATO9 = Nothing
        Me.TPanel_P14_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P14_01.Name = "TPanel_P14_01"
        Me.TPanel_P14_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P14_01.TabIndex = 179
        Me.Groupb62.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb62.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb62.Controls.Add(Me.Control_informacion_P14_01)
        Me.Groupb62.Controls.Add(Me.Radio_P14_01_Si)
        Me.Groupb62.Controls.Add(Me.Radio_P14_01_No)
        Me.Groupb62.Controls.Add(Me.Label56)
        Me.Groupb62.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb62.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb62.Name = "Groupb62"
        Me.Groupb62.Size = New System.Drawing.Size(380, 86)
        Me.Groupb62.TabIndex = 166
        Me.Groupb62.TabStop = False
        Me.Groupb62.Text = Nothing
        Me.Control_informacion_P14_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P14_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P14_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P14_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P14_01.Name = "Control_informacion_P14_01"
        Me.Control_informacion_P14_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P14_01.TabIndex = 74
        Me.Radio_P14_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P14_01_Si.Name = "Radio_P14_01_Si"
        Me.Radio_P14_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_Si.TabIndex = 0
        Me.Radio_P14_01_Si.Tag = "1"
        Me.Radio_P14_01_Si.Text = "Si"
        Me.Radio_P14_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_No.Checked = True
        Me.Radio_P14_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P14_01_No.Name = "Radio_P14_01_No"
        Me.Radio_P14_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_No.TabIndex = 1
        Me.Radio_P14_01_No.TabStop = True
        Me.Radio_P14_01_No.Tag = "2"
        Me.Radio_P14_01_No.Text = "No"
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(8, 12)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(342, 30)
        Me.Label56.TabIndex = 73
        Me.Label56.Text = "¿Se utilizarán aberturas de extracción? (apartado 3.1.2.2.2 del HS3)"
        Me.Panel_DB_HS3_13.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_13.Controls.Add(Me.Label57)
        Me.Panel_DB_HS3_13.Controls.Add(Me.Groupb63)
        Me.Panel_DB_HS3_13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS3_13.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_13.Name = "Panel_DB_HS3_13"
        Me.Panel_DB_HS3_13.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_13.TabIndex = 523
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(5, 8)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(807, 40)
        Me.Label57.TabIndex = 128
        Me.Label57.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb63.BackColor = System.Drawing.Color.White
        Me.Groupb63.BorderColor = System.Drawing.Color.Black
        Me.Groupb63.Controls.Add(Me.Groupb64)
        Me.Groupb63.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb63.Location = New System.Drawing.Point(4, 60)
        Me.Groupb63.Name = "Groupb63"
        Me.Groupb63.Size = New System.Drawing.Size(809, 456)
        Me.Groupb63.TabIndex = 139
        Me.Groupb63.TabStop = False
        Me.Groupb63.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        Me.Groupb64.BackColor = System.Drawing.Color.White
        Me.Groupb64.BorderColor = System.Drawing.Color.Black
        Me.Groupb64.Controls.Add(Me.TPanel_P13_02_03)
        Me.Groupb64.Controls.Add(Me.TPanel_P13_02_02)
        Me.Groupb64.Controls.Add(Me.TPanel_P13_01_01)
        Me.Groupb64.Controls.Add(Me.TPanel_P13_02_01)
        Me.Groupb64.Controls.Add(Me.TPanel_P13_01)
        Me.Groupb64.Controls.Add(Me.TPanel_P13_02)
        Me.Groupb64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb64.Location = New System.Drawing.Point(4, 22)
        Me.Groupb64.Name = "Groupb64"
        Me.Groupb64.Size = New System.Drawing.Size(801, 430)
        Me.Groupb64.TabIndex = 167
        Me.Groupb64.TabStop = False
        Me.Groupb64.Text = "Almacenes de residuos (artículo 3.1.2) (3.1.2.2 Medios de ventilación mecánica)"
        Me.TPanel_P13_02_03.Alto_fijo = 63
        Me.TPanel_P13_02_03.Ancho_fijo = 378
        Me.TPanel_P13_02_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_02_03.Controls.Add(Me.Groupb65)
        Me.TPanel_P13_02_03.DATO10 = Nothing
        Me.TPanel_P13_02_03.DATO11 = Nothing
        Me.TPanel_P13_02_03.DATO11a = Nothing
        Me.TPanel_P13_02_03.DATO12 = Nothing
        Me.TPanel_P13_02_03.DATO3 = Nothing
        Me.TPanel_P13_02_03.DATO8 = Nothing
        Me.TPanel_P13_02_03.DATO9 = Nothing
        Me.TPanel_P13_02_03.Location = New System.Drawing.Point(418, 288)
        Me.TPanel_P13_02_03.Name = "TPanel_P13_02_03"
        Me.TPanel_P13_02_03.Size = New System.Drawing.Size(378, 63)
        Me.TPanel_P13_02_03.TabIndex = 186
        Me.TPanel_P13_02_03.Visible = False
        Me.Groupb65.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb65.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb65.Controls.Add(Me.Control_informacion_P13_04)
        Me.Groupb65.Controls.Add(Me.Radio_P13_02_Si_03_Si)
        Me.Groupb65.Controls.Add(Me.Radio_P13_02_Si_03_No)
        Me.Groupb65.Controls.Add(Me.Control_advertencia_P13_04)
        Me.Groupb65.Controls.Add(Me.Label58)
        Me.Groupb65.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb65.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb65.Name = "Groupb65"
        Me.Groupb65.Size = New System.Drawing.Size(380, 72)
        Me.Groupb65.TabIndex = 166
        Me.Groupb65.TabStop = False
        Me.Groupb65.Text = Nothing
        Me.Control_informacion_P13_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P13_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P13_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P13_04.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P13_04.Name = "Control_informacion_P13_04"
        Me.Control_informacion_P13_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P13_04.TabIndex = 75
        Me.Radio_P13_02_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_Si_03_Si.Checked = True
        Me.Radio_P13_02_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_Si_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_Si_03_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P13_02_Si_03_Si.Name = "Radio_P13_02_Si_03_Si"
        Me.Radio_P13_02_Si_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_02_Si_03_Si.TabIndex = 0
        Me.Radio_P13_02_Si_03_Si.TabStop = True
        Me.Radio_P13_02_Si_03_Si.Tag = "1"
        Me.Radio_P13_02_Si_03_Si.Text = "Si"
        Me.Radio_P13_02_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_Si_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_Si_03_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P13_02_Si_03_No.Name = "Radio_P13_02_Si_03_No"
        Me.Radio_P13_02_Si_03_No.sAdvertencia = "Control_advertencia_P13_04"
        Me.Radio_P13_02_Si_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_02_Si_03_No.TabIndex = 1
        Me.Radio_P13_02_Si_03_No.Tag = "2"
        Me.Radio_P13_02_Si_03_No.Text = "No"
        Me.Control_advertencia_P13_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P13_04.Location = New System.Drawing.Point(352, 44)
        Me.Control_advertencia_P13_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P13_04.Name = "Control_advertencia_P13_04"
        Me.Control_advertencia_P13_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P13_04.TabIndex = 74
        Me.Control_advertencia_P13_04.Visible = False
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(8, 12)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(342, 16)
        Me.Label58.TabIndex = 73
        Me.Label58.Text = "¿Se dispondrán aberturas de paso entre los compartimentos?"
        Me.TPanel_P13_02_02.Alto_fijo = 91
        Me.TPanel_P13_02_02.Ancho_fijo = 378
        Me.TPanel_P13_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_02_02.Controls.Add(Me.Groupb66)
        Me.TPanel_P13_02_02.DATO10 = Nothing
        Me.TPanel_P13_02_02.DATO11 = Nothing
        Me.TPanel_P13_02_02.DATO11a = Nothing
        Me.TPanel_P13_02_02.DATO12 = Nothing
        Me.TPanel_P13_02_02.DATO3 = Nothing
        Me.TPanel_P13_02_02.DATO8 = Nothing
        Me.TPanel_P13_02_02.DATO9 = Nothing
        Me.TPanel_P13_02_02.Location = New System.Drawing.Point(418, 192)
        Me.TPanel_P13_02_02.Name = "TPanel_P13_02_02"
        Me.TPanel_P13_02_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P13_02_02.TabIndex = 185
        Me.TPanel_P13_02_02.Visible = False
        Me.Groupb66.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb66.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb66.Controls.Add(Me.Control_informacion_P13_03)
        Me.Groupb66.Controls.Add(Me.Radio_P13_02_Si_02_Si)
        Me.Groupb66.Controls.Add(Me.Radio_P13_02_Si_02_No)
        Me.Groupb66.Controls.Add(Me.Control_advertencia_P13_03)
        Me.Groupb66.Controls.Add(Me.Label59)
        Me.Groupb66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb66.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb66.Name = "Groupb66"
        Me.Groupb66.Size = New System.Drawing.Size(380, 100)
        Me.Groupb66.TabIndex = 166
        Me.Groupb66.TabStop = False
        Me.Groupb66.Text = Nothing
        Me.Control_informacion_P13_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P13_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P13_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P13_03.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P13_03.Name = "Control_informacion_P13_03"
        Me.Control_informacion_P13_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P13_03.TabIndex = 75
        Me.Radio_P13_02_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_Si_02_Si.Checked = True
        Me.Radio_P13_02_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_Si_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P13_02_Si_02_Si.Name = "Radio_P13_02_Si_02_Si"
        Me.Radio_P13_02_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_02_Si_02_Si.TabIndex = 0
        Me.Radio_P13_02_Si_02_Si.TabStop = True
        Me.Radio_P13_02_Si_02_Si.Tag = "1"
        Me.Radio_P13_02_Si_02_Si.Text = "Si"
        Me.Radio_P13_02_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_Si_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P13_02_Si_02_No.Name = "Radio_P13_02_Si_02_No"
        Me.Radio_P13_02_Si_02_No.sAdvertencia = "Control_advertencia_P13_03"
        Me.Radio_P13_02_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_02_Si_02_No.TabIndex = 1
        Me.Radio_P13_02_Si_02_No.Tag = "2"
        Me.Radio_P13_02_Si_02_No.Text = "No"
        Me.Control_advertencia_P13_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P13_03.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P13_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P13_03.Name = "Control_advertencia_P13_03"
        Me.Control_advertencia_P13_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P13_03.TabIndex = 74
        Me.Control_advertencia_P13_03.Visible = False
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(8, 12)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(342, 44)
        Me.Label59.TabIndex = 73
        Me.Label59.Text = "¿Se dispondrá la abertura de admisión en el otro (u otros) compartimentos? (los q" & _
            "ue no son  el compartimento más contaminado) (apartado 3.1.2.2.2 del HS3)"
        Me.TPanel_P13_01_01.Alto_fijo = 77
        Me.TPanel_P13_01_01.Ancho_fijo = 378
        Me.TPanel_P13_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_01_01.Controls.Add(Me.Groupb67)
        Me.TPanel_P13_01_01.DATO10 = Nothing
        Me.TPanel_P13_01_01.DATO11 = Nothing
        Me.TPanel_P13_01_01.DATO11a = Nothing
        Me.TPanel_P13_01_01.DATO12 = Nothing
        Me.TPanel_P13_01_01.DATO3 = Nothing
        Me.TPanel_P13_01_01.DATO8 = Nothing
        Me.TPanel_P13_01_01.DATO9 = Nothing
        Me.TPanel_P13_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P13_01_01.Name = "TPanel_P13_01_01"
        Me.TPanel_P13_01_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P13_01_01.TabIndex = 184
        Me.TPanel_P13_01_01.Visible = False
        Me.Groupb67.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb67.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb67.Controls.Add(Me.Radio_P13_01_Si_01_Si)
        Me.Groupb67.Controls.Add(Me.Radio_P13_01_Si_01_No)
        Me.Groupb67.Controls.Add(Me.Control_advertencia_P13_01)
        Me.Groupb67.Controls.Add(Me.Label60)
        Me.Groupb67.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb67.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb67.Name = "Groupb67"
    End Sub

End Class
