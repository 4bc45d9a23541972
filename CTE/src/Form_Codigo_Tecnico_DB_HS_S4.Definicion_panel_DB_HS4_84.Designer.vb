Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    Private Sub Definicion_panel_DB_HS4_84()
        Me.Panel_DB_HS4_84 = New System.Windows.Forms.Panel()
        Me.Label337 = New System.Windows.Forms.Label()
        Me.Groupb434 = New controles.Groupb()
        Me.Groupb435 = New controles.Groupb()
        Me.TPanel_P84_01 = New controles.TransPanel(Me.components)
        Me.Groupb436 = New controles.Groupb()
        Me.Label338 = New System.Windows.Forms.Label()
        Me.Radio_P84_04_Si_01_Si = New controles.control_radio_flat()
        Me.Radio_P84_04_Si_01_No = New controles.control_radio_flat()
        Me.Groupb437 = New controles.Groupb()
        Me.Control_interrogacion_P84_01 = New controles.Control_interrogacion()
        Me.Radio_P84_01_Si = New controles.control_radio_flat()
        Me.Radio_P84_01_No = New controles.control_radio_flat()
        Me.Control_advertencia_P84_01 = New controles.control_advertencia()
        Me.Label339 = New System.Windows.Forms.Label()
        Me.Groupb438 = New controles.Groupb()
        Me.Control_advertencia_P84_02 = New controles.control_advertencia()
        Me.Radio_P84_02_Si = New controles.control_radio_flat()
        Me.Radio_P84_02_No = New controles.control_radio_flat()
        Me.Label340 = New System.Windows.Forms.Label()
        Me.Groupb440 = New controles.Groupb()
        Me.Control_advertencia_P84_03 = New controles.control_advertencia()
        Me.Radio_P84_03_Si = New controles.control_radio_flat()
        Me.Radio_P84_03_No = New controles.control_radio_flat()
        Me.Label342 = New System.Windows.Forms.Label()
        Me.Groupb439 = New controles.Groupb()
        Me.Radio_P84_04_Si = New controles.control_radio_flat()
        Me.Radio_P84_04_No = New controles.control_radio_flat()
        Me.Label341 = New System.Windows.Forms.Label()
        Me.Panel_DB_HS4_84.SuspendLayout()
        Me.Groupb434.SuspendLayout()
        Me.Groupb435.SuspendLayout()
        Me.TPanel_P84_01.SuspendLayout()
        Me.Groupb436.SuspendLayout()
        Me.Groupb437.SuspendLayout()
        Me.Groupb438.SuspendLayout()
        Me.Groupb440.SuspendLayout()
        Me.Groupb439.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS4_84
        '
        Me.Panel_DB_HS4_84.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_84.Controls.Add(Me.Label337)
        Me.Panel_DB_HS4_84.Controls.Add(Me.Groupb434)
        Me.Panel_DB_HS4_84.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_84.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_84.Name = "Panel_DB_HS4_84"
        Me.Panel_DB_HS4_84.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_84.TabIndex = 589
        '
        'Label337
        '
        Me.Label337.BackColor = System.Drawing.Color.White
        Me.Label337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label337.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.ForeColor = System.Drawing.Color.Black
        Me.Label337.Location = New System.Drawing.Point(5, 8)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(807, 40)
        Me.Label337.TabIndex = 128
        Me.Label337.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb434
        '
        Me.Groupb434.BackColor = System.Drawing.Color.White
        Me.Groupb434.BorderColor = System.Drawing.Color.Black
        Me.Groupb434.Controls.Add(Me.Groupb435)
        Me.Groupb434.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb434.Location = New System.Drawing.Point(4, 60)
        Me.Groupb434.Name = "Groupb434"
        Me.Groupb434.Size = New System.Drawing.Size(809, 456)
        Me.Groupb434.TabIndex = 139
        Me.Groupb434.TabStop = False
        Me.Groupb434.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb435
        '
        Me.Groupb435.BackColor = System.Drawing.Color.White
        Me.Groupb435.BorderColor = System.Drawing.Color.Black
        Me.Groupb435.Controls.Add(Me.TPanel_P84_01)
        Me.Groupb435.Controls.Add(Me.Groupb437)
        Me.Groupb435.Controls.Add(Me.Groupb438)
        Me.Groupb435.Controls.Add(Me.Groupb440)
        Me.Groupb435.Controls.Add(Me.Groupb439)
        Me.Groupb435.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb435.Location = New System.Drawing.Point(4, 22)
        Me.Groupb435.Name = "Groupb435"
        Me.Groupb435.Size = New System.Drawing.Size(801, 430)
        Me.Groupb435.TabIndex = 167
        Me.Groupb435.TabStop = False
        Me.Groupb435.Text = "Montaje de los filtros (artículo 5.1.4)"
        '
        'TPanel_P84_01
        '
        Me.TPanel_P84_01.Alto_fijo = 91
        Me.TPanel_P84_01.Ancho_fijo = 378
        Me.TPanel_P84_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P84_01.Controls.Add(Me.Groupb436)
        Me.TPanel_P84_01.DATO10 = Nothing
        Me.TPanel_P84_01.DATO11 = Nothing
        Me.TPanel_P84_01.DATO11a = Nothing
        Me.TPanel_P84_01.DATO12 = Nothing
        Me.TPanel_P84_01.DATO3 = Nothing
        Me.TPanel_P84_01.DATO8 = Nothing
        Me.TPanel_P84_01.DATO9 = Nothing
        Me.TPanel_P84_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P84_01.Location = New System.Drawing.Point(418, 276)
        Me.TPanel_P84_01.Name = "TPanel_P84_01"
        Me.TPanel_P84_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P84_01.TabIndex = 190
        Me.TPanel_P84_01.Visible = False
        '
        'Groupb436
        '
        Me.Groupb436.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb436.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb436.Controls.Add(Me.Label338)
        Me.Groupb436.Controls.Add(Me.Radio_P84_04_Si_01_Si)
        Me.Groupb436.Controls.Add(Me.Radio_P84_04_Si_01_No)
        Me.Groupb436.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb436.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb436.Name = "Groupb436"
        Me.Groupb436.Size = New System.Drawing.Size(380, 100)
        Me.Groupb436.TabIndex = 166
        Me.Groupb436.TabStop = False
        Me.Groupb436.Text = Nothing
        '
        'Label338
        '
        Me.Label338.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(8, 12)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(348, 44)
        Me.Label338.TabIndex = 73
        Me.Label338.Text = "¿Se instalará un filtro adicional en el punto de transición para evitar la transf" & _
            "erencia de materias sólidas de los tramos de conducción existentes? (apartado 5." & _
            "1.4.2  HS4)"
        '
        'Radio_P84_04_Si_01_Si
        '
        Me.Radio_P84_04_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P84_04_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P84_04_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P84_04_Si_01_Si.Checked = True
        Me.Radio_P84_04_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P84_04_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P84_04_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P84_04_Si_01_Si.Name = "Radio_P84_04_Si_01_Si"
        Me.Radio_P84_04_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P84_04_Si_01_Si.TabIndex = 0
        Me.Radio_P84_04_Si_01_Si.TabStop = True
        Me.Radio_P84_04_Si_01_Si.Tag = "1"
        Me.Radio_P84_04_Si_01_Si.Text = "Si"
        '
        'Radio_P84_04_Si_01_No
        '
        Me.Radio_P84_04_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P84_04_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P84_04_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P84_04_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P84_04_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P84_04_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P84_04_Si_01_No.Name = "Radio_P84_04_Si_01_No"
        Me.Radio_P84_04_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P84_04_Si_01_No.TabIndex = 1
        Me.Radio_P84_04_Si_01_No.Tag = "2"
        Me.Radio_P84_04_Si_01_No.Text = "No"
        '
        'Groupb437
        '
        Me.Groupb437.BackColor = System.Drawing.Color.White
        Me.Groupb437.BorderColor = System.Drawing.Color.Black
        Me.Groupb437.Controls.Add(Me.Control_interrogacion_P84_01)
        Me.Groupb437.Controls.Add(Me.Radio_P84_01_Si)
        Me.Groupb437.Controls.Add(Me.Radio_P84_01_No)
        Me.Groupb437.Controls.Add(Me.Control_advertencia_P84_01)
        Me.Groupb437.Controls.Add(Me.Label339)
        Me.Groupb437.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb437.Location = New System.Drawing.Point(4, 20)
        Me.Groupb437.Name = "Groupb437"
        Me.Groupb437.Size = New System.Drawing.Size(793, 86)
        Me.Groupb437.TabIndex = 187
        Me.Groupb437.TabStop = False
        Me.Groupb437.Text = Nothing
        '
        'Control_interrogacion_P84_01
        '
        Me.Control_interrogacion_P84_01.BackColor = System.Drawing.Color.White
        Me.Control_interrogacion_P84_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_interrogacion_P84_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P84_01.Location = New System.Drawing.Point(762, 12)
        Me.Control_interrogacion_P84_01.mensaxe = "Para no tener que interrumpir el abastecimiento de agua durante los trabajos de m" & _
            "antenimiento, se recomienda la instalación de filtros retroenjuagables o de inst" & _
            "alaciones paralelas."
        Me.Control_interrogacion_P84_01.Name = "Control_interrogacion_P84_01"
        Me.Control_interrogacion_P84_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P84_01.TabIndex = 78
        '
        'Radio_P84_01_Si
        '
        Me.Radio_P84_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P84_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P84_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P84_01_Si.Checked = True
        Me.Radio_P84_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P84_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P84_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P84_01_Si.Name = "Radio_P84_01_Si"
        Me.Radio_P84_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P84_01_Si.TabIndex = 0
        Me.Radio_P84_01_Si.TabStop = True
        Me.Radio_P84_01_Si.Tag = "1"
        Me.Radio_P84_01_Si.Text = "Si"
        '
        'Radio_P84_01_No
        '
        Me.Radio_P84_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P84_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P84_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P84_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P84_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P84_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P84_01_No.Name = "Radio_P84_01_No"
        Me.Radio_P84_01_No.sAdvertencia = "Control_advertencia_P84_01"
        Me.Radio_P84_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P84_01_No.TabIndex = 1
        Me.Radio_P84_01_No.Tag = "2"
        Me.Radio_P84_01_No.Text = "No"
        '
        'Control_advertencia_P84_01
        '
        Me.Control_advertencia_P84_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P84_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P84_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P84_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P84_01.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P84_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.2.1 HS4)""."
        Me.Control_advertencia_P84_01.Name = "Control_advertencia_P84_01"
        Me.Control_advertencia_P84_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P84_01.TabIndex = 77
        Me.Control_advertencia_P84_01.Visible = False
        '
        'Label339
        '
        Me.Label339.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(8, 12)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(736, 30)
        Me.Label339.TabIndex = 73
        Me.Label339.Text = "¿El filtro se instalará antes del primer llenado de la instalación y se situará i" & _
            "nmediatamente delante del contador según el sentido de circulación del agua insta" & _
            "lándose únicamente filtros adecuados? (apartado 5.1.4.1  HS4)"
        '
        'Groupb438
        '
        Me.Groupb438.BackColor = System.Drawing.Color.White
        Me.Groupb438.BorderColor = System.Drawing.Color.Black
        Me.Groupb438.Controls.Add(Me.Control_advertencia_P84_02)
        Me.Groupb438.Controls.Add(Me.Radio_P84_02_Si)
        Me.Groupb438.Controls.Add(Me.Radio_P84_02_No)
        Me.Groupb438.Controls.Add(Me.Label340)
        Me.Groupb438.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb438.Location = New System.Drawing.Point(4, 103)
        Me.Groupb438.Name = "Groupb438"
        Me.Groupb438.Size = New System.Drawing.Size(793, 85)
        Me.Groupb438.TabIndex = 188
        Me.Groupb438.TabStop = False
        Me.Groupb438.Text = Nothing
        '
        'Control_advertencia_P84_02
        '
        Me.Control_advertencia_P84_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P84_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P84_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P84_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P84_02.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P84_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 5.1.4.3  HS4)""."
        Me.Control_advertencia_P84_02.Name = "Control_advertencia_P84_02"
        Me.Control_advertencia_P84_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P84_02.TabIndex = 79
        Me.Control_advertencia_P84_02.Visible = False
        '
        'Radio_P84_02_Si
        '
        Me.Radio_P84_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P84_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P84_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P84_02_Si.Checked = True
        Me.Radio_P84_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P84_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P84_02_Si.Location = New System.Drawing.Point(16, 45)
        Me.Radio_P84_02_Si.Name = "Radio_P84_02_Si"
        Me.Radio_P84_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P84_02_Si.TabIndex = 0
        Me.Radio_P84_02_Si.TabStop = True
        Me.Radio_P84_02_Si.Tag = "1"
        Me.Radio_P84_02_Si.Text = "Si"
        '
        'Radio_P84_02_No
        '
        Me.Radio_P84_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P84_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P84_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P84_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P84_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P84_02_No.Location = New System.Drawing.Point(16, 61)
        Me.Radio_P84_02_No.Name = "Radio_P84_02_No"
        Me.Radio_P84_02_No.sAdvertencia = "Control_advertencia_P84_02"
        Me.Radio_P84_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P84_02_No.TabIndex = 1
        Me.Radio_P84_02_No.Tag = "2"
        Me.Radio_P84_02_No.Text = "No"
        '
        'Label340
        '
        Me.Label340.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(8, 12)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(736, 30)
        Me.Label340.TabIndex = 73
        Me.Label340.Text = "¿Para no tener que interrumpir el abastecimiento de agua durante los trabajos de " & _
            "mantenimiento, se instalarán filtros retroenjuagables o de instalaciones paralela" & _
            "s? (apartado 5.1.4.3  HS4)"
        '
        'Groupb440
        '
        Me.Groupb440.BackColor = System.Drawing.Color.White
        Me.Groupb440.BorderColor = System.Drawing.Color.Black
        Me.Groupb440.Controls.Add(Me.Control_advertencia_P84_03)
        Me.Groupb440.Controls.Add(Me.Radio_P84_03_Si)
        Me.Groupb440.Controls.Add(Me.Radio_P84_03_No)
        Me.Groupb440.Controls.Add(Me.Label342)
        Me.Groupb440.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb440.Location = New System.Drawing.Point(4, 186)
        Me.Groupb440.Name = "Groupb440"
        Me.Groupb440.Size = New System.Drawing.Size(793, 85)
        Me.Groupb440.TabIndex = 191
        Me.Groupb440.TabStop = False
        Me.Groupb440.Text = Nothing
        '
        'Control_advertencia_P84_03
        '
        Me.Control_advertencia_P84_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P84_03.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P84_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P84_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P84_03.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P84_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 5.1.4.4  HS4)""."
        Me.Control_advertencia_P84_03.Name = "Control_advertencia_P84_03"
        Me.Control_advertencia_P84_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P84_03.TabIndex = 78
        Me.Control_advertencia_P84_03.Visible = False
        '
        'Radio_P84_03_Si
        '
        Me.Radio_P84_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P84_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P84_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P84_03_Si.Checked = True
        Me.Radio_P84_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P84_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P84_03_Si.Location = New System.Drawing.Point(16, 45)
        Me.Radio_P84_03_Si.Name = "Radio_P84_03_Si"
        Me.Radio_P84_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P84_03_Si.TabIndex = 0
        Me.Radio_P84_03_Si.TabStop = True
        Me.Radio_P84_03_Si.Tag = "1"
        Me.Radio_P84_03_Si.Text = "Si"
        '
        'Radio_P84_03_No
        '
        Me.Radio_P84_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P84_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P84_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P84_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P84_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P84_03_No.Location = New System.Drawing.Point(16, 61)
        Me.Radio_P84_03_No.Name = "Radio_P84_03_No"
        Me.Radio_P84_03_No.sAdvertencia = "Control_advertencia_P84_03"
        Me.Radio_P84_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P84_03_No.TabIndex = 1
        Me.Radio_P84_03_No.Tag = "2"
        Me.Radio_P84_03_No.Text = "No"
        '
        'Label342
        '
        Me.Label342.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(8, 12)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(736, 30)
        Me.Label342.TabIndex = 73
        Me.Label342.Text = "¿Se conectará una tubería con salida libre para la evacuación del agua del autoli" & _
            "mpiado? (apartado 5.1.4.4  HS4)"
        '
        'Groupb439
        '
        Me.Groupb439.BackColor = System.Drawing.Color.White
        Me.Groupb439.BorderColor = System.Drawing.Color.Black
        Me.Groupb439.Controls.Add(Me.Radio_P84_04_Si)
        Me.Groupb439.Controls.Add(Me.Radio_P84_04_No)
        Me.Groupb439.Controls.Add(Me.Label341)
        Me.Groupb439.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb439.Location = New System.Drawing.Point(4, 268)
        Me.Groupb439.Name = "Groupb439"
        Me.Groupb439.Size = New System.Drawing.Size(380, 100)
        Me.Groupb439.TabIndex = 189
        Me.Groupb439.TabStop = False
        Me.Groupb439.Text = Nothing
        '
        'Radio_P84_04_Si
        '
        Me.Radio_P84_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P84_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P84_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P84_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P84_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P84_04_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P84_04_Si.Name = "Radio_P84_04_Si"
        Me.Radio_P84_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P84_04_Si.sPanel = "TPanel_P84_01"
        Me.Radio_P84_04_Si.TabIndex = 0
        Me.Radio_P84_04_Si.Tag = "1"
        Me.Radio_P84_04_Si.Text = "Si"
        '
        'Radio_P84_04_No
        '
        Me.Radio_P84_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P84_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P84_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P84_04_No.Checked = True
        Me.Radio_P84_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P84_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P84_04_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P84_04_No.Name = "Radio_P84_04_No"
        Me.Radio_P84_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P84_04_No.TabIndex = 1
        Me.Radio_P84_04_No.TabStop = True
        Me.Radio_P84_04_No.Tag = "2"
        Me.Radio_P84_04_No.Text = "No"
        '
        'Label341
        '
        Me.Label341.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(8, 12)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(348, 44)
        Me.Label341.TabIndex = 73
        Me.Label341.Text = "¿Existe ampliación de instalaciones existentes o  cambio de tramos grandes de ins" & _
            "talación? (apartado 5.1.4.2  HS4)"
        '
        'Form_Codigo_Tecnico_DB_HS_S4
        '
        Me.Controls.Add(Me.Panel_DB_HS4_84)

    End Sub
End Class
