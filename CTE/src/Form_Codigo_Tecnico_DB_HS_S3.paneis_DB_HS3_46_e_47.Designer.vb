Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Me.TPanel_P45_03.Controls.Add(Me.Groupb219)
        Me.TPanel_P45_03.DATO10 = Nothing
        Me.TPanel_P45_03.DATO11 = Nothing
        Me.TPanel_P45_03.DATO11a = Nothing
        Me.TPanel_P45_03.DATO12 = Nothing
        Me.TPanel_P45_03.DATO3 = Nothing
        Me.TPanel_P45_03.DATO8 = Nothing
        Me.TPanel_P45_03.DATO9 = Nothing
        Me.TPanel_P45_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P45_03.Location = New System.Drawing.Point(418, 320)
        Me.TPanel_P45_03.Name = "TPanel_P45_03"
        Me.TPanel_P45_03.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P45_03.TabIndex = 198
        Me.TPanel_P45_03.Visible = False
        '
        'Groupb219
        '
        Me.Groupb219.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb219.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb219.Controls.Add(Me.Radio_P45_03_Si_01_Si)
        Me.Groupb219.Controls.Add(Me.Radio_P45_03_Si_01_No)
        Me.Groupb219.Controls.Add(Me.Label243)
        Me.Groupb219.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb219.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb219.Name = "Groupb219"
        Me.Groupb219.Size = New System.Drawing.Size(380, 86)
        Me.Groupb219.TabIndex = 186
        Me.Groupb219.TabStop = False
        Me.Groupb219.Text = Nothing
        '
        'Radio_P45_03_Si_01_Si
        '
        Me.Radio_P45_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_03_Si_01_Si.Checked = True
        Me.Radio_P45_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P45_03_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P45_03_Si_01_Si.Name = "Radio_P45_03_Si_01_Si"
        Me.Radio_P45_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P45_03_Si_01_Si.TabIndex = 74
        Me.Radio_P45_03_Si_01_Si.TabStop = True
        Me.Radio_P45_03_Si_01_Si.Tag = "1"
        Me.Radio_P45_03_Si_01_Si.Text = "Si"
        '
        'Radio_P45_03_Si_01_No
        '
        Me.Radio_P45_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P45_03_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P45_03_Si_01_No.Name = "Radio_P45_03_Si_01_No"
        Me.Radio_P45_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P45_03_Si_01_No.TabIndex = 75
        Me.Radio_P45_03_Si_01_No.Tag = "2"
        Me.Radio_P45_03_Si_01_No.Text = "No"
        '
        'Label243
        '
        Me.Label243.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(8, 12)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(342, 30)
        Me.Label243.TabIndex = 73
        Me.Label243.Text = "¿Se han fabricado de acuerdo con las condiciones de la norma UNE 100 102:1988? (a" & _
            "partado 6.1.2.6)"
        '
        'Groupb214
        '
        Me.Groupb214.BackColor = System.Drawing.Color.White
        Me.Groupb214.BorderColor = System.Drawing.Color.Black
        Me.Groupb214.Controls.Add(Me.TPanel_P45_02)
        Me.Groupb214.Controls.Add(Me.Ckb_P45_02)
        Me.Groupb214.Controls.Add(Me.Ckb_P45_01)
        Me.Groupb214.Controls.Add(Me.Label239)
        Me.Groupb214.Controls.Add(Me.TPanel_P45_01)
        Me.Groupb214.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb214.Location = New System.Drawing.Point(4, 20)
        Me.Groupb214.Name = "Groupb214"
        Me.Groupb214.Size = New System.Drawing.Size(380, 296)
        Me.Groupb214.TabIndex = 166
        Me.Groupb214.TabStop = False
        Me.Groupb214.Text = Nothing
        '
        'TPanel_P45_02
        '
        Me.TPanel_P45_02.Alto_fijo = 91
        Me.TPanel_P45_02.Ancho_fijo = 358
        Me.TPanel_P45_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P45_02.Controls.Add(Me.Groupb215)
        Me.TPanel_P45_02.DATO10 = Nothing
        Me.TPanel_P45_02.DATO11 = Nothing
        Me.TPanel_P45_02.DATO11a = Nothing
        Me.TPanel_P45_02.DATO12 = Nothing
        Me.TPanel_P45_02.DATO3 = Nothing
        Me.TPanel_P45_02.DATO8 = Nothing
        Me.TPanel_P45_02.DATO9 = Nothing
        Me.TPanel_P45_02.Location = New System.Drawing.Point(16, 198)
        Me.TPanel_P45_02.Name = "TPanel_P45_02"
        Me.TPanel_P45_02.Size = New System.Drawing.Size(358, 91)
        Me.TPanel_P45_02.TabIndex = 180
        Me.TPanel_P45_02.Visible = False
        '
        'Groupb215
        '
        Me.Groupb215.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb215.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb215.Controls.Add(Me.Radio_P45_02_Si)
        Me.Groupb215.Controls.Add(Me.Radio_P45_02_No)
        Me.Groupb215.Controls.Add(Me.Control_advertencia_P45_02)
        Me.Groupb215.Controls.Add(Me.Label227)
        Me.Groupb215.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb215.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb215.Name = "Groupb215"
        Me.Groupb215.Size = New System.Drawing.Size(359, 100)
        Me.Groupb215.TabIndex = 166
        Me.Groupb215.TabStop = False
        Me.Groupb215.Text = Nothing
        '
        'Radio_P45_02_Si
        '
        Me.Radio_P45_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_02_Si.Checked = True
        Me.Radio_P45_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P45_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P45_02_Si.Name = "Radio_P45_02_Si"
        Me.Radio_P45_02_Si.Size = New System.Drawing.Size(260, 19)
        Me.Radio_P45_02_Si.TabIndex = 0
        Me.Radio_P45_02_Si.TabStop = True
        Me.Radio_P45_02_Si.Tag = "1"
        Me.Radio_P45_02_Si.Text = "Si"
        '
        'Radio_P45_02_No
        '
        Me.Radio_P45_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P45_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P45_02_No.Name = "Radio_P45_02_No"
        Me.Radio_P45_02_No.sAdvertencia = "Control_advertencia_P45_02"
        Me.Radio_P45_02_No.Size = New System.Drawing.Size(260, 19)
        Me.Radio_P45_02_No.TabIndex = 1
        Me.Radio_P45_02_No.Tag = "2"
        Me.Radio_P45_02_No.Text = "No"
        '
        'Control_advertencia_P45_02
        '
        Me.Control_advertencia_P45_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P45_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P45_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P45_02.Location = New System.Drawing.Point(330, 72)
        Me.Control_advertencia_P45_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P45_02.Name = "Control_advertencia_P45_02"
        Me.Control_advertencia_P45_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P45_02.TabIndex = 74
        Me.Control_advertencia_P45_02.Visible = False
        '
        'Label227
        '
        Me.Label227.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(8, 12)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(316, 44)
        Me.Label227.TabIndex = 73
        Me.Label227.Text = "¿Se realizarán las uniones previstas en el sistema, cuidándose la estanquidad de " & _
            "sus juntas?(apartado 6.1.2.4 del HS3)"
        '
        'Ckb_P45_02
        '
        Me.Ckb_P45_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P45_02.Location = New System.Drawing.Point(16, 176)
        Me.Ckb_P45_02.Name = "Ckb_P45_02"
        Me.Ckb_P45_02.Size = New System.Drawing.Size(305, 18)
        Me.Ckb_P45_02.TabIndex = 78
        Me.Ckb_P45_02.Tag = "1"
        Me.Ckb_P45_02.Text = "De otro material"
        '
        'Ckb_P45_01
        '
        Me.Ckb_P45_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P45_01.Location = New System.Drawing.Point(16, 34)
        Me.Ckb_P45_01.Name = "Ckb_P45_01"
        Me.Ckb_P45_01.Size = New System.Drawing.Size(305, 18)
        Me.Ckb_P45_01.TabIndex = 77
        Me.Ckb_P45_01.Tag = "1"
        Me.Ckb_P45_01.Text = "De hormigón en masa o cerámicas."
        '
        'Label239
        '
        Me.Label239.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(8, 12)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(370, 16)
        Me.Label239.TabIndex = 73
        Me.Label239.Text = "¿De que serán las piezas?"
        '
        'TPanel_P45_01
        '
        Me.TPanel_P45_01.Alto_fijo = 107
        Me.TPanel_P45_01.Ancho_fijo = 358
        Me.TPanel_P45_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P45_01.Controls.Add(Me.Groupb218)
        Me.TPanel_P45_01.DATO10 = Nothing
        Me.TPanel_P45_01.DATO11 = Nothing
        Me.TPanel_P45_01.DATO11a = Nothing
        Me.TPanel_P45_01.DATO12 = Nothing
        Me.TPanel_P45_01.DATO3 = Nothing
        Me.TPanel_P45_01.DATO8 = Nothing
        Me.TPanel_P45_01.DATO9 = Nothing
        Me.TPanel_P45_01.Location = New System.Drawing.Point(16, 58)
        Me.TPanel_P45_01.Name = "TPanel_P45_01"
        Me.TPanel_P45_01.Size = New System.Drawing.Size(358, 107)
        Me.TPanel_P45_01.TabIndex = 179
        Me.TPanel_P45_01.Visible = False
        '
        'Groupb218
        '
        Me.Groupb218.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb218.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb218.Controls.Add(Me.Radio_P45_01_Si)
        Me.Groupb218.Controls.Add(Me.Radio_P45_01_No)
        Me.Groupb218.Controls.Add(Me.Control_advertencia_P45_01)
        Me.Groupb218.Controls.Add(Me.Label238)
        Me.Groupb218.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb218.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb218.Name = "Groupb218"
        Me.Groupb218.Size = New System.Drawing.Size(359, 116)
        Me.Groupb218.TabIndex = 166
        Me.Groupb218.TabStop = False
        Me.Groupb218.Text = Nothing
        '
        'Radio_P45_01_Si
        '
        Me.Radio_P45_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_01_Si.Checked = True
        Me.Radio_P45_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P45_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P45_01_Si.Name = "Radio_P45_01_Si"
        Me.Radio_P45_01_Si.Size = New System.Drawing.Size(260, 19)
        Me.Radio_P45_01_Si.TabIndex = 0
        Me.Radio_P45_01_Si.TabStop = True
        Me.Radio_P45_01_Si.Tag = "1"
        Me.Radio_P45_01_Si.Text = "Si"
        '
        'Radio_P45_01_No
        '
        Me.Radio_P45_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P45_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P45_01_No.Name = "Radio_P45_01_No"
        Me.Radio_P45_01_No.sAdvertencia = "Control_advertencia_P45_01"
        Me.Radio_P45_01_No.Size = New System.Drawing.Size(260, 19)
        Me.Radio_P45_01_No.TabIndex = 1
        Me.Radio_P45_01_No.Tag = "2"
        Me.Radio_P45_01_No.Text = "No"
        '
        'Control_advertencia_P45_01
        '
        Me.Control_advertencia_P45_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P45_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P45_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P45_01.Location = New System.Drawing.Point(330, 88)
        Me.Control_advertencia_P45_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P45_01.Name = "Control_advertencia_P45_01"
        Me.Control_advertencia_P45_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P45_01.TabIndex = 74
        Me.Control_advertencia_P45_01.Visible = False
        '
        'Label238
        '
        Me.Label238.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(8, 12)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(316, 60)
        Me.Label238.TabIndex = 73
        Me.Label238.Text = "¿Se recibirán con mortero de cemento tipo M-5a (1:6), evitando la caída de restos" & _
            " de mortero al interior del conducto y enrasando la junta por ambos lados? (apart" & _
            "ado 6.1.2.4 del HS3)"
        '
        'Groupb220
        '
        Me.Groupb220.BackColor = System.Drawing.Color.White
        Me.Groupb220.BorderColor = System.Drawing.Color.Black
        Me.Groupb220.Controls.Add(Me.Radio_P45_03_Si)
        Me.Groupb220.Controls.Add(Me.Radio_P45_03_No)
        Me.Groupb220.Controls.Add(Me.Label244)
        Me.Groupb220.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb220.ForeColor = System.Drawing.Color.Black
        Me.Groupb220.Location = New System.Drawing.Point(4, 312)
        Me.Groupb220.Name = "Groupb220"
        Me.Groupb220.Size = New System.Drawing.Size(380, 86)
        Me.Groupb220.TabIndex = 197
        Me.Groupb220.TabStop = False
        Me.Groupb220.Text = Nothing
        '
        'Radio_P45_03_Si
        '
        Me.Radio_P45_03_Si.BorderColor = System.Drawing.Color.Black
        Me.Radio_P45_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P45_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P45_03_Si.Name = "Radio_P45_03_Si"
        Me.Radio_P45_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P45_03_Si.sPanel = "TPanel_P45_03"
        Me.Radio_P45_03_Si.TabIndex = 74
        Me.Radio_P45_03_Si.Tag = "1"
        Me.Radio_P45_03_Si.Text = "Si"
        '
        'Radio_P45_03_No
        '
        Me.Radio_P45_03_No.BorderColor = System.Drawing.Color.Black
        Me.Radio_P45_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_03_No.Checked = True
        Me.Radio_P45_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P45_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P45_03_No.Name = "Radio_P45_03_No"
        Me.Radio_P45_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P45_03_No.TabIndex = 75
        Me.Radio_P45_03_No.TabStop = True
        Me.Radio_P45_03_No.Tag = "2"
        Me.Radio_P45_03_No.Text = "No"
        '
        'Label244
        '
        Me.Label244.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(8, 12)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(342, 30)
        Me.Label244.TabIndex = 73
        Me.Label244.Text = "¿Existen conductos de chapa?"
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.Color.White
        Me.Label240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label240.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.Black
        Me.Label240.Location = New System.Drawing.Point(5, 8)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(807, 40)
        Me.Label240.TabIndex = 128
        Me.Label240.Text = "Construcción (artículo 6). Sección HS 3 Calidad del aire interior"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS3_46
        '
        Me.Panel_DB_HS3_46.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_46.Controls.Add(Me.Groupb221)
        Me.Panel_DB_HS3_46.Controls.Add(Me.Label251)
        Me.Panel_DB_HS3_46.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS3_46.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_46.Name = "Panel_DB_HS3_46"
        Me.Panel_DB_HS3_46.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_46.TabIndex = 555
        '
        'Groupb221
        '
        Me.Groupb221.BackColor = System.Drawing.Color.White
        Me.Groupb221.BorderColor = System.Drawing.Color.Black
        Me.Groupb221.Controls.Add(Me.Groupb222)
        Me.Groupb221.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb221.Location = New System.Drawing.Point(4, 60)
        Me.Groupb221.Name = "Groupb221"
        Me.Groupb221.Size = New System.Drawing.Size(809, 456)
        Me.Groupb221.TabIndex = 140
        Me.Groupb221.TabStop = False
        Me.Groupb221.Text = "Ejecución (artículo 6.1)"
        '
        'Groupb222
        '
        Me.Groupb222.BackColor = System.Drawing.Color.White
        Me.Groupb222.BorderColor = System.Drawing.Color.Black
        Me.Groupb222.Controls.Add(Me.TransPanel10)
        Me.Groupb222.Controls.Add(Me.TransPanel9)
        Me.Groupb222.Controls.Add(Me.TransPanel8)
        Me.Groupb222.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb222.Location = New System.Drawing.Point(4, 22)
        Me.Groupb222.Name = "Groupb222"
        Me.Groupb222.Size = New System.Drawing.Size(801, 430)
        Me.Groupb222.TabIndex = 195
        Me.Groupb222.TabStop = False
        Me.Groupb222.Text = "Sistemas de ventilación mecánicos (6.1.3)"
        '
        'TransPanel10
        '
        Me.TransPanel10.Alto_fijo = 91
        Me.TransPanel10.Ancho_fijo = 378
        Me.TransPanel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel10.Controls.Add(Me.Groupb225)
        Me.TransPanel10.DATO10 = Nothing
        Me.TransPanel10.DATO11 = Nothing
        Me.TransPanel10.DATO11a = Nothing
        Me.TransPanel10.DATO12 = Nothing
        Me.TransPanel10.DATO3 = Nothing
        Me.TransPanel10.DATO8 = Nothing
        Me.TransPanel10.DATO9 = Nothing
        Me.TransPanel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel10.Location = New System.Drawing.Point(5, 220)
        Me.TransPanel10.Name = "TransPanel10"
        Me.TransPanel10.Size = New System.Drawing.Size(378, 91)
        Me.TransPanel10.TabIndex = 198
        '
        'Groupb225
        '
        Me.Groupb225.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb225.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb225.Controls.Add(Me.Control_advertencia_P46_03)
        Me.Groupb225.Controls.Add(Me.Radio_P46_03_Si)
        Me.Groupb225.Controls.Add(Me.Radio_P46_03_No)
        Me.Groupb225.Controls.Add(Me.Label247)
        Me.Groupb225.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb225.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb225.Name = "Groupb225"
        Me.Groupb225.Size = New System.Drawing.Size(380, 100)
        Me.Groupb225.TabIndex = 186
        Me.Groupb225.TabStop = False
        Me.Groupb225.Text = Nothing
        '
        'Control_advertencia_P46_03
        '
        Me.Control_advertencia_P46_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P46_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P46_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P46_03.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P46_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P46_03.Name = "Control_advertencia_P46_03"
        Me.Control_advertencia_P46_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P46_03.TabIndex = 76
        Me.Control_advertencia_P46_03.Visible = False
        '
        'Radio_P46_03_Si
        '
        Me.Radio_P46_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P46_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P46_03_Si.Checked = True
        Me.Radio_P46_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P46_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P46_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P46_03_Si.Name = "Radio_P46_03_Si"
        Me.Radio_P46_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P46_03_Si.TabIndex = 74
        Me.Radio_P46_03_Si.TabStop = True
        Me.Radio_P46_03_Si.Tag = "1"
        Me.Radio_P46_03_Si.Text = "Si"
        '
        'Radio_P46_03_No
        '
        Me.Radio_P46_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P46_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P46_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P46_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P46_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P46_03_No.Name = "Radio_P46_03_No"
        Me.Radio_P46_03_No.sAdvertencia = "Control_advertencia_P46_03"
        Me.Radio_P46_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P46_03_No.TabIndex = 75
        Me.Radio_P46_03_No.Tag = "2"
        Me.Radio_P46_03_No.Text = "No"
        '
        'Label247
        '
        Me.Label247.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(8, 12)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(342, 44)
        Me.Label247.TabIndex = 73
        Me.Label247.Text = "¿Los empalmes y conexiones serán estancos y estarán protegidos para evitar la ent" & _
            "rada o salida de aire en esos puntos? (apartado 6.1.3.2 del HS3)"
        '
        'TransPanel9
        '
        Me.TransPanel9.Alto_fijo = 91
        Me.TransPanel9.Ancho_fijo = 378
        Me.TransPanel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel9.Controls.Add(Me.Groupb224)
        Me.TransPanel9.DATO10 = Nothing
        Me.TransPanel9.DATO11 = Nothing
        Me.TransPanel9.DATO11a = Nothing
        Me.TransPanel9.DATO12 = Nothing
        Me.TransPanel9.DATO3 = Nothing
        Me.TransPanel9.DATO8 = Nothing
        Me.TransPanel9.DATO9 = Nothing
        Me.TransPanel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel9.Location = New System.Drawing.Point(5, 124)
        Me.TransPanel9.Name = "TransPanel9"
        Me.TransPanel9.Size = New System.Drawing.Size(378, 91)
        Me.TransPanel9.TabIndex = 197
        '
        'Groupb224
        '
        Me.Groupb224.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb224.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb224.Controls.Add(Me.Control_advertencia_P46_02)
        Me.Groupb224.Controls.Add(Me.Radio_P46_02_Si)
        Me.Groupb224.Controls.Add(Me.Radio_P46_02_No)
        Me.Groupb224.Controls.Add(Me.Label246)
        Me.Groupb224.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb224.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb224.Name = "Groupb224"
        Me.Groupb224.Size = New System.Drawing.Size(380, 100)
        Me.Groupb224.TabIndex = 186
        Me.Groupb224.TabStop = False
        Me.Groupb224.Text = Nothing
        '
        'Control_advertencia_P46_02
        '
        Me.Control_advertencia_P46_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P46_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P46_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P46_02.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P46_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P46_02.Name = "Control_advertencia_P46_02"
        Me.Control_advertencia_P46_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P46_02.TabIndex = 76
        Me.Control_advertencia_P46_02.Visible = False
        '
        'Radio_P46_02_Si
        '
        Me.Radio_P46_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P46_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P46_02_Si.Checked = True
        Me.Radio_P46_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P46_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P46_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P46_02_Si.Name = "Radio_P46_02_Si"
        Me.Radio_P46_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P46_02_Si.TabIndex = 74
        Me.Radio_P46_02_Si.TabStop = True
        Me.Radio_P46_02_Si.Tag = "1"
        Me.Radio_P46_02_Si.Text = "Si"
        '
        'Radio_P46_02_No
        '
        Me.Radio_P46_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P46_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P46_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P46_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P46_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P46_02_No.Name = "Radio_P46_02_No"
        Me.Radio_P46_02_No.sAdvertencia = "Control_advertencia_P46_02"
        Me.Radio_P46_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P46_02_No.TabIndex = 75
        Me.Radio_P46_02_No.Tag = "2"
        Me.Radio_P46_02_No.Text = "No"
        '
        'Label246
        '
        Me.Label246.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(8, 12)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(342, 44)
        Me.Label246.TabIndex = 73
        Me.Label246.Text = "¿El sistema de ventilación mecánica se colocará sobre el soporte de manera establ" & _
            "e y utilizando elementos antivibratorios? (apartado 6.1.3.2 del HS3)"
        '
        'TransPanel8
        '
        Me.TransPanel8.Alto_fijo = 91
        Me.TransPanel8.Ancho_fijo = 378
        Me.TransPanel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel8.Controls.Add(Me.Groupb223)
        Me.TransPanel8.DATO10 = Nothing
        Me.TransPanel8.DATO11 = Nothing
        Me.TransPanel8.DATO11a = Nothing
        Me.TransPanel8.DATO12 = Nothing
        Me.TransPanel8.DATO3 = Nothing
        Me.TransPanel8.DATO8 = Nothing
        Me.TransPanel8.DATO9 = Nothing
        Me.TransPanel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel8.Location = New System.Drawing.Point(5, 28)
        Me.TransPanel8.Name = "TransPanel8"
        Me.TransPanel8.Size = New System.Drawing.Size(378, 91)
        Me.TransPanel8.TabIndex = 196
        '
        'Groupb223
        '
        Me.Groupb223.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb223.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb223.Controls.Add(Me.Control_advertencia_P46_01)
        Me.Groupb223.Controls.Add(Me.Radio_P46_01_Si)
        Me.Groupb223.Controls.Add(Me.Radio_P46_01_No)
        Me.Groupb223.Controls.Add(Me.Label245)
        Me.Groupb223.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb223.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb223.Name = "Groupb223"
        Me.Groupb223.Size = New System.Drawing.Size(380, 100)
        Me.Groupb223.TabIndex = 186
        Me.Groupb223.TabStop = False
        Me.Groupb223.Text = Nothing
        '
        'Control_advertencia_P46_01
        '
        Me.Control_advertencia_P46_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P46_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P46_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P46_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P46_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P46_01.Name = "Control_advertencia_P46_01"
        Me.Control_advertencia_P46_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P46_01.TabIndex = 76
        Me.Control_advertencia_P46_01.Visible = False
        '
        'Radio_P46_01_Si
        '
        Me.Radio_P46_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P46_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P46_01_Si.Checked = True
        Me.Radio_P46_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P46_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P46_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P46_01_Si.Name = "Radio_P46_01_Si"
        Me.Radio_P46_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P46_01_Si.TabIndex = 74
        Me.Radio_P46_01_Si.TabStop = True
        Me.Radio_P46_01_Si.Tag = "1"
        Me.Radio_P46_01_Si.Text = "Si"
        '
        'Radio_P46_01_No
        '
        Me.Radio_P46_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P46_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P46_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P46_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P46_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P46_01_No.Name = "Radio_P46_01_No"
        Me.Radio_P46_01_No.sAdvertencia = "Control_advertencia_P46_01"
        Me.Radio_P46_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P46_01_No.TabIndex = 75
        Me.Radio_P46_01_No.Tag = "2"
        Me.Radio_P46_01_No.Text = "No"
        '
        'Label245
        '
        Me.Label245.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(8, 12)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(342, 44)
        Me.Label245.TabIndex = 73
        Me.Label245.Text = "¿El aspirador híbrido o el aspirador mecánico, en su caso, se colocará aplomado y" & _
            " sujeto al conducto de extracción o a su revestimiento? (apartado 6.1.3.1 del HS" & _
            "3)"
        '
        'Label251
        '
        Me.Label251.BackColor = System.Drawing.Color.White
        Me.Label251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label251.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.ForeColor = System.Drawing.Color.Black
        Me.Label251.Location = New System.Drawing.Point(5, 8)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(807, 40)
        Me.Label251.TabIndex = 128
        Me.Label251.Text = "Construcción (artículo 6). Sección HS 3 Calidad del aire interior"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS3_47
        '
        Me.Panel_DB_HS3_47.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_47.Controls.Add(Me.Groupb228)
        Me.Panel_DB_HS3_47.Controls.Add(Me.Groupb226)
        Me.Panel_DB_HS3_47.Controls.Add(Me.Label252)
        Me.Panel_DB_HS3_47.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS3_47.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_47.Name = "Panel_DB_HS3_47"
        Me.Panel_DB_HS3_47.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_47.TabIndex = 556
        '
        'Groupb228
        '
        Me.Groupb228.BackColor = System.Drawing.Color.White
        Me.Groupb228.BorderColor = System.Drawing.Color.Black
        Me.Groupb228.Controls.Add(Me.Groupb229)
        Me.Groupb228.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb228.Location = New System.Drawing.Point(4, 232)
        Me.Groupb228.Name = "Groupb228"
        Me.Groupb228.Size = New System.Drawing.Size(809, 284)
        Me.Groupb228.TabIndex = 141
        Me.Groupb228.TabStop = False
        Me.Groupb228.Text = "Control de la obra terminada (artículo 6.3)"
        '
        'Groupb229
        '
        Me.Groupb229.BackColor = System.Drawing.Color.White
        Me.Groupb229.BorderColor = System.Drawing.Color.Black
        Me.Groupb229.Controls.Add(Me.Label262)
        Me.Groupb229.Controls.Add(Me.Label263)
        Me.Groupb229.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb229.Location = New System.Drawing.Point(8, 20)
        Me.Groupb229.Name = "Groupb229"
        Me.Groupb229.Size = New System.Drawing.Size(793, 58)
        Me.Groupb229.TabIndex = 195
        Me.Groupb229.TabStop = False
        Me.Groupb229.Text = Nothing
        '
        'Label262
        '
        Me.Label262.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label262.Location = New System.Drawing.Point(26, 20)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(738, 30)
        Me.Label262.TabIndex = 107
        Me.Label262.Text = "En el control deben seguirse los criterios indicados en el artículo 7.4 de la par" & _
            "te I del CTE. En esta sección del DB no se prescriben pruebas finales."
        '
        'Label263
        '
        Me.Label263.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label263.Location = New System.Drawing.Point(10, 20)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(16, 16)
        Me.Label263.TabIndex = 106
        Me.Label263.Text = "1."
        '
        'Groupb226
        '
        Me.Groupb226.BackColor = System.Drawing.Color.White
        Me.Groupb226.BorderColor = System.Drawing.Color.Black
        Me.Groupb226.Controls.Add(Me.Groupb227)
        Me.Groupb226.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb226.Location = New System.Drawing.Point(4, 60)
        Me.Groupb226.Name = "Groupb226"
        Me.Groupb226.Size = New System.Drawing.Size(809, 168)
        Me.Groupb226.TabIndex = 140
        Me.Groupb226.TabStop = False
        Me.Groupb226.Text = "Control de la ejecución (artículo 6.2)"
    End Sub

End Class
