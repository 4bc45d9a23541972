Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx


    Private Sub Inicio_Panel_DB_HS_73()
        Me.Panel_DB_HS_73 = New System.Windows.Forms.Panel
        Me.Lbl_P73_01 = New System.Windows.Forms.Label
        Me.Groupb_P73_01 = New controles.Groupb
        Me.Groupb_P73_02 = New controles.Groupb
        Me.Groupb_P73_04 = New controles.Groupb
        Me.TPanel_P73_03_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P73_04_02 = New controles.Groupb
        Me.Radio_P73_03_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P73_03_Si_01_No = New controles.control_radio_flat
        Me.Label_P73_14 = New System.Windows.Forms.Label
        Me.Control_advertencia_P73_03 = New controles.control_advertencia
        Me.TPanel_P73_03 = New controles.TransPanel(Me.components)
        Me.Groupb_P73_04_01 = New controles.Groupb
        Me.Radio_P73_03_Si = New controles.control_radio_flat
        Me.Radio_P73_03_No = New controles.control_radio_flat
        Me.Label_P73_15 = New System.Windows.Forms.Label
        Me.Control_interrogacion_P73_01 = New controles.Control_interrogacion
        Me.Groupb_P73_03 = New controles.Groupb
        Me.TPanel_P73_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P73_01_01 = New controles.Groupb
        Me.Radio_P73_01_Si = New controles.control_radio_flat
        Me.Radio_P73_01_No = New controles.control_radio_flat
        Me.Label_P73_02 = New System.Windows.Forms.Label
        Me.TPanel_P73_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P73_01_02 = New controles.Groupb
        Me.Label_P73_12 = New System.Windows.Forms.Label
        Me.Label_P73_13 = New System.Windows.Forms.Label
        Me.Label_P73_11 = New System.Windows.Forms.Label
        Me.Label_P73_10 = New System.Windows.Forms.Label
        Me.Label_P73_09 = New System.Windows.Forms.Label
        Me.Label_P73_08 = New System.Windows.Forms.Label
        Me.Label_P73_07 = New System.Windows.Forms.Label
        Me.Label_P73_06 = New System.Windows.Forms.Label
        Me.Label_P73_05 = New System.Windows.Forms.Label
        Me.Label_P73_04 = New System.Windows.Forms.Label
        Me.Radio_P73_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P73_01_Si_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P73_01 = New controles.control_advertencia
        Me.Label_P73_03 = New System.Windows.Forms.Label
        Me.Panel_DB_HS_73.SuspendLayout()
        Me.Groupb_P73_01.SuspendLayout()
        Me.Groupb_P73_02.SuspendLayout()
        Me.Groupb_P73_04.SuspendLayout()
        Me.TPanel_P73_03_01.SuspendLayout()
        Me.Groupb_P73_04_02.SuspendLayout()
        Me.TPanel_P73_03.SuspendLayout()
        Me.Groupb_P73_04_01.SuspendLayout()
        Me.Groupb_P73_03.SuspendLayout()
        Me.TPanel_P73_01.SuspendLayout()
        Me.Groupb_P73_01_01.SuspendLayout()
        Me.TPanel_P73_01_01.SuspendLayout()
        Me.Groupb_P73_01_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_73
        '
        Me.Panel_DB_HS_73.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_73.Controls.Add(Me.Lbl_P73_01)
        Me.Panel_DB_HS_73.Controls.Add(Me.Groupb_P73_01)
        Me.Panel_DB_HS_73.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_73.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_73.Name = "Panel_DB_HS_73"
        Me.Panel_DB_HS_73.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_73.TabIndex = 480
        '
        'Lbl_P73_01
        '
        Me.Lbl_P73_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P73_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P73_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P73_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P73_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P73_01.Name = "Lbl_P73_01"
        Me.Lbl_P73_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P73_01.TabIndex = 128
        Me.Lbl_P73_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P73_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P73_01
        '
        Me.Groupb_P73_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P73_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P73_01.Controls.Add(Me.Groupb_P73_02)
        Me.Groupb_P73_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P73_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P73_01.Name = "Groupb_P73_01"
        Me.Groupb_P73_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P73_01.TabIndex = 139
        Me.Groupb_P73_01.TabStop = False
        Me.Groupb_P73_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P73_02
        '
        Me.Groupb_P73_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P73_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P73_02.Controls.Add(Me.Groupb_P73_04)
        Me.Groupb_P73_02.Controls.Add(Me.Groupb_P73_03)
        Me.Groupb_P73_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P73_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P73_02.Name = "Groupb_P73_02"
        Me.Groupb_P73_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P73_02.TabIndex = 167
        Me.Groupb_P73_02.TabStop = False
        Me.Groupb_P73_02.Text = "Cubiertas (artículo 5.1.4)"
        '
        'Groupb_P73_04
        '
        Me.Groupb_P73_04.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P73_04.Controls.Add(Me.TPanel_P73_03_01)
        Me.Groupb_P73_04.Controls.Add(Me.TPanel_P73_03)
        Me.Groupb_P73_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P73_04.Location = New System.Drawing.Point(4, 302)
        Me.Groupb_P73_04.Name = "Groupb_P73_04"
        Me.Groupb_P73_04.Size = New System.Drawing.Size(792, 124)
        Me.Groupb_P73_04.TabIndex = 148
        Me.Groupb_P73_04.TabStop = False
        Me.Groupb_P73_04.Text = "Condiciones de la cámara de aire ventilada (artículo 5.1.4.5)"
        '
        'TPanel_P73_03_01
        '
        Me.TPanel_P73_03_01.Alto_fijo = 77
        Me.TPanel_P73_03_01.Ancho_fijo = 379
        Me.TPanel_P73_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P73_03_01.Controls.Add(Me.Groupb_P73_04_02)
        Me.TPanel_P73_03_01.DATO10 = Nothing
        Me.TPanel_P73_03_01.DATO11 = Nothing
        Me.TPanel_P73_03_01.DATO11a = Nothing
        Me.TPanel_P73_03_01.DATO12 = Nothing
        Me.TPanel_P73_03_01.DATO3 = Nothing
        Me.TPanel_P73_03_01.DATO8 = Nothing
        Me.TPanel_P73_03_01.DATO9 = Nothing
        Me.TPanel_P73_03_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P73_03_01.Name = "TPanel_P73_03_01"
        Me.TPanel_P73_03_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P73_03_01.TabIndex = 180
        Me.TPanel_P73_03_01.Visible = False
        '
        'Groupb_P73_04_02
        '
        Me.Groupb_P73_04_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P73_04_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P73_04_02.Controls.Add(Me.Radio_P73_03_Si_01_Si)
        Me.Groupb_P73_04_02.Controls.Add(Me.Radio_P73_03_Si_01_No)
        Me.Groupb_P73_04_02.Controls.Add(Me.Label_P73_14)
        Me.Groupb_P73_04_02.Controls.Add(Me.Control_advertencia_P73_03)
        Me.Groupb_P73_04_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P73_04_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P73_04_02.Name = "Groupb_P73_04_02"
        Me.Groupb_P73_04_02.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P73_04_02.TabIndex = 166
        Me.Groupb_P73_04_02.TabStop = False
        Me.Groupb_P73_04_02.Text = Nothing
        '
        'Radio_P73_03_Si_01_Si
        '
        Me.Radio_P73_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P73_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P73_03_Si_01_Si.Checked = True
        Me.Radio_P73_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P73_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P73_03_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P73_03_Si_01_Si.Name = "Radio_P73_03_Si_01_Si"
        Me.Radio_P73_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P73_03_Si_01_Si.TabIndex = 0
        Me.Radio_P73_03_Si_01_Si.TabStop = True
        Me.Radio_P73_03_Si_01_Si.Tag = "1"
        Me.Radio_P73_03_Si_01_Si.Text = "Si"
        '
        'Radio_P73_03_Si_01_No
        '
        Me.Radio_P73_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P73_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P73_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P73_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P73_03_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P73_03_Si_01_No.Name = "Radio_P73_03_Si_01_No"
        Me.Radio_P73_03_Si_01_No.sAdvertencia = "Control_advertencia_P73_03"
        Me.Radio_P73_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P73_03_Si_01_No.TabIndex = 1
        Me.Radio_P73_03_Si_01_No.Tag = "2"
        Me.Radio_P73_03_Si_01_No.Text = "No"
        '
        'Label_P73_14
        '
        Me.Label_P73_14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P73_14.Location = New System.Drawing.Point(8, 12)
        Me.Label_P73_14.Name = "Label_P73_14"
        Me.Label_P73_14.Size = New System.Drawing.Size(356, 30)
        Me.Label_P73_14.TabIndex = 73
        Me.Label_P73_14.Text = "¿Durante la construcción de la cubierta se evitará que caigan cascotes, rebabas d" & _
            "e mortero y suciedad en la cámara de aire? (apartado 5.1.4.5)"
        '
        'Control_advertencia_P73_03
        '
        Me.Control_advertencia_P73_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P73_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P73_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P73_03.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P73_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P73_03.Name = "Control_advertencia_P73_03"
        Me.Control_advertencia_P73_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P73_03.TabIndex = 92
        Me.Control_advertencia_P73_03.Visible = False
        '
        'TPanel_P73_03
        '
        Me.TPanel_P73_03.Alto_fijo = 77
        Me.TPanel_P73_03.Ancho_fijo = 379
        Me.TPanel_P73_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P73_03.Controls.Add(Me.Groupb_P73_04_01)
        Me.TPanel_P73_03.DATO10 = Nothing
        Me.TPanel_P73_03.DATO11 = Nothing
        Me.TPanel_P73_03.DATO11a = Nothing
        Me.TPanel_P73_03.DATO12 = Nothing
        Me.TPanel_P73_03.DATO3 = Nothing
        Me.TPanel_P73_03.DATO8 = Nothing
        Me.TPanel_P73_03.DATO9 = Nothing
        Me.TPanel_P73_03.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P73_03.Name = "TPanel_P73_03"
        Me.TPanel_P73_03.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P73_03.TabIndex = 178
        '
        'Groupb_P73_04_01
        '
        Me.Groupb_P73_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P73_04_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P73_04_01.Controls.Add(Me.Radio_P73_03_Si)
        Me.Groupb_P73_04_01.Controls.Add(Me.Radio_P73_03_No)
        Me.Groupb_P73_04_01.Controls.Add(Me.Label_P73_15)
        Me.Groupb_P73_04_01.Controls.Add(Me.Control_interrogacion_P73_01)
        Me.Groupb_P73_04_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P73_04_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P73_04_01.Name = "Groupb_P73_04_01"
        Me.Groupb_P73_04_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P73_04_01.TabIndex = 166
        Me.Groupb_P73_04_01.TabStop = False
        Me.Groupb_P73_04_01.Text = Nothing
        '
        'Radio_P73_03_Si
        '
        Me.Radio_P73_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P73_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P73_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P73_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P73_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P73_03_Si.Name = "Radio_P73_03_Si"
        Me.Radio_P73_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P73_03_Si.sPanel = "TPanel_P73_03_01"
        Me.Radio_P73_03_Si.TabIndex = 0
        Me.Radio_P73_03_Si.Tag = "1"
        Me.Radio_P73_03_Si.Text = "Si"
        '
        'Radio_P73_03_No
        '
        Me.Radio_P73_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P73_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P73_03_No.Checked = True
        Me.Radio_P73_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P73_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P73_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P73_03_No.Name = "Radio_P73_03_No"
        Me.Radio_P73_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P73_03_No.TabIndex = 1
        Me.Radio_P73_03_No.TabStop = True
        Me.Radio_P73_03_No.Tag = "2"
        Me.Radio_P73_03_No.Text = "No"
        '
        'Label_P73_15
        '
        Me.Label_P73_15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P73_15.Location = New System.Drawing.Point(8, 12)
        Me.Label_P73_15.Name = "Label_P73_15"
        Me.Label_P73_15.Size = New System.Drawing.Size(342, 30)
        Me.Label_P73_15.TabIndex = 73
        Me.Label_P73_15.Text = "¿Existe cámara de aire ventilada? "
        '
        'Control_interrogacion_P73_01
        '
        Me.Control_interrogacion_P73_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P73_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P73_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P73_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P73_01.mensaxe = "Cámara de aire ventilada: espacio de separación en la sección constructiva de una " & _
            "fachada o de una cubierta que permite la difusión del vapor de agua a través de a" & _
            "berturas al exterior dispuestas de forma que se garantiza la ventilación cruzada."
        Me.Control_interrogacion_P73_01.Name = "Control_interrogacion_P73_01"
        Me.Control_interrogacion_P73_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P73_01.TabIndex = 102
        '
        'Groupb_P73_03
        '
        Me.Groupb_P73_03.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P73_03.Controls.Add(Me.TPanel_P73_01)
        Me.Groupb_P73_03.Controls.Add(Me.TPanel_P73_01_01)
        Me.Groupb_P73_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P73_03.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P73_03.Name = "Groupb_P73_03"
        Me.Groupb_P73_03.Size = New System.Drawing.Size(792, 274)
        Me.Groupb_P73_03.TabIndex = 144
        Me.Groupb_P73_03.TabStop = False
        Me.Groupb_P73_03.Text = "Condiciones de la impermeabilización (artículo 5.1.4.4)"
        '
        'TPanel_P73_01
        '
        Me.TPanel_P73_01.Alto_fijo = 77
        Me.TPanel_P73_01.Ancho_fijo = 379
        Me.TPanel_P73_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P73_01.Controls.Add(Me.Groupb_P73_01_01)
        Me.TPanel_P73_01.DATO10 = Nothing
        Me.TPanel_P73_01.DATO11 = Nothing
        Me.TPanel_P73_01.DATO11a = Nothing
        Me.TPanel_P73_01.DATO12 = Nothing
        Me.TPanel_P73_01.DATO3 = Nothing
        Me.TPanel_P73_01.DATO8 = Nothing
        Me.TPanel_P73_01.DATO9 = Nothing
        Me.TPanel_P73_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P73_01.Name = "TPanel_P73_01"
        Me.TPanel_P73_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P73_01.TabIndex = 178
        '
        'Groupb_P73_01_01
        '
        Me.Groupb_P73_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P73_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P73_01_01.Controls.Add(Me.Radio_P73_01_Si)
        Me.Groupb_P73_01_01.Controls.Add(Me.Radio_P73_01_No)
        Me.Groupb_P73_01_01.Controls.Add(Me.Label_P73_02)
        Me.Groupb_P73_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P73_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P73_01_01.Name = "Groupb_P73_01_01"
        Me.Groupb_P73_01_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P73_01_01.TabIndex = 166
        Me.Groupb_P73_01_01.TabStop = False
        Me.Groupb_P73_01_01.Text = Nothing
        '
        'Radio_P73_01_Si
        '
        Me.Radio_P73_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P73_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P73_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P73_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P73_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P73_01_Si.Name = "Radio_P73_01_Si"
        Me.Radio_P73_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P73_01_Si.sPanel = "TPanel_P73_01_01"
        Me.Radio_P73_01_Si.TabIndex = 0
        Me.Radio_P73_01_Si.Tag = "1"
        Me.Radio_P73_01_Si.Text = "Si"
        '
        'Radio_P73_01_No
        '
        Me.Radio_P73_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P73_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P73_01_No.Checked = True
        Me.Radio_P73_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P73_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P73_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P73_01_No.Name = "Radio_P73_01_No"
        Me.Radio_P73_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P73_01_No.TabIndex = 1
        Me.Radio_P73_01_No.TabStop = True
        Me.Radio_P73_01_No.Tag = "2"
        Me.Radio_P73_01_No.Text = "No"
        '
        'Label_P73_02
        '
        Me.Label_P73_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P73_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P73_02.Name = "Label_P73_02"
        Me.Label_P73_02.Size = New System.Drawing.Size(342, 30)
        Me.Label_P73_02.TabIndex = 73
        Me.Label_P73_02.Text = "¿Existe impermeabilización?"
        '
        'TPanel_P73_01_01
        '
        Me.TPanel_P73_01_01.Alto_fijo = 241
        Me.TPanel_P73_01_01.Ancho_fijo = 379
        Me.TPanel_P73_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P73_01_01.Controls.Add(Me.Groupb_P73_01_02)
        Me.TPanel_P73_01_01.DATO10 = Nothing
        Me.TPanel_P73_01_01.DATO11 = Nothing
        Me.TPanel_P73_01_01.DATO11a = Nothing
        Me.TPanel_P73_01_01.DATO12 = Nothing
        Me.TPanel_P73_01_01.DATO3 = Nothing
        Me.TPanel_P73_01_01.DATO8 = Nothing
        Me.TPanel_P73_01_01.DATO9 = Nothing
        Me.TPanel_P73_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P73_01_01.Name = "TPanel_P73_01_01"
        Me.TPanel_P73_01_01.Size = New System.Drawing.Size(379, 241)
        Me.TPanel_P73_01_01.TabIndex = 177
        Me.TPanel_P73_01_01.Visible = False
        '
        'Groupb_P73_01_02
        '
        Me.Groupb_P73_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P73_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P73_01_02.Controls.Add(Me.Label_P73_12)
        Me.Groupb_P73_01_02.Controls.Add(Me.Label_P73_13)
        Me.Groupb_P73_01_02.Controls.Add(Me.Label_P73_11)
        Me.Groupb_P73_01_02.Controls.Add(Me.Label_P73_10)
        Me.Groupb_P73_01_02.Controls.Add(Me.Label_P73_09)
        Me.Groupb_P73_01_02.Controls.Add(Me.Label_P73_08)
        Me.Groupb_P73_01_02.Controls.Add(Me.Label_P73_07)
        Me.Groupb_P73_01_02.Controls.Add(Me.Label_P73_06)
        Me.Groupb_P73_01_02.Controls.Add(Me.Label_P73_05)
        Me.Groupb_P73_01_02.Controls.Add(Me.Label_P73_04)
        Me.Groupb_P73_01_02.Controls.Add(Me.Radio_P73_01_Si_01_Si)
        Me.Groupb_P73_01_02.Controls.Add(Me.Radio_P73_01_Si_01_No)
        Me.Groupb_P73_01_02.Controls.Add(Me.Control_advertencia_P73_01)
        Me.Groupb_P73_01_02.Controls.Add(Me.Label_P73_03)
        Me.Groupb_P73_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P73_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P73_01_02.Name = "Groupb_P73_01_02"
        Me.Groupb_P73_01_02.Size = New System.Drawing.Size(380, 250)
        Me.Groupb_P73_01_02.TabIndex = 166
        Me.Groupb_P73_01_02.TabStop = False
        Me.Groupb_P73_01_02.Text = Nothing
        '
        'Label_P73_12
        '
        Me.Label_P73_12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P73_12.Location = New System.Drawing.Point(30, 178)
        Me.Label_P73_12.Name = "Label_P73_12"
        Me.Label_P73_12.Size = New System.Drawing.Size(348, 28)
        Me.Label_P73_12.TabIndex = 103
        Me.Label_P73_12.Text = "Los solapos deben quedar a favor de la corriente de agua y no deben quedar aline" & _
            "ados con los de las hileras contiguas."
        '
        'Label_P73_13
        '
        Me.Label_P73_13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P73_13.Location = New System.Drawing.Point(22, 178)
        Me.Label_P73_13.Name = "Label_P73_13"
        Me.Label_P73_13.Size = New System.Drawing.Size(12, 16)
        Me.Label_P73_13.TabIndex = 102
        Me.Label_P73_13.Text = "-"
        '
        'Label_P73_11
        '
        Me.Label_P73_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P73_11.Location = New System.Drawing.Point(30, 148)
        Me.Label_P73_11.Name = "Label_P73_11"
        Me.Label_P73_11.Size = New System.Drawing.Size(348, 28)
        Me.Label_P73_11.TabIndex = 101
        Me.Label_P73_11.Text = "Las distintas capas de la impermeabilización deben colocarse en la misma direcció" & _
            "n y a cubrejuntas."
        '
        'Label_P73_10
        '
        Me.Label_P73_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P73_10.Location = New System.Drawing.Point(22, 148)
        Me.Label_P73_10.Name = "Label_P73_10"
        Me.Label_P73_10.Size = New System.Drawing.Size(12, 16)
        Me.Label_P73_10.TabIndex = 100
        Me.Label_P73_10.Text = "-"
        '
        'Label_P73_09
        '
        Me.Label_P73_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P73_09.Location = New System.Drawing.Point(30, 118)
        Me.Label_P73_09.Name = "Label_P73_09"
        Me.Label_P73_09.Size = New System.Drawing.Size(348, 28)
        Me.Label_P73_09.TabIndex = 99
        Me.Label_P73_09.Text = "La impermeabilización debe colocarse en dirección perpendicular a la línea de máx" & _
            "ima pendiente."
        '
        'Label_P73_08
        '
        Me.Label_P73_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P73_08.Location = New System.Drawing.Point(22, 118)
        Me.Label_P73_08.Name = "Label_P73_08"
        Me.Label_P73_08.Size = New System.Drawing.Size(12, 16)
        Me.Label_P73_08.TabIndex = 98
        Me.Label_P73_08.Text = "-"
        '
        'Label_P73_07
        '
        Me.Label_P73_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P73_07.Location = New System.Drawing.Point(30, 88)
        Me.Label_P73_07.Name = "Label_P73_07"
        Me.Label_P73_07.Size = New System.Drawing.Size(348, 28)
        Me.Label_P73_07.TabIndex = 97
        Me.Label_P73_07.Text = "Deben Cuando se interrumpan los trabajos deben protegerse adecuadamente los mater" & _
            "iales.la fábrica."
        '
        'Label_P73_06
        '
        Me.Label_P73_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P73_06.Location = New System.Drawing.Point(22, 88)
        Me.Label_P73_06.Name = "Label_P73_06"
        Me.Label_P73_06.Size = New System.Drawing.Size(12, 16)
        Me.Label_P73_06.TabIndex = 96
        Me.Label_P73_06.Text = "-"
        '
        'Label_P73_05
        '
        Me.Label_P73_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P73_05.Location = New System.Drawing.Point(30, 44)
        Me.Label_P73_05.Name = "Label_P73_05"
        Me.Label_P73_05.Size = New System.Drawing.Size(348, 42)
        Me.Label_P73_05.TabIndex = 95
        Me.Label_P73_05.Text = "Las láminas deben aplicarse en unas condiciones térmicas ambientales que se encuen" & _
            "tren dentro de los márgenes prescritos en las correspondientes especificaciones " & _
            "de aplicación. "
        '
        'Label_P73_04
        '
        Me.Label_P73_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P73_04.Location = New System.Drawing.Point(22, 44)
        Me.Label_P73_04.Name = "Label_P73_04"
        Me.Label_P73_04.Size = New System.Drawing.Size(12, 16)
        Me.Label_P73_04.TabIndex = 94
        Me.Label_P73_04.Text = "-"
        '
        'Radio_P73_01_Si_01_Si
        '
        Me.Radio_P73_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P73_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P73_01_Si_01_Si.Checked = True
        Me.Radio_P73_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P73_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P73_01_Si_01_Si.Location = New System.Drawing.Point(16, 210)
        Me.Radio_P73_01_Si_01_Si.Name = "Radio_P73_01_Si_01_Si"
        Me.Radio_P73_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P73_01_Si_01_Si.TabIndex = 0
        Me.Radio_P73_01_Si_01_Si.TabStop = True
        Me.Radio_P73_01_Si_01_Si.Tag = "1"
        Me.Radio_P73_01_Si_01_Si.Text = "Si"
        '
        'Radio_P73_01_Si_01_No
        '
        Me.Radio_P73_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P73_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P73_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P73_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P73_01_Si_01_No.Location = New System.Drawing.Point(16, 226)
        Me.Radio_P73_01_Si_01_No.Name = "Radio_P73_01_Si_01_No"
        Me.Radio_P73_01_Si_01_No.sAdvertencia = "Control_advertencia_P73_01"
        Me.Radio_P73_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P73_01_Si_01_No.TabIndex = 1
        Me.Radio_P73_01_Si_01_No.Tag = "2"
        Me.Radio_P73_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P73_01
        '
        Me.Control_advertencia_P73_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P73_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P73_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P73_01.Location = New System.Drawing.Point(352, 222)
        Me.Control_advertencia_P73_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P73_01.Name = "Control_advertencia_P73_01"
        Me.Control_advertencia_P73_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P73_01.TabIndex = 74
        Me.Control_advertencia_P73_01.Visible = False
        '
        'Label_P73_03
        '
        Me.Label_P73_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P73_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P73_03.Name = "Label_P73_03"
        Me.Label_P73_03.Size = New System.Drawing.Size(342, 30)
        Me.Label_P73_03.TabIndex = 73
        Me.Label_P73_03.Text = "¿En la ejecución de la impermeabilización se cumplirán estas condiciones? (aparta" & _
            "do 5.1.4.4)"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_73)

    End Sub

End Class
