Imports controles

Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'AVISO: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()

        Radio_P77_04_No.Text = "No"

        Label304.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label304.Location = New System.Drawing.Point(8, 12)
        Label304.Name = "Label304"
        Label304.Size = New System.Drawing.Size(746, 30)
        Label304.TabIndex = 73
        Label304.Text = "¿Los depósitos de presión dispondrán, en lugar visible, de una placa en la que f" & _
            "igure la contraseña de certificación, las presiones máximas de trabajo y prueba," & _
            " la fecha de timbrado, el espesor de la chapa y el volumen? (apartado 5.1.3.1.3." & _
            "3 HS4)"

        TPanel_P77_03.Alto_fijo = 77
        TPanel_P77_03.Ancho_fijo = 791
        TPanel_P77_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P77_03.Controls.Add(Groupb396)
        TPanel_P77_03.DATO10 = Nothing
        TPanel_P77_03.DATO11 = Nothing
        TPanel_P77_03.DATO11a = Nothing
        TPanel_P77_03.DATO12 = Nothing
        TPanel_P77_03.DATO3 = Nothing
        TPanel_P77_03.DATO8 = Nothing
        TPanel_P77_03.DATO9 = Nothing
        TPanel_P77_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P77_03.Location = New System.Drawing.Point(5, 208)
        TPanel_P77_03.Name = "TPanel_P77_03"
        TPanel_P77_03.Size = New System.Drawing.Size(791, 77)
        TPanel_P77_03.TabIndex = 187
        '
        'Groupb396
        '
        Groupb396.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb396.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb396.Controls.Add(Control_advertencia_P77_03)
        Groupb396.Controls.Add(Radio_P77_03_Si)
        Groupb396.Controls.Add(Radio_P77_03_No)
        Groupb396.Controls.Add(Label305)
        Groupb396.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb396.Location = New System.Drawing.Point(-1, -8)
        Groupb396.Name = "Groupb396"
        Groupb396.Size = New System.Drawing.Size(793, 86)
        Groupb396.TabIndex = 166
        Groupb396.TabStop = False
        Groupb396.Text = Nothing
        '
        'Control_advertencia_P77_03
        '
        Control_advertencia_P77_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Control_advertencia_P77_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P77_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P77_03.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P77_03.Location = New System.Drawing.Point(764, 58)
        Control_advertencia_P77_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.3.1 HS4)""."
        Control_advertencia_P77_03.Name = "Control_advertencia_P77_03"
        Control_advertencia_P77_03.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P77_03.TabIndex = 75
        Control_advertencia_P77_03.Visible = False
        '
        'Radio_P77_03_Si
        '
        Radio_P77_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P77_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P77_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P77_03_Si.Checked = True
        Radio_P77_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P77_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P77_03_Si.Location = New System.Drawing.Point(16, 46)
        Radio_P77_03_Si.Name = "Radio_P77_03_Si"
        Radio_P77_03_Si.Size = New System.Drawing.Size(324, 19)
        Radio_P77_03_Si.TabIndex = 0
        Radio_P77_03_Si.TabStop = True
        Radio_P77_03_Si.Tag = "1"
        Radio_P77_03_Si.Text = "Si"
        '
        'Radio_P77_03_No
        '
        Radio_P77_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P77_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P77_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P77_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P77_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P77_03_No.Location = New System.Drawing.Point(16, 62)
        Radio_P77_03_No.Name = "Radio_P77_03_No"
        Radio_P77_03_No.sAdvertencia = "Control_advertencia_P77_03"
        Radio_P77_03_No.Size = New System.Drawing.Size(324, 19)
        Radio_P77_03_No.TabIndex = 1
        Radio_P77_03_No.Tag = "2"
        Radio_P77_03_No.Text = "No"
        '
        'Label305
        '
        Label305.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label305.Location = New System.Drawing.Point(8, 12)
        Label305.Name = "Label305"
        Label305.Size = New System.Drawing.Size(746, 30)
        Label305.TabIndex = 73
        Label305.Text = "¿Los depósitos de presión cumplirán la reglamentación vigente sobre aparatos a pr" & _
            "esión y su construcción atenderá en cualquier caso, al uso previsto? (apartado 5" & _
            ".1.3.1.3.3 HS4)"

        TPanel_P77_02.Alto_fijo = 63
        TPanel_P77_02.Ancho_fijo = 791
        TPanel_P77_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P77_02.Controls.Add(Groupb397)
        TPanel_P77_02.DATO10 = Nothing
        TPanel_P77_02.DATO11 = Nothing
        TPanel_P77_02.DATO11a = Nothing
        TPanel_P77_02.DATO12 = Nothing
        TPanel_P77_02.DATO3 = Nothing
        TPanel_P77_02.DATO8 = Nothing
        TPanel_P77_02.DATO9 = Nothing
        TPanel_P77_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P77_02.Location = New System.Drawing.Point(5, 140)
        TPanel_P77_02.Name = "TPanel_P77_02"
        TPanel_P77_02.Size = New System.Drawing.Size(791, 63)
        TPanel_P77_02.TabIndex = 186
        '
        'Groupb397
        '
        Groupb397.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb397.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb397.Controls.Add(Control_advertencia_P77_02)
        Groupb397.Controls.Add(Radio_P77_02_Si)
        Groupb397.Controls.Add(Radio_P77_02_No)
        Groupb397.Controls.Add(Label306)
        Groupb397.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb397.Location = New System.Drawing.Point(-1, -8)
        Groupb397.Name = "Groupb397"
        Groupb397.Size = New System.Drawing.Size(793, 72)
        Groupb397.TabIndex = 166
        Groupb397.TabStop = False
        Groupb397.Text = Nothing
        '
        'Control_advertencia_P77_02
        '
        Control_advertencia_P77_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Control_advertencia_P77_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P77_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P77_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P77_02.Location = New System.Drawing.Point(764, 44)
        Control_advertencia_P77_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.3.1 HS4)""."
        Control_advertencia_P77_02.Name = "Control_advertencia_P77_02"
        Control_advertencia_P77_02.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P77_02.TabIndex = 75
        Control_advertencia_P77_02.Visible = False
        '
        'Radio_P77_02_Si
        '
        Radio_P77_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P77_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P77_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P77_02_Si.Checked = True
        Radio_P77_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P77_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P77_02_Si.Location = New System.Drawing.Point(16, 32)
        Radio_P77_02_Si.Name = "Radio_P77_02_Si"
        Radio_P77_02_Si.Size = New System.Drawing.Size(324, 19)
        Radio_P77_02_Si.TabIndex = 0
        Radio_P77_02_Si.TabStop = True
        Radio_P77_02_Si.Tag = "1"
        Radio_P77_02_Si.Text = "Si"
        '
        'Radio_P77_02_No
        '
        Radio_P77_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P77_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P77_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P77_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P77_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P77_02_No.Location = New System.Drawing.Point(16, 48)
        Radio_P77_02_No.Name = "Radio_P77_02_No"
        Radio_P77_02_No.sAdvertencia = "Control_advertencia_P77_02"
        Radio_P77_02_No.Size = New System.Drawing.Size(324, 19)
        Radio_P77_02_No.TabIndex = 1
        Radio_P77_02_No.Tag = "2"
        Radio_P77_02_No.Text = "No"
        '
        'Label306
        '
        Label306.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label306.Location = New System.Drawing.Point(8, 12)
        Label306.Name = "Label306"
        Label306.Size = New System.Drawing.Size(746, 16)
        Label306.TabIndex = 73
        Label306.Text = "¿Los valores correspondientes de reglaje figurarán de forma visible en el depósit" & _
            "o? (apartado 5.1.3.1.3 HS4)"

        TPanel_P77_01.Alto_fijo = 107
        TPanel_P77_01.Ancho_fijo = 791
        TPanel_P77_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P77_01.Controls.Add(Groupb398)
        TPanel_P77_01.DATO10 = Nothing
        TPanel_P77_01.DATO11 = Nothing
        TPanel_P77_01.DATO11a = Nothing
        TPanel_P77_01.DATO12 = Nothing
        TPanel_P77_01.DATO3 = Nothing
        TPanel_P77_01.DATO8 = Nothing
        TPanel_P77_01.DATO9 = Nothing
        TPanel_P77_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P77_01.Location = New System.Drawing.Point(5, 28)
        TPanel_P77_01.Name = "TPanel_P77_01"
        TPanel_P77_01.Size = New System.Drawing.Size(791, 107)
        TPanel_P77_01.TabIndex = 179
        '
        'Groupb398
        '
        Groupb398.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb398.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb398.Controls.Add(Radio_P77_01_Si)
        Groupb398.Controls.Add(Radio_P77_01_No)
        Groupb398.Controls.Add(Control_advertencia_P77_01)
        Groupb398.Controls.Add(Label307)
        Groupb398.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb398.Location = New System.Drawing.Point(-1, -8)
        Groupb398.Name = "Groupb398"
        Groupb398.Size = New System.Drawing.Size(793, 116)
        Groupb398.TabIndex = 166
        Groupb398.TabStop = False
        Groupb398.Text = Nothing
        '
        'Radio_P77_01_Si
        '
        Radio_P77_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P77_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P77_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P77_01_Si.Checked = True
        Radio_P77_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P77_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P77_01_Si.Location = New System.Drawing.Point(16, 76)
        Radio_P77_01_Si.Name = "Radio_P77_01_Si"
        Radio_P77_01_Si.Size = New System.Drawing.Size(324, 19)
        Radio_P77_01_Si.TabIndex = 0
        Radio_P77_01_Si.TabStop = True
        Radio_P77_01_Si.Tag = "1"
        Radio_P77_01_Si.Text = "Si"
        '
        'Radio_P77_01_No
        '
        Radio_P77_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P77_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P77_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P77_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P77_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P77_01_No.Location = New System.Drawing.Point(16, 92)
        Radio_P77_01_No.Name = "Radio_P77_01_No"
        Radio_P77_01_No.sAdvertencia = "Control_advertencia_P77_01"
        Radio_P77_01_No.Size = New System.Drawing.Size(324, 19)
        Radio_P77_01_No.TabIndex = 1
        Radio_P77_01_No.Tag = "2"
        Radio_P77_01_No.Text = "No"
        '
        'Control_advertencia_P77_01
        '
        Control_advertencia_P77_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Control_advertencia_P77_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P77_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P77_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P77_01.Location = New System.Drawing.Point(764, 88)
        Control_advertencia_P77_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.3.1 HS4)""."
        Control_advertencia_P77_01.Name = "Control_advertencia_P77_01"
        Control_advertencia_P77_01.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P77_01.TabIndex = 75
        Control_advertencia_P77_01.Visible = False
        '
        'Label307
        '
        Label307.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label307.Location = New System.Drawing.Point(8, 12)
        Label307.Name = "Label307"
        Label307.Size = New System.Drawing.Size(746, 60)
        Label307.TabIndex = 73
        Label307.Text = "¿Estará dotado de un presostato con manómetro, tarado a las presiones máxima y mí" & _
            "nima de servicio, haciendo las veces de interruptor, comandando la centralita de" & _
            " maniobra y control de las bombas, de tal manera que estas sólo funcionen en el " & _
            "momento en que disminuya la presión en el interior del depósito hasta los límite" & _
            "s establecidos, provocando el corte de corriente, y por tanto la parada de los e" & _
            "quipos de bombeo, cuando se alcance la presión máxima del aire contenido en el d" & _
            "epósito? (apartado 5.1.3.1.3 HS4)"

        Panel_DB_HS4_78.BackColor = System.Drawing.Color.White
        Panel_DB_HS4_78.Controls.Add(Label308)
        Panel_DB_HS4_78.Controls.Add(Groupb399)
        Panel_DB_HS4_78.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_HS4_78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Panel_DB_HS4_78.Location = New System.Drawing.Point(8, 32)
        Panel_DB_HS4_78.Name = "Panel_DB_HS4_78"
        Panel_DB_HS4_78.Size = New System.Drawing.Size(817, 520)
        Panel_DB_HS4_78.TabIndex = 582
        '
        'Label308
        '
        Label308.BackColor = System.Drawing.Color.White
        Label308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label308.Font = New Font("Century Gothic", 11.25!, FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label308.ForeColor = System.Drawing.Color.Black
        Label308.Location = New System.Drawing.Point(5, 8)
        Label308.Name = "Label308"
        Label308.Size = New System.Drawing.Size(807, 40)
        Label308.TabIndex = 128
        Label308.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Label308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb399
        '
        Groupb399.BackColor = System.Drawing.Color.White
        Groupb399.BorderColor = System.Drawing.Color.Black
        Groupb399.Controls.Add(Groupb400)
        Groupb399.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb399.Location = New System.Drawing.Point(4, 60)
        Groupb399.Name = "Groupb399"
        Groupb399.Size = New System.Drawing.Size(809, 456)
        Groupb399.TabIndex = 139
        Groupb399.TabStop = False
        Groupb399.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb400
        '
        Groupb400.BackColor = System.Drawing.Color.White
        Groupb400.BorderColor = System.Drawing.Color.Black
        Groupb400.Controls.Add(TPanel_P78_04)
        Groupb400.Controls.Add(TPanel_P78_03)
        Groupb400.Controls.Add(TPanel_P78_02)
        Groupb400.Controls.Add(TPanel_P78_01)
        Groupb400.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb400.Location = New System.Drawing.Point(4, 22)
        Groupb400.Name = "Groupb400"
        Groupb400.Size = New System.Drawing.Size(801, 430)
        Groupb400.TabIndex = 167
        Groupb400.TabStop = False
        Groupb400.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.1 Monto" & _
            "je del grupo de sobreelevación)"
        '
        'TPanel_P78_04
        '
        TPanel_P78_04.Alto_fijo = 77
        TPanel_P78_04.Ancho_fijo = 791
        TPanel_P78_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P78_04.Controls.Add(Groupb401)
        TPanel_P78_04.DATO10 = Nothing
        TPanel_P78_04.DATO11 = Nothing
        TPanel_P78_04.DATO11a = Nothing
        TPanel_P78_04.DATO12 = Nothing
        TPanel_P78_04.DATO3 = Nothing
        TPanel_P78_04.DATO8 = Nothing
        TPanel_P78_04.DATO9 = Nothing
        TPanel_P78_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P78_04.Location = New System.Drawing.Point(5, 288)
        TPanel_P78_04.Name = "TPanel_P78_04"
        TPanel_P78_04.Size = New System.Drawing.Size(791, 77)
        TPanel_P78_04.TabIndex = 188
        '
        'Groupb401
        '
        Groupb401.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb401.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb401.Controls.Add(Radio_P78_04_Si)
        Groupb401.Controls.Add(Radio_P78_04_No)
        Groupb401.Controls.Add(Control_advertencia_P78_04)
        Groupb401.Controls.Add(Label309)
        Groupb401.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb401.Location = New System.Drawing.Point(-1, -8)
        Groupb401.Name = "Groupb401"
        Groupb401.Size = New System.Drawing.Size(793, 86)
        Groupb401.TabIndex = 166
        Groupb401.TabStop = False
        Groupb401.Text = Nothing
        '
        'Radio_P78_04_Si
        '
        Radio_P78_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P78_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P78_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P78_04_Si.Checked = True
        Radio_P78_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P78_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P78_04_Si.Location = New System.Drawing.Point(16, 46)
        Radio_P78_04_Si.Name = "Radio_P78_04_Si"
        Radio_P78_04_Si.Size = New System.Drawing.Size(324, 19)
        Radio_P78_04_Si.TabIndex = 0
        Radio_P78_04_Si.TabStop = True
        Radio_P78_04_Si.Tag = "1"
        Radio_P78_04_Si.Text = "Si"
        '
        'Radio_P78_04_No
        '
        Radio_P78_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P78_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P78_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P78_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P78_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P78_04_No.Location = New System.Drawing.Point(16, 62)
        Radio_P78_04_No.Name = "Radio_P78_04_No"
        Radio_P78_04_No.sAdvertencia = "Control_advertencia_P78_04"
        Radio_P78_04_No.Size = New System.Drawing.Size(324, 19)
        Radio_P78_04_No.TabIndex = 1
        Radio_P78_04_No.Tag = "2"
        Radio_P78_04_No.Text = "No"
        '
        'Control_advertencia_P78_04
        '
        Control_advertencia_P78_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Control_advertencia_P78_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P78_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P78_04.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P78_04.Location = New System.Drawing.Point(764, 58)
        Control_advertencia_P78_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.3.8 HS4)""."
        Control_advertencia_P78_04.Name = "Control_advertencia_P78_04"
        Control_advertencia_P78_04.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P78_04.TabIndex = 75
        Control_advertencia_P78_04.Visible = False
        '
        'Label309
        '
        Label309.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label309.Location = New System.Drawing.Point(8, 12)
        Label309.Name = "Label309"
        Label309.Size = New System.Drawing.Size(746, 30)
        Label309.TabIndex = 73
        Label309.Text = "¿Las conducciones de conexión se instalarán de manera que el aire comprimido no p" & _
            "ueda llegar ni a la entrada al depósito ni a su salida a la red de distribución?" & _
            " (apartado 5.1.3.1.3.8  HS4)"

        TPanel_P78_03.Alto_fijo = 91
        TPanel_P78_03.Ancho_fijo = 791
        TPanel_P78_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P78_03.Controls.Add(Groupb402)
        TPanel_P78_03.DATO10 = Nothing
        TPanel_P78_03.DATO11 = Nothing
        TPanel_P78_03.DATO11a = Nothing
        TPanel_P78_03.DATO12 = Nothing
        TPanel_P78_03.DATO3 = Nothing
        TPanel_P78_03.DATO8 = Nothing
        TPanel_P78_03.DATO9 = Nothing
        TPanel_P78_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P78_03.Location = New System.Drawing.Point(5, 192)
        TPanel_P78_03.Name = "TPanel_P78_03"
        TPanel_P78_03.Size = New System.Drawing.Size(791, 91)
        TPanel_P78_03.TabIndex = 187
        '
        'Groupb402
        '
        Groupb402.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb402.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb402.Controls.Add(Control_advertencia_P78_03)
        Groupb402.Controls.Add(Radio_P78_03_Si)
        Groupb402.Controls.Add(Radio_P78_03_No)
        Groupb402.Controls.Add(Label310)
        Groupb402.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb402.Location = New System.Drawing.Point(-1, -8)
        Groupb402.Name = "Groupb402"
        Groupb402.Size = New System.Drawing.Size(793, 100)
        Groupb402.TabIndex = 166
        Groupb402.TabStop = False
        Groupb402.Text = Nothing
        '
        'Control_advertencia_P78_03
        '
        Control_advertencia_P78_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Control_advertencia_P78_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P78_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P78_03.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P78_03.Location = New System.Drawing.Point(764, 72)
        Control_advertencia_P78_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.3.6 HS4)""."
        Control_advertencia_P78_03.Name = "Control_advertencia_P78_03"
        Control_advertencia_P78_03.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P78_03.TabIndex = 75
        Control_advertencia_P78_03.Visible = False
        '
        'Radio_P78_03_Si
        '
        Radio_P78_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P78_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P78_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P78_03_Si.Checked = True
        Radio_P78_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P78_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P78_03_Si.Location = New System.Drawing.Point(16, 60)
        Radio_P78_03_Si.Name = "Radio_P78_03_Si"
        Radio_P78_03_Si.Size = New System.Drawing.Size(324, 19)
        Radio_P78_03_Si.TabIndex = 0
        Radio_P78_03_Si.TabStop = True
        Radio_P78_03_Si.Tag = "1"
        Radio_P78_03_Si.Text = "Si"
        '
        'Radio_P78_03_No
        '
        Radio_P78_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P78_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P78_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P78_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P78_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P78_03_No.Location = New System.Drawing.Point(16, 76)
        Radio_P78_03_No.Name = "Radio_P78_03_No"
        Radio_P78_03_No.sAdvertencia = "Control_advertencia_P78_03"
        Radio_P78_03_No.Size = New System.Drawing.Size(324, 19)
        Radio_P78_03_No.TabIndex = 1
        Radio_P78_03_No.Tag = "2"
        Radio_P78_03_No.Text = "No"
        '
        'Label310
        '
        Label310.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label310.Location = New System.Drawing.Point(8, 12)
        Label310.Name = "Label310"
        Label310.Size = New System.Drawing.Size(746, 44)
        Label310.TabIndex = 73
        Label310.Text = "¿Con objeto de evitar paradas y puestas en marcha demasiado frecuentes del equipo" & _
            " de bombeo, con el consiguiente gasto de energía, se dará un margen suficientemen" & _
            "te amplio entre la presión máxima y la presión mínima en el interior del depósito" & _
            ", tal como figura en los puntos correspondientes a su cálculo? (apartado 5.1.3.1" & _
            ".3.6  HS4)"

        TPanel_P78_02.Alto_fijo = 77
        TPanel_P78_02.Ancho_fijo = 791
        TPanel_P78_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P78_02.Controls.Add(Groupb403)
        TPanel_P78_02.DATO10 = Nothing
        TPanel_P78_02.DATO11 = Nothing
        TPanel_P78_02.DATO11a = Nothing
        TPanel_P78_02.DATO12 = Nothing
        TPanel_P78_02.DATO3 = Nothing
        TPanel_P78_02.DATO8 = Nothing
        TPanel_P78_02.DATO9 = Nothing
        TPanel_P78_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P78_02.Location = New System.Drawing.Point(5, 110)
        TPanel_P78_02.Name = "TPanel_P78_02"
        TPanel_P78_02.Size = New System.Drawing.Size(791, 77)
        TPanel_P78_02.TabIndex = 186
        '
        'Groupb403
        '
        Groupb403.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb403.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb403.Controls.Add(Control_advertencia_P78_02)
        Groupb403.Controls.Add(Radio_P78_02_Si)
        Groupb403.Controls.Add(Radio_P78_02_No)
        Groupb403.Controls.Add(Label311)
        Groupb403.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb403.Location = New System.Drawing.Point(-1, -8)
        Groupb403.Name = "Groupb403"
        Groupb403.Size = New System.Drawing.Size(793, 86)
        Groupb403.TabIndex = 166
        Groupb403.TabStop = False
        Groupb403.Text = Nothing
        '
        'Control_advertencia_P78_02
        '
        Control_advertencia_P78_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Control_advertencia_P78_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P78_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P78_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P78_02.Location = New System.Drawing.Point(764, 58)
        Control_advertencia_P78_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.3.1 HS4)""."
        Control_advertencia_P78_02.Name = "Control_advertencia_P78_02"
        Control_advertencia_P78_02.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P78_02.TabIndex = 75
        Control_advertencia_P78_02.Visible = False
        '
        'Radio_P78_02_Si
        '
        Radio_P78_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P78_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P78_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P78_02_Si.Checked = True
        Radio_P78_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P78_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P78_02_Si.Location = New System.Drawing.Point(16, 46)
        Radio_P78_02_Si.Name = "Radio_P78_02_Si"
        Radio_P78_02_Si.Size = New System.Drawing.Size(324, 19)
        Radio_P78_02_Si.TabIndex = 0
        Radio_P78_02_Si.TabStop = True
        Radio_P78_02_Si.Tag = "1"
        Radio_P78_02_Si.Text = "Si"
        '
        'Radio_P78_02_No
        '
        Radio_P78_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P78_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P78_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P78_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P78_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P78_02_No.Location = New System.Drawing.Point(16, 62)
        Radio_P78_02_No.Name = "Radio_P78_02_No"
        Radio_P78_02_No.sAdvertencia = "Control_advertencia_P78_02"
        Radio_P78_02_No.Size = New System.Drawing.Size(324, 19)
        Radio_P78_02_No.TabIndex = 1
        Radio_P78_02_No.Tag = "2"
        Radio_P78_02_No.Text = "No"
        '
        'Label311
        '
        Label311.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label311.Location = New System.Drawing.Point(8, 12)
        Label311.Name = "Label311"
        Label311.Size = New System.Drawing.Size(746, 30)
        Label311.TabIndex = 73
        Label311.Text = "¿Dispondrá de una válvula de seguridad, situada en su parte superior, con una pre" & _
            "sión de apertura por encima de la presión nominal de trabajo e inferior o igual a" & _
            " la presión de timbrado del depósito? (apartado 5.1.3.1.3.5  HS4)"

        TPanel_P78_01.Alto_fijo = 77
        TPanel_P78_01.Ancho_fijo = 791
        TPanel_P78_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P78_01.Controls.Add(Groupb404)
        TPanel_P78_01.DATO10 = Nothing
        TPanel_P78_01.DATO11 = Nothing
        TPanel_P78_01.DATO11a = Nothing
        TPanel_P78_01.DATO12 = Nothing
        TPanel_P78_01.DATO3 = Nothing
        TPanel_P78_01.DATO8 = Nothing
        TPanel_P78_01.DATO9 = Nothing
        TPanel_P78_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P78_01.Location = New System.Drawing.Point(5, 28)
        TPanel_P78_01.Name = "TPanel_P78_01"
        TPanel_P78_01.Size = New System.Drawing.Size(791, 77)
        TPanel_P78_01.TabIndex = 179
        '
        'Groupb404
        '
        Groupb404.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb404.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb404.Controls.Add(Radio_P78_01_Si)
        Groupb404.Controls.Add(Radio_P78_01_No)
        Groupb404.Controls.Add(Control_advertencia_P78_01)
        Groupb404.Controls.Add(Label312)
        Groupb404.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb404.Location = New System.Drawing.Point(-1, -8)
        Groupb404.Name = "Groupb404"
        Groupb404.Size = New System.Drawing.Size(793, 86)
        Groupb404.TabIndex = 166
        Groupb404.TabStop = False
        Groupb404.Text = Nothing
        '
        'Radio_P78_01_Si
        '
        Radio_P78_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P78_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P78_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P78_01_Si.Checked = True
        Radio_P78_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P78_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P78_01_Si.Location = New System.Drawing.Point(16, 46)
        Radio_P78_01_Si.Name = "Radio_P78_01_Si"
        Radio_P78_01_Si.Size = New System.Drawing.Size(324, 19)
        Radio_P78_01_Si.TabIndex = 0
        Radio_P78_01_Si.TabStop = True
        Radio_P78_01_Si.Tag = "1"
        Radio_P78_01_Si.Text = "Si"
        '
        'Radio_P78_01_No
        '
        Radio_P78_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P78_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P78_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P78_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P78_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P78_01_No.Location = New System.Drawing.Point(16, 62)
        Radio_P78_01_No.Name = "Radio_P78_01_No"
        Radio_P78_01_No.sAdvertencia = "Control_advertencia_P78_01"
        Radio_P78_01_No.Size = New System.Drawing.Size(324, 19)
        Radio_P78_01_No.TabIndex = 1
        Radio_P78_01_No.Tag = "2"
        Radio_P78_01_No.Text = "No"
        '
        'Control_advertencia_P78_01
        '
        Control_advertencia_P78_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Control_advertencia_P78_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P78_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P78_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P78_01.Location = New System.Drawing.Point(764, 58)
        Control_advertencia_P78_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.3.4 HS4)""."
        Control_advertencia_P78_01.Name = "Control_advertencia_P78_01"
        Control_advertencia_P78_01.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P78_01.TabIndex = 75
        Control_advertencia_P78_01.Visible = False
        '
        'Label312
        '
        Label312.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label312.Location = New System.Drawing.Point(8, 12)
        Label312.Name = "Label312"
        Label312.Size = New System.Drawing.Size(746, 30)
        Label312.TabIndex = 73
        Label312.Text = "¿El timbre de presión máxima de trabajo del depósito superará, al menos, en 1 bar" & _
            ", a la presión máxima prevista a la instalación? (apartado 5.1.3.1.3.4  HS4)"

        Panel_DB_HS4_79.BackColor = System.Drawing.Color.White
        Panel_DB_HS4_79.Controls.Add(Label313)
        Panel_DB_HS4_79.Controls.Add(Groupb405)
        Panel_DB_HS4_79.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_HS4_79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Panel_DB_HS4_79.Location = New System.Drawing.Point(8, 32)
        Panel_DB_HS4_79.Name = "Panel_DB_HS4_79"
        Panel_DB_HS4_79.Size = New System.Drawing.Size(817, 520)
        Panel_DB_HS4_79.TabIndex = 583
        '
        'Label313
        '
        Label313.BackColor = System.Drawing.Color.White
        Label313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label313.Font = New Font("Century Gothic", 11.25!, FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
