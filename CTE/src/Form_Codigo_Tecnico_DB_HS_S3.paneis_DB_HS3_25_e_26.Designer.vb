Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'Radio_P24_02_Si
        '
        Me.Radio_P24_02_Si.Name = "Radio_P24_02_Si"
        Me.Radio_P24_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_02_Si.TabIndex = 0
        Me.Radio_P24_02_Si.TabStop = True
        Me.Radio_P24_02_Si.Tag = "1"
        Me.Radio_P24_02_Si.Text = "Si"
        '
        'Radio_P24_02_No
        '
        Me.Radio_P24_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_02_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P24_02_No.Name = "Radio_P24_02_No"
        Me.Radio_P24_02_No.sAdvertencia = "Control_advertencia_P24_03"
        Me.Radio_P24_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_02_No.TabIndex = 1
        Me.Radio_P24_02_No.Tag = "2"
        Me.Radio_P24_02_No.Text = "No"
        '
        'Control_advertencia_P24_03
        '
        Me.Control_advertencia_P24_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P24_03.Location = New System.Drawing.Point(352, 116)
        Me.Control_advertencia_P24_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P24_03.Name = "Control_advertencia_P24_03"
        Me.Control_advertencia_P24_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P24_03.TabIndex = 74
        Me.Control_advertencia_P24_03.Visible = False
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(8, 12)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(344, 88)
        Me.Label114.TabIndex = 73
        Me.Label114.Text = "Como se trata de un aparcamiento de más de 5 plazas: ¿Se dispondrá un sistema de d" & _
            "etección de monóxido de carbono que active automáticamente los aspiradores mecán" & _
            "icos cuando se alcance una concentración de 50 p.p.m. en aparcamientos donde se p" & _
            "revea que existan empleados y una concentración de 100 p.p.m. en caso contrario?"
        '
        'TPanel_P24_01
        '
        Me.TPanel_P24_01.Alto_fijo = 107
        Me.TPanel_P24_01.Ancho_fijo = 378
        Me.TPanel_P24_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P24_01.Controls.Add(Me.Groupb132)
        Me.TPanel_P24_01.DATO10 = Nothing
        Me.TPanel_P24_01.DATO11 = Nothing
        Me.TPanel_P24_01.DATO11a = Nothing
        Me.TPanel_P24_01.DATO12 = Nothing
        Me.TPanel_P24_01.DATO3 = Nothing
        Me.TPanel_P24_01.DATO8 = Nothing
        Me.TPanel_P24_01.DATO9 = Nothing
        Me.TPanel_P24_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P24_01.Name = "TPanel_P24_01"
        Me.TPanel_P24_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P24_01.TabIndex = 191
        '
        'Groupb132
        '
        Me.Groupb132.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb132.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb132.Controls.Add(Me.Control_informacion_P24_01)
        Me.Groupb132.Controls.Add(Me.Radio_P24_01_Si)
        Me.Groupb132.Controls.Add(Me.Radio_P24_01_No)
        Me.Groupb132.Controls.Add(Me.Label116)
        Me.Groupb132.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb132.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb132.Name = "Groupb132"
        Me.Groupb132.Size = New System.Drawing.Size(380, 116)
        Me.Groupb132.TabIndex = 166
        Me.Groupb132.TabStop = False
        Me.Groupb132.Text = Nothing
        '
        'Control_informacion_P24_01
        '
        Me.Control_informacion_P24_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P24_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P24_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P24_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P24_01.Name = "Control_informacion_P24_01"
        Me.Control_informacion_P24_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P24_01.TabIndex = 74
        '
        'Radio_P24_01_Si
        '
        Me.Radio_P24_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P24_01_Si.Name = "Radio_P24_01_Si"
        Me.Radio_P24_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_01_Si.sPanel = "TPanel_P24_01_01"
        Me.Radio_P24_01_Si.TabIndex = 0
        Me.Radio_P24_01_Si.Tag = "1"
        Me.Radio_P24_01_Si.Text = "Si"
        '
        'Radio_P24_01_No
        '
        Me.Radio_P24_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_No.Checked = True
        Me.Radio_P24_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P24_01_No.Name = "Radio_P24_01_No"
        Me.Radio_P24_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_01_No.TabIndex = 1
        Me.Radio_P24_01_No.TabStop = True
        Me.Radio_P24_01_No.Tag = "2"
        Me.Radio_P24_01_No.Text = "No"
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(8, 12)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(342, 30)
        Me.Label116.TabIndex = 73
        Me.Label116.Text = "¿Se trata de aparcamientos compartimentados con ventilación conjunta?  (apartado " & _
            "3.1.4.2.4 del HS3)"
        '
        'TPanel_P24_02
        '
        Me.TPanel_P24_02.Alto_fijo = 143
        Me.TPanel_P24_02.Ancho_fijo = 378
        Me.TPanel_P24_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P24_02.Controls.Add(Me.Groupb134)
        Me.TPanel_P24_02.DATO10 = Nothing
        Me.TPanel_P24_02.DATO11 = Nothing
        Me.TPanel_P24_02.DATO11a = Nothing
        Me.TPanel_P24_02.DATO12 = Nothing
        Me.TPanel_P24_02.DATO3 = Nothing
        Me.TPanel_P24_02.DATO8 = Nothing
        Me.TPanel_P24_02.DATO9 = Nothing
        Me.TPanel_P24_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P24_02.Location = New System.Drawing.Point(5, 140)
        Me.TPanel_P24_02.Name = "TPanel_P24_02"
        Me.TPanel_P24_02.Size = New System.Drawing.Size(378, 143)
        Me.TPanel_P24_02.TabIndex = 189
        '
        'Groupb134
        '
        Me.Groupb134.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb134.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb134.Controls.Add(Me.Control_informacion_P24_02)
        Me.Groupb134.Controls.Add(Me.LinkLabel17)
        Me.Groupb134.Controls.Add(Me.Txt_P24_n_redes_proyecto)
        Me.Groupb134.Controls.Add(Me.Lkl_P24_01)
        Me.Groupb134.Controls.Add(Me.Txt_P24_n_redes_DB_HS3)
        Me.Groupb134.Controls.Add(Me.Label118)
        Me.Groupb134.Controls.Add(Me.Control_advertencia_P24_02)
        Me.Groupb134.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb134.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb134.Name = "Groupb134"
        Me.Groupb134.Size = New System.Drawing.Size(380, 152)
        Me.Groupb134.TabIndex = 166
        Me.Groupb134.TabStop = False
        Me.Groupb134.Text = Nothing
        '
        'Control_informacion_P24_02
        '
        Me.Control_informacion_P24_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P24_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P24_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P24_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P24_02.Name = "Control_informacion_P24_02"
        Me.Control_informacion_P24_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P24_02.TabIndex = 80
        '
        'LinkLabel17
        '
        Me.LinkLabel17.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkLabel17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel17.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel17.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel17.Location = New System.Drawing.Point(212, 76)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(134, 44)
        Me.LinkLabel17.TabIndex = 79
        Me.LinkLabel17.Text = "Nº de redes de conductos de extracción "
        Me.LinkLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_P24_n_redes_proyecto
        '
        Me.Txt_P24_n_redes_proyecto.AutoSize = False
        Me.Txt_P24_n_redes_proyecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P24_n_redes_proyecto.Location = New System.Drawing.Point(212, 124)
        Me.Txt_P24_n_redes_proyecto.Name = "Txt_P24_n_redes_proyecto"
        Me.Txt_P24_n_redes_proyecto.Size = New System.Drawing.Size(134, 20)
        Me.Txt_P24_n_redes_proyecto.TabIndex = 78
        Me.Txt_P24_n_redes_proyecto.Tag = "1"
        Me.Txt_P24_n_redes_proyecto.Text = "0"
        Me.Txt_P24_n_redes_proyecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_P24_01
        '
        Me.Lkl_P24_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P24_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_P24_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P24_01.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_P24_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P24_01.Location = New System.Drawing.Point(14, 76)
        Me.Lkl_P24_01.Name = "Lkl_P24_01"
        Me.Lkl_P24_01.Size = New System.Drawing.Size(190, 44)
        Me.Lkl_P24_01.TabIndex = 77
        Me.Lkl_P24_01.Text = "Nº mínimo de redes de conductos de extracción según HS3 (tabla 3.1 del apartado 3.1" & _
            ".4.2.5)"
        Me.Lkl_P24_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_P24_n_redes_DB_HS3
        '
        Me.Txt_P24_n_redes_DB_HS3.AutoSize = False
        Me.Txt_P24_n_redes_DB_HS3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P24_n_redes_DB_HS3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P24_n_redes_DB_HS3.Location = New System.Drawing.Point(14, 124)
        Me.Txt_P24_n_redes_DB_HS3.Name = "Txt_P24_n_redes_DB_HS3"
        Me.Txt_P24_n_redes_DB_HS3.ReadOnly = True
        Me.Txt_P24_n_redes_DB_HS3.Size = New System.Drawing.Size(190, 20)
        Me.Txt_P24_n_redes_DB_HS3.TabIndex = 76
        Me.Txt_P24_n_redes_DB_HS3.Tag = "1"
        Me.Txt_P24_n_redes_DB_HS3.Text = "0"
        Me.Txt_P24_n_redes_DB_HS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(8, 12)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(340, 44)
        Me.Label118.TabIndex = 73
        Me.Label118.Text = "¿Cuántas redes de conductos de extracción dotadas del correspondiente aspirador me" & _
            "cánico se dispondrán? (apartado 3.1.4.2.5 del HS3)"
        '
        'Control_advertencia_P24_02
        '
        Me.Control_advertencia_P24_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P24_02.Location = New System.Drawing.Point(352, 122)
        Me.Control_advertencia_P24_02.mensaxe = "ADVERTENCIA: ""El número de redes de conductos de extracción no puede ser menor al" & _
            " calculado según HS3""."
        Me.Control_advertencia_P24_02.Name = "Control_advertencia_P24_02"
        Me.Control_advertencia_P24_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P24_02.TabIndex = 74
        Me.Control_advertencia_P24_02.Visible = False
        '
        'Panel_DB_HS3_25
        '
        Me.Panel_DB_HS3_25.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_25.Controls.Add(Me.Label106)
        Me.Panel_DB_HS3_25.Controls.Add(Me.Groupb121)
        Me.Panel_DB_HS3_25.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_25.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_25.Name = "Panel_DB_HS3_25"
        Me.Panel_DB_HS3_25.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_25.TabIndex = 534
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.White
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(5, 8)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(807, 40)
        Me.Label106.TabIndex = 128
        Me.Label106.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb121
        '
        Me.Groupb121.BackColor = System.Drawing.Color.White
        Me.Groupb121.BorderColor = System.Drawing.Color.Black
        Me.Groupb121.Controls.Add(Me.Groupb125)
        Me.Groupb121.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb121.Location = New System.Drawing.Point(4, 60)
        Me.Groupb121.Name = "Groupb121"
        Me.Groupb121.Size = New System.Drawing.Size(809, 456)
        Me.Groupb121.TabIndex = 139
        Me.Groupb121.TabStop = False
        Me.Groupb121.Text = "Condiciones particulares de los elementos (artículo 3.2)"
        '
        'Groupb125
        '
        Me.Groupb125.BackColor = System.Drawing.Color.White
        Me.Groupb125.BorderColor = System.Drawing.Color.Black
        Me.Groupb125.Controls.Add(Me.GBox_P25_02)
        Me.Groupb125.Controls.Add(Me.Tpanel_P25_01)
        Me.Groupb125.Controls.Add(Me.GBox_P25_01)
        Me.Groupb125.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb125.Location = New System.Drawing.Point(4, 22)
        Me.Groupb125.Name = "Groupb125"
        Me.Groupb125.Size = New System.Drawing.Size(801, 430)
        Me.Groupb125.TabIndex = 191
        Me.Groupb125.TabStop = False
        Me.Groupb125.Text = "Aberturas y bocas de ventilación (3.2.1)"
        '
        'GBox_P25_02
        '
        Me.GBox_P25_02.BackColor = System.Drawing.Color.White
        Me.GBox_P25_02.BorderColor = System.Drawing.Color.Black
        Me.GBox_P25_02.Controls.Add(Me.Control_informacion_P25_02)
        Me.GBox_P25_02.Controls.Add(Me.Ckb_P25_05)
        Me.GBox_P25_02.Controls.Add(Me.Ckb_P25_04)
        Me.GBox_P25_02.Controls.Add(Me.Label113)
        Me.GBox_P25_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P25_02.Location = New System.Drawing.Point(4, 256)
        Me.GBox_P25_02.Name = "GBox_P25_02"
        Me.GBox_P25_02.Size = New System.Drawing.Size(380, 116)
        Me.GBox_P25_02.TabIndex = 185
        Me.GBox_P25_02.TabStop = False
        Me.GBox_P25_02.Text = Nothing
        '
        'Control_informacion_P25_02
        '
        Me.Control_informacion_P25_02.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P25_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P25_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P25_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P25_02.Name = "Control_informacion_P25_02"
        Me.Control_informacion_P25_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P25_02.TabIndex = 77
        '
        'Ckb_P25_05
        '
        Me.Ckb_P25_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P25_05.Location = New System.Drawing.Point(16, 80)
        Me.Ckb_P25_05.Name = "Ckb_P25_05"
        Me.Ckb_P25_05.Size = New System.Drawing.Size(322, 32)
        Me.Ckb_P25_05.TabIndex = 76
        Me.Ckb_P25_05.Tag = "1"
        Me.Ckb_P25_05.Text = "La holgura existente entre las hojas de las puertas y el suelo."
        '
        'Ckb_P25_04
        '
        Me.Ckb_P25_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P25_04.Location = New System.Drawing.Point(16, 60)
        Me.Ckb_P25_04.Name = "Ckb_P25_04"
        Me.Ckb_P25_04.Size = New System.Drawing.Size(306, 18)
        Me.Ckb_P25_04.TabIndex = 75
        Me.Ckb_P25_04.Tag = "1"
        Me.Ckb_P25_04.Text = "Aireador."
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(8, 12)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(338, 44)
        Me.Label113.TabIndex = 73
        Me.Label113.Text = "Pueden utilizarse como abertura de paso uno de los siguientes casos (apartado 3.2." & _
            "1.2 HS3). Marque si es el caso:"
        '
        'Tpanel_P25_01
        '
        Me.Tpanel_P25_01.Alto_fijo = 229
        Me.Tpanel_P25_01.Ancho_fijo = 378
        Me.Tpanel_P25_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Tpanel_P25_01.Controls.Add(Me.Groupb131)
        Me.Tpanel_P25_01.DATO10 = Nothing
        Me.Tpanel_P25_01.DATO11 = Nothing
        Me.Tpanel_P25_01.DATO11a = Nothing
        Me.Tpanel_P25_01.DATO12 = Nothing
        Me.Tpanel_P25_01.DATO3 = Nothing
        Me.Tpanel_P25_01.DATO8 = Nothing
        Me.Tpanel_P25_01.DATO9 = Nothing
        Me.Tpanel_P25_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tpanel_P25_01.Location = New System.Drawing.Point(418, 28)
        Me.Tpanel_P25_01.Name = "Tpanel_P25_01"
        Me.Tpanel_P25_01.Size = New System.Drawing.Size(378, 229)
        Me.Tpanel_P25_01.TabIndex = 184
        Me.Tpanel_P25_01.Visible = False
        '
        'Groupb131
        '
        Me.Groupb131.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb131.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb131.Controls.Add(Me.Label120)
        Me.Groupb131.Controls.Add(Me.Label121)
        Me.Groupb131.Controls.Add(Me.Label124)
        Me.Groupb131.Controls.Add(Me.Label125)
        Me.Groupb131.Controls.Add(Me.Radio_P25_01_Si)
        Me.Groupb131.Controls.Add(Me.Radio_P25_01_No)
        Me.Groupb131.Controls.Add(Me.Control_advertencia_P25_01)
        Me.Groupb131.Controls.Add(Me.Label126)
        Me.Groupb131.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb131.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb131.Name = "Groupb131"
        Me.Groupb131.Size = New System.Drawing.Size(380, 238)
        Me.Groupb131.TabIndex = 166
        Me.Groupb131.TabStop = False
        Me.Groupb131.Text = Nothing
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label120.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(28, 166)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(346, 28)
        Me.Label120.TabIndex = 105
        Me.Label120.Text = "Sea igual o mayor que la profundidad cuando ésta sea mayor o igual que 3 m."
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label121.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(12, 166)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(16, 16)
        Me.Label121.TabIndex = 104
        Me.Label121.Text = "b)"
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(28, 136)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(346, 26)
        Me.Label124.TabIndex = 101
        Me.Label124.Text = "Sea igual o mayor que 3 m cuando la profundidad del retranqueo esté comprendida en" & _
            "tre 1,5 y 3 m."
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(12, 136)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(16, 16)
        Me.Label125.TabIndex = 100
        Me.Label125.Text = "a)"
        '
        'Radio_P25_01_Si
        '
        Me.Radio_P25_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_01_Si.Checked = True
        Me.Radio_P25_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_01_Si.Location = New System.Drawing.Point(16, 198)
        Me.Radio_P25_01_Si.Name = "Radio_P25_01_Si"
        Me.Radio_P25_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P25_01_Si.TabIndex = 0
        Me.Radio_P25_01_Si.TabStop = True
        Me.Radio_P25_01_Si.Tag = "1"
        Me.Radio_P25_01_Si.Text = "Si"
        '
        'Radio_P25_01_No
        '
        Me.Radio_P25_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_01_No.Location = New System.Drawing.Point(16, 214)
        Me.Radio_P25_01_No.Name = "Radio_P25_01_No"
        Me.Radio_P25_01_No.sAdvertencia = "Control_advertencia_P25_01"
        Me.Radio_P25_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P25_01_No.TabIndex = 1
        Me.Radio_P25_01_No.Tag = "2"
        Me.Radio_P25_01_No.Text = "No"
        '
        'Control_advertencia_P25_01
        '
        Me.Control_advertencia_P25_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P25_01.Location = New System.Drawing.Point(352, 210)
        Me.Control_advertencia_P25_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P25_01.Name = "Control_advertencia_P25_01"
        Me.Control_advertencia_P25_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P25_01.TabIndex = 74
        Me.Control_advertencia_P25_01.Visible = False
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(8, 12)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(344, 118)
        Me.Label126.TabIndex = 73
        Me.Label126.Text = "¿Estarán en contacto con un espacio exterior suficientemente grande para permitir " & _
            "que en su planta pueda situarse un círculo cuyo diámetro sea igual a un tercio de" & _
            " la altura del cerramiento más bajo de los que lo delimitan y no menor que 3 m, " & _
            "de tal modo que ningún punto de dicho cerramiento resulte interior al círculo y q" & _
            "ue cuando las aberturas estén situadas en un retranqueo, el ancho de éste cumpla " & _
            "las siguientes condiciones:?"
        '
        'GBox_P25_01
        '
        Me.GBox_P25_01.BackColor = System.Drawing.Color.White
        Me.GBox_P25_01.BorderColor = System.Drawing.Color.Black
        Me.GBox_P25_01.Controls.Add(Me.Control_informacion_P25_01)
        Me.GBox_P25_01.Controls.Add(Me.Ckb_P25_03)
        Me.GBox_P25_01.Controls.Add(Me.Ckb_P25_02)
        Me.GBox_P25_01.Controls.Add(Me.Ckb_P25_01)
        Me.GBox_P25_01.Controls.Add(Me.Label110)
        Me.GBox_P25_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P25_01.Location = New System.Drawing.Point(4, 20)
        Me.GBox_P25_01.Name = "GBox_P25_01"
        Me.GBox_P25_01.Size = New System.Drawing.Size(380, 110)
        Me.GBox_P25_01.TabIndex = 166
        Me.GBox_P25_01.TabStop = False
        Me.GBox_P25_01.Text = Nothing
        '
        'Control_informacion_P25_01
        '
        Me.Control_informacion_P25_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P25_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P25_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P25_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P25_01.Name = "Control_informacion_P25_01"
        Me.Control_informacion_P25_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P25_01.TabIndex = 78
        '
        'Ckb_P25_03
        '
        Me.Ckb_P25_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P25_03.Location = New System.Drawing.Point(16, 88)
        Me.Ckb_P25_03.Name = "Ckb_P25_03"
        Me.Ckb_P25_03.Size = New System.Drawing.Size(305, 18)
        Me.Ckb_P25_03.TabIndex = 77
        Me.Ckb_P25_03.Tag = "1"
        Me.Ckb_P25_03.Text = "Bocas de toma."
        '
        'Ckb_P25_02
        '
        Me.Ckb_P25_02.Enabled = False
        Me.Ckb_P25_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ckb_P25_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P25_02.Location = New System.Drawing.Point(16, 68)
        Me.Ckb_P25_02.Name = "Ckb_P25_02"
        Me.Ckb_P25_02.Size = New System.Drawing.Size(305, 18)
        Me.Ckb_P25_02.TabIndex = 76
        Me.Ckb_P25_02.Tag = "1"
        Me.Ckb_P25_02.Text = "Aberturas mixtas."
        '
        'Ckb_P25_01
        '
        Me.Ckb_P25_01.Enabled = False
        Me.Ckb_P25_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ckb_P25_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P25_01.Location = New System.Drawing.Point(16, 34)
        Me.Ckb_P25_01.Name = "Ckb_P25_01"
        Me.Ckb_P25_01.Size = New System.Drawing.Size(306, 32)
        Me.Ckb_P25_01.TabIndex = 75
        Me.Ckb_P25_01.Tag = "1"
        Me.Ckb_P25_01.Text = "Aberturas de admisión que comunican el local directamente con el exterior"
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(8, 12)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(342, 16)
        Me.Label110.TabIndex = 73
        Me.Label110.Text = "¿Existe alguna de estas aberturas?"
        '
        'Panel_DB_HS3_26
        '
        Me.Panel_DB_HS3_26.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_26.Controls.Add(Me.Label115)
        Me.Panel_DB_HS3_26.Controls.Add(Me.Groupb129)
        Me.Panel_DB_HS3_26.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_26.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_26.Name = "Panel_DB_HS3_26"
        Me.Panel_DB_HS3_26.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_26.TabIndex = 535
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.White
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(5, 8)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(807, 40)
        Me.Label115.TabIndex = 128
        Me.Label115.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb129
        '
        Me.Groupb129.BackColor = System.Drawing.Color.White
        Me.Groupb129.BorderColor = System.Drawing.Color.Black
        Me.Groupb129.Controls.Add(Me.Groupb133)
        Me.Groupb129.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb129.Location = New System.Drawing.Point(4, 60)
        Me.Groupb129.Name = "Groupb129"
        Me.Groupb129.Size = New System.Drawing.Size(809, 456)
        Me.Groupb129.TabIndex = 139
        Me.Groupb129.TabStop = False
        Me.Groupb129.Text = "Condiciones particulares de los elementos (artículo 3.2)"
        '
        'Groupb133
        '
        Me.Groupb133.BackColor = System.Drawing.Color.White
        Me.Groupb133.BorderColor = System.Drawing.Color.Black
        Me.Groupb133.Controls.Add(Me.GBox_P26_04)
        Me.Groupb133.Controls.Add(Me.TPanel_P26_01)
        Me.Groupb133.Controls.Add(Me.GBox_P26_01)
        Me.Groupb133.Controls.Add(Me.TPanel_P26_02)
        Me.Groupb133.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb133.Location = New System.Drawing.Point(4, 22)
        Me.Groupb133.Name = "Groupb133"
        Me.Groupb133.Size = New System.Drawing.Size(801, 430)
        Me.Groupb133.TabIndex = 191
        Me.Groupb133.TabStop = False
        Me.Groupb133.Text = "Aberturas y bocas de ventilación (3.2.1)"
        '
        'GBox_P26_04
        '
        Me.GBox_P26_04.BackColor = System.Drawing.Color.White
        Me.GBox_P26_04.BorderColor = System.Drawing.Color.Black
        Me.GBox_P26_04.Controls.Add(Me.Radio_P26_02_Si)
        Me.GBox_P26_04.Controls.Add(Me.Radio_P26_02_No)
        Me.GBox_P26_04.Controls.Add(Me.Label129)
        Me.GBox_P26_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P26_04.Location = New System.Drawing.Point(4, 20)
        Me.GBox_P26_04.Name = "GBox_P26_04"
        Me.GBox_P26_04.Size = New System.Drawing.Size(380, 116)
        Me.GBox_P26_04.TabIndex = 166
        Me.GBox_P26_04.TabStop = False
        Me.GBox_P26_04.Text = Nothing
        '
        'Radio_P26_02_Si
        '
        Me.Radio_P26_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_02_Si.Checked = True
        Me.Radio_P26_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P26_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P26_02_Si.Name = "Radio_P26_02_Si"
        Me.Radio_P26_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P26_02_Si.TabIndex = 74
        Me.Radio_P26_02_Si.TabStop = True
        Me.Radio_P26_02_Si.Tag = "1"
        Me.Radio_P26_02_Si.Text = "Si"
        '
        'Radio_P26_02_No
        '
        Me.Radio_P26_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P26_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P26_02_No.Name = "Radio_P26_02_No"
        Me.Radio_P26_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P26_02_No.TabIndex = 75
        Me.Radio_P26_02_No.Tag = "2"
        Me.Radio_P26_02_No.Text = "No"
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(8, 12)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(342, 60)
        Me.Label129.TabIndex = 73
        Me.Label129.Text = "Las aberturas de ventilación en contacto con el exterior se dispondrán de tal form" & _
            "a que se evite la entrada de agua de lluvia o estarán dotadas de elementos adecu" & _
            "ados para el mismo fin. (apartado 3.2.1.3 HS3)"
        '
        'TPanel_P26_01
        '
        Me.TPanel_P26_01.Alto_fijo = 77
        Me.TPanel_P26_01.Ancho_fijo = 378
        Me.TPanel_P26_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P26_01.Controls.Add(Me.GBox_P26_03)
        Me.TPanel_P26_01.DATO10 = Nothing
        Me.TPanel_P26_01.DATO11 = Nothing
        Me.TPanel_P26_01.DATO11a = Nothing
        Me.TPanel_P26_01.DATO12 = Nothing
        Me.TPanel_P26_01.DATO3 = Nothing
        Me.TPanel_P26_01.DATO8 = Nothing
        Me.TPanel_P26_01.DATO9 = Nothing
        Me.TPanel_P26_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P26_01.Location = New System.Drawing.Point(418, 142)
        Me.TPanel_P26_01.Name = "TPanel_P26_01"
        Me.TPanel_P26_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P26_01.TabIndex = 190
        Me.TPanel_P26_01.Visible = False
        '
        'GBox_P26_03
        '
        Me.GBox_P26_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.GBox_P26_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GBox_P26_03.Controls.Add(Me.Control_advertencia_P26_01)
        Me.GBox_P26_03.Controls.Add(Me.Radio_P26_02_Si_01_Si)
        Me.GBox_P26_03.Controls.Add(Me.Radio_P26_02_Si_01_No)
        Me.GBox_P26_03.Controls.Add(Me.Label117)
        Me.GBox_P26_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P26_03.ForeColor = System.Drawing.Color.Black
        Me.GBox_P26_03.Location = New System.Drawing.Point(-1, -8)
        Me.GBox_P26_03.Name = "GBox_P26_03"
        Me.GBox_P26_03.Size = New System.Drawing.Size(380, 85)
        Me.GBox_P26_03.TabIndex = 187
        Me.GBox_P26_03.TabStop = False
        Me.GBox_P26_03.Text = Nothing
        '
        'Control_advertencia_P26_01
        '
        Me.Control_advertencia_P26_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P26_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P26_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P26_01.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P26_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P26_01.Name = "Control_advertencia_P26_01"
        Me.Control_advertencia_P26_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P26_01.TabIndex = 76
        Me.Control_advertencia_P26_01.Visible = False
        '
        'Radio_P26_02_Si_01_Si
        '
        Me.Radio_P26_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    End Sub
End Class
