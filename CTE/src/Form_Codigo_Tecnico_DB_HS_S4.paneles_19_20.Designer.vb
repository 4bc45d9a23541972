Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()


        '
        'Groupb62
        '
        Me.Groupb62.Controls.Add(Me.Radio_P18_02_Si)
        Me.Groupb62.Controls.Add(Me.Radio_P18_02_No)
        Me.Groupb62.Controls.Add(Me.Lbl_P18_02)
        Me.Groupb62.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb62.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb62.Name = "Groupb62"
        Me.Groupb62.Size = New System.Drawing.Size(793, 72)
        Me.Groupb62.TabIndex = 166
        Me.Groupb62.TabStop = False
        Me.Groupb62.Text = Nothing
        '
        'Control_advertencia_P18_02
        '
        Me.Control_advertencia_P18_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P18_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P18_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P18_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P18_02.Location = New System.Drawing.Point(765, 44)
        Me.Control_advertencia_P18_02.mensaxe = "ADVERTENCIA: ""Debe alojarse en su interior""."
        Me.Control_advertencia_P18_02.Name = "Control_advertencia_P18_02"
        Me.Control_advertencia_P18_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P18_02.TabIndex = 182
        Me.Control_advertencia_P18_02.Visible = False
        '
        'Radio_P18_02_Si
        '
        Me.Radio_P18_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P18_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_02_Si.Checked = True
        Me.Radio_P18_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_02_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P18_02_Si.Name = "Radio_P18_02_Si"
        Me.Radio_P18_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P18_02_Si.TabIndex = 0
        Me.Radio_P18_02_Si.TabStop = True
        Me.Radio_P18_02_Si.Tag = "1"
        Me.Radio_P18_02_Si.Text = "Si"
        '
        'Radio_P18_02_No
        '
        Me.Radio_P18_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P18_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_02_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P18_02_No.Name = "Radio_P18_02_No"
        Me.Radio_P18_02_No.sAdvertencia = "Control_advertencia_P18_02"
        Me.Radio_P18_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P18_02_No.TabIndex = 1
        Me.Radio_P18_02_No.Tag = "2"
        Me.Radio_P18_02_No.Text = "No"
        '
        'Lbl_P18_02
        '
        Me.Lbl_P18_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P18_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P18_02.Name = "Lbl_P18_02"
        Me.Lbl_P18_02.Size = New System.Drawing.Size(750, 16)
        Me.Lbl_P18_02.TabIndex = 73
        Me.Lbl_P18_02.Text = "¿La llave de corte general se alojará en el interior el armario o arqueta del con" & _
            "tador general?"
        '
        'TPanel_P18_01
        '
        Me.TPanel_P18_01.Alto_fijo = 77
        Me.TPanel_P18_01.Ancho_fijo = 791
        Me.TPanel_P18_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P18_01.Controls.Add(Me.Groupb66)
        Me.TPanel_P18_01.DATO10 = Nothing
        Me.TPanel_P18_01.DATO11 = Nothing
        Me.TPanel_P18_01.DATO11a = Nothing
        Me.TPanel_P18_01.DATO12 = Nothing
        Me.TPanel_P18_01.DATO3 = Nothing
        Me.TPanel_P18_01.DATO8 = Nothing
        Me.TPanel_P18_01.DATO9 = Nothing
        Me.TPanel_P18_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P18_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P18_01.Name = "TPanel_P18_01"
        Me.TPanel_P18_01.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P18_01.TabIndex = 179
        '
        'Groupb66
        '
        Me.Groupb66.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb66.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb66.Controls.Add(Me.Control_advertencia_P18_01)
        Me.Groupb66.Controls.Add(Me.Radio_P18_01_Si)
        Me.Groupb66.Controls.Add(Me.Radio_P18_01_No)
        Me.Groupb66.Controls.Add(Me.Lbl_P18_01)
        Me.Groupb66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb66.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb66.Name = "Groupb66"
        Me.Groupb66.Size = New System.Drawing.Size(793, 86)
        Me.Groupb66.TabIndex = 166
        Me.Groupb66.TabStop = False
        Me.Groupb66.Text = Nothing
        '
        'Control_advertencia_P18_01
        '
        Me.Control_advertencia_P18_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P18_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P18_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P18_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P18_01.Location = New System.Drawing.Point(765, 58)
        Me.Control_advertencia_P18_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P18_01.Name = "Control_advertencia_P18_01"
        Me.Control_advertencia_P18_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P18_01.TabIndex = 183
        Me.Control_advertencia_P18_01.Visible = False
        '
        'Radio_P18_01_Si
        '
        Me.Radio_P18_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P18_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_01_Si.Checked = True
        Me.Radio_P18_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P18_01_Si.Name = "Radio_P18_01_Si"
        Me.Radio_P18_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P18_01_Si.TabIndex = 0
        Me.Radio_P18_01_Si.TabStop = True
        Me.Radio_P18_01_Si.Tag = "1"
        Me.Radio_P18_01_Si.Text = "Si"
        '
        'Radio_P18_01_No
        '
        Me.Radio_P18_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P18_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P18_01_No.Name = "Radio_P18_01_No"
        Me.Radio_P18_01_No.sAdvertencia = "Control_advertencia_P18_01"
        Me.Radio_P18_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P18_01_No.TabIndex = 1
        Me.Radio_P18_01_No.Tag = "2"
        Me.Radio_P18_01_No.Text = "No"
        '
        'Lbl_P18_01
        '
        Me.Lbl_P18_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P18_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P18_01.Name = "Lbl_P18_01"
        Me.Lbl_P18_01.Size = New System.Drawing.Size(750, 30)
        Me.Lbl_P18_01.TabIndex = 73
        Me.Lbl_P18_01.Text = "¿La llave de corte general servirá para interrumpir el suministro al edificio, y e" & _
            "stará situada dentro de la propiedad, en una zona de uso común, accesible para " & _
            "su manipulación y señalada adecuadamente para permitir su identificación? (aparta" & _
            "do 3.2.1.2.1 HS4)"
        '
        'Panel_DB_HS4_19
        '
        Me.Panel_DB_HS4_19.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_19.Controls.Add(Me.Lbl_P19_titulo)
        Me.Panel_DB_HS4_19.Controls.Add(Me.Groupb63)
        Me.Panel_DB_HS4_19.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_19.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_19.Name = "Panel_DB_HS4_19"
        Me.Panel_DB_HS4_19.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_19.TabIndex = 523
        '
        'Lbl_P19_titulo
        '
        Me.Lbl_P19_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P19_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P19_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P19_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P19_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P19_titulo.Name = "Lbl_P19_titulo"
        Me.Lbl_P19_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P19_titulo.TabIndex = 128
        Me.Lbl_P19_titulo.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Lbl_P19_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb63
        '
        Me.Groupb63.BackColor = System.Drawing.Color.White
        Me.Groupb63.BorderColor = System.Drawing.Color.Black
        Me.Groupb63.Controls.Add(Me.Groupb64)
        Me.Groupb63.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb63.Location = New System.Drawing.Point(4, 60)
        Me.Groupb63.Name = "Groupb63"
        Me.Groupb63.Size = New System.Drawing.Size(809, 456)
        Me.Groupb63.TabIndex = 139
        Me.Groupb63.TabStop = False
        Me.Groupb63.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb64
        '
        Me.Groupb64.BackColor = System.Drawing.Color.White
        Me.Groupb64.BorderColor = System.Drawing.Color.Black
        Me.Groupb64.Controls.Add(Me.TPanel_P19_05)
        Me.Groupb64.Controls.Add(Me.TPanel_P19_04)
        Me.Groupb64.Controls.Add(Me.TPanel_P19_03)
        Me.Groupb64.Controls.Add(Me.TPanel_P19_02)
        Me.Groupb64.Controls.Add(Me.TPanel_P19_01)
        Me.Groupb64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb64.Location = New System.Drawing.Point(4, 22)
        Me.Groupb64.Name = "Groupb64"
        Me.Groupb64.Size = New System.Drawing.Size(801, 430)
        Me.Groupb64.TabIndex = 167
        Me.Groupb64.TabStop = False
        Me.Groupb64.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.2 Instalación general)"
        '
        'TPanel_P19_05
        '
        Me.TPanel_P19_05.Alto_fijo = 63
        Me.TPanel_P19_05.Ancho_fijo = 791
        Me.TPanel_P19_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P19_05.Controls.Add(Me.Groupb70)
        Me.TPanel_P19_05.DATO10 = Nothing
        Me.TPanel_P19_05.DATO11 = Nothing
        Me.TPanel_P19_05.DATO11a = Nothing
        Me.TPanel_P19_05.DATO12 = Nothing
        Me.TPanel_P19_05.DATO3 = Nothing
        Me.TPanel_P19_05.DATO8 = Nothing
        Me.TPanel_P19_05.DATO9 = Nothing
        Me.TPanel_P19_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P19_05.Location = New System.Drawing.Point(5, 342)
        Me.TPanel_P19_05.Name = "TPanel_P19_05"
        Me.TPanel_P19_05.Size = New System.Drawing.Size(791, 63)
        Me.TPanel_P19_05.TabIndex = 185
        '
        'Groupb70
        '
        Me.Groupb70.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb70.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb70.Controls.Add(Me.Control_informacion_P19_01)
        Me.Groupb70.Controls.Add(Me.Control_advertencia_P19_05)
        Me.Groupb70.Controls.Add(Me.Radio_P19_05_No)
        Me.Groupb70.Controls.Add(Me.Label17)
        Me.Groupb70.Controls.Add(Me.Radio_P19_05_Si)
        Me.Groupb70.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb70.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb70.Name = "Groupb70"
        Me.Groupb70.Size = New System.Drawing.Size(793, 72)
        Me.Groupb70.TabIndex = 166
        Me.Groupb70.TabStop = False
        Me.Groupb70.Text = Nothing
        '
        'Control_informacion_P19_01
        '
        Me.Control_informacion_P19_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P19_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P19_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P19_01.Location = New System.Drawing.Point(762, 12)
        Me.Control_informacion_P19_01.Name = "Control_informacion_P19_01"
        Me.Control_informacion_P19_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P19_01.TabIndex = 184
        '
        'Control_advertencia_P19_05
        '
        Me.Control_advertencia_P19_05.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P19_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P19_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P19_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P19_05.Location = New System.Drawing.Point(764, 44)
        Me.Control_advertencia_P19_05.mensaxe = "ADVERTENCIA: ""Debe alojarse en su interior""."
        Me.Control_advertencia_P19_05.Name = "Control_advertencia_P19_05"
        Me.Control_advertencia_P19_05.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P19_05.TabIndex = 183
        Me.Control_advertencia_P19_05.Visible = False
        '
        'Radio_P19_05_No
        '
        Me.Radio_P19_05_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P19_05_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_05_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_05_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_05_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_05_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P19_05_No.Name = "Radio_P19_05_No"
        Me.Radio_P19_05_No.sAdvertencia = "Control_advertencia_P19_05"
        Me.Radio_P19_05_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_05_No.TabIndex = 1
        Me.Radio_P19_05_No.Tag = "2"
        Me.Radio_P19_05_No.Text = "No"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(754, 16)
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "¿El filtro de la instalación general se alojará en el interior el armario o arque" & _
            "ta del contador general?"
        '
        'Radio_P19_05_Si
        '
        Me.Radio_P19_05_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P19_05_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_05_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_05_Si.Checked = True
        Me.Radio_P19_05_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_05_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_05_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P19_05_Si.Name = "Radio_P19_05_Si"
        Me.Radio_P19_05_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_05_Si.TabIndex = 0
        Me.Radio_P19_05_Si.TabStop = True
        Me.Radio_P19_05_Si.Tag = "1"
        Me.Radio_P19_05_Si.Text = "Si"
        '
        'TPanel_P19_04
        '
        Me.TPanel_P19_04.Alto_fijo = 77
        Me.TPanel_P19_04.Ancho_fijo = 791
        Me.TPanel_P19_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P19_04.Controls.Add(Me.Groupb69)
        Me.TPanel_P19_04.DATO10 = Nothing
        Me.TPanel_P19_04.DATO11 = Nothing
        Me.TPanel_P19_04.DATO11a = Nothing
        Me.TPanel_P19_04.DATO12 = Nothing
        Me.TPanel_P19_04.DATO3 = Nothing
        Me.TPanel_P19_04.DATO8 = Nothing
        Me.TPanel_P19_04.DATO9 = Nothing
        Me.TPanel_P19_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P19_04.Location = New System.Drawing.Point(5, 260)
        Me.TPanel_P19_04.Name = "TPanel_P19_04"
        Me.TPanel_P19_04.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P19_04.TabIndex = 182
        '
        'Groupb69
        '
        Me.Groupb69.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb69.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb69.Controls.Add(Me.Control_advertencia_P19_04)
        Me.Groupb69.Controls.Add(Me.Radio_P19_04_Si)
        Me.Groupb69.Controls.Add(Me.Radio_P19_04_No)
        Me.Groupb69.Controls.Add(Me.Label11)
        Me.Groupb69.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb69.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb69.Name = "Groupb69"
        Me.Groupb69.Size = New System.Drawing.Size(793, 86)
        Me.Groupb69.TabIndex = 166
        Me.Groupb69.TabStop = False
        Me.Groupb69.Text = Nothing
        '
        'Control_advertencia_P19_04
        '
        Me.Control_advertencia_P19_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P19_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P19_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P19_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P19_04.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P19_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P19_04.Name = "Control_advertencia_P19_04"
        Me.Control_advertencia_P19_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P19_04.TabIndex = 183
        Me.Control_advertencia_P19_04.Visible = False
        '
        'Radio_P19_04_Si
        '
        Me.Radio_P19_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P19_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_04_Si.Checked = True
        Me.Radio_P19_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_04_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P19_04_Si.Name = "Radio_P19_04_Si"
        Me.Radio_P19_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_04_Si.TabIndex = 0
        Me.Radio_P19_04_Si.TabStop = True
        Me.Radio_P19_04_Si.Tag = "1"
        Me.Radio_P19_04_Si.Text = "Si"
        '
        'Radio_P19_04_No
        '
        Me.Radio_P19_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P19_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_04_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P19_04_No.Name = "Radio_P19_04_No"
        Me.Radio_P19_04_No.sAdvertencia = "Control_advertencia_P19_04"
        Me.Radio_P19_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_04_No.TabIndex = 1
        Me.Radio_P19_04_No.Tag = "2"
        Me.Radio_P19_04_No.Text = "No"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(4, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(754, 30)
        Me.Label11.TabIndex = 73
        Me.Label11.Text = "¿La situación del filtro será tal que permita realizar adecuadamente las operacio" & _
            "nes de limpieza y mantenimiento sin necesidad de corte de suministro? (apartado " & _
            "3.2.1.2.1 HS4)"
        '
        'TPanel_P19_03
        '
        Me.TPanel_P19_03.Alto_fijo = 77
        Me.TPanel_P19_03.Ancho_fijo = 791
        Me.TPanel_P19_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P19_03.Controls.Add(Me.Groupb68)
        Me.TPanel_P19_03.DATO10 = Nothing
        Me.TPanel_P19_03.DATO11 = Nothing
        Me.TPanel_P19_03.DATO11a = Nothing
        Me.TPanel_P19_03.DATO12 = Nothing
        Me.TPanel_P19_03.DATO3 = Nothing
        Me.TPanel_P19_03.DATO8 = Nothing
        Me.TPanel_P19_03.DATO9 = Nothing
        Me.TPanel_P19_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P19_03.Location = New System.Drawing.Point(5, 178)
        Me.TPanel_P19_03.Name = "TPanel_P19_03"
        Me.TPanel_P19_03.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P19_03.TabIndex = 181
        '
        'Groupb68
        '
        Me.Groupb68.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb68.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb68.Controls.Add(Me.Control_advertencia_P19_03)
        Me.Groupb68.Controls.Add(Me.Radio_P19_03_Si)
        Me.Groupb68.Controls.Add(Me.Radio_P19_03_No)
        Me.Groupb68.Controls.Add(Me.Label7)
        Me.Groupb68.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb68.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb68.Name = "Groupb68"
        Me.Groupb68.Size = New System.Drawing.Size(793, 86)
        Me.Groupb68.TabIndex = 166
        Me.Groupb68.TabStop = False
        Me.Groupb68.Text = Nothing
        '
        'Control_advertencia_P19_03
        '
        Me.Control_advertencia_P19_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P19_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P19_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P19_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P19_03.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P19_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P19_03.Name = "Control_advertencia_P19_03"
        Me.Control_advertencia_P19_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P19_03.TabIndex = 183
        Me.Control_advertencia_P19_03.Visible = False
        '
        'Radio_P19_03_Si
        '
        Me.Radio_P19_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P19_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_03_Si.Checked = True
        Me.Radio_P19_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P19_03_Si.Name = "Radio_P19_03_Si"
        Me.Radio_P19_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_03_Si.TabIndex = 0
        Me.Radio_P19_03_Si.TabStop = True
        Me.Radio_P19_03_Si.Tag = "1"
        Me.Radio_P19_03_Si.Text = "Si"
        '
        'Radio_P19_03_No
        '
        Me.Radio_P19_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P19_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P19_03_No.Name = "Radio_P19_03_No"
        Me.Radio_P19_03_No.sAdvertencia = "Control_advertencia_P19_03"
        Me.Radio_P19_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_03_No.TabIndex = 1
        Me.Radio_P19_03_No.Tag = "2"
        Me.Radio_P19_03_No.Text = "No"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(754, 30)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "¿El filtro será de tipo Y con un umbral de filtrado comprendido entre 25 y 50 µm" & _
            ", con malla de acero inoxidable y baño de plata, para evitar la formación de bac" & _
            "terias y autolimpiable? (apartado 3.2.1.2.1 HS4)"
        '
        'TPanel_P19_02
        '
        Me.TPanel_P19_02.Alto_fijo = 63
        Me.TPanel_P19_02.Ancho_fijo = 791
        Me.TPanel_P19_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P19_02.Controls.Add(Me.Groupb65)
        Me.TPanel_P19_02.DATO10 = Nothing
        Me.TPanel_P19_02.DATO11 = Nothing
        Me.TPanel_P19_02.DATO11a = Nothing
        Me.TPanel_P19_02.DATO12 = Nothing
        Me.TPanel_P19_02.DATO3 = Nothing
        Me.TPanel_P19_02.DATO8 = Nothing
        Me.TPanel_P19_02.DATO9 = Nothing
        Me.TPanel_P19_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P19_02.Location = New System.Drawing.Point(5, 110)
        Me.TPanel_P19_02.Name = "TPanel_P19_02"
        Me.TPanel_P19_02.Size = New System.Drawing.Size(791, 63)
        Me.TPanel_P19_02.TabIndex = 180
        '
        'Groupb65
        '
        Me.Groupb65.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb65.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb65.Controls.Add(Me.Control_interrogacion_P19_02)
        Me.Groupb65.Controls.Add(Me.Control_advertencia_P19_02)
        Me.Groupb65.Controls.Add(Me.Radio_P19_02_Si)
        Me.Groupb65.Controls.Add(Me.Radio_P19_02_No)
        Me.Groupb65.Controls.Add(Me.Label2)
        Me.Groupb65.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb65.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb65.Name = "Groupb65"
        Me.Groupb65.Size = New System.Drawing.Size(793, 72)
        Me.Groupb65.TabIndex = 166
        Me.Groupb65.TabStop = False
        Me.Groupb65.Text = Nothing
        '
        'Control_interrogacion_P19_02
        '
        Me.Control_interrogacion_P19_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P19_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P19_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P19_02.Location = New System.Drawing.Point(762, 12)
        Me.Control_interrogacion_P19_02.mensaxe = "Instalación general: conjunto de tuberías y elementos de control y regulación que " & _
            "enlazan la acometida con las instalaciones interiores particulares y las derivaci" & _
            "ones colectivas."
        Me.Control_interrogacion_P19_02.Name = "Control_interrogacion_P19_02"
        Me.Control_interrogacion_P19_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P19_02.TabIndex = 185
        '
        'Control_advertencia_P19_02
        '
        Me.Control_advertencia_P19_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P19_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P19_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P19_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P19_02.Location = New System.Drawing.Point(764, 44)
        Me.Control_advertencia_P19_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P19_02.Name = "Control_advertencia_P19_02"
        Me.Control_advertencia_P19_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P19_02.TabIndex = 183
        Me.Control_advertencia_P19_02.Visible = False
        '
        'Radio_P19_02_Si
        '
        Me.Radio_P19_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P19_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_02_Si.Checked = True
        Me.Radio_P19_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_02_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P19_02_Si.Name = "Radio_P19_02_Si"
        Me.Radio_P19_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_02_Si.TabIndex = 0
        Me.Radio_P19_02_Si.TabStop = True
        Me.Radio_P19_02_Si.Tag = "1"
        Me.Radio_P19_02_Si.Text = "Si"
        '
        'Radio_P19_02_No
        '
        Me.Radio_P19_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P19_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_02_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P19_02_No.Name = "Radio_P19_02_No"
        Me.Radio_P19_02_No.sAdvertencia = "Control_advertencia_P19_02"
        Me.Radio_P19_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_02_No.TabIndex = 1
        Me.Radio_P19_02_No.Tag = "2"
        Me.Radio_P19_02_No.Text = "No"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(754, 16)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "¿El filtro de la instalación general se instalará a continuación de la llave de c" & _
            "orte general? (apartado 3.2.1.2.1 HS4)"
        '
        'TPanel_P19_01
        '
        Me.TPanel_P19_01.Alto_fijo = 77
        Me.TPanel_P19_01.Ancho_fijo = 791
        Me.TPanel_P19_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P19_01.Controls.Add(Me.Groupb67)
        Me.TPanel_P19_01.DATO10 = Nothing
        Me.TPanel_P19_01.DATO11 = Nothing
        Me.TPanel_P19_01.DATO11a = Nothing
        Me.TPanel_P19_01.DATO12 = Nothing
        Me.TPanel_P19_01.DATO3 = Nothing
        Me.TPanel_P19_01.DATO8 = Nothing
        Me.TPanel_P19_01.DATO9 = Nothing
        Me.TPanel_P19_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P19_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P19_01.Name = "TPanel_P19_01"
        Me.TPanel_P19_01.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P19_01.TabIndex = 179
        '
        'Groupb67
        '
        Me.Groupb67.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb67.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb67.Controls.Add(Me.Control_interrogacion_P19_01)
        Me.Groupb67.Controls.Add(Me.Control_advertencia_P19_01)
        Me.Groupb67.Controls.Add(Me.Radio_P19_01_Si)
        Me.Groupb67.Controls.Add(Me.Radio_P19_01_No)
        Me.Groupb67.Controls.Add(Me.Lbl_P19_01)
        Me.Groupb67.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb67.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb67.Name = "Groupb67"
        Me.Groupb67.Size = New System.Drawing.Size(793, 86)
        Me.Groupb67.TabIndex = 166
        Me.Groupb67.TabStop = False
        Me.Groupb67.Text = Nothing
        '
        'Control_interrogacion_P19_01
        '
        Me.Control_interrogacion_P19_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P19_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P19_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P19_01.Location = New System.Drawing.Point(762, 12)
        Me.Control_interrogacion_P19_01.mensaxe = "Instalación general: conjunto de tuberías y elementos de control y regulación que " & _
            "enlazan la acometida con las instalaciones interiores particulares y las derivaci" & _
            "ones colectivas."
        Me.Control_interrogacion_P19_01.Name = "Control_interrogacion_P19_01"
        Me.Control_interrogacion_P19_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P19_01.TabIndex = 184
        '
        'Control_advertencia_P19_01
        '
        Me.Control_advertencia_P19_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P19_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P19_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P19_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P19_01.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P19_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P19_01.Name = "Control_advertencia_P19_01"
        Me.Control_advertencia_P19_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P19_01.TabIndex = 183
        Me.Control_advertencia_P19_01.Visible = False
        '
        'Radio_P19_01_Si
        '
        Me.Radio_P19_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P19_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_01_Si.Checked = True
        Me.Radio_P19_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P19_01_Si.Name = "Radio_P19_01_Si"
        Me.Radio_P19_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_01_Si.TabIndex = 0
        Me.Radio_P19_01_Si.TabStop = True
        Me.Radio_P19_01_Si.Tag = "1"
        Me.Radio_P19_01_Si.Text = "Si"
        '
        'Radio_P19_01_No
        '
        Me.Radio_P19_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P19_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P19_01_No.Name = "Radio_P19_01_No"
        Me.Radio_P19_01_No.sAdvertencia = "Control_advertencia_P19_01"
        Me.Radio_P19_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_01_No.TabIndex = 1
        Me.Radio_P19_01_No.Tag = "2"
        Me.Radio_P19_01_No.Text = "No"
        '
        'Lbl_P19_01
        '
        Me.Lbl_P19_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P19_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P19_01.Name = "Lbl_P19_01"
        Me.Lbl_P19_01.Size = New System.Drawing.Size(754, 30)
        Me.Lbl_P19_01.TabIndex = 73
        Me.Lbl_P19_01.Text = "¿El filtro de la instalación general retendrá los residuos del agua que puedan da" & _
            "r lugar a corrosiones en las canalizaciones metálicas? (apartado 3.2.1.2.1 HS4)"
        '
        'Panel_DB_HS4_20
        '
        Me.Panel_DB_HS4_20.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_20.Controls.Add(Me.Lbl_P20_titulo)
        Me.Panel_DB_HS4_20.Controls.Add(Me.Groupb71)
        Me.Panel_DB_HS4_20.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_20.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_20.Name = "Panel_DB_HS4_20"
        Me.Panel_DB_HS4_20.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_20.TabIndex = 524
        '
        'Lbl_P20_titulo
        '
        Me.Lbl_P20_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P20_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
