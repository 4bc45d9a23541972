Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        Me.Groupb212.Controls.Add(Me.Control_informacion_P12_01)
        Me.Groupb212.Controls.Add(Me.Control_advertencia_P12_01)
        Me.Groupb212.Controls.Add(Me.Label193)
        Me.Groupb212.Controls.Add(Me.Radio_P12_01_Si_01_Si)
        Me.Groupb212.Controls.Add(Me.Radio_P12_01_Si_01_No)
        Me.Groupb212.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb212.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb212.Name = "Groupb212"
        Me.Groupb212.Size = New System.Drawing.Size(340, 70)
        Me.Groupb212.TabIndex = 166
        Me.Groupb212.TabStop = False
        Me.Groupb212.Text = Nothing
        '
        'Control_informacion_P12_01
        '
        Me.Control_informacion_P12_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P12_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P12_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P12_01.Location = New System.Drawing.Point(310, 14)
        Me.Control_informacion_P12_01.Name = "Control_informacion_P12_01"
        Me.Control_informacion_P12_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P12_01.TabIndex = 153
        '
        'Control_advertencia_P12_01
        '
        Me.Control_advertencia_P12_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P12_01.Location = New System.Drawing.Point(310, 40)
        Me.Control_advertencia_P12_01.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P12_01.Name = "Control_advertencia_P12_01"
        Me.Control_advertencia_P12_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P12_01.TabIndex = 87
        Me.Control_advertencia_P12_01.Visible = False
        '
        'Label193
        '
        Me.Label193.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(8, 12)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(298, 16)
        Me.Label193.TabIndex = 73
        Me.Label193.Text = "¿La cubierta dispondrá de una capa de protección?"
        '
        'Radio_P12_01_Si_01_Si
        '
        Me.Radio_P12_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_01_Si_01_Si.Checked = True
        Me.Radio_P12_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_01_Si_01_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_P12_01_Si_01_Si.Name = "Radio_P12_01_Si_01_Si"
        Me.Radio_P12_01_Si_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P12_01_Si_01_Si.TabIndex = 0
        Me.Radio_P12_01_Si_01_Si.TabStop = True
        Me.Radio_P12_01_Si_01_Si.Tag = "1"
        Me.Radio_P12_01_Si_01_Si.Text = "Si"
        '
        'Radio_P12_01_Si_01_No
        '
        Me.Radio_P12_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_01_Si_01_No.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P12_01_Si_01_No.Name = "Radio_P12_01_Si_01_No"
        Me.Radio_P12_01_Si_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P12_01_Si_01_No.TabIndex = 1
        Me.Radio_P12_01_Si_01_No.Tag = "2"
        Me.Radio_P12_01_Si_01_No.Text = "No"
        '
        'Label192
        '
        Me.Label192.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(8, 12)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(338, 16)
        Me.Label192.TabIndex = 73
        Me.Label192.Text = "¿La capa de impermeabilización es autoprotegida?"
        '
        'Radio_P12_01_Si
        '
        Me.Radio_P12_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_01_Si.Checked = True
        Me.Radio_P12_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_01_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_P12_01_Si.Name = "Radio_P12_01_Si"
        Me.Radio_P12_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P12_01_Si.TabIndex = 0
        Me.Radio_P12_01_Si.TabStop = True
        Me.Radio_P12_01_Si.Tag = "1"
        Me.Radio_P12_01_Si.Text = "Si"
        '
        'Radio_P12_01_No
        '
        Me.Radio_P12_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_01_No.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P12_01_No.Name = "Radio_P12_01_No"
        Me.Radio_P12_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P12_01_No.TabIndex = 1
        Me.Radio_P12_01_No.Tag = "2"
        Me.Radio_P12_01_No.Text = "No"
        '
        'TPanel_P12_01_02
        '
        Me.TPanel_P12_01_02.Alto_fijo = 89
        Me.TPanel_P12_01_02.Ancho_fijo = 359
        Me.TPanel_P12_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P12_01_02.Controls.Add(Me.Groupb211)
        Me.TPanel_P12_01_02.DATO10 = Nothing
        Me.TPanel_P12_01_02.DATO11 = Nothing
        Me.TPanel_P12_01_02.DATO11a = Nothing
        Me.TPanel_P12_01_02.DATO12 = Nothing
        Me.TPanel_P12_01_02.DATO3 = Nothing
        Me.TPanel_P12_01_02.DATO8 = Nothing
        Me.TPanel_P12_01_02.DATO9 = Nothing
        Me.TPanel_P12_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P12_01_02.Location = New System.Drawing.Point(18, 198)
        Me.TPanel_P12_01_02.Name = "TPanel_P12_01_02"
        Me.TPanel_P12_01_02.Size = New System.Drawing.Size(359, 89)
        Me.TPanel_P12_01_02.TabIndex = 150
        Me.TPanel_P12_01_02.Visible = False
        '
        'Groupb211
        '
        Me.Groupb211.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb211.BorderColor = System.Drawing.Color.Black
        Me.Groupb211.Controls.Add(Me.Control_informacion_P12_02)
        Me.Groupb211.Controls.Add(Me.Control_advertencia_P12_02)
        Me.Groupb211.Controls.Add(Me.Radio_P12_02_Si)
        Me.Groupb211.Controls.Add(Me.Radio_P12_02_No)
        Me.Groupb211.Controls.Add(Me.Label197)
        Me.Groupb211.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb211.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb211.Name = "Groupb211"
        Me.Groupb211.Size = New System.Drawing.Size(360, 98)
        Me.Groupb211.TabIndex = 166
        Me.Groupb211.TabStop = False
        Me.Groupb211.Text = Nothing
        '
        'Control_informacion_P12_02
        '
        Me.Control_informacion_P12_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P12_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P12_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P12_02.Location = New System.Drawing.Point(330, 14)
        Me.Control_informacion_P12_02.Name = "Control_informacion_P12_02"
        Me.Control_informacion_P12_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P12_02.TabIndex = 153
        '
        'Control_advertencia_P12_02
        '
        Me.Control_advertencia_P12_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P12_02.Location = New System.Drawing.Point(330, 68)
        Me.Control_advertencia_P12_02.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P12_02.Name = "Control_advertencia_P12_02"
        Me.Control_advertencia_P12_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P12_02.TabIndex = 87
        Me.Control_advertencia_P12_02.Visible = False
        '
        'Radio_P12_02_Si
        '
        Me.Radio_P12_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_02_Si.Checked = True
        Me.Radio_P12_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_02_Si.Location = New System.Drawing.Point(16, 58)
        Me.Radio_P12_02_Si.Name = "Radio_P12_02_Si"
        Me.Radio_P12_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_02_Si.TabIndex = 0
        Me.Radio_P12_02_Si.TabStop = True
        Me.Radio_P12_02_Si.Tag = "1"
        Me.Radio_P12_02_Si.Text = "Si"
        '
        'Radio_P12_02_No
        '
        Me.Radio_P12_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_02_No.Location = New System.Drawing.Point(16, 74)
        Me.Radio_P12_02_No.Name = "Radio_P12_02_No"
        Me.Radio_P12_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_02_No.TabIndex = 1
        Me.Radio_P12_02_No.Tag = "2"
        Me.Radio_P12_02_No.Text = "No"
        '
        'Label197
        '
        Me.Label197.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(8, 12)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(322, 44)
        Me.Label197.TabIndex = 73
        Me.Label197.Text = "¿La cubierta dispondrá de un tejado, salvo que la capa de impermeabilización sea a" & _
    "utoprotegida? (Apartado 2.4.2.1.j.)"
        '
        'Ckb_P12_02
        '
        Me.Ckb_P12_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P12_02.Location = New System.Drawing.Point(16, 176)
        Me.Ckb_P12_02.Name = "Ckb_P12_02"
        Me.Ckb_P12_02.Size = New System.Drawing.Size(336, 22)
        Me.Ckb_P12_02.TabIndex = 151
        Me.Ckb_P12_02.Tag = "2"
        Me.Ckb_P12_02.Text = "Cubierta/s inclinada"
        '
        'TPanel_P12_02
        '
        Me.TPanel_P12_02.Alto_fijo = 105
        Me.TPanel_P12_02.Ancho_fijo = 378
        Me.TPanel_P12_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P12_02.Controls.Add(Me.Groupb209)
        Me.TPanel_P12_02.DATO10 = Nothing
        Me.TPanel_P12_02.DATO11 = Nothing
        Me.TPanel_P12_02.DATO11a = Nothing
        Me.TPanel_P12_02.DATO12 = Nothing
        Me.TPanel_P12_02.DATO3 = Nothing
        Me.TPanel_P12_02.DATO8 = Nothing
        Me.TPanel_P12_02.DATO9 = Nothing
        Me.TPanel_P12_02.Location = New System.Drawing.Point(5, 314)
        Me.TPanel_P12_02.Name = "TPanel_P12_02"
        Me.TPanel_P12_02.Size = New System.Drawing.Size(378, 105)
        Me.TPanel_P12_02.TabIndex = 180
        '
        'Groupb209
        '
        Me.Groupb209.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb209.BorderColor = System.Drawing.Color.Black
        Me.Groupb209.Controls.Add(Me.Control_advertencia_P12_03)
        Me.Groupb209.Controls.Add(Me.Radio_P12_03_Si)
        Me.Groupb209.Controls.Add(Me.Radio_P12_03_No)
        Me.Groupb209.Controls.Add(Me.Label191)
        Me.Groupb209.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb209.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb209.Name = "Groupb209"
        Me.Groupb209.Size = New System.Drawing.Size(380, 114)
        Me.Groupb209.TabIndex = 166
        Me.Groupb209.TabStop = False
        Me.Groupb209.Text = Nothing
        '
        'Control_advertencia_P12_03
        '
        Me.Control_advertencia_P12_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P12_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P12_03.Location = New System.Drawing.Point(348, 86)
        Me.Control_advertencia_P12_03.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P12_03.Name = "Control_advertencia_P12_03"
        Me.Control_advertencia_P12_03.Size = New System.Drawing.Size(28, 24)
        Me.Control_advertencia_P12_03.TabIndex = 87
        Me.Control_advertencia_P12_03.Visible = False
        '
        'Radio_P12_03_Si
        '
        Me.Radio_P12_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_03_Si.Checked = True
        Me.Radio_P12_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_03_Si.Location = New System.Drawing.Point(16, 74)
        Me.Radio_P12_03_Si.Name = "Radio_P12_03_Si"
        Me.Radio_P12_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_03_Si.TabIndex = 0
        Me.Radio_P12_03_Si.TabStop = True
        Me.Radio_P12_03_Si.Tag = "1"
        Me.Radio_P12_03_Si.Text = "Si"
        '
        'Radio_P12_03_No
        '
        Me.Radio_P12_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_03_No.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P12_03_No.Name = "Radio_P12_03_No"
        Me.Radio_P12_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_03_No.TabIndex = 1
        Me.Radio_P12_03_No.Tag = "2"
        Me.Radio_P12_03_No.Text = "No"
        '
        'Label191
        '
        Me.Label191.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(8, 12)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(342, 60)
        Me.Label191.TabIndex = 73
        Me.Label191.Text = "¿La cubierta dispondrá de un sistema de evacuación de aguas, que puede constar de" & _
    " canalones, sumideros y rebosaderos, dimensionado según el cálculo descrito en la" & _
    " sección HS 5 del DB-HS? (Apartado 2.4.2.1.k)"
        '
        'Panel_DB_HS_13
        '
        Me.Panel_DB_HS_13.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_13.Controls.Add(Me.Label194)
        Me.Panel_DB_HS_13.Controls.Add(Me.Groupb213)
        Me.Panel_DB_HS_13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_13.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_13.Name = "Panel_DB_HS_13"
        Me.Panel_DB_HS_13.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_13.TabIndex = 430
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
        Me.Label194.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb213
        '
        Me.Groupb213.BackColor = System.Drawing.Color.White
        Me.Groupb213.BorderColor = System.Drawing.Color.Black
        Me.Groupb213.Controls.Add(Me.Groupb227)
        Me.Groupb213.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb213.Location = New System.Drawing.Point(4, 60)
        Me.Groupb213.Name = "Groupb213"
        Me.Groupb213.Size = New System.Drawing.Size(809, 456)
        Me.Groupb213.TabIndex = 139
        Me.Groupb213.TabStop = False
        Me.Groupb213.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb227
        '
        Me.Groupb227.BorderColor = System.Drawing.Color.Black
        Me.Groupb227.Controls.Add(Me.Groupb214)
        Me.Groupb227.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb227.Location = New System.Drawing.Point(4, 22)
        Me.Groupb227.Name = "Groupb227"
        Me.Groupb227.Size = New System.Drawing.Size(801, 430)
        Me.Groupb227.TabIndex = 147
        Me.Groupb227.TabStop = False
        Me.Groupb227.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb214
        '
        Me.Groupb214.BorderColor = System.Drawing.Color.Black
        Me.Groupb214.Controls.Add(Me.TPanel_P13_02)
        Me.Groupb214.Controls.Add(Me.TPanel_P13_01)
        Me.Groupb214.Controls.Add(Me.TPanel_P13_02_01)
        Me.Groupb214.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb214.Location = New System.Drawing.Point(4, 22)
        Me.Groupb214.Name = "Groupb214"
        Me.Groupb214.Size = New System.Drawing.Size(792, 404)
        Me.Groupb214.TabIndex = 144
        Me.Groupb214.TabStop = False
        Me.Groupb214.Text = "Sistema de formación de pendientes (artículo 2.4.3.1)"
        '
        'TPanel_P13_02
        '
        Me.TPanel_P13_02.Alto_fijo = 107
        Me.TPanel_P13_02.Ancho_fijo = 378
        Me.TPanel_P13_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_02.Controls.Add(Me.Groupb215)
        Me.TPanel_P13_02.DATO10 = Nothing
        Me.TPanel_P13_02.DATO11 = Nothing
        Me.TPanel_P13_02.DATO11a = Nothing
        Me.TPanel_P13_02.DATO12 = Nothing
        Me.TPanel_P13_02.DATO3 = Nothing
        Me.TPanel_P13_02.DATO8 = Nothing
        Me.TPanel_P13_02.DATO9 = Nothing
        Me.TPanel_P13_02.Location = New System.Drawing.Point(5, 140)
        Me.TPanel_P13_02.Name = "TPanel_P13_02"
        Me.TPanel_P13_02.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P13_02.TabIndex = 183
        '
        'Groupb215
        '
        Me.Groupb215.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb215.BorderColor = System.Drawing.Color.Black
        Me.Groupb215.Controls.Add(Me.Radio_P13_02_Si)
        Me.Groupb215.Controls.Add(Me.Radio_P13_02_No)
        Me.Groupb215.Controls.Add(Me.Label195)
        Me.Groupb215.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb215.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb215.Name = "Groupb215"
        Me.Groupb215.Size = New System.Drawing.Size(380, 116)
        Me.Groupb215.TabIndex = 166
        Me.Groupb215.TabStop = False
        Me.Groupb215.Text = Nothing
        '
        'Radio_P13_02_Si
        '
        Me.Radio_P13_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P13_02_Si.Name = "Radio_P13_02_Si"
        Me.Radio_P13_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_02_Si.TabIndex = 0
        Me.Radio_P13_02_Si.Tag = "1"
        Me.Radio_P13_02_Si.Text = "Si"
        '
        'Radio_P13_02_No
        '
        Me.Radio_P13_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_No.Checked = True
        Me.Radio_P13_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P13_02_No.Name = "Radio_P13_02_No"
        Me.Radio_P13_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_02_No.TabIndex = 1
        Me.Radio_P13_02_No.TabStop = True
        Me.Radio_P13_02_No.Tag = "2"
        Me.Radio_P13_02_No.Text = "No"
        '
        'Label195
        '
        Me.Label195.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(8, 12)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(342, 60)
        Me.Label195.TabIndex = 73
        Me.Label195.Text = "¿El sistema de formación de pendientes es el elemento que sirve de soporte a la c" & _
    "apa de impermeabilización?"
        '
        'TPanel_P13_01
        '
        Me.TPanel_P13_01.Alto_fijo = 107
        Me.TPanel_P13_01.Ancho_fijo = 378
        Me.TPanel_P13_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_01.Controls.Add(Me.Groupb217)
        Me.TPanel_P13_01.DATO10 = Nothing
        Me.TPanel_P13_01.DATO11 = Nothing
        Me.TPanel_P13_01.DATO11a = Nothing
        Me.TPanel_P13_01.DATO12 = Nothing
        Me.TPanel_P13_01.DATO3 = Nothing
        Me.TPanel_P13_01.DATO8 = Nothing
        Me.TPanel_P13_01.DATO9 = Nothing
        Me.TPanel_P13_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P13_01.Name = "TPanel_P13_01"
        Me.TPanel_P13_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P13_01.TabIndex = 181
        '
        'Groupb217
        '
        Me.Groupb217.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb217.BorderColor = System.Drawing.Color.Black
        Me.Groupb217.Controls.Add(Me.Control_advertencia_P13_01)
        Me.Groupb217.Controls.Add(Me.Radio_P13_01_Si)
        Me.Groupb217.Controls.Add(Me.Radio_P13_01_No)
        Me.Groupb217.Controls.Add(Me.Label198)
        Me.Groupb217.Controls.Add(Me.Control_informacion_P13_01)
        Me.Groupb217.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb217.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb217.Name = "Groupb217"
        Me.Groupb217.Size = New System.Drawing.Size(380, 116)
        Me.Groupb217.TabIndex = 166
        Me.Groupb217.TabStop = False
        Me.Groupb217.Text = Nothing
        '
        'Control_advertencia_P13_01
        '
        Me.Control_advertencia_P13_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P13_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P13_01.Location = New System.Drawing.Point(350, 86)
        Me.Control_advertencia_P13_01.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P13_01.Name = "Control_advertencia_P13_01"
        Me.Control_advertencia_P13_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P13_01.TabIndex = 175
        Me.Control_advertencia_P13_01.Visible = False
        '
        'Radio_P13_01_Si
        '
        Me.Radio_P13_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Si.Checked = True
        Me.Radio_P13_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P13_01_Si.Name = "Radio_P13_01_Si"
        Me.Radio_P13_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_01_Si.TabIndex = 0
        Me.Radio_P13_01_Si.TabStop = True
        Me.Radio_P13_01_Si.Tag = "1"
        Me.Radio_P13_01_Si.Text = "Si"
        '
        'Radio_P13_01_No
        '
        Me.Radio_P13_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P13_01_No.Name = "Radio_P13_01_No"
        Me.Radio_P13_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_01_No.TabIndex = 1
        Me.Radio_P13_01_No.Tag = "2"
        Me.Radio_P13_01_No.Text = "No"
        '
        'Label198
        '
        Me.Label198.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(8, 12)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(342, 60)
        Me.Label198.TabIndex = 73
        Me.Label198.Text = "¿El sistema de formación de pendientes tendrá una cohesión y estabilidad suficien" & _
    "tes frente a las solicitaciones mecánicas y térmicas, y su constitución será adec" & _
    "uada para el recibido o fijación del resto de componentes? (Apartado 2.4.3.1.1)"
        '
        'Control_informacion_P13_01
        '
        Me.Control_informacion_P13_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P13_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P13_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P13_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P13_01.Name = "Control_informacion_P13_01"
        Me.Control_informacion_P13_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P13_01.TabIndex = 174
        '
        'TPanel_P13_02_01
        '
        Me.TPanel_P13_02_01.Alto_fijo = 107
        Me.TPanel_P13_02_01.Ancho_fijo = 378
        Me.TPanel_P13_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_02_01.Controls.Add(Me.Groupb218)
        Me.TPanel_P13_02_01.DATO10 = Nothing
        Me.TPanel_P13_02_01.DATO11 = Nothing
        Me.TPanel_P13_02_01.DATO11a = Nothing
        Me.TPanel_P13_02_01.DATO12 = Nothing
        Me.TPanel_P13_02_01.DATO3 = Nothing
        Me.TPanel_P13_02_01.DATO8 = Nothing
        Me.TPanel_P13_02_01.DATO9 = Nothing
        Me.TPanel_P13_02_01.Location = New System.Drawing.Point(409, 140)
        Me.TPanel_P13_02_01.Name = "TPanel_P13_02_01"
        Me.TPanel_P13_02_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P13_02_01.TabIndex = 180
        Me.TPanel_P13_02_01.Visible = False
        '
        'Groupb218
        '
        Me.Groupb218.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb218.BorderColor = System.Drawing.Color.Black
        Me.Groupb218.Controls.Add(Me.Control_advertencia_P13_02)
        Me.Groupb218.Controls.Add(Me.Radio_P13_02_Si_01_Si)
        Me.Groupb218.Controls.Add(Me.Radio_P13_02_Si_01_No)
        Me.Groupb218.Controls.Add(Me.Label199)
        Me.Groupb218.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb218.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb218.Name = "Groupb218"
        Me.Groupb218.Size = New System.Drawing.Size(380, 116)
        Me.Groupb218.TabIndex = 166
        Me.Groupb218.TabStop = False
        Me.Groupb218.Text = Nothing
        '
        'Control_advertencia_P13_02
        '
        Me.Control_advertencia_P13_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P13_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P13_02.Location = New System.Drawing.Point(350, 86)
        Me.Control_advertencia_P13_02.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P13_02.Name = "Control_advertencia_P13_02"
        Me.Control_advertencia_P13_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P13_02.TabIndex = 87
        Me.Control_advertencia_P13_02.Visible = False
        '
        'Radio_P13_02_Si_01_Si
        '
        Me.Radio_P13_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_Si_01_Si.Checked = True
        Me.Radio_P13_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P13_02_Si_01_Si.Name = "Radio_P13_02_Si_01_Si"
        Me.Radio_P13_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_02_Si_01_Si.TabIndex = 0
        Me.Radio_P13_02_Si_01_Si.TabStop = True
        Me.Radio_P13_02_Si_01_Si.Tag = "1"
        Me.Radio_P13_02_Si_01_Si.Text = "Si"
        '
        'Radio_P13_02_Si_01_No
        '
        Me.Radio_P13_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P13_02_Si_01_No.Name = "Radio_P13_02_Si_01_No"
        Me.Radio_P13_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_02_Si_01_No.TabIndex = 1
        Me.Radio_P13_02_Si_01_No.Tag = "2"
        Me.Radio_P13_02_Si_01_No.Text = "No"
        '
        'Label199
        '
        Me.Label199.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(8, 12)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(342, 60)
        Me.Label199.TabIndex = 73
        Me.Label199.Text = "¿El material que constituye el sistema de formación de pendientes  será compatibl" & _
    "e con el material impermeabilizante y con la forma de unión de dicho impermeabil" & _
    "izante a él? (Apartado 2.4.3.1.2)"
        '
        'Panel_DB_HS_14
        '
        Me.Panel_DB_HS_14.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_14.Controls.Add(Me.Label196)
        Me.Panel_DB_HS_14.Controls.Add(Me.Groupb216)
        Me.Panel_DB_HS_14.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_14.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_14.Name = "Panel_DB_HS_14"
        Me.Panel_DB_HS_14.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_14.TabIndex = 431
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.White
        Me.Label196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label196.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.Black
        Me.Label196.Location = New System.Drawing.Point(5, 8)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(807, 40)
        Me.Label196.TabIndex = 128
        Me.Label196.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb216
        '
        Me.Groupb216.BackColor = System.Drawing.Color.White
        Me.Groupb216.BorderColor = System.Drawing.Color.Black
        Me.Groupb216.Controls.Add(Me.Groupb226)
        Me.Groupb216.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb216.Location = New System.Drawing.Point(4, 60)
        Me.Groupb216.Name = "Groupb216"
        Me.Groupb216.Size = New System.Drawing.Size(809, 456)
        Me.Groupb216.TabIndex = 139
        Me.Groupb216.TabStop = False
        Me.Groupb216.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb226
        '
        Me.Groupb226.BorderColor = System.Drawing.Color.Black
        Me.Groupb226.Controls.Add(Me.Groupb219)
        Me.Groupb226.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb226.Location = New System.Drawing.Point(4, 22)
        Me.Groupb226.Name = "Groupb226"
        Me.Groupb226.Size = New System.Drawing.Size(801, 430)
        Me.Groupb226.TabIndex = 146
        Me.Groupb226.TabStop = False
        Me.Groupb226.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb219
        '
        Me.Groupb219.BorderColor = System.Drawing.Color.Black
        Me.Groupb219.Controls.Add(Me.TransPanel6)
        Me.Groupb219.Controls.Add(Me.TPanel_P14_01)
        Me.Groupb219.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb219.Location = New System.Drawing.Point(4, 22)
        Me.Groupb219.Name = "Groupb219"
        Me.Groupb219.Size = New System.Drawing.Size(792, 404)
        Me.Groupb219.TabIndex = 144
        Me.Groupb219.TabStop = False
        Me.Groupb219.Text = "Sistema de formación de pendientes (artículo 2.4.3.1)"
        '
        'TransPanel6
        '
        Me.TransPanel6.Alto_fijo = 122
        Me.TransPanel6.Ancho_fijo = 378
        Me.TransPanel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel6.Controls.Add(Me.PictureBox12)
        Me.TransPanel6.DATO10 = Nothing
        Me.TransPanel6.DATO11 = Nothing
        Me.TransPanel6.DATO11a = Nothing
        Me.TransPanel6.DATO12 = Nothing
        Me.TransPanel6.DATO3 = Nothing
        Me.TransPanel6.DATO8 = Nothing
        Me.TransPanel6.DATO9 = Nothing
        Me.TransPanel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel6.Location = New System.Drawing.Point(5, 210)
        Me.TransPanel6.Name = "TransPanel6"
        Me.TransPanel6.Size = New System.Drawing.Size(782, 189)
        Me.TransPanel6.TabIndex = 179
        '
        'PictureBox12
        '
        Me.PictureBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(780, 187)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 0
        Me.PictureBox12.TabStop = False
        '
        'TPanel_P14_01
        '
        Me.TPanel_P14_01.Alto_fijo = 121
        Me.TPanel_P14_01.Ancho_fijo = 378
        Me.TPanel_P14_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P14_01.Controls.Add(Me.Groupb220)
        Me.TPanel_P14_01.DATO10 = Nothing
        Me.TPanel_P14_01.DATO11 = Nothing
        Me.TPanel_P14_01.DATO11a = Nothing
        Me.TPanel_P14_01.DATO12 = Nothing
        Me.TPanel_P14_01.DATO3 = Nothing
        Me.TPanel_P14_01.DATO8 = Nothing
        Me.TPanel_P14_01.DATO9 = Nothing
        Me.TPanel_P14_01.Location = New System.Drawing.Point(5, 28)
End Sub

End Class
