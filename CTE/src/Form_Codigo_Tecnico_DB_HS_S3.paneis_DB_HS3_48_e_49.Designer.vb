Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))
        '
        'Groupb227
        '
        Me.Groupb227.BackColor = System.Drawing.Color.White
        Me.Groupb227.BorderColor = System.Drawing.Color.Black
        Me.Groupb227.Controls.Add(Me.Label256)
        Me.Groupb227.Controls.Add(Me.Label257)
        Me.Groupb227.Controls.Add(Me.Label250)
        Me.Groupb227.Controls.Add(Me.Label253)
        Me.Groupb227.Controls.Add(Me.Label248)
        Me.Groupb227.Controls.Add(Me.Label249)
        Me.Groupb227.Font = New System.Drawing.Font("Tahoma", CType(9.0!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb227.Location = New System.Drawing.Point(8, 20)
        Me.Groupb227.Name = "Groupb227"
        Me.Groupb227.Size = New System.Drawing.Size(793, 140)
        Me.Groupb227.TabIndex = 195
        Me.Groupb227.TabStop = False
        Me.Groupb227.Text = Nothing
        '
        'Label256
        '
        Me.Label256.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label256.Location = New System.Drawing.Point(26, 102)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(738, 30)
        Me.Label256.TabIndex = 111
        Me.Label256.Text = "Cualquier modificación que pueda introducirse durante la ejecución de la obra deb" & _
            "e quedar en la documentación de la obra ejecutada sin que en ningún caso dejen d" & _
            "e cumplirse las condiciones mínimas señaladas en este Documento Básico."
        '
        'Label257
        '
        Me.Label257.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label257.Location = New System.Drawing.Point(10, 102)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(16, 16)
        Me.Label257.TabIndex = 110
        Me.Label257.Text = "3."
        '
        'Label250
        '
        Me.Label250.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label250.Location = New System.Drawing.Point(26, 68)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(738, 30)
        Me.Label250.TabIndex = 109
        Me.Label250.Text = "Debe comprobarse que la ejecución de la obra se realiza de acuerdo con los contro" & _
            "les y con la frecuencia de los mismos establecida en el pliego de condiciones de" & _
            "l proyecto."
        '
        'Label253
        '
        Me.Label253.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label253.Location = New System.Drawing.Point(10, 68)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(16, 16)
        Me.Label253.TabIndex = 108
        Me.Label253.Text = "2."
        '
        'Label248
        '
        Me.Label248.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label248.Location = New System.Drawing.Point(26, 20)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(738, 44)
        Me.Label248.TabIndex = 107
        Me.Label248.Text = "El control de la ejecución de las obras debe realizarse de acuerdo con las especif" & _
            "icaciones del proyecto, sus anejos y modificaciones autorizados por el director " & _
            "de obra y las instrucciones del director de la ejecución de la obra, conforme a " & _
            "lo indicado en el artículo 7.3 de la parte I del CTE y demás normativa vigente d" & _
            "e aplicación. "
        '
        'Label249
        '
        Me.Label249.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label249.Location = New System.Drawing.Point(10, 20)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(16, 16)
        Me.Label249.TabIndex = 106
        Me.Label249.Text = "1."
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.White
        Me.Label252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label252.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.ForeColor = System.Drawing.Color.Black
        Me.Label252.Location = New System.Drawing.Point(5, 8)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(807, 40)
        Me.Label252.TabIndex = 128
        Me.Label252.Text = "Construcción (artículo 6). Sección HS 3 Calidad del aire interior"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS3_48
        '
        Me.Panel_DB_HS3_48.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_48.Controls.Add(Me.Groupb232)
        Me.Panel_DB_HS3_48.Controls.Add(Me.Label268)
        Me.Panel_DB_HS3_48.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS3_48.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_48.Name = "Panel_DB_HS3_48"
        Me.Panel_DB_HS3_48.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_48.TabIndex = 557
        '
        'Groupb232
        '
        Me.Groupb232.BackColor = System.Drawing.Color.White
        Me.Groupb232.BorderColor = System.Drawing.Color.Black
        Me.Groupb232.Controls.Add(Me.TransPanel7)
        Me.Groupb232.Controls.Add(Me.Groupb230)
        Me.Groupb232.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb232.Location = New System.Drawing.Point(4, 60)
        Me.Groupb232.Name = "Groupb232"
        Me.Groupb232.Size = New System.Drawing.Size(809, 456)
        Me.Groupb232.TabIndex = 140
        Me.Groupb232.TabStop = False
        Me.Groupb232.Text = Nothing
        '
        'TransPanel7
        '
        Me.TransPanel7.Alto_fijo = CType(311, Long)
        Me.TransPanel7.Ancho_fijo = CType(799, Long)
        Me.TransPanel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel7.Controls.Add(Me.PctBox_P48_01)
        Me.TransPanel7.DATO10 = Nothing
        Me.TransPanel7.DATO11 = Nothing
        Me.TransPanel7.DATO11a = Nothing
        Me.TransPanel7.DATO12 = Nothing
        Me.TransPanel7.DATO3 = Nothing
        Me.TransPanel7.DATO8 = Nothing
        Me.TransPanel7.DATO9 = Nothing
        Me.TransPanel7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel7.Location = New System.Drawing.Point(8, 140)
        Me.TransPanel7.Name = "TransPanel7"
        Me.TransPanel7.Size = New System.Drawing.Size(792, 311)
        Me.TransPanel7.TabIndex = 191
        '
        'PctBox_P48_01
        '
        Me.PctBox_P48_01.BackColor = System.Drawing.Color.White
        Me.PctBox_P48_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PctBox_P48_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PctBox_P48_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PctBox_P48_01.Image = CType(resources.GetObject("PctBox_P48_01.Image"), System.Drawing.Image)
        Me.PctBox_P48_01.Location = New System.Drawing.Point(0, 0)
        Me.PctBox_P48_01.Name = "PctBox_P48_01"
        Me.PctBox_P48_01.Size = New System.Drawing.Size(792, 311)
        Me.PctBox_P48_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PctBox_P48_01.TabIndex = 187
        Me.PctBox_P48_01.TabStop = False
        '
        'Groupb230
        '
        Me.Groupb230.BackColor = System.Drawing.Color.White
        Me.Groupb230.BorderColor = System.Drawing.Color.Black
        Me.Groupb230.Controls.Add(Me.Control_advertencia_P48_01)
        Me.Groupb230.Controls.Add(Me.Radio_P48_01_Si)
        Me.Groupb230.Controls.Add(Me.Radio_P48_01_No)
        Me.Groupb230.Controls.Add(Me.Label258)
        Me.Groupb230.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb230.Location = New System.Drawing.Point(7, 20)
        Me.Groupb230.Name = "Groupb230"
        Me.Groupb230.Size = New System.Drawing.Size(794, 116)
        Me.Groupb230.TabIndex = 187
        Me.Groupb230.TabStop = False
        Me.Groupb230.Text = Nothing
        '
        'Control_advertencia_P48_01
        '
        Me.Control_advertencia_P48_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P48_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P48_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P48_01.Location = New System.Drawing.Point(766, 88)
        Me.Control_advertencia_P48_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P48_01.Name = "Control_advertencia_P48_01"
        Me.Control_advertencia_P48_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P48_01.TabIndex = 76
        Me.Control_advertencia_P48_01.Visible = False
        '
        'Radio_P48_01_Si
        '
        Me.Radio_P48_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P48_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P48_01_Si.Checked = True
        Me.Radio_P48_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P48_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P48_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P48_01_Si.Name = "Radio_P48_01_Si"
        Me.Radio_P48_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P48_01_Si.TabIndex = 74
        Me.Radio_P48_01_Si.TabStop = True
        Me.Radio_P48_01_Si.Tag = "1"
        Me.Radio_P48_01_Si.Text = "Si"
        '
        'Radio_P48_01_No
        '
        Me.Radio_P48_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P48_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P48_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P48_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P48_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P48_01_No.Name = "Radio_P48_01_No"
        Me.Radio_P48_01_No.sAdvertencia = "Control_advertencia_P48_01"
        Me.Radio_P48_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P48_01_No.TabIndex = 75
        Me.Radio_P48_01_No.Tag = "2"
        Me.Radio_P48_01_No.Text = "No"
        '
        'Label258
        '
        Me.Label258.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(8, 12)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(760, 34)
        Me.Label258.TabIndex = 73
        Me.Label258.Text = "¿Se realizarán las operaciones de mantenimiento que, junto con su periodicidad, s" & _
            "e incluyen en la tabla 7.1 y las correcciones pertinentes en el caso de que se d" & _
            "etecten defectos?"
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.Color.White
        Me.Label268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label268.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.ForeColor = System.Drawing.Color.Black
        Me.Label268.Location = New System.Drawing.Point(5, 8)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(807, 40)
        Me.Label268.TabIndex = 128
        Me.Label268.Text = "Mantenimiento y conservación (artículo 7). Sección HS 3 Calidad del aire interior" & _
            ""
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS3_49
        '
        Me.Panel_DB_HS3_49.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_49.Controls.Add(Me.Groupb231)
        Me.Panel_DB_HS3_49.Controls.Add(Me.Label260)
        Me.Panel_DB_HS3_49.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS3_49.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_49.Name = "Panel_DB_HS3_49"
        Me.Panel_DB_HS3_49.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_49.TabIndex = 558
        '
        'Groupb231
        '
        Me.Groupb231.BackColor = System.Drawing.Color.White
        Me.Groupb231.BorderColor = System.Drawing.Color.Black
        Me.Groupb231.Controls.Add(Me.Groupb233)
        Me.Groupb231.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb231.Location = New System.Drawing.Point(4, 60)
        Me.Groupb231.Name = "Groupb231"
        Me.Groupb231.Size = New System.Drawing.Size(809, 456)
        Me.Groupb231.TabIndex = 140
        Me.Groupb231.TabStop = False
        Me.Groupb231.Text = "Apéndice A Terminología"
        '
        'Groupb233
        '
        Me.Groupb233.BackColor = System.Drawing.Color.White
        Me.Groupb233.BorderColor = System.Drawing.Color.Black
        Me.Groupb233.Controls.Add(Me.Control_informacion_P49_01)
        Me.Groupb233.Controls.Add(Me.Radio_P49_01_Si)
        Me.Groupb233.Controls.Add(Me.Radio_P49_01_No)
        Me.Groupb233.Controls.Add(Me.Label259)
        Me.Groupb233.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb233.Location = New System.Drawing.Point(7, 20)
        Me.Groupb233.Name = "Groupb233"
        Me.Groupb233.Size = New System.Drawing.Size(380, 72)
        Me.Groupb233.TabIndex = 187
        Me.Groupb233.TabStop = False
        Me.Groupb233.Text = Nothing
        '
        'Control_informacion_P49_01
        '
        Me.Control_informacion_P49_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P49_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P49_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P49_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P49_01.Name = "Control_informacion_P49_01"
        Me.Control_informacion_P49_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P49_01.TabIndex = 76
        '
        'Radio_P49_01_Si
        '
        Me.Radio_P49_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P49_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P49_01_Si.Checked = True
        Me.Radio_P49_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P49_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P49_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P49_01_Si.Name = "Radio_P49_01_Si"
        Me.Radio_P49_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P49_01_Si.TabIndex = 74
        Me.Radio_P49_01_Si.TabStop = True
        Me.Radio_P49_01_Si.Tag = "1"
        Me.Radio_P49_01_Si.Text = "Si"
        '
        'Radio_P49_01_No
        '
        Me.Radio_P49_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P49_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P49_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P49_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P49_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P49_01_No.Name = "Radio_P49_01_No"
        Me.Radio_P49_01_No.sAdvertencia = Nothing
        Me.Radio_P49_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P49_01_No.TabIndex = 75
        Me.Radio_P49_01_No.Tag = "2"
        Me.Radio_P49_01_No.Text = "No"
        '
        'Label259
        '
        Me.Label259.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(8, 12)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(342, 16)
        Me.Label259.TabIndex = 73
        Me.Label259.Text = "¿Desea incorporar el Apéndice A Terminología?"
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.Color.White
        Me.Label260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label260.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.ForeColor = System.Drawing.Color.Black
        Me.Label260.Location = New System.Drawing.Point(5, 8)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(807, 40)
        Me.Label260.TabIndex = 128
        Me.Label260.Text = "Apéndice A Terminología. Sección HS 3 Calidad del aire interior"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS3_43_b
        '
        Me.Panel_DB_HS3_43_b.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_43_b.Controls.Add(Me.Groupb235)
        Me.Panel_DB_HS3_43_b.Controls.Add(Me.Label271)
        Me.Panel_DB_HS3_43_b.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_43_b.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS3_43_b.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_43_b.Name = "Panel_DB_HS3_43_b"
        Me.Panel_DB_HS3_43_b.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_43_b.TabIndex = 559
        '
        'Groupb235
        '
        Me.Groupb235.BackColor = System.Drawing.Color.White
        Me.Groupb235.BorderColor = System.Drawing.Color.Black
        Me.Groupb235.Controls.Add(Me.Groupb236)
        Me.Groupb235.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb235.Location = New System.Drawing.Point(4, 60)
        Me.Groupb235.Name = "Groupb235"
        Me.Groupb235.Size = New System.Drawing.Size(809, 456)
        Me.Groupb235.TabIndex = 140
        Me.Groupb235.TabStop = False
        Me.Groupb235.Text = "Ejecución (artículo 6.1)"
        '
        'Groupb236
        '
        Me.Groupb236.BackColor = System.Drawing.Color.White
        Me.Groupb236.BorderColor = System.Drawing.Color.Black
        Me.Groupb236.Controls.Add(Me.TPanel_P43_01)
        Me.Groupb236.Controls.Add(Me.TPanel_P43_02)
        Me.Groupb236.Controls.Add(Me.Groupb205)
        Me.Groupb236.Controls.Add(Me.TPanel_P43_03)
        Me.Groupb236.Controls.Add(Me.Groupb242)
        Me.Groupb236.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb236.Location = New System.Drawing.Point(4, 22)
        Me.Groupb236.Name = "Groupb236"
        Me.Groupb236.Size = New System.Drawing.Size(801, 430)
        Me.Groupb236.TabIndex = 195
        Me.Groupb236.TabStop = False
        Me.Groupb236.Text = "Aberturas (6.1.1)"
        '
        'TPanel_P43_01
        '
        Me.TPanel_P43_01.Alto_fijo = CType(107, Long)
        Me.TPanel_P43_01.Ancho_fijo = CType(378, Long)
        Me.TPanel_P43_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P43_01.Controls.Add(Me.Groupb204)
        Me.TPanel_P43_01.DATO10 = Nothing
        Me.TPanel_P43_01.DATO11 = Nothing
        Me.TPanel_P43_01.DATO11a = Nothing
        Me.TPanel_P43_01.DATO12 = Nothing
        Me.TPanel_P43_01.DATO3 = Nothing
        Me.TPanel_P43_01.DATO8 = Nothing
        Me.TPanel_P43_01.DATO9 = Nothing
        Me.TPanel_P43_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P43_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P43_01.Name = "TPanel_P43_01"
        Me.TPanel_P43_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P43_01.TabIndex = 199
        Me.TPanel_P43_01.Visible = False
        '
        'Groupb204
        '
        Me.Groupb204.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb204.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb204.Controls.Add(Me.Control_advertencia_P43_01)
        Me.Groupb204.Controls.Add(Me.Radio_P43_01_Si_01_Si)
        Me.Groupb204.Controls.Add(Me.Radio_P43_01_Si_01_No)
        Me.Groupb204.Controls.Add(Me.Label228)
        Me.Groupb204.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb204.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb204.Name = "Groupb204"
        Me.Groupb204.Size = New System.Drawing.Size(380, 116)
        Me.Groupb204.TabIndex = 186
        Me.Groupb204.TabStop = False
        Me.Groupb204.Text = Nothing
        '
        'Control_advertencia_P43_01
        '
        Me.Control_advertencia_P43_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P43_01.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P43_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P43_01.Name = "Control_advertencia_P43_01"
        Me.Control_advertencia_P43_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P43_01.TabIndex = 77
        Me.Control_advertencia_P43_01.Visible = False
        '
        'Radio_P43_01_Si_01_Si
        '
        Me.Radio_P43_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si_01_Si.Checked = True
        Me.Radio_P43_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P43_01_Si_01_Si.Name = "Radio_P43_01_Si_01_Si"
        Me.Radio_P43_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_01_Si_01_Si.TabIndex = 74
        Me.Radio_P43_01_Si_01_Si.TabStop = True
        Me.Radio_P43_01_Si_01_Si.Tag = "1"
        Me.Radio_P43_01_Si_01_Si.Text = "Si"
        '
        'Radio_P43_01_Si_01_No
        '
        Me.Radio_P43_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_01_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P43_01_Si_01_No.Name = "Radio_P43_01_Si_01_No"
        Me.Radio_P43_01_Si_01_No.sAdvertencia = "Control_advertencia_P43_01"
        Me.Radio_P43_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_01_Si_01_No.TabIndex = 75
        Me.Radio_P43_01_Si_01_No.Tag = "2"
        Me.Radio_P43_01_Si_01_No.Text = "No"
        '
        'Label228
        '
        Me.Label228.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(8, 12)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(342, 60)
        Me.Label228.TabIndex = 73
        Me.Label228.Text = "¿Se colocará un pasamuros cuya sección interior tendrá las dimensiones mínimas de" & _
            " ventilación previstas y se sellarán los extremos en su encuentro con el mismo? " & _
            "(apartado 6.1.1.1 del HS3)"
        '
        'TPanel_P43_02
        '
        Me.TPanel_P43_02.Alto_fijo = CType(91, Long)
        Me.TPanel_P43_02.Ancho_fijo = CType(378, Long)
        Me.TPanel_P43_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P43_02.Controls.Add(Me.Groupb206)
        Me.TPanel_P43_02.DATO10 = Nothing
        Me.TPanel_P43_02.DATO11 = Nothing
        Me.TPanel_P43_02.DATO11a = Nothing
        Me.TPanel_P43_02.DATO12 = Nothing
        Me.TPanel_P43_02.DATO3 = Nothing
        Me.TPanel_P43_02.DATO8 = Nothing
        Me.TPanel_P43_02.DATO9 = Nothing
        Me.TPanel_P43_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P43_02.Location = New System.Drawing.Point(418, 140)
        Me.TPanel_P43_02.Name = "TPanel_P43_02"
        Me.TPanel_P43_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P43_02.TabIndex = 198
        Me.TPanel_P43_02.Visible = False
        '
        'Groupb206
        '
        Me.Groupb206.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb206.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb206.Controls.Add(Me.Radio_P43_01_Si_02_Si)
        Me.Groupb206.Controls.Add(Me.Radio_P43_01_Si_02_No)
        Me.Groupb206.Controls.Add(Me.Label230)
        Me.Groupb206.Controls.Add(Me.Control_advertencia_P43_02)
        Me.Groupb206.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb206.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb206.Name = "Groupb206"
        Me.Groupb206.Size = New System.Drawing.Size(380, 100)
        Me.Groupb206.TabIndex = 186
        Me.Groupb206.TabStop = False
        Me.Groupb206.Text = Nothing
        '
        'Radio_P43_01_Si_02_Si
        '
        Me.Radio_P43_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si_02_Si.Checked = True
        Me.Radio_P43_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_01_Si_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P43_01_Si_02_Si.Name = "Radio_P43_01_Si_02_Si"
        Me.Radio_P43_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_01_Si_02_Si.TabIndex = 74
        Me.Radio_P43_01_Si_02_Si.TabStop = True
        Me.Radio_P43_01_Si_02_Si.Tag = "1"
        Me.Radio_P43_01_Si_02_Si.Text = "Si"
        '
        'Radio_P43_01_Si_02_No
        '
        Me.Radio_P43_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_01_Si_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P43_01_Si_02_No.Name = "Radio_P43_01_Si_02_No"
        Me.Radio_P43_01_Si_02_No.sAdvertencia = "Control_advertencia_P43_02"
        Me.Radio_P43_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_01_Si_02_No.TabIndex = 75
        Me.Radio_P43_01_Si_02_No.Tag = "2"
        Me.Radio_P43_01_Si_02_No.Text = "No"
        '
        'Label230
        '
        Me.Label230.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(8, 12)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(342, 44)
        Me.Label230.TabIndex = 73
        Me.Label230.Text = "¿Los elementos de protección de las aberturas se colocarán de tal modo que no se " & _
            "permita la entrada de agua desde el exterior?(apartado 6.1.1.1 del HS3)"
        '
        'Control_advertencia_P43_02
        '
        Me.Control_advertencia_P43_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P43_02.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P43_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P43_02.Name = "Control_advertencia_P43_02"
        Me.Control_advertencia_P43_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P43_02.TabIndex = 76
        Me.Control_advertencia_P43_02.Visible = False
        '
        'Groupb205
        '
        Me.Groupb205.BackColor = System.Drawing.Color.White
        Me.Groupb205.BorderColor = System.Drawing.Color.Black
        Me.Groupb205.Controls.Add(Me.Radio_P43_01_Si)
        Me.Groupb205.Controls.Add(Me.Radio_P43_01_No)
        Me.Groupb205.Controls.Add(Me.Label229)
        Me.Groupb205.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb205.ForeColor = System.Drawing.Color.Black
        Me.Groupb205.Location = New System.Drawing.Point(4, 20)
        Me.Groupb205.Name = "Groupb205"
        Me.Groupb205.Size = New System.Drawing.Size(380, 116)
        Me.Groupb205.TabIndex = 197
        Me.Groupb205.TabStop = False
        Me.Groupb205.Text = Nothing
        '
        'Radio_P43_01_Si
        '
        Me.Radio_P43_01_Si.BorderColor = System.Drawing.Color.Black
        Me.Radio_P43_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P43_01_Si.Name = "Radio_P43_01_Si"
        Me.Radio_P43_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_01_Si.TabIndex = 74
        Me.Radio_P43_01_Si.Tag = "1"
        Me.Radio_P43_01_Si.Text = "Si"
        '
        'Radio_P43_01_No
        '
        Me.Radio_P43_01_No.BorderColor = System.Drawing.Color.Black
        Me.Radio_P43_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_No.Checked = True
        Me.Radio_P43_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P43_01_No.Name = "Radio_P43_01_No"
        Me.Radio_P43_01_No.sAdvertencia = "Control_advertencia_P32_01"
        Me.Radio_P43_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_01_No.TabIndex = 75
        Me.Radio_P43_01_No.TabStop = True
        Me.Radio_P43_01_No.Tag = "2"
        Me.Radio_P43_01_No.Text = "No"
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(8, 12)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(342, 44)
        Me.Label229.TabIndex = 73
        Me.Label229.Text = "¿Existen aberturas dispuestas directamente en el muro? "
        '
        'TPanel_P43_03
        '
        Me.TPanel_P43_03.Alto_fijo = CType(107, Long)
        Me.TPanel_P43_03.Ancho_fijo = CType(378, Long)
        Me.TPanel_P43_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P43_03.Controls.Add(Me.Groupb237)
        Me.TPanel_P43_03.DATO10 = Nothing
        Me.TPanel_P43_03.DATO11 = Nothing
        Me.TPanel_P43_03.DATO11a = Nothing
        Me.TPanel_P43_03.DATO12 = Nothing
        Me.TPanel_P43_03.DATO3 = Nothing
        Me.TPanel_P43_03.DATO8 = Nothing
        Me.TPanel_P43_03.DATO9 = Nothing
        Me.TPanel_P43_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P43_03.Location = New System.Drawing.Point(418, 236)
        Me.TPanel_P43_03.Name = "TPanel_P43_03"
        Me.TPanel_P43_03.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P43_03.TabIndex = 196
        Me.TPanel_P43_03.Visible = False
        '
        'Groupb237
        '
        Me.Groupb237.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb237.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb237.Controls.Add(Me.Control_advertencia_P43_03)
        Me.Groupb237.Controls.Add(Me.Radio_P43_02_Si_01_Si)
        Me.Groupb237.Controls.Add(Me.Radio_P43_02_Si_01_No)
        Me.Groupb237.Controls.Add(Me.Label264)
        Me.Groupb237.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb237.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb237.Name = "Groupb237"
        Me.Groupb237.Size = New System.Drawing.Size(380, 116)
        Me.Groupb237.TabIndex = 186
        Me.Groupb237.TabStop = False
        Me.Groupb237.Text = Nothing
        '
        'Control_advertencia_P43_03
        '
        Me.Control_advertencia_P43_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P43_03.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P43_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P43_03.Name = "Control_advertencia_P43_03"
        Me.Control_advertencia_P43_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P43_03.TabIndex = 76
        Me.Control_advertencia_P43_03.Visible = False
        '
        'Radio_P43_02_Si_01_Si
        '
        Me.Radio_P43_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_02_Si_01_Si.Checked = True
        Me.Radio_P43_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_02_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P43_02_Si_01_Si.Name = "Radio_P43_02_Si_01_Si"
        Me.Radio_P43_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_02_Si_01_Si.TabIndex = 74
        Me.Radio_P43_02_Si_01_Si.TabStop = True
        Me.Radio_P43_02_Si_01_Si.Tag = "1"
        Me.Radio_P43_02_Si_01_Si.Text = "Si"
        '
        'Radio_P43_02_Si_01_No
        '
        Me.Radio_P43_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_02_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P43_02_Si_01_No.Name = "Radio_P43_02_Si_01_No"
        Me.Radio_P43_02_Si_01_No.sAdvertencia = "Control_advertencia_P43_03"
        Me.Radio_P43_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_02_Si_01_No.TabIndex = 75
        Me.Radio_P43_02_Si_01_No.Tag = "2"
        Me.Radio_P43_02_Si_01_No.Text = "No"
        '
        'Label264
        '
        Me.Label264.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(8, 12)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(342, 60)
        Me.Label264.TabIndex = 73
        Me.Label264.Text = "¿Los elementos de protección de las aberturas de extracción cuando dispongan de l" & _
            "amas, se colocarán con éstas inclinadas en la dirección de la circulación del ai" & _
            "re?(apartado 6.1.1.2 del HS3)"
        '
        'Groupb242
        '
        Me.Groupb242.BackColor = System.Drawing.Color.White
        Me.Groupb242.BorderColor = System.Drawing.Color.Black
        Me.Groupb242.Controls.Add(Me.Radio_P43_02_Si)
        Me.Groupb242.Controls.Add(Me.Radio_P43_02_No)
        Me.Groupb242.Controls.Add(Me.Label270)
        Me.Groupb242.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb242.ForeColor = System.Drawing.Color.Black
        Me.Groupb242.Location = New System.Drawing.Point(4, 228)
        Me.Groupb242.Name = "Groupb242"
        Me.Groupb242.Size = New System.Drawing.Size(380, 116)
        Me.Groupb242.TabIndex = 195
        Me.Groupb242.TabStop = False
        Me.Groupb242.Text = Nothing
        '
        'Radio_P43_02_Si
        '
        Me.Radio_P43_02_Si.BorderColor = System.Drawing.Color.Black
        Me.Radio_P43_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P43_02_Si.Name = "Radio_P43_02_Si"
        Me.Radio_P43_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_02_Si.sPanel = "TPanel_P43_03"
        Me.Radio_P43_02_Si.TabIndex = 74
        Me.Radio_P43_02_Si.Tag = "1"
        Me.Radio_P43_02_Si.Text = "Si"
        '
        'Radio_P43_02_No
        '
        Me.Radio_P43_02_No.BorderColor = System.Drawing.Color.Black
        Me.Radio_P43_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_02_No.Checked = True
        Me.Radio_P43_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P43_02_No.Name = "Radio_P43_02_No"
        Me.Radio_P43_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_02_No.TabIndex = 75
    End Sub

End Class
