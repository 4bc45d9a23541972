Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    Private Sub Inicio_Panel_DB_HS_56()
        Me.Panel_DB_HS_56 = New System.Windows.Forms.Panel
        Me.Lbl_P56_01 = New System.Windows.Forms.Label
        Me.Groupb_P56_01 = New controles.Groupb
        Me.Groupb_P56_02 = New controles.Groupb
        Me.TPanel_P56_02 = New controles.TransPanel(Me.components)
        Me.Groupb_P56_01_04 = New controles.Groupb
        Me.Control_interrogacion_P56_02 = New controles.Control_interrogacion
        Me.Radio_P56_02_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P56_02_Si_01_No = New controles.control_radio_flat
        Me.Label_P56_11 = New System.Windows.Forms.Label
        Me.Control_advertencia_P56_02 = New controles.control_advertencia
        Me.TPanel_P56_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P56_01_03 = New controles.Groupb
        Me.Control_interrogacion_P56_01 = New controles.Control_interrogacion
        Me.Radio_P56_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P56_01_Si_01_No = New controles.control_radio_flat
        Me.Label_P56_10 = New System.Windows.Forms.Label
        Me.Control_advertencia_P56_01 = New controles.control_advertencia
        Me.Control_informacion_P56_01 = New controles.Control_informacion
        Me.Groupb_P56_01_01 = New controles.Groupb
        Me.Radio_P56_01_Si = New controles.control_radio_flat
        Me.Radio_P56_01_No = New controles.control_radio_flat
        Me.Label_P56_02 = New System.Windows.Forms.Label
        Me.Groupb_P56_01_02 = New controles.Groupb
        Me.Radio_P56_02_Si = New controles.control_radio_flat
        Me.Radio_P56_02_No = New controles.control_radio_flat
        Me.Label_P56_03 = New System.Windows.Forms.Label
        Me.Panel_DB_HS_56.SuspendLayout()
        Me.Groupb_P56_01.SuspendLayout()
        Me.Groupb_P56_02.SuspendLayout()
        Me.TPanel_P56_02.SuspendLayout()
        Me.Groupb_P56_01_04.SuspendLayout()
        Me.TPanel_P56_01.SuspendLayout()
        Me.Groupb_P56_01_03.SuspendLayout()
        Me.Groupb_P56_01_01.SuspendLayout()
        Me.Groupb_P56_01_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_56
        '
        Me.Panel_DB_HS_56.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_56.Controls.Add(Me.Lbl_P56_01)
        Me.Panel_DB_HS_56.Controls.Add(Me.Groupb_P56_01)
        Me.Panel_DB_HS_56.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_56.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_56.Name = "Panel_DB_HS_56"
        Me.Panel_DB_HS_56.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_56.TabIndex = 464
        '
        'Lbl_P56_01
        '
        Me.Lbl_P56_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P56_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P56_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P56_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P56_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P56_01.Name = "Lbl_P56_01"
        Me.Lbl_P56_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P56_01.TabIndex = 128
        Me.Lbl_P56_01.Text = "Productos de construción (artículo 4). Sección HS 1 Protección frente a la humeda" & _
            "d"
        Me.Lbl_P56_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P56_01
        '
        Me.Groupb_P56_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P56_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P56_01.Controls.Add(Me.Groupb_P56_02)
        Me.Groupb_P56_01.Controls.Add(Me.Control_informacion_P56_01)
        Me.Groupb_P56_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P56_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P56_01.Name = "Groupb_P56_01"
        Me.Groupb_P56_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P56_01.TabIndex = 139
        Me.Groupb_P56_01.TabStop = False
        Me.Groupb_P56_01.Text = "Características exigibles a los productos  (artículo 4.1)"
        '
        'Groupb_P56_02
        '
        Me.Groupb_P56_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P56_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P56_02.Controls.Add(Me.TPanel_P56_02)
        Me.Groupb_P56_02.Controls.Add(Me.TPanel_P56_01)
        Me.Groupb_P56_02.Controls.Add(Me.Groupb_P56_01_01)
        Me.Groupb_P56_02.Controls.Add(Me.Groupb_P56_01_02)
        Me.Groupb_P56_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P56_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P56_02.Name = "Groupb_P56_02"
        Me.Groupb_P56_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P56_02.TabIndex = 167
        Me.Groupb_P56_02.TabStop = False
        Me.Groupb_P56_02.Text = "Componentes de la hoja principal de fachadas (artículo 4.1.2)"
        '
        'TPanel_P56_02
        '
        Me.TPanel_P56_02.Alto_fijo = 91
        Me.TPanel_P56_02.Ancho_fijo = 379
        Me.TPanel_P56_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P56_02.Controls.Add(Me.Groupb_P56_01_04)
        Me.TPanel_P56_02.DATO10 = Nothing
        Me.TPanel_P56_02.DATO11 = Nothing
        Me.TPanel_P56_02.DATO11a = Nothing
        Me.TPanel_P56_02.DATO12 = Nothing
        Me.TPanel_P56_02.DATO3 = Nothing
        Me.TPanel_P56_02.DATO8 = Nothing
        Me.TPanel_P56_02.DATO9 = Nothing
        Me.TPanel_P56_02.Location = New System.Drawing.Point(418, 168)
        Me.TPanel_P56_02.Name = "TPanel_P56_02"
        Me.TPanel_P56_02.Size = New System.Drawing.Size(379, 91)
        Me.TPanel_P56_02.TabIndex = 177
        Me.TPanel_P56_02.Visible = False
        '
        'Groupb_P56_01_04
        '
        Me.Groupb_P56_01_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P56_01_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P56_01_04.Controls.Add(Me.Control_interrogacion_P56_02)
        Me.Groupb_P56_01_04.Controls.Add(Me.Radio_P56_02_Si_01_Si)
        Me.Groupb_P56_01_04.Controls.Add(Me.Radio_P56_02_Si_01_No)
        Me.Groupb_P56_01_04.Controls.Add(Me.Label_P56_11)
        Me.Groupb_P56_01_04.Controls.Add(Me.Control_advertencia_P56_02)
        Me.Groupb_P56_01_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P56_01_04.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P56_01_04.Name = "Groupb_P56_01_04"
        Me.Groupb_P56_01_04.Size = New System.Drawing.Size(380, 100)
        Me.Groupb_P56_01_04.TabIndex = 166
        Me.Groupb_P56_01_04.TabStop = False
        Me.Groupb_P56_01_04.Text = Nothing
        '
        'Control_interrogacion_P56_02
        '
        Me.Control_interrogacion_P56_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P56_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P56_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P56_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P56_02.mensaxe = "Absorción: retención de un gas o vapor por un líquido o de un líquido por un sóli" & _
            "do."
        Me.Control_interrogacion_P56_02.Name = "Control_interrogacion_P56_02"
        Me.Control_interrogacion_P56_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P56_02.TabIndex = 100
        '
        'Radio_P56_02_Si_01_Si
        '
        Me.Radio_P56_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_02_Si_01_Si.Checked = True
        Me.Radio_P56_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P56_02_Si_01_Si.Name = "Radio_P56_02_Si_01_Si"
        Me.Radio_P56_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_02_Si_01_Si.TabIndex = 0
        Me.Radio_P56_02_Si_01_Si.TabStop = True
        Me.Radio_P56_02_Si_01_Si.Tag = "1"
        Me.Radio_P56_02_Si_01_Si.Text = "Si"
        '
        'Radio_P56_02_Si_01_No
        '
        Me.Radio_P56_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P56_02_Si_01_No.Name = "Radio_P56_02_Si_01_No"
        Me.Radio_P56_02_Si_01_No.sAdvertencia = "Control_advertencia_P56_02"
        Me.Radio_P56_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_02_Si_01_No.TabIndex = 1
        Me.Radio_P56_02_Si_01_No.Tag = "2"
        Me.Radio_P56_02_Si_01_No.Text = "No"
        '
        'Label_P56_11
        '
        Me.Label_P56_11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P56_11.Location = New System.Drawing.Point(8, 12)
        Me.Label_P56_11.Name = "Label_P56_11"
        Me.Label_P56_11.Size = New System.Drawing.Size(338, 44)
        Me.Label_P56_11.TabIndex = 73
        Me.Label_P56_11.Text = "¿Cuando la hoja principal es de ladrillo o de bloque sin revestimiento exterior, l" & _
            "os ladrillos y los bloques serán caravista? (apartado 4.1.2.4)"
        '
        'Control_advertencia_P56_02
        '
        Me.Control_advertencia_P56_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P56_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P56_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P56_02.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P56_02.mensaxe = "Advertencia:  ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P56_02.Name = "Control_advertencia_P56_02"
        Me.Control_advertencia_P56_02.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P56_02.TabIndex = 97
        Me.Control_advertencia_P56_02.Visible = False
        '
        'TPanel_P56_01
        '
        Me.TPanel_P56_01.Alto_fijo = 135
        Me.TPanel_P56_01.Ancho_fijo = 379
        Me.TPanel_P56_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P56_01.Controls.Add(Me.Groupb_P56_01_03)
        Me.TPanel_P56_01.DATO10 = Nothing
        Me.TPanel_P56_01.DATO11 = Nothing
        Me.TPanel_P56_01.DATO11a = Nothing
        Me.TPanel_P56_01.DATO12 = Nothing
        Me.TPanel_P56_01.DATO3 = Nothing
        Me.TPanel_P56_01.DATO8 = Nothing
        Me.TPanel_P56_01.DATO9 = Nothing
        Me.TPanel_P56_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P56_01.Name = "TPanel_P56_01"
        Me.TPanel_P56_01.Size = New System.Drawing.Size(379, 135)
        Me.TPanel_P56_01.TabIndex = 176
        Me.TPanel_P56_01.Visible = False
        '
        'Groupb_P56_01_03
        '
        Me.Groupb_P56_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P56_01_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P56_01_03.Controls.Add(Me.Control_interrogacion_P56_01)
        Me.Groupb_P56_01_03.Controls.Add(Me.Radio_P56_01_Si_01_Si)
        Me.Groupb_P56_01_03.Controls.Add(Me.Radio_P56_01_Si_01_No)
        Me.Groupb_P56_01_03.Controls.Add(Me.Label_P56_10)
        Me.Groupb_P56_01_03.Controls.Add(Me.Control_advertencia_P56_01)
        Me.Groupb_P56_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P56_01_03.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P56_01_03.Name = "Groupb_P56_01_03"
        Me.Groupb_P56_01_03.Size = New System.Drawing.Size(380, 144)
        Me.Groupb_P56_01_03.TabIndex = 166
        Me.Groupb_P56_01_03.TabStop = False
        Me.Groupb_P56_01_03.Text = Nothing
        '
        'Control_interrogacion_P56_01
        '
        Me.Control_interrogacion_P56_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P56_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P56_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P56_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P56_01.mensaxe = "Succión: capacidad de imbibición de agua por capilaridad de un producto mediante i" & _
            "nmersión parcial en un período corto de tiempo."
        Me.Control_interrogacion_P56_01.Name = "Control_interrogacion_P56_01"
        Me.Control_interrogacion_P56_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P56_01.TabIndex = 100
        '
        'Radio_P56_01_Si_01_Si
        '
        Me.Radio_P56_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_01_Si_01_Si.Checked = True
        Me.Radio_P56_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_01_Si_01_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P56_01_Si_01_Si.Name = "Radio_P56_01_Si_01_Si"
        Me.Radio_P56_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_01_Si_01_Si.TabIndex = 0
        Me.Radio_P56_01_Si_01_Si.TabStop = True
        Me.Radio_P56_01_Si_01_Si.Tag = "1"
        Me.Radio_P56_01_Si_01_Si.Text = "Si"
        '
        'Radio_P56_01_Si_01_No
        '
        Me.Radio_P56_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_01_Si_01_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P56_01_Si_01_No.Name = "Radio_P56_01_Si_01_No"
        Me.Radio_P56_01_Si_01_No.sAdvertencia = "Control_advertencia_P56_01"
        Me.Radio_P56_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_01_Si_01_No.TabIndex = 1
        Me.Radio_P56_01_Si_01_No.Tag = "2"
        Me.Radio_P56_01_Si_01_No.Text = "No"
        '
        'Label_P56_10
        '
        Me.Label_P56_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P56_10.Location = New System.Drawing.Point(8, 12)
        Me.Label_P56_10.Name = "Label_P56_10"
        Me.Label_P56_10.Size = New System.Drawing.Size(342, 88)
        Me.Label_P56_10.TabIndex = 73
        Me.Label_P56_10.Text = "¿Cuando la hoja principal sea de bloque de hormigón visto, el valor medio del coe" & _
            "ficiente de succión de los bloques medido según el ensayo de UNE EN 772 11:2001 " & _
            "y UNE EN 772-11:2001/A1:2006 y para un tiempo de 10 minutos será como máximo 3 [" & _
            "g/(m²•s)] y el valor individual del coeficiente debe ser como máximo 4,2 [g/(m²•" & _
            "s)]? (apartado 4.1.2.3)"
        '
        'Control_advertencia_P56_01
        '
        Me.Control_advertencia_P56_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P56_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P56_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P56_01.Location = New System.Drawing.Point(350, 118)
        Me.Control_advertencia_P56_01.mensaxe = "Advertencia:  ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P56_01.Name = "Control_advertencia_P56_01"
        Me.Control_advertencia_P56_01.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P56_01.TabIndex = 98
        Me.Control_advertencia_P56_01.Visible = False
        '
        'Control_informacion_P56_01
        '
        Me.Control_informacion_P56_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P56_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P56_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P56_01.Location = New System.Drawing.Point(430, 18)
        Me.Control_informacion_P56_01.Name = "Control_informacion_P56_01"
        Me.Control_informacion_P56_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P56_01.TabIndex = 170
        Me.Control_informacion_P56_01.BringToFront()
        '
        'Groupb_P56_01_01
        '
        Me.Groupb_P56_01_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P56_01_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P56_01_01.Controls.Add(Me.Radio_P56_01_Si)
        Me.Groupb_P56_01_01.Controls.Add(Me.Radio_P56_01_No)
        Me.Groupb_P56_01_01.Controls.Add(Me.Label_P56_02)
        Me.Groupb_P56_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P56_01_01.Location = New System.Drawing.Point(4, 20)
        Me.Groupb_P56_01_01.Name = "Groupb_P56_01_01"
        Me.Groupb_P56_01_01.Size = New System.Drawing.Size(380, 144)
        Me.Groupb_P56_01_01.TabIndex = 166
        Me.Groupb_P56_01_01.TabStop = False
        Me.Groupb_P56_01_01.Text = Nothing
        '
        'Radio_P56_01_Si
        '
        Me.Radio_P56_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_01_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P56_01_Si.Name = "Radio_P56_01_Si"
        Me.Radio_P56_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_01_Si.sPanel = "TPanel_P56_01"
        Me.Radio_P56_01_Si.TabIndex = 0
        Me.Radio_P56_01_Si.Tag = "1"
        Me.Radio_P56_01_Si.Text = "Si"
        '
        'Radio_P56_01_No
        '
        Me.Radio_P56_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_01_No.Checked = True
        Me.Radio_P56_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_01_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P56_01_No.Name = "Radio_P56_01_No"
        Me.Radio_P56_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_01_No.TabIndex = 1
        Me.Radio_P56_01_No.TabStop = True
        Me.Radio_P56_01_No.Tag = "2"
        Me.Radio_P56_01_No.Text = "No"
        '
        'Label_P56_02
        '
        Me.Label_P56_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P56_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P56_02.Name = "Label_P56_02"
        Me.Label_P56_02.Size = New System.Drawing.Size(342, 58)
        Me.Label_P56_02.TabIndex = 73
        Me.Label_P56_02.Text = "¿Existen hojas principales de bloque de hormigón visto? "
        '
        'Groupb_P56_01_02
        '
        Me.Groupb_P56_01_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P56_01_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P56_01_02.Controls.Add(Me.Radio_P56_02_Si)
        Me.Groupb_P56_01_02.Controls.Add(Me.Radio_P56_02_No)
        Me.Groupb_P56_01_02.Controls.Add(Me.Label_P56_03)
        Me.Groupb_P56_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P56_01_02.Location = New System.Drawing.Point(4, 160)
        Me.Groupb_P56_01_02.Name = "Groupb_P56_01_02"
        Me.Groupb_P56_01_02.Size = New System.Drawing.Size(380, 100)
        Me.Groupb_P56_01_02.TabIndex = 167
        Me.Groupb_P56_01_02.TabStop = False
        Me.Groupb_P56_01_02.Text = Nothing
        '
        'Radio_P56_02_Si
        '
        Me.Radio_P56_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P56_02_Si.Name = "Radio_P56_02_Si"
        Me.Radio_P56_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_02_Si.sPanel = "TPanel_P56_02"
        Me.Radio_P56_02_Si.TabIndex = 0
        Me.Radio_P56_02_Si.Tag = "1"
        Me.Radio_P56_02_Si.Text = "Si"
        '
        'Radio_P56_02_No
        '
        Me.Radio_P56_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_02_No.Checked = True
        Me.Radio_P56_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P56_02_No.Name = "Radio_P56_02_No"
        Me.Radio_P56_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_02_No.TabIndex = 1
        Me.Radio_P56_02_No.TabStop = True
        Me.Radio_P56_02_No.Tag = "2"
        Me.Radio_P56_02_No.Text = "No"
        '
        'Label_P56_03
        '
        Me.Label_P56_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P56_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P56_03.Name = "Label_P56_03"
        Me.Label_P56_03.Size = New System.Drawing.Size(342, 44)
        Me.Label_P56_03.TabIndex = 73
        Me.Label_P56_03.Text = "¿Existen hojas principales de ladrillo o de bloque sin revestimiento exterior? "
        '
        'Me
        '
        Me.Controls.Add(Me.Panel_DB_HS_56)
    End Sub

End Class
