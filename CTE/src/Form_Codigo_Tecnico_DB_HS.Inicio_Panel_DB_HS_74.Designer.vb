Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    Private Sub Inicio_Panel_DB_HS_74()
        Me.Panel_DB_HS_74 = New System.Windows.Forms.Panel
        Me.Groupb_P74_02 = New controles.Groupb
        Me.Groupb_P74_02_01 = New controles.Groupb
        Me.Control_advertencia_P74_04 = New controles.control_advertencia
        Me.Radio_P74_04_Si = New controles.control_radio_flat
        Me.Radio_P74_04_No = New controles.control_radio_flat
        Me.Label_P74_05 = New System.Windows.Forms.Label
        Me.Lbl_P74_01 = New System.Windows.Forms.Label
        Me.Groupb_P74_01 = New controles.Groupb
        Me.Groupb_P74_01_01 = New controles.Groupb
        Me.Control_advertencia_P74_01 = New controles.control_advertencia
        Me.Radio_P74_01_Si = New controles.control_radio_flat
        Me.Radio_P74_01_No = New controles.control_radio_flat
        Me.Label_P74_02 = New System.Windows.Forms.Label
        Me.Control_informacion_P74_01 = New controles.Control_informacion
        Me.Groupb_P74_01_02 = New controles.Groupb
        Me.Control_advertencia_P74_02 = New controles.control_advertencia
        Me.Radio_P74_02_Si = New controles.control_radio_flat
        Me.Radio_P74_02_No = New controles.control_radio_flat
        Me.Label_P74_03 = New System.Windows.Forms.Label
        Me.Groupb_P74_01_03 = New controles.Groupb
        Me.Radio_P74_03_Si = New controles.control_radio_flat
        Me.Radio_P74_03_No = New controles.control_radio_flat
        Me.Control_advertencia_P74_03 = New controles.control_advertencia
        Me.Label_P74_04 = New System.Windows.Forms.Label
        Me.Panel_DB_HS_74.SuspendLayout()
        Me.Groupb_P74_02.SuspendLayout()
        Me.Groupb_P74_02_01.SuspendLayout()
        Me.Groupb_P74_01.SuspendLayout()
        Me.Groupb_P74_01_01.SuspendLayout()
        Me.Groupb_P74_01_02.SuspendLayout()
        Me.Groupb_P74_01_03.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_74
        '
        Me.Panel_DB_HS_74.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_74.Controls.Add(Me.Groupb_P74_02)
        Me.Panel_DB_HS_74.Controls.Add(Me.Lbl_P74_01)
        Me.Panel_DB_HS_74.Controls.Add(Me.Groupb_P74_01)
        Me.Panel_DB_HS_74.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_74.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_74.Name = "Panel_DB_HS_74"
        Me.Panel_DB_HS_74.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_74.TabIndex = 485
        '
        'Groupb_P74_02
        '
        Me.Groupb_P74_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P74_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P74_02.Controls.Add(Me.Groupb_P74_02_01)
        Me.Groupb_P74_02.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P74_02.Location = New System.Drawing.Point(4, 340)
        Me.Groupb_P74_02.Name = "Groupb_P74_02"
        Me.Groupb_P74_02.Size = New System.Drawing.Size(809, 180)
        Me.Groupb_P74_02.TabIndex = 140
        Me.Groupb_P74_02.TabStop = False
        Me.Groupb_P74_02.Text = "Control de la obra terminada (artículo 5.3)"
        '
        'Groupb_P74_02_01
        '
        Me.Groupb_P74_02_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P74_02_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P74_02_01.Controls.Add(Me.Control_advertencia_P74_04)
        Me.Groupb_P74_02_01.Controls.Add(Me.Radio_P74_04_Si)
        Me.Groupb_P74_02_01.Controls.Add(Me.Radio_P74_04_No)
        Me.Groupb_P74_02_01.Controls.Add(Me.Label_P74_05)
        Me.Groupb_P74_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P74_02_01.Location = New System.Drawing.Point(4, 20)
        Me.Groupb_P74_02_01.Name = "Groupb_P74_02_01"
        Me.Groupb_P74_02_01.Size = New System.Drawing.Size(380, 100)
        Me.Groupb_P74_02_01.TabIndex = 166
        Me.Groupb_P74_02_01.TabStop = False
        Me.Groupb_P74_02_01.Text = Nothing
        '
        'Control_advertencia_P74_04
        '
        Me.Control_advertencia_P74_04.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P74_04.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P74_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P74_04.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P74_04.mensaxe = "Advertencia:  ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P74_04.Name = "Control_advertencia_P74_04"
        Me.Control_advertencia_P74_04.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P74_04.TabIndex = 98
        Me.Control_advertencia_P74_04.Visible = False
        '
        'Radio_P74_04_Si
        '
        Me.Radio_P74_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_04_Si.Checked = True
        Me.Radio_P74_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_04_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P74_04_Si.Name = "Radio_P74_04_Si"
        Me.Radio_P74_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P74_04_Si.TabIndex = 0
        Me.Radio_P74_04_Si.TabStop = True
        Me.Radio_P74_04_Si.Tag = "1"
        Me.Radio_P74_04_Si.Text = "Si"
        '
        'Radio_P74_04_No
        '
        Me.Radio_P74_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_04_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P74_04_No.Name = "Radio_P74_04_No"
        Me.Radio_P74_04_No.sAdvertencia = "Control_advertencia_P74_04"
        Me.Radio_P74_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P74_04_No.TabIndex = 1
        Me.Radio_P74_04_No.Tag = "2"
        Me.Radio_P74_04_No.Text = "No"
        '
        'Label_P74_05
        '
        Me.Label_P74_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P74_05.Location = New System.Drawing.Point(8, 12)
        Me.Label_P74_05.Name = "Label_P74_05"
        Me.Label_P74_05.Size = New System.Drawing.Size(342, 44)
        Me.Label_P74_05.TabIndex = 73
        Me.Label_P74_05.Text = "¿En el control se seguirán los criterios indicados en el artículo 7.4 de la parte" & _
            " I del CTE. En esta sección del DB no se prescriben pruebas finales? (apartado 5." & _
            "3.1)"
        '
        'Lbl_P74_01
        '
        Me.Lbl_P74_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P74_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P74_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P74_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P74_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P74_01.Name = "Lbl_P74_01"
        Me.Lbl_P74_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P74_01.TabIndex = 128
        Me.Lbl_P74_01.Text = "Construcción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P74_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P74_01
        '
        Me.Groupb_P74_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P74_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P74_01.Controls.Add(Me.Groupb_P74_01_01)
        Me.Groupb_P74_01.Controls.Add(Me.Groupb_P74_01_02)
        Me.Groupb_P74_01.Controls.Add(Me.Groupb_P74_01_03)
        Me.Groupb_P74_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P74_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P74_01.Name = "Groupb_P74_01"
        Me.Groupb_P74_01.Size = New System.Drawing.Size(809, 274)
        Me.Groupb_P74_01.TabIndex = 139
        Me.Groupb_P74_01.TabStop = False
        Me.Groupb_P74_01.Text = "Control de la ejecución  (artículo 5.2)"
        '
        'Groupb_P74_01_01
        '
        Me.Groupb_P74_01_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P74_01_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P74_01_01.Controls.Add(Me.Control_advertencia_P74_01)
        Me.Groupb_P74_01_01.Controls.Add(Me.Radio_P74_01_Si)
        Me.Groupb_P74_01_01.Controls.Add(Me.Radio_P74_01_No)
        Me.Groupb_P74_01_01.Controls.Add(Me.Label_P74_02)
        Me.Groupb_P74_01_01.Controls.Add(Me.Control_informacion_P74_01)
        Me.Groupb_P74_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P74_01_01.Location = New System.Drawing.Point(4, 20)
        Me.Groupb_P74_01_01.Name = "Groupb_P74_01_01"
        Me.Groupb_P74_01_01.Size = New System.Drawing.Size(380, 144)
        Me.Groupb_P74_01_01.TabIndex = 166
        Me.Groupb_P74_01_01.TabStop = False
        Me.Groupb_P74_01_01.Text = Nothing
        '
        'Control_advertencia_P74_01
        '
        Me.Control_advertencia_P74_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P74_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P74_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P74_01.Location = New System.Drawing.Point(352, 116)
        Me.Control_advertencia_P74_01.mensaxe = "Advertencia:  ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P74_01.Name = "Control_advertencia_P74_01"
        Me.Control_advertencia_P74_01.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P74_01.TabIndex = 98
        Me.Control_advertencia_P74_01.Visible = False
        '
        'Radio_P74_01_Si
        '
        Me.Radio_P74_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_01_Si.Checked = True
        Me.Radio_P74_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_01_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P74_01_Si.Name = "Radio_P74_01_Si"
        Me.Radio_P74_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P74_01_Si.TabIndex = 0
        Me.Radio_P74_01_Si.TabStop = True
        Me.Radio_P74_01_Si.Tag = "1"
        Me.Radio_P74_01_Si.Text = "Si"
        '
        'Radio_P74_01_No
        '
        Me.Radio_P74_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_01_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P74_01_No.Name = "Radio_P74_01_No"
        Me.Radio_P74_01_No.sAdvertencia = "Control_advertencia_P74_01"
        Me.Radio_P74_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P74_01_No.TabIndex = 1
        Me.Radio_P74_01_No.Tag = "2"
        Me.Radio_P74_01_No.Text = "No"
        '
        'Label_P74_02
        '
        Me.Label_P74_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P74_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P74_02.Name = "Label_P74_02"
        Me.Label_P74_02.Size = New System.Drawing.Size(342, 88)
        Me.Label_P74_02.TabIndex = 73
        Me.Label_P74_02.Text = "¿El control de la ejecución de las obras se realizará de acuerdo con las especifi" & _
            "caciones del proyecto, sus anejos y modificaciones autorizados por el director d" & _
            "e obra y las instrucciones del director de la ejecución de la obra, conforme a l" & _
            "o indicado en el artículo 7.3 de la parte I del CTE y demás normativa vigente de" & _
            " aplicación? (apartado 5.2.1)"
        '
        'Control_informacion_P74_01
        '
        Me.Control_informacion_P74_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P74_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P74_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P74_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P74_01.Name = "Control_informacion_P74_01"
        Me.Control_informacion_P74_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P74_01.TabIndex = 99
        '
        'Groupb_P74_01_02
        '
        Me.Groupb_P74_01_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P74_01_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P74_01_02.Controls.Add(Me.Control_advertencia_P74_02)
        Me.Groupb_P74_01_02.Controls.Add(Me.Radio_P74_02_Si)
        Me.Groupb_P74_01_02.Controls.Add(Me.Radio_P74_02_No)
        Me.Groupb_P74_01_02.Controls.Add(Me.Label_P74_03)
        Me.Groupb_P74_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P74_01_02.Location = New System.Drawing.Point(425, 20)
        Me.Groupb_P74_01_02.Name = "Groupb_P74_01_02"
        Me.Groupb_P74_01_02.Size = New System.Drawing.Size(380, 142)
        Me.Groupb_P74_01_02.TabIndex = 167
        Me.Groupb_P74_01_02.TabStop = False
        Me.Groupb_P74_01_02.Text = Nothing
        '
        'Control_advertencia_P74_02
        '
        Me.Control_advertencia_P74_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P74_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P74_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P74_02.Location = New System.Drawing.Point(352, 114)
        Me.Control_advertencia_P74_02.mensaxe = "Advertencia:  ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P74_02.Name = "Control_advertencia_P74_02"
        Me.Control_advertencia_P74_02.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P74_02.TabIndex = 97
        Me.Control_advertencia_P74_02.Visible = False
        '
        'Radio_P74_02_Si
        '
        Me.Radio_P74_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_02_Si.Checked = True
        Me.Radio_P74_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_02_Si.Location = New System.Drawing.Point(16, 102)
        Me.Radio_P74_02_Si.Name = "Radio_P74_02_Si"
        Me.Radio_P74_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P74_02_Si.TabIndex = 0
        Me.Radio_P74_02_Si.TabStop = True
        Me.Radio_P74_02_Si.Tag = "1"
        Me.Radio_P74_02_Si.Text = "Si"
        '
        'Radio_P74_02_No
        '
        Me.Radio_P74_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_02_No.Location = New System.Drawing.Point(16, 118)
        Me.Radio_P74_02_No.Name = "Radio_P74_02_No"
        Me.Radio_P74_02_No.sAdvertencia = "Control_advertencia_P74_02"
        Me.Radio_P74_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P74_02_No.TabIndex = 1
        Me.Radio_P74_02_No.Tag = "2"
        Me.Radio_P74_02_No.Text = "No"
        '
        'Label_P74_03
        '
        Me.Label_P74_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P74_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P74_03.Name = "Label_P74_03"
        Me.Label_P74_03.Size = New System.Drawing.Size(342, 72)
        Me.Label_P74_03.TabIndex = 73
        Me.Label_P74_03.Text = "¿Cualquier modificación que pueda introducirse durante la ejecución de la obra qu" & _
            "edará en la documentación de la obra ejecutada sin que en ningún caso dejen de c" & _
            "umplirse las condiciones mínimas señaladas en este Documento Básico? (apartado 5" & _
            ".2.3)"
        '
        'Groupb_P74_01_03
        '
        Me.Groupb_P74_01_03.BackColor = System.Drawing.Color.White
        Me.Groupb_P74_01_03.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P74_01_03.Controls.Add(Me.Radio_P74_03_Si)
        Me.Groupb_P74_01_03.Controls.Add(Me.Radio_P74_03_No)
        Me.Groupb_P74_01_03.Controls.Add(Me.Control_advertencia_P74_03)
        Me.Groupb_P74_01_03.Controls.Add(Me.Label_P74_04)
        Me.Groupb_P74_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P74_01_03.Location = New System.Drawing.Point(4, 160)
        Me.Groupb_P74_01_03.Name = "Groupb_P74_01_03"
        Me.Groupb_P74_01_03.Size = New System.Drawing.Size(380, 110)
        Me.Groupb_P74_01_03.TabIndex = 168
        Me.Groupb_P74_01_03.TabStop = False
        Me.Groupb_P74_01_03.Text = Nothing
        '
        'Radio_P74_03_Si
        '
        Me.Radio_P74_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_03_Si.Checked = True
        Me.Radio_P74_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_03_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P74_03_Si.Name = "Radio_P74_03_Si"
        Me.Radio_P74_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P74_03_Si.TabIndex = 0
        Me.Radio_P74_03_Si.TabStop = True
        Me.Radio_P74_03_Si.Tag = "1"
        Me.Radio_P74_03_Si.Text = "Si"
        '
        'Radio_P74_03_No
        '
        Me.Radio_P74_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_03_No.Location = New System.Drawing.Point(16, 88)
        Me.Radio_P74_03_No.Name = "Radio_P74_03_No"
        Me.Radio_P74_03_No.sAdvertencia = "Control_advertencia_P74_03"
        Me.Radio_P74_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P74_03_No.TabIndex = 1
        Me.Radio_P74_03_No.Tag = "2"
        Me.Radio_P74_03_No.Text = "No"
        '
        'Control_advertencia_P74_03
        '
        Me.Control_advertencia_P74_03.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P74_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P74_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P74_03.Location = New System.Drawing.Point(352, 84)
        Me.Control_advertencia_P74_03.mensaxe = "Advertencia:  ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P74_03.Name = "Control_advertencia_P74_03"
        Me.Control_advertencia_P74_03.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P74_03.TabIndex = 98
        Me.Control_advertencia_P74_03.Visible = False
        '
        'Label_P74_04
        '
        Me.Label_P74_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P74_04.Location = New System.Drawing.Point(8, 12)
        Me.Label_P74_04.Name = "Label_P74_04"
        Me.Label_P74_04.Size = New System.Drawing.Size(342, 60)
        Me.Label_P74_04.TabIndex = 73
        Me.Label_P74_04.Text = "¿Se comprobará que la ejecución de la obra se realiza de acuerdo con los controle" & _
            "s y con la frecuencia de los mismos establecida en el pliego de condiciones del " & _
            "proyecto? (apartado 5.2.2)"
        '
        'Me
        '
        Me.Controls.Add(Me.Panel_DB_HS_74)

    End Sub

End Class
