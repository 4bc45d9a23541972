Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.TPanel_P33_02.DATO9 = Nothing
        Me.TPanel_P33_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P33_02.Location = New System.Drawing.Point(8, 136)
        Me.TPanel_P33_02.Name = "TPanel_P33_02"
        Me.TPanel_P33_02.Size = New System.Drawing.Size(379, 104)
        Me.TPanel_P33_02.TabIndex = 173
        Me.TPanel_P33_02.Visible = False
        '
        'Groupb110
        '
        Me.Groupb110.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb110.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb110.Controls.Add(Me.CInformacion_P33_02)
        Me.Groupb110.Controls.Add(Me.CAdvertencia_P33_02)
        Me.Groupb110.Controls.Add(Me.Label190)
        Me.Groupb110.Controls.Add(Me.Radio_P33_02_Si)
        Me.Groupb110.Controls.Add(Me.Radio_P33_02_No)
        Me.Groupb110.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb110.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb110.Name = "Groupb110"
        Me.Groupb110.Size = New System.Drawing.Size(380, 112)
        Me.Groupb110.TabIndex = 142
        Me.Groupb110.TabStop = False
        Me.Groupb110.Text = Nothing
        '
        'CInformacion_P33_02
        '
        Me.CInformacion_P33_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P33_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P33_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P33_02.Location = New System.Drawing.Point(348, 12)
        Me.CInformacion_P33_02.Name = "CInformacion_P33_02"
        Me.CInformacion_P33_02.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P33_02.TabIndex = 10
        '
        'CAdvertencia_P33_02
        '
        Me.CAdvertencia_P33_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P33_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P33_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P33_02.Location = New System.Drawing.Point(350, 83)
        Me.CAdvertencia_P33_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P33_02.Name = "CAdvertencia_P33_02"
        Me.CAdvertencia_P33_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P33_02.TabIndex = 4
        Me.CAdvertencia_P33_02.Visible = False
        '
        'Label190
        '
        Me.Label190.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(8, 12)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(336, 56)
        Me.Label190.TabIndex = 0
        Me.Label190.Text = "¿Las pinturas o marcas utilizadas para la señalización horizontal o marcas viales " & _
            "serán de Clase 3 en función de su resbaladicidad, determinada de acuerdo con lo " & _
            "especificado en el apartado 1 de la Sección SU 1?"
        '
        'Radio_P33_02_Si
        '
        Me.Radio_P33_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_02_Si.Checked = True
        Me.Radio_P33_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_02_Si.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P33_02_Si.Name = "Radio_P33_02_Si"
        Me.Radio_P33_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P33_02_Si.TabIndex = 3
        Me.Radio_P33_02_Si.TabStop = True
        Me.Radio_P33_02_Si.Tag = "1"
        Me.Radio_P33_02_Si.Text = "Si"
        '
        'Radio_P33_02_No
        '
        Me.Radio_P33_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_02_No.Location = New System.Drawing.Point(16, 87)
        Me.Radio_P33_02_No.Name = "Radio_P33_02_No"
        Me.Radio_P33_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P33_02_No.TabIndex = 2
        Me.Radio_P33_02_No.Tag = "2"
        Me.Radio_P33_02_No.Text = "No"
        '
        'TPanel_P33_04
        '
        Me.TPanel_P33_04.Alto_fijo = 312
        Me.TPanel_P33_04.Ancho_fijo = 379
        Me.TPanel_P33_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P33_04.Controls.Add(Me.Groupb108)
        Me.TPanel_P33_04.DATO10 = Nothing
        Me.TPanel_P33_04.DATO11 = Nothing
        Me.TPanel_P33_04.DATO11a = Nothing
        Me.TPanel_P33_04.DATO12 = Nothing
        Me.TPanel_P33_04.DATO3 = Nothing
        Me.TPanel_P33_04.DATO8 = Nothing
        Me.TPanel_P33_04.DATO9 = Nothing
        Me.TPanel_P33_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P33_04.Location = New System.Drawing.Point(422, 136)
        Me.TPanel_P33_04.Name = "TPanel_P33_04"
        Me.TPanel_P33_04.Size = New System.Drawing.Size(379, 312)
        Me.TPanel_P33_04.TabIndex = 132
        Me.TPanel_P33_04.Visible = False
        '
        'Groupb108
        '
        Me.Groupb108.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb108.Controls.Add(Me.CInformacion_P33_03)
        Me.Groupb108.Controls.Add(Me.Label183)
        Me.Groupb108.Controls.Add(Me.Label184)
        Me.Groupb108.Controls.Add(Me.Label185)
        Me.Groupb108.Controls.Add(Me.Label186)
        Me.Groupb108.Controls.Add(Me.CAdvertencia_P33_04)
        Me.Groupb108.Controls.Add(Me.Label187)
        Me.Groupb108.Controls.Add(Me.Radio_P33_04_Si)
        Me.Groupb108.Controls.Add(Me.Radio_P33_04_No)
        Me.Groupb108.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb108.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb108.Name = "Groupb108"
        Me.Groupb108.Size = New System.Drawing.Size(380, 320)
        Me.Groupb108.TabIndex = 141
        Me.Groupb108.TabStop = False
        Me.Groupb108.Text = Nothing
        '
        'CInformacion_P33_03
        '
        Me.CInformacion_P33_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P33_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P33_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P33_03.Location = New System.Drawing.Point(348, 12)
        Me.CInformacion_P33_03.Name = "CInformacion_P33_03"
        Me.CInformacion_P33_03.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P33_03.TabIndex = 9
        '
        'Label183
        '
        Me.Label183.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(30, 110)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(330, 76)
        Me.Label183.TabIndex = 8
        Me.Label183.Text = "Estará protegido, bien mediante barreras de protección de 800 mm de altura, como " & _
            "mínimo, o bien mediante pavimento a un nivel más elevado, en cuyo caso el desnive" & _
            "l cumplirá lo especificado en el apartado 3.1 de la Sección SU 1."
        '
        'Label184
        '
        Me.Label184.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(16, 112)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(16, 16)
        Me.Label184.TabIndex = 7
        Me.Label184.Text = "b)"
        '
        'Label185
        '
        Me.Label185.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(30, 92)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(330, 16)
        Me.Label185.TabIndex = 6
        Me.Label185.Text = "Su anchura será de 800 mm, como mínimo."
        '
        'Label186
        '
        Me.Label186.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(16, 92)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(16, 16)
        Me.Label186.TabIndex = 5
        Me.Label186.Text = "a)"
        '
        'CAdvertencia_P33_04
        '
        Me.CAdvertencia_P33_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P33_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P33_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P33_04.Location = New System.Drawing.Point(344, 292)
        Me.CAdvertencia_P33_04.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P33_04.Name = "CAdvertencia_P33_04"
        Me.CAdvertencia_P33_04.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P33_04.TabIndex = 4
        Me.CAdvertencia_P33_04.Visible = False
        '
        'Label187
        '
        Me.Label187.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(8, 12)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(328, 76)
        Me.Label187.TabIndex = 0
        Me.Label187.Text = "¿Los accesos y salidas del garaje para peatones serán independientes de las puert" & _
            "as motorizadas para vehículos. Cuado sean contiguos a éstas o bien cuando los re" & _
            "corridos hacia dichas salidas transcurran por una rampa para vehículos deberán c" & _
            "umplir las siguientes condiciones?:"
        '
        'Radio_P33_04_Si
        '
        Me.Radio_P33_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_04_Si.Checked = True
        Me.Radio_P33_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_04_Si.Location = New System.Drawing.Point(16, 279)
        Me.Radio_P33_04_Si.Name = "Radio_P33_04_Si"
        Me.Radio_P33_04_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P33_04_Si.TabIndex = 3
        Me.Radio_P33_04_Si.TabStop = True
        Me.Radio_P33_04_Si.Tag = "1"
        Me.Radio_P33_04_Si.Text = "Si"
        '
        'Radio_P33_04_No
        '
        Me.Radio_P33_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_04_No.Location = New System.Drawing.Point(16, 296)
        Me.Radio_P33_04_No.Name = "Radio_P33_04_No"
        Me.Radio_P33_04_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P33_04_No.TabIndex = 2
        Me.Radio_P33_04_No.Tag = "2"
        Me.Radio_P33_04_No.Text = "No"
        '
        'Ckb_P33_01
        '
        Me.Ckb_P33_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P33_01.Location = New System.Drawing.Point(8, 25)
        Me.Ckb_P33_01.Name = "Ckb_P33_01"
        Me.Ckb_P33_01.Size = New System.Drawing.Size(344, 20)
        Me.Ckb_P33_01.TabIndex = 129
        Me.Ckb_P33_01.Text = "Seleccione si existe aparacamiento."
        '
        'TPanel_P33_01
        '
        Me.TPanel_P33_01.Alto_fijo = 104
        Me.TPanel_P33_01.Ancho_fijo = 379
        Me.TPanel_P33_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P33_01.Controls.Add(Me.Groupb112)
        Me.TPanel_P33_01.DATO10 = Nothing
        Me.TPanel_P33_01.DATO11 = Nothing
        Me.TPanel_P33_01.DATO11a = Nothing
        Me.TPanel_P33_01.DATO12 = Nothing
        Me.TPanel_P33_01.DATO3 = Nothing
        Me.TPanel_P33_01.DATO8 = Nothing
        Me.TPanel_P33_01.DATO9 = Nothing
        Me.TPanel_P33_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P33_01.Location = New System.Drawing.Point(8, 248)
        Me.TPanel_P33_01.Name = "TPanel_P33_01"
        Me.TPanel_P33_01.Size = New System.Drawing.Size(379, 104)
        Me.TPanel_P33_01.TabIndex = 54
        Me.TPanel_P33_01.Visible = False
        '
        'Groupb112
        '
        Me.Groupb112.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb112.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb112.Controls.Add(Me.CAdvertencia_P33_01)
        Me.Groupb112.Controls.Add(Me.Label188)
        Me.Groupb112.Controls.Add(Me.Radio_P33_01_Si)
        Me.Groupb112.Controls.Add(Me.Radio_P33_01_No)
        Me.Groupb112.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb112.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb112.Name = "Groupb112"
        Me.Groupb112.Size = New System.Drawing.Size(380, 112)
        Me.Groupb112.TabIndex = 136
        Me.Groupb112.TabStop = False
        Me.Groupb112.Text = Nothing
        '
        'CAdvertencia_P33_01
        '
        Me.CAdvertencia_P33_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P33_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P33_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P33_01.Location = New System.Drawing.Point(350, 83)
        Me.CAdvertencia_P33_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P33_01.Name = "CAdvertencia_P33_01"
        Me.CAdvertencia_P33_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P33_01.TabIndex = 4
        Me.CAdvertencia_P33_01.Visible = False
        '
        'Label188
        '
        Me.Label188.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(8, 12)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(360, 56)
        Me.Label188.TabIndex = 0
        Me.Label188.Text = "¿Las zonas de uso Aparcamiento dispondrán de un espacio de acceso y espera en su " & _
            "incorporación al exterior, con una profundidad adecuada a la longitud del tipo d" & _
            "e vehículo y de 4,5 m como mínimo y una pendiente del 5% como máximo?"
        '
        'Radio_P33_01_Si
        '
        Me.Radio_P33_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_Si.Checked = True
        Me.Radio_P33_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_Si.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P33_01_Si.Name = "Radio_P33_01_Si"
        Me.Radio_P33_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P33_01_Si.TabIndex = 3
        Me.Radio_P33_01_Si.TabStop = True
        Me.Radio_P33_01_Si.Tag = "1"
        Me.Radio_P33_01_Si.Text = "Si"
        '
        'Radio_P33_01_No
        '
        Me.Radio_P33_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_No.Location = New System.Drawing.Point(16, 87)
        Me.Radio_P33_01_No.Name = "Radio_P33_01_No"
        Me.Radio_P33_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P33_01_No.TabIndex = 2
        Me.Radio_P33_01_No.Tag = "2"
        Me.Radio_P33_01_No.Text = "No"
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
        Me.Label181.Text = "Características constructivas (artículo 2). Sección SU 7 Seguridad frente al rie" & _
            "sgo causado por vehículos en movimiento"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_SU_34
        '
        Me.Panel_DB_SU_34.BackColor = System.Drawing.Color.White
        Me.Panel_DB_SU_34.Controls.Add(Me.Label191)
        Me.Panel_DB_SU_34.Controls.Add(Me.Groupb111)
        Me.Panel_DB_SU_34.Controls.Add(Me.Groupb107)
        Me.Panel_DB_SU_34.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_34.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_34.Name = "Panel_DB_SU_34"
        Me.Panel_DB_SU_34.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_34.TabIndex = 378
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.White
        Me.Label191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label191.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Black
        Me.Label191.Location = New System.Drawing.Point(5, 8)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(807, 40)
        Me.Label191.TabIndex = 128
        Me.Label191.Text = "Protección de recorridos peatonales (artículo 3) y Señalización (artículo 4). Se" & _
            "cción SU 7 Seguridad frente al riesgo causado por vehículos en movimiento."
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb111
        '
        Me.Groupb111.BackColor = System.Drawing.Color.White
        Me.Groupb111.BorderColor = System.Drawing.Color.Black
        Me.Groupb111.Controls.Add(Me.TransPanel6)
        Me.Groupb111.Controls.Add(Me.TransPanel5)
        Me.Groupb111.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb111.Location = New System.Drawing.Point(4, 60)
        Me.Groupb111.Name = "Groupb111"
        Me.Groupb111.Size = New System.Drawing.Size(396, 456)
        Me.Groupb111.TabIndex = 139
        Me.Groupb111.TabStop = False
        Me.Groupb111.Text = "Protección de recorridos peatonales (artículo 3)"
        '
        'TransPanel6
        '
        Me.TransPanel6.Alto_fijo = 104
        Me.TransPanel6.Ancho_fijo = 379
        Me.TransPanel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel6.Controls.Add(Me.Groupb114)
        Me.TransPanel6.DATO10 = Nothing
        Me.TransPanel6.DATO11 = Nothing
        Me.TransPanel6.DATO11a = Nothing
        Me.TransPanel6.DATO12 = Nothing
        Me.TransPanel6.DATO3 = Nothing
        Me.TransPanel6.DATO8 = Nothing
        Me.TransPanel6.DATO9 = Nothing
        Me.TransPanel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TransPanel6.Location = New System.Drawing.Point(8, 33)
        Me.TransPanel6.Name = "TransPanel6"
        Me.TransPanel6.Size = New System.Drawing.Size(379, 197)
        Me.TransPanel6.TabIndex = 175
        '
        'Groupb114
        '
        Me.Groupb114.BorderColor = System.Drawing.Color.Black
        Me.Groupb114.Controls.Add(Me.CInformacion_P34_01)
        Me.Groupb114.Controls.Add(Me.CAdvertencia_P34_01)
        Me.Groupb114.Controls.Add(Me.Label192)
        Me.Groupb114.Controls.Add(Me.Radio_P34_01_Si)
        Me.Groupb114.Controls.Add(Me.Radio_P34_01_No)
        Me.Groupb114.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb114.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb114.Name = "Groupb114"
        Me.Groupb114.Size = New System.Drawing.Size(380, 205)
        Me.Groupb114.TabIndex = 136
        Me.Groupb114.TabStop = False
        Me.Groupb114.Text = Nothing
        '
        'CInformacion_P34_01
        '
        Me.CInformacion_P34_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P34_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P34_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P34_01.Location = New System.Drawing.Point(350, 12)
        Me.CInformacion_P34_01.Name = "CInformacion_P34_01"
        Me.CInformacion_P34_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P34_01.TabIndex = 10
        '
        'CAdvertencia_P34_01
        '
        Me.CAdvertencia_P34_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P34_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P34_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P34_01.Location = New System.Drawing.Point(350, 177)
        Me.CAdvertencia_P34_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P34_01.Name = "CAdvertencia_P34_01"
        Me.CAdvertencia_P34_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P34_01.TabIndex = 4
        Me.CAdvertencia_P34_01.Visible = False
        '
        'Label192
        '
        Me.Label192.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(8, 12)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(336, 116)
        Me.Label192.TabIndex = 0
        Me.Label192.Text = "¿En plantas de Aparcamiento con capacidad mayor que 200 vehículos o con superfici" & _
            "e mayor que 5000 m², los itinerarios peatonales utilizables por el público (pers" & _
            "onas no familiarizadas con el edificio) se identificarán mediante pavimento dife" & _
            "renciado con pinturas o relieve, o bien dotando a dichas zonas de un nivel más e" & _
            "levado. Cuando dicho desnivel exceda de 550 mm, se protegerá conforme a lo que s" & _
            "e establece en el apartado 3.2 de la sección SU 1?"
        '
        'Radio_P34_01_Si
        '
        Me.Radio_P34_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_01_Si.Checked = True
        Me.Radio_P34_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_01_Si.Location = New System.Drawing.Point(16, 164)
        Me.Radio_P34_01_Si.Name = "Radio_P34_01_Si"
        Me.Radio_P34_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P34_01_Si.TabIndex = 3
        Me.Radio_P34_01_Si.TabStop = True
        Me.Radio_P34_01_Si.Tag = "1"
        Me.Radio_P34_01_Si.Text = "Si"
        '
        'Radio_P34_01_No
        '
        Me.Radio_P34_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_01_No.Location = New System.Drawing.Point(16, 181)
        Me.Radio_P34_01_No.Name = "Radio_P34_01_No"
        Me.Radio_P34_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P34_01_No.TabIndex = 2
        Me.Radio_P34_01_No.Tag = "2"
        Me.Radio_P34_01_No.Text = "No"
        '
        'TransPanel5
        '
        Me.TransPanel5.Alto_fijo = 104
        Me.TransPanel5.Ancho_fijo = 379
        Me.TransPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel5.Controls.Add(Me.Groupb117)
        Me.TransPanel5.DATO10 = Nothing
        Me.TransPanel5.DATO11 = Nothing
        Me.TransPanel5.DATO11a = Nothing
        Me.TransPanel5.DATO12 = Nothing
        Me.TransPanel5.DATO3 = Nothing
        Me.TransPanel5.DATO8 = Nothing
        Me.TransPanel5.DATO9 = Nothing
        Me.TransPanel5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TransPanel5.Location = New System.Drawing.Point(8, 238)
        Me.TransPanel5.Name = "TransPanel5"
        Me.TransPanel5.Size = New System.Drawing.Size(379, 120)
        Me.TransPanel5.TabIndex = 174
        '
        'Groupb117
        '
        Me.Groupb117.BorderColor = System.Drawing.Color.Black
        Me.Groupb117.Controls.Add(Me.CAdvertencia_P34_02)
        Me.Groupb117.Controls.Add(Me.Label199)
        Me.Groupb117.Controls.Add(Me.Radio_P34_02_Si)
        Me.Groupb117.Controls.Add(Me.Radio_P34_02_No)
        Me.Groupb117.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb117.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb117.Name = "Groupb117"
        Me.Groupb117.Size = New System.Drawing.Size(380, 128)
        Me.Groupb117.TabIndex = 141
        Me.Groupb117.TabStop = False
        Me.Groupb117.Text = Nothing
        '
        'CAdvertencia_P34_02
        '
        Me.CAdvertencia_P34_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P34_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P34_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P34_02.Location = New System.Drawing.Point(350, 97)
        Me.CAdvertencia_P34_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P34_02.Name = "CAdvertencia_P34_02"
        Me.CAdvertencia_P34_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P34_02.TabIndex = 4
        Me.CAdvertencia_P34_02.Visible = False
        '
        'Label199
        '
        Me.Label199.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(8, 12)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(328, 72)
        Me.Label199.TabIndex = 0
        Me.Label199.Text = "¿Frente a las puertas que comunican el aparcamiento con otras zonas, dichos itine" & _
            "rarios se protegerán mediante la disposición de barreras situadas a una distanci" & _
            "a de las puertas de 1.200 mm, como mínimo, y con una altura de 800 mm, como míni" & _
            "mo?"
        '
        'Radio_P34_02_Si
        '
        Me.Radio_P34_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_02_Si.Checked = True
        Me.Radio_P34_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_02_Si.Location = New System.Drawing.Point(16, 84)
        Me.Radio_P34_02_Si.Name = "Radio_P34_02_Si"
        Me.Radio_P34_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P34_02_Si.TabIndex = 3
        Me.Radio_P34_02_Si.TabStop = True
        Me.Radio_P34_02_Si.Tag = "1"
        Me.Radio_P34_02_Si.Text = "Si"
        '
        'Radio_P34_02_No
        '
        Me.Radio_P34_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_02_No.Location = New System.Drawing.Point(16, 101)
        Me.Radio_P34_02_No.Name = "Radio_P34_02_No"
        Me.Radio_P34_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P34_02_No.TabIndex = 2
        Me.Radio_P34_02_No.Tag = "2"
        Me.Radio_P34_02_No.Text = "No"
        '
        'Groupb107
        '
        Me.Groupb107.BackColor = System.Drawing.Color.White
        Me.Groupb107.BorderColor = System.Drawing.Color.Black
        Me.Groupb107.Controls.Add(Me.TransPanel8)
        Me.Groupb107.Controls.Add(Me.TransPanel7)
        Me.Groupb107.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb107.Location = New System.Drawing.Point(417, 60)
        Me.Groupb107.Name = "Groupb107"
        Me.Groupb107.Size = New System.Drawing.Size(396, 456)
        Me.Groupb107.TabIndex = 140
        Me.Groupb107.TabStop = False
        Me.Groupb107.Text = "Señalización (artículo 4)"
        '
        'TransPanel8
        '
        Me.TransPanel8.Alto_fijo = 120
        Me.TransPanel8.Ancho_fijo = 379
        Me.TransPanel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel8.Controls.Add(Me.Groupb116)
        Me.TransPanel8.DATO10 = Nothing
        Me.TransPanel8.DATO11 = Nothing
        Me.TransPanel8.DATO11a = Nothing
        Me.TransPanel8.DATO12 = Nothing
        Me.TransPanel8.DATO3 = Nothing
        Me.TransPanel8.DATO8 = Nothing
        Me.TransPanel8.DATO9 = Nothing
        Me.TransPanel8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TransPanel8.Location = New System.Drawing.Point(8, 238)
        Me.TransPanel8.Name = "TransPanel8"
        Me.TransPanel8.Size = New System.Drawing.Size(379, 120)
        Me.TransPanel8.TabIndex = 177
        '
        'Groupb116
        '
        Me.Groupb116.BorderColor = System.Drawing.Color.Black
        Me.Groupb116.Controls.Add(Me.CAdvertencia_P34_04)
        Me.Groupb116.Controls.Add(Me.Label194)
        Me.Groupb116.Controls.Add(Me.Radio_P34_04_Si)
        Me.Groupb116.Controls.Add(Me.Radio_P34_04_No)
        Me.Groupb116.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb116.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb116.Name = "Groupb116"
        Me.Groupb116.Size = New System.Drawing.Size(380, 128)
        Me.Groupb116.TabIndex = 141
        Me.Groupb116.TabStop = False
        Me.Groupb116.Text = Nothing
        '
        'CAdvertencia_P34_04
        '
        Me.CAdvertencia_P34_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P34_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P34_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P34_04.Location = New System.Drawing.Point(350, 97)
        Me.CAdvertencia_P34_04.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P34_04.Name = "CAdvertencia_P34_04"
        Me.CAdvertencia_P34_04.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P34_04.TabIndex = 4
        Me.CAdvertencia_P34_04.Visible = False
        '
        'Label194
        '
        Me.Label194.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(8, 12)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(360, 44)
        Me.Label194.TabIndex = 0
        Me.Label194.Text = "¿Las zonas destinadas a almacenamiento y a carga o descarga estarán señalizadas y" & _
            " delimitadas mediante marcas viales o pinturas en el pavimento?"
        '
        'Radio_P34_04_Si
        '
        Me.Radio_P34_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_04_Si.Checked = True
        Me.Radio_P34_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_04_Si.Location = New System.Drawing.Point(16, 84)
        Me.Radio_P34_04_Si.Name = "Radio_P34_04_Si"
        Me.Radio_P34_04_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P34_04_Si.TabIndex = 3
        Me.Radio_P34_04_Si.TabStop = True
        Me.Radio_P34_04_Si.Tag = "1"
        Me.Radio_P34_04_Si.Text = "Si"
        '
        'Radio_P34_04_No
        '
        Me.Radio_P34_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_04_No.Location = New System.Drawing.Point(16, 101)
        Me.Radio_P34_04_No.Name = "Radio_P34_04_No"
        Me.Radio_P34_04_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P34_04_No.TabIndex = 2
        Me.Radio_P34_04_No.Tag = "2"
        Me.Radio_P34_04_No.Text = "No"
        '
        'TransPanel7
        '
        Me.TransPanel7.Alto_fijo = 197
        Me.TransPanel7.Ancho_fijo = 379
        Me.TransPanel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel7.Controls.Add(Me.Groupb115)
        Me.TransPanel7.DATO10 = Nothing
        Me.TransPanel7.DATO11 = Nothing
        Me.TransPanel7.DATO11a = Nothing
        Me.TransPanel7.DATO12 = Nothing
        Me.TransPanel7.DATO3 = Nothing
        Me.TransPanel7.DATO8 = Nothing
        Me.TransPanel7.DATO9 = Nothing
        Me.TransPanel7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TransPanel7.Location = New System.Drawing.Point(8, 33)
        Me.TransPanel7.Name = "TransPanel7"
        Me.TransPanel7.Size = New System.Drawing.Size(379, 197)
        Me.TransPanel7.TabIndex = 176
        '
        'Groupb115
        '
        Me.Groupb115.BorderColor = System.Drawing.Color.Black
        Me.Groupb115.Controls.Add(Me.Label202)
        Me.Groupb115.Controls.Add(Me.Label200)
        Me.Groupb115.Controls.Add(Me.Label201)
        Me.Groupb115.Controls.Add(Me.Label193)
        Me.Groupb115.Controls.Add(Me.Label195)
        Me.Groupb115.Controls.Add(Me.Label196)
        Me.Groupb115.Controls.Add(Me.Label197)
        Me.Groupb115.Controls.Add(Me.CAdvertencia_P34_03)
        Me.Groupb115.Controls.Add(Me.Label198)
        Me.Groupb115.Controls.Add(Me.Radio_P34_03_Si)
        Me.Groupb115.Controls.Add(Me.Radio_P34_03_No)
        Me.Groupb115.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb115.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb115.Name = "Groupb115"
        Me.Groupb115.Size = New System.Drawing.Size(380, 205)
        Me.Groupb115.TabIndex = 142
        Me.Groupb115.TabStop = False
        Me.Groupb115.Text = Nothing
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(8, 120)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(360, 44)
        Me.Label202.TabIndex = 12
        Me.Label202.Text = "Además : ¿Los aparcamientos a los que pueda acceder transporte pesado tendrán seña" & _
            "lizado además los gálibos y las alturas limitadas?"
        '
        'Label200
        '
        Me.Label200.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(30, 86)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(330, 30)
        Me.Label200.TabIndex = 11
        Me.Label200.Text = "Las zonas de tránsito y paso de peatones, en las vías o rampas de circulación y ac" & _
            "ceso."
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(16, 86)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(16, 16)
        Me.Label201.TabIndex = 10
        Me.Label201.Text = "c)"
        '
        'Label193
        '
        Me.Label193.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(30, 66)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(330, 16)
        Me.Label193.TabIndex = 8
        Me.Label193.Text = "La velocidad máxima de circulación de 20 km/h."
        '
        'Label195
        '
        Me.Label195.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(16, 66)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(16, 16)
        Me.Label195.TabIndex = 7
        Me.Label195.Text = "b)"
        '
        'Label196
        '
        Me.Label196.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(30, 46)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(330, 16)
        Me.Label196.TabIndex = 6
        Me.Label196.Text = "El sentido de la circulación y las salidas."
        '
        'Label197
        '
        Me.Label197.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
