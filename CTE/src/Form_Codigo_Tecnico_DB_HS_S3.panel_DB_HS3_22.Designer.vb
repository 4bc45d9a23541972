Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()

        '
        'Groupb106
        '
        Me.Groupb106.Name = "Groupb106"
        Me.Groupb106.Size = New System.Drawing.Size(809, 456)
        Me.Groupb106.TabIndex = 139
        Me.Groupb106.TabStop = False
        Me.Groupb106.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        '
        'Groupb107
        '
        Me.Groupb107.BackColor = System.Drawing.Color.White
        Me.Groupb107.BorderColor = System.Drawing.Color.Black
        Me.Groupb107.Controls.Add(Me.TPanel_P21_01)
        Me.Groupb107.Controls.Add(Me.Groupb108)
        Me.Groupb107.Controls.Add(Me.TPanel_P21_02)
        Me.Groupb107.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb107.Location = New System.Drawing.Point(4, 22)
        Me.Groupb107.Name = "Groupb107"
        Me.Groupb107.Size = New System.Drawing.Size(801, 430)
        Me.Groupb107.TabIndex = 190
        Me.Groupb107.TabStop = False
        Me.Groupb107.Text = "Aparcamientos y garajes de cualquier tipo de edificio (artículo 3.1.4)"
        '
        'TPanel_P21_01
        '
        Me.TPanel_P21_01.Alto_fijo = 77
        Me.TPanel_P21_01.Ancho_fijo = 378
        Me.TPanel_P21_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_01.Controls.Add(Me.Groupb_P79_01_01_01)
        Me.TPanel_P21_01.DATO10 = Nothing
        Me.TPanel_P21_01.DATO11 = Nothing
        Me.TPanel_P21_01.DATO11a = Nothing
        Me.TPanel_P21_01.DATO12 = Nothing
        Me.TPanel_P21_01.DATO3 = Nothing
        Me.TPanel_P21_01.DATO8 = Nothing
        Me.TPanel_P21_01.DATO9 = Nothing
        Me.TPanel_P21_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P21_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P21_01.Name = "TPanel_P21_01"
        Me.TPanel_P21_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P21_01.TabIndex = 189
        Me.TPanel_P21_01.Tag = "1"
        Me.TPanel_P21_01.Visible = False
        '
        'Groupb_P79_01_01_01
        '
        Me.Groupb_P79_01_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P79_01_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P79_01_01_01.Controls.Add(Me.Txt_plazas_garage)
        Me.Groupb_P79_01_01_01.Controls.Add(Me.Label_P79_031)
        Me.Groupb_P79_01_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P79_01_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P79_01_01_01.Name = "Groupb_P79_01_01_01"
        Me.Groupb_P79_01_01_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P79_01_01_01.TabIndex = 166
        Me.Groupb_P79_01_01_01.TabStop = False
        Me.Groupb_P79_01_01_01.Tag = "1"
        Me.Groupb_P79_01_01_01.Text = Nothing
        '
        'Txt_plazas_garage
        '
        Me.Txt_plazas_garage.AutoSize = False
        Me.Txt_plazas_garage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_plazas_garage.Location = New System.Drawing.Point(106, 56)
        Me.Txt_plazas_garage.Name = "Txt_plazas_garage"
        Me.Txt_plazas_garage.Size = New System.Drawing.Size(166, 20)
        Me.Txt_plazas_garage.TabIndex = 74
        Me.Txt_plazas_garage.Tag = "1"
        Me.Txt_plazas_garage.Text = "0"
        Me.Txt_plazas_garage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_P79_031
        '
        Me.Label_P79_031.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P79_031.Location = New System.Drawing.Point(8, 12)
        Me.Label_P79_031.Name = "Label_P79_031"
        Me.Label_P79_031.Size = New System.Drawing.Size(342, 16)
        Me.Label_P79_031.TabIndex = 73
        Me.Label_P79_031.Text = "¿Cuántas plazas tiene el garaje? "
        '
        'Groupb108
        '
        Me.Groupb108.BackColor = System.Drawing.Color.White
        Me.Groupb108.BorderColor = System.Drawing.Color.Black
        Me.Groupb108.Controls.Add(Me.Radio_P21_01_Si)
        Me.Groupb108.Controls.Add(Me.Radio_P21_01_No)
        Me.Groupb108.Controls.Add(Me.Label95)
        Me.Groupb108.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb108.Location = New System.Drawing.Point(4, 20)
        Me.Groupb108.Name = "Groupb108"
        Me.Groupb108.Size = New System.Drawing.Size(379, 86)
        Me.Groupb108.TabIndex = 166
        Me.Groupb108.TabStop = False
        Me.Groupb108.Text = Nothing
        '
        'Radio_P21_01_Si
        '
        Me.Radio_P21_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P21_01_Si.Name = "Radio_P21_01_Si"
        Me.Radio_P21_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_01_Si.sPanel = "TPanel_P21_01"
        Me.Radio_P21_01_Si.TabIndex = 0
        Me.Radio_P21_01_Si.Tag = "1"
        Me.Radio_P21_01_Si.Text = "Si"
        '
        'Radio_P21_01_No
        '
        Me.Radio_P21_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_01_No.Checked = True
        Me.Radio_P21_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P21_01_No.Name = "Radio_P21_01_No"
        Me.Radio_P21_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_01_No.sPanel = Nothing
        Me.Radio_P21_01_No.TabIndex = 1
        Me.Radio_P21_01_No.TabStop = True
        Me.Radio_P21_01_No.Tag = "2"
        Me.Radio_P21_01_No.Text = "No"
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(8, 12)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(342, 30)
        Me.Label95.TabIndex = 73
        Me.Label95.Text = "¿En el proyecto existen aparcamientos y garajes de cualquier tipo de edificio? (a" & _
            "partado 3.1.4 del HS3)"
        '
        'TPanel_P21_02
        '
        Me.TPanel_P21_02.Alto_fijo = 93
        Me.TPanel_P21_02.Ancho_fijo = 378
        Me.TPanel_P21_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_02.Controls.Add(Me.Groupb109)
        Me.TPanel_P21_02.DATO10 = Nothing
        Me.TPanel_P21_02.DATO11 = Nothing
        Me.TPanel_P21_02.DATO11a = Nothing
        Me.TPanel_P21_02.DATO12 = Nothing
        Me.TPanel_P21_02.DATO3 = Nothing
        Me.TPanel_P21_02.DATO8 = Nothing
        Me.TPanel_P21_02.DATO9 = Nothing
        Me.TPanel_P21_02.Location = New System.Drawing.Point(418, 110)
        Me.TPanel_P21_02.Name = "TPanel_P21_02"
        Me.TPanel_P21_02.Size = New System.Drawing.Size(378, 93)
        Me.TPanel_P21_02.TabIndex = 188
        Me.TPanel_P21_02.Visible = False
        '
        'Groupb109
        '
        Me.Groupb109.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb109.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb109.Controls.Add(Me.Lkl_P21_02)
        Me.Groupb109.Controls.Add(Me.Ckb_P21_02)
        Me.Groupb109.Controls.Add(Me.Lkl_P21_01)
        Me.Groupb109.Controls.Add(Me.Ckb_P21_01)
        Me.Groupb109.Controls.Add(Me.Label96)
        Me.Groupb109.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb109.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb109.Name = "Groupb109"
        Me.Groupb109.Size = New System.Drawing.Size(380, 102)
        Me.Groupb109.TabIndex = 166
        Me.Groupb109.TabStop = False
        Me.Groupb109.Text = Nothing
        '
        'Lkl_P21_02
        '
        Me.Lkl_P21_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Lkl_P21_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P21_02.LinkArea = New System.Windows.Forms.LinkArea(0, 31)
        Me.Lkl_P21_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P21_02.Location = New System.Drawing.Point(32, 80)
        Me.Lkl_P21_02.Name = "Lkl_P21_02"
        Me.Lkl_P21_02.Size = New System.Drawing.Size(294, 16)
        Me.Lkl_P21_02.TabIndex = 86
        Me.Lkl_P21_02.TabStop = True
        Me.Lkl_P21_02.Text = "Sistema de ventilación mecánica"
        Me.Lkl_P21_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_P21_02
        '
        Me.Ckb_P21_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P21_02.Location = New System.Drawing.Point(16, 80)
        Me.Ckb_P21_02.Name = "Ckb_P21_02"
        Me.Ckb_P21_02.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P21_02.TabIndex = 85
        Me.Ckb_P21_02.Tag = "1"
        '
        'Lkl_P21_01
        '
        Me.Lkl_P21_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Lkl_P21_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P21_01.LinkArea = New System.Windows.Forms.LinkArea(0, 30)
        Me.Lkl_P21_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P21_01.Location = New System.Drawing.Point(32, 60)
        Me.Lkl_P21_01.Name = "Lkl_P21_01"
        Me.Lkl_P21_01.Size = New System.Drawing.Size(294, 16)
        Me.Lkl_P21_01.TabIndex = 84
        Me.Lkl_P21_01.TabStop = True
        Me.Lkl_P21_01.Text = "Sistema de ventilación natural"
        Me.Lkl_P21_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_P21_01
        '
        Me.Ckb_P21_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P21_01.Location = New System.Drawing.Point(16, 60)
        Me.Ckb_P21_01.Name = "Ckb_P21_01"
        Me.Ckb_P21_01.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P21_01.TabIndex = 83
        Me.Ckb_P21_01.Tag = "1"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(8, 12)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(342, 44)
        Me.Label96.TabIndex = 73
        Me.Label96.Text = "Marque los sistemas de ventilación utilizados (apartado 3.1.4.1 del HS3)"
        '
        'Panel_DB_HS3_22
        '
        Me.Panel_DB_HS3_22.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_22.Controls.Add(Me.Label97)
        Me.Panel_DB_HS3_22.Controls.Add(Me.Groupb110)
        Me.Panel_DB_HS3_22.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_22.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_22.Name = "Panel_DB_HS3_22"
        Me.Panel_DB_HS3_22.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_22.TabIndex = 531
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.White
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(5, 8)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(807, 40)
        Me.Label97.TabIndex = 128
        Me.Label97.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb110
        '
        Me.Groupb110.BackColor = System.Drawing.Color.White
        Me.Groupb110.BorderColor = System.Drawing.Color.Black
        Me.Groupb110.Controls.Add(Me.Groupb111)
        Me.Groupb110.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb110.Location = New System.Drawing.Point(4, 60)
        Me.Groupb110.Name = "Groupb110"
        Me.Groupb110.Size = New System.Drawing.Size(809, 456)
        Me.Groupb110.TabIndex = 139
        Me.Groupb110.TabStop = False
        Me.Groupb110.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        '
        'Groupb111
        '
        Me.Groupb111.BackColor = System.Drawing.Color.White
        Me.Groupb111.BorderColor = System.Drawing.Color.Black
        Me.Groupb111.Controls.Add(Me.TPanel_P22_01)
        Me.Groupb111.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb111.Location = New System.Drawing.Point(4, 22)
        Me.Groupb111.Name = "Groupb111"
        Me.Groupb111.Size = New System.Drawing.Size(801, 430)
        Me.Groupb111.TabIndex = 190
        Me.Groupb111.TabStop = False
        Me.Groupb111.Text = "Aparcamientos y garajes de cualquier tipo de edificio (artículo 3.1.4)  (3.1.4.1 M" & _
            "edios de ventilación natural)"
        '
        'TPanel_P22_01
        '
        Me.TPanel_P22_01.Alto_fijo = 397
        Me.TPanel_P22_01.Ancho_fijo = 791
        Me.TPanel_P22_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P22_01.Controls.Add(Me.Groupb114)
        Me.TPanel_P22_01.DATO10 = Nothing
        Me.TPanel_P22_01.DATO11 = Nothing
        Me.TPanel_P22_01.DATO11a = Nothing
        Me.TPanel_P22_01.DATO12 = Nothing
        Me.TPanel_P22_01.DATO3 = Nothing
        Me.TPanel_P22_01.DATO8 = Nothing
        Me.TPanel_P22_01.DATO9 = Nothing
        Me.TPanel_P22_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P22_01.Name = "TPanel_P22_01"
        Me.TPanel_P22_01.Size = New System.Drawing.Size(791, 397)
        Me.TPanel_P22_01.TabIndex = 188
        '
        'Groupb114
        '
        Me.Groupb114.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb114.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb114.Controls.Add(Me.Control_advertencia_P22_03)
        Me.Groupb114.Controls.Add(Me.TPanel_P22_03)
        Me.Groupb114.Controls.Add(Me.TPanel_P22_01_02)
        Me.Groupb114.Controls.Add(Me.TPanel_P22_01_01)
        Me.Groupb114.Controls.Add(Me.Lkl_P22_02)
        Me.Groupb114.Controls.Add(Me.Lkl_P22_01)
        Me.Groupb114.Controls.Add(Me.Label100)
        Me.Groupb114.Controls.Add(Me.Radio_P22_01_Si)
        Me.Groupb114.Controls.Add(Me.Radio_P22_01_No)
        Me.Groupb114.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb114.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb114.Name = "Groupb114"
        Me.Groupb114.Size = New System.Drawing.Size(793, 406)
        Me.Groupb114.TabIndex = 166
        Me.Groupb114.TabStop = False
        Me.Groupb114.Text = Nothing
        '
        'Control_advertencia_P22_03
        '
        Me.Control_advertencia_P22_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P22_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P22_03.Location = New System.Drawing.Point(322, 286)
        Me.Control_advertencia_P22_03.mensaxe = "ADVERTENCIA: ""Esta opción  únicamente  se puede escoger en el caso de garajes con " & _
            "menos de cinco plazas""."
        Me.Control_advertencia_P22_03.Name = "Control_advertencia_P22_03"
        Me.Control_advertencia_P22_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P22_03.TabIndex = 183
        Me.Control_advertencia_P22_03.Visible = False
        '
        'TPanel_P22_03
        '
        Me.TPanel_P22_03.Alto_fijo = 91
        Me.TPanel_P22_03.Ancho_fijo = 756
        Me.TPanel_P22_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P22_03.Controls.Add(Me.Groupb116)
        Me.TPanel_P22_03.DATO10 = Nothing
        Me.TPanel_P22_03.DATO11 = Nothing
        Me.TPanel_P22_03.DATO11a = Nothing
        Me.TPanel_P22_03.DATO12 = Nothing
        Me.TPanel_P22_03.DATO3 = Nothing
        Me.TPanel_P22_03.DATO8 = Nothing
        Me.TPanel_P22_03.DATO9 = Nothing
        Me.TPanel_P22_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P22_03.Location = New System.Drawing.Point(32, 310)
        Me.TPanel_P22_03.Name = "TPanel_P22_03"
        Me.TPanel_P22_03.Size = New System.Drawing.Size(756, 91)
        Me.TPanel_P22_03.TabIndex = 182
        Me.TPanel_P22_03.Visible = False
        '
        'Groupb116
        '
        Me.Groupb116.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb116.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb116.Controls.Add(Me.Radio_P22_01_No_01_Si)
        Me.Groupb116.Controls.Add(Me.Radio_P22_01_No_01_No)
        Me.Groupb116.Controls.Add(Me.Control_advertencia_P22_04)
        Me.Groupb116.Controls.Add(Me.Label102)
        Me.Groupb116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Groupb116.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb116.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb116.Name = "Groupb116"
        Me.Groupb116.Size = New System.Drawing.Size(757, 100)
        Me.Groupb116.TabIndex = 168
        Me.Groupb116.TabStop = False
        Me.Groupb116.Text = Nothing
        '
        'Radio_P22_01_No_01_Si
        '
        Me.Radio_P22_01_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_No_01_Si.Checked = True
        Me.Radio_P22_01_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_No_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_No_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P22_01_No_01_Si.Name = "Radio_P22_01_No_01_Si"
        Me.Radio_P22_01_No_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_01_No_01_Si.TabIndex = 0
        Me.Radio_P22_01_No_01_Si.TabStop = True
        Me.Radio_P22_01_No_01_Si.Tag = "1"
        Me.Radio_P22_01_No_01_Si.Text = "Si"
        '
        'Radio_P22_01_No_01_No
        '
        Me.Radio_P22_01_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_No_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_No_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P22_01_No_01_No.Name = "Radio_P22_01_No_01_No"
        Me.Radio_P22_01_No_01_No.sAdvertencia = "Control_advertencia_P22_04"
        Me.Radio_P22_01_No_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_01_No_01_No.TabIndex = 1
        Me.Radio_P22_01_No_01_No.Tag = "2"
        Me.Radio_P22_01_No_01_No.Text = "No"
        '
        'Control_advertencia_P22_04
        '
        Me.Control_advertencia_P22_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P22_04.Location = New System.Drawing.Point(728, 72)
        Me.Control_advertencia_P22_04.mensaxe = "ADVERTENCIA: ""Debe disponerse esas aberturas. (apartado 3.1.4.1.2 del HS3)""."
        Me.Control_advertencia_P22_04.Name = "Control_advertencia_P22_04"
        Me.Control_advertencia_P22_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P22_04.TabIndex = 74
        Me.Control_advertencia_P22_04.Visible = False
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(8, 12)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(714, 44)
        Me.Label102.TabIndex = 73
        Me.Label102.Text = "¿Se sitúan una o varias aberturas de admisión que comuniquen directamente con el e" & _
            "xterior en la parte inferior de un cerramiento y una o varias aberturas de extrac" & _
            "ción que comuniquen directamente con el exterior en la parte superior del mismo " & _
            "cerramiento, separadas verticalmente como mínimo 1,5 m? (apartado 3.1.4.1.1 del H" & _
            "S3)"
        '
        'TPanel_P22_01_02
        '
        Me.TPanel_P22_01_02.Alto_fijo = 131
        Me.TPanel_P22_01_02.Ancho_fijo = 756
        Me.TPanel_P22_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P22_01_02.Controls.Add(Me.Groupb113)
        Me.TPanel_P22_01_02.DATO10 = Nothing
        Me.TPanel_P22_01_02.DATO11 = Nothing
        Me.TPanel_P22_01_02.DATO11a = Nothing
        Me.TPanel_P22_01_02.DATO12 = Nothing
        Me.TPanel_P22_01_02.DATO3 = Nothing
        Me.TPanel_P22_01_02.DATO8 = Nothing
        Me.TPanel_P22_01_02.DATO9 = Nothing
        Me.TPanel_P22_01_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P22_01_02.Location = New System.Drawing.Point(32, 150)
        Me.TPanel_P22_01_02.Name = "TPanel_P22_01_02"
        Me.TPanel_P22_01_02.Size = New System.Drawing.Size(756, 131)
        Me.TPanel_P22_01_02.TabIndex = 181
        Me.TPanel_P22_01_02.Visible = False
        '
        'Groupb113
        '
        Me.Groupb113.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb113.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb113.Controls.Add(Me.TPanel_P22_01_02_01)
        Me.Groupb113.Controls.Add(Me.Radio_P22_01_Si_02_Si)
        Me.Groupb113.Controls.Add(Me.Radio_P22_01_Si_02_No)
        Me.Groupb113.Controls.Add(Me.Label99)
        Me.Groupb113.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb113.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb113.Name = "Groupb113"
        Me.Groupb113.Size = New System.Drawing.Size(757, 140)
        Me.Groupb113.TabIndex = 168
        Me.Groupb113.TabStop = False
        Me.Groupb113.Text = Nothing
        '
        'TPanel_P22_01_02_01
        '
        Me.TPanel_P22_01_02_01.Alto_fijo = 63
        Me.TPanel_P22_01_02_01.Ancho_fijo = 726
        Me.TPanel_P22_01_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P22_01_02_01.Controls.Add(Me.Groupb115)
        Me.TPanel_P22_01_02_01.DATO10 = Nothing
        Me.TPanel_P22_01_02_01.DATO11 = Nothing
        Me.TPanel_P22_01_02_01.DATO11a = Nothing
        Me.TPanel_P22_01_02_01.DATO12 = Nothing
        Me.TPanel_P22_01_02_01.DATO3 = Nothing
        Me.TPanel_P22_01_02_01.DATO8 = Nothing
        Me.TPanel_P22_01_02_01.DATO9 = Nothing
        Me.TPanel_P22_01_02_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P22_01_02_01.Location = New System.Drawing.Point(26, 50)
        Me.TPanel_P22_01_02_01.Name = "TPanel_P22_01_02_01"
        Me.TPanel_P22_01_02_01.Size = New System.Drawing.Size(726, 63)
        Me.TPanel_P22_01_02_01.TabIndex = 181
        Me.TPanel_P22_01_02_01.Visible = False
        '
        'Groupb115
        '
        Me.Groupb115.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb115.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb115.Controls.Add(Me.Radio_P22_01_Si_02_Si_01_Si)
        Me.Groupb115.Controls.Add(Me.Radio_P22_01_Si_02_Si_01_No)
        Me.Groupb115.Controls.Add(Me.Control_advertencia_P22_02)
        Me.Groupb115.Controls.Add(Me.Label101)
        Me.Groupb115.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb115.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb115.Name = "Groupb115"
        Me.Groupb115.Size = New System.Drawing.Size(727, 72)
        Me.Groupb115.TabIndex = 167
        Me.Groupb115.TabStop = False
        Me.Groupb115.Text = Nothing
        '
        'Radio_P22_01_Si_02_Si_01_Si
        '
        Me.Radio_P22_01_Si_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_Si_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_Si_02_Si_01_Si.Checked = True
        Me.Radio_P22_01_Si_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_Si_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_Si_02_Si_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P22_01_Si_02_Si_01_Si.Name = "Radio_P22_01_Si_02_Si_01_Si"
        Me.Radio_P22_01_Si_02_Si_01_Si.Size = New System.Drawing.Size(312, 19)
        Me.Radio_P22_01_Si_02_Si_01_Si.TabIndex = 0
        Me.Radio_P22_01_Si_02_Si_01_Si.TabStop = True
        Me.Radio_P22_01_Si_02_Si_01_Si.Tag = "1"
        Me.Radio_P22_01_Si_02_Si_01_Si.Text = "Si"
        '
        'Radio_P22_01_Si_02_Si_01_No
        '
        Me.Radio_P22_01_Si_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_Si_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_Si_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_Si_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_Si_02_Si_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P22_01_Si_02_Si_01_No.Name = "Radio_P22_01_Si_02_Si_01_No"
        Me.Radio_P22_01_Si_02_Si_01_No.sAdvertencia = "Control_advertencia_P22_02"
        Me.Radio_P22_01_Si_02_Si_01_No.Size = New System.Drawing.Size(312, 19)
        Me.Radio_P22_01_Si_02_Si_01_No.TabIndex = 1
        Me.Radio_P22_01_Si_02_Si_01_No.Tag = "2"
        Me.Radio_P22_01_Si_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P22_02
        '
        Me.Control_advertencia_P22_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P22_02.Location = New System.Drawing.Point(698, 44)
        Me.Control_advertencia_P22_02.mensaxe = "ADVERTENCIA: ""Debe disponerse esa nueva abertura. (apartado 3.1.4.1.1 del HS3)""."
        Me.Control_advertencia_P22_02.Name = "Control_advertencia_P22_02"
        Me.Control_advertencia_P22_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P22_02.TabIndex = 74
        Me.Control_advertencia_P22_02.Visible = False
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(8, 12)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(686, 16)
        Me.Label101.TabIndex = 73
        Me.Label101.Text = "¿Se dispondrá de otra abertura equidistante de ambas, con una tolerancia máxima de" & _
            "l 5%? (apartado 3.1.4.1.1 del HS3)"
        '
        'Radio_P22_01_Si_02_Si
        '
        Me.Radio_P22_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_Si_02_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P22_01_Si_02_Si.Name = "Radio_P22_01_Si_02_Si"
        Me.Radio_P22_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_01_Si_02_Si.sPanel = "TPanel_P22_01_02_01"
        Me.Radio_P22_01_Si_02_Si.TabIndex = 0
        Me.Radio_P22_01_Si_02_Si.Tag = "1"
        Me.Radio_P22_01_Si_02_Si.Text = "Si"
        '
        'Radio_P22_01_Si_02_No
        '
        Me.Radio_P22_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_Si_02_No.Checked = True
        Me.Radio_P22_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_Si_02_No.Location = New System.Drawing.Point(16, 116)
        Me.Radio_P22_01_Si_02_No.Name = "Radio_P22_01_Si_02_No"
        Me.Radio_P22_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_01_Si_02_No.TabIndex = 1
        Me.Radio_P22_01_Si_02_No.TabStop = True
        Me.Radio_P22_01_Si_02_No.Tag = "2"
        Me.Radio_P22_01_Si_02_No.Text = "No"
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(8, 12)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(714, 16)
        Me.Label99.TabIndex = 73
        Me.Label99.Text = "¿La distancia entre las aberturas opuestas más próximas es mayor que 30 m? (apart" & _
            "ado 3.1.4.1.1 del HS3)"
        '
        'TPanel_P22_01_01
        '
        Me.TPanel_P22_01_01.Alto_fijo = 91
        Me.TPanel_P22_01_01.Ancho_fijo = 756
        Me.TPanel_P22_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P22_01_01.Controls.Add(Me.Groupb112)
        Me.TPanel_P22_01_01.DATO10 = Nothing
        Me.TPanel_P22_01_01.DATO11 = Nothing
        Me.TPanel_P22_01_01.DATO11a = Nothing
        Me.TPanel_P22_01_01.DATO12 = Nothing
        Me.TPanel_P22_01_01.DATO3 = Nothing
        Me.TPanel_P22_01_01.DATO8 = Nothing
        Me.TPanel_P22_01_01.DATO9 = Nothing
        Me.TPanel_P22_01_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P22_01_01.Location = New System.Drawing.Point(32, 54)
        Me.TPanel_P22_01_01.Name = "TPanel_P22_01_01"
        Me.TPanel_P22_01_01.Size = New System.Drawing.Size(756, 91)
        Me.TPanel_P22_01_01.TabIndex = 180
        Me.TPanel_P22_01_01.Visible = False
        '
        'Groupb112
        '
        Me.Groupb112.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb112.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb112.Controls.Add(Me.Control_informacion_P22_01)
        Me.Groupb112.Controls.Add(Me.Radio_P22_01_Si_01_Si)
        Me.Groupb112.Controls.Add(Me.Radio_P22_01_Si_01_No)
        Me.Groupb112.Controls.Add(Me.Control_advertencia_P22_01)
        Me.Groupb112.Controls.Add(Me.Label98)
        Me.Groupb112.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb112.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb112.Name = "Groupb112"
        Me.Groupb112.Size = New System.Drawing.Size(757, 100)
        Me.Groupb112.TabIndex = 167
        Me.Groupb112.TabStop = False
        Me.Groupb112.Text = Nothing
        '
        'Control_informacion_P22_01
        '
        Me.Control_informacion_P22_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P22_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P22_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P22_01.Location = New System.Drawing.Point(726, 12)
        Me.Control_informacion_P22_01.Name = "Control_informacion_P22_01"
        Me.Control_informacion_P22_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P22_01.TabIndex = 75
        '
        'Radio_P22_01_Si_01_Si
        '
        Me.Radio_P22_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_Si_01_Si.Checked = True
        Me.Radio_P22_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P22_01_Si_01_Si.Name = "Radio_P22_01_Si_01_Si"
        Me.Radio_P22_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_01_Si_01_Si.TabIndex = 0
        Me.Radio_P22_01_Si_01_Si.TabStop = True
        Me.Radio_P22_01_Si_01_Si.Tag = "1"
        Me.Radio_P22_01_Si_01_Si.Text = "Si"
        '
        'Radio_P22_01_Si_01_No
        '
        Me.Radio_P22_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P22_01_Si_01_No.Name = "Radio_P22_01_Si_01_No"
        Me.Radio_P22_01_Si_01_No.sAdvertencia = "Control_advertencia_P22_01"
        Me.Radio_P22_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_01_Si_01_No.TabIndex = 1
        Me.Radio_P22_01_Si_01_No.Tag = "2"
        Me.Radio_P22_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P22_01
        '
        Me.Control_advertencia_P22_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P22_01.Location = New System.Drawing.Point(728, 72)
        Me.Control_advertencia_P22_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P22_01.Name = "Control_advertencia_P22_01"
        Me.Control_advertencia_P22_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P22_01.TabIndex = 74
        Me.Control_advertencia_P22_01.Visible = False
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(8, 12)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(714, 44)
        Me.Label98.TabIndex = 73
        Me.Label98.Text = "¿El sistema de ventilación natural dispondrá de aberturas mixtas al menos en dos " & _
            "zonas opuestas de la fachada de tal forma que su reparto sea uniforme y que la di" & _
            "stancia a lo largo del recorrido mínimo libre de obstáculos entre cualquier punto" & _
            " del local y la abertura más próxima a él es como máximo igual a 25 m? (apartado " & _
            "3.1.4.1.1 del HS3)"
        '
        'Lkl_P22_02
        '
        Me.Lkl_P22_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Lkl_P22_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Lkl_P22_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P22_02.LinkArea = New System.Windows.Forms.LinkArea(0, 47)
        Me.Lkl_P22_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P22_02.Location = New System.Drawing.Point(32, 288)
        Me.Lkl_P22_02.Name = "Lkl_P22_02"
        Me.Lkl_P22_02.Size = New System.Drawing.Size(294, 20)
        Me.Lkl_P22_02.TabIndex = 86
        Me.Lkl_P22_02.TabStop = True
        Me.Lkl_P22_02.Text = "Aberturas de admisión y aberturas de extracción"
        Me.Lkl_P22_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_P22_01
        '
        Me.Lkl_P22_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Lkl_P22_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Lkl_P22_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P22_01.LinkArea = New System.Windows.Forms.LinkArea(0, 30)
        Me.Lkl_P22_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P22_01.Location = New System.Drawing.Point(32, 34)
        Me.Lkl_P22_01.Name = "Lkl_P22_01"
        Me.Lkl_P22_01.Size = New System.Drawing.Size(294, 20)
        Me.Lkl_P22_01.TabIndex = 84
        Me.Lkl_P22_01.TabStop = True
        Me.Lkl_P22_01.Text = "Aberturas mixtas"
        Me.Lkl_P22_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label100.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(8, 12)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(674, 16)

    End Sub

End Class
