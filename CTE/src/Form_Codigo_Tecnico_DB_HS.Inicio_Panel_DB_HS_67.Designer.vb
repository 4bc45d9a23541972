Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

#Region " Windows Form Designer generated code "

    Private Sub Inicio_Panel_DB_HS_67()
        Me.Panel_DB_HS_67 = New System.Windows.Forms.Panel
        Me.Lbl_P67_01 = New System.Windows.Forms.Label
        Me.Groupb_P67_01 = New controles.Groupb
        Me.Groupb_P67_02 = New controles.Groupb
        Me.Groupb_P67_05 = New controles.Groupb
        Me.TPanel_P67_03_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P67_05_02 = New controles.Groupb
        Me.Label_P67_11 = New System.Windows.Forms.Label
        Me.Label_P67_10 = New System.Windows.Forms.Label
        Me.Radio_P67_03_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P67_03_Si_01_No = New controles.control_radio_flat
        Me.Label_P67_07 = New System.Windows.Forms.Label
        Me.Label_P67_08 = New System.Windows.Forms.Label
        Me.Label_P67_09 = New System.Windows.Forms.Label
        Me.Control_advertencia_P67_03 = New controles.control_advertencia
        Me.TPanel_P67_03 = New controles.TransPanel(Me.components)
        Me.Groupb_P67_05_01 = New controles.Groupb
        Me.Radio_P67_03_Si = New controles.control_radio_flat
        Me.Radio_P67_03_No = New controles.control_radio_flat
        Me.Label_P67_06 = New System.Windows.Forms.Label
        Me.Groupb_P67_04 = New controles.Groupb
        Me.TPanel_P67_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P67_04_02 = New controles.Groupb
        Me.Radio_P67_02_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P67_02_Si_01_No = New controles.control_radio_flat
        Me.Label_P67_05 = New System.Windows.Forms.Label
        Me.Control_advertencia_P67_02 = New controles.control_advertencia
        Me.TPanel_P67_02 = New controles.TransPanel(Me.components)
        Me.Groupb_P67_04_01 = New controles.Groupb
        Me.Radio_P67_02_Si = New controles.control_radio_flat
        Me.Radio_P67_02_No = New controles.control_radio_flat
        Me.Label_P67_04 = New System.Windows.Forms.Label
        Me.Groupb_P67_03 = New controles.Groupb
        Me.TPanel_P67_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P67_01_02 = New controles.Groupb
        Me.Radio_P67_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P67_01_Si_01_No = New controles.control_radio_flat
        Me.Label_P67_03 = New System.Windows.Forms.Label
        Me.Control_advertencia_P67_01 = New controles.control_advertencia
        Me.TPanel_P67_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P67_01_01 = New controles.Groupb
        Me.Radio_P67_01_Si = New controles.control_radio_flat
        Me.Radio_P67_01_No = New controles.control_radio_flat
        Me.Label_P67_02 = New System.Windows.Forms.Label
        Me.Panel_DB_HS_67.SuspendLayout()
        Me.Groupb_P67_01.SuspendLayout()
        Me.Groupb_P67_02.SuspendLayout()
        Me.Groupb_P67_05.SuspendLayout()
        Me.TPanel_P67_03_01.SuspendLayout()
        Me.Groupb_P67_05_02.SuspendLayout()
        Me.TPanel_P67_03.SuspendLayout()
        Me.Groupb_P67_05_01.SuspendLayout()
        Me.Groupb_P67_04.SuspendLayout()
        Me.TPanel_P67_02_01.SuspendLayout()
        Me.Groupb_P67_04_02.SuspendLayout()
        Me.TPanel_P67_02.SuspendLayout()
        Me.Groupb_P67_04_01.SuspendLayout()
        Me.Groupb_P67_03.SuspendLayout()
        Me.TPanel_P67_01_01.SuspendLayout()
        Me.Groupb_P67_01_02.SuspendLayout()
        Me.TPanel_P67_01.SuspendLayout()
        Me.Groupb_P67_01_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_67
        '
        Me.Panel_DB_HS_67.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_67.Controls.Add(Me.Lbl_P67_01)
        Me.Panel_DB_HS_67.Controls.Add(Me.Groupb_P67_01)
        Me.Panel_DB_HS_67.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_67.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_67.Name = "Panel_DB_HS_67"
        Me.Panel_DB_HS_67.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_67.TabIndex = 475
        '
        'Lbl_P67_01
        '
        Me.Lbl_P67_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P67_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P67_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P67_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P67_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P67_01.Name = "Lbl_P67_01"
        Me.Lbl_P67_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P67_01.TabIndex = 128
        Me.Lbl_P67_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P67_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P67_01
        '
        Me.Groupb_P67_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P67_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P67_01.Controls.Add(Me.Groupb_P67_02)
        Me.Groupb_P67_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P67_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P67_01.Name = "Groupb_P67_01"
        Me.Groupb_P67_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P67_01.TabIndex = 139
        Me.Groupb_P67_01.TabStop = False
        Me.Groupb_P67_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P67_02
        '
        Me.Groupb_P67_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P67_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P67_02.Controls.Add(Me.Groupb_P67_05)
        Me.Groupb_P67_02.Controls.Add(Me.Groupb_P67_04)
        Me.Groupb_P67_02.Controls.Add(Me.Groupb_P67_03)
        Me.Groupb_P67_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P67_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P67_02.Name = "Groupb_P67_02"
        Me.Groupb_P67_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P67_02.TabIndex = 167
        Me.Groupb_P67_02.TabStop = False
        Me.Groupb_P67_02.Text = "Suelos (artículo 5.1.2)"
        '
        'Groupb_P67_05
        '
        Me.Groupb_P67_05.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P67_05.Controls.Add(Me.TPanel_P67_03_01)
        Me.Groupb_P67_05.Controls.Add(Me.TPanel_P67_03)
        Me.Groupb_P67_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P67_05.Location = New System.Drawing.Point(4, 252)
        Me.Groupb_P67_05.Name = "Groupb_P67_05"
        Me.Groupb_P67_05.Size = New System.Drawing.Size(792, 174)
        Me.Groupb_P67_05.TabIndex = 146
        Me.Groupb_P67_05.TabStop = False
        Me.Groupb_P67_05.Text = "Condiciones del hormigón de limpieza (artículo 5.1.2.4)"
        '
        'TPanel_P67_03_01
        '
        Me.TPanel_P67_03_01.Alto_fijo = 141
        Me.TPanel_P67_03_01.Ancho_fijo = 379
        Me.TPanel_P67_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P67_03_01.Controls.Add(Me.Groupb_P67_05_02)
        Me.TPanel_P67_03_01.DATO10 = Nothing
        Me.TPanel_P67_03_01.DATO11 = Nothing
        Me.TPanel_P67_03_01.DATO11a = Nothing
        Me.TPanel_P67_03_01.DATO12 = Nothing
        Me.TPanel_P67_03_01.DATO3 = Nothing
        Me.TPanel_P67_03_01.DATO8 = Nothing
        Me.TPanel_P67_03_01.DATO9 = Nothing
        Me.TPanel_P67_03_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P67_03_01.Name = "TPanel_P67_03_01"
        Me.TPanel_P67_03_01.Size = New System.Drawing.Size(379, 141)
        Me.TPanel_P67_03_01.TabIndex = 180
        Me.TPanel_P67_03_01.Visible = False
        '
        'Groupb_P67_05_02
        '
        Me.Groupb_P67_05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P67_05_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P67_05_02.Controls.Add(Me.Label_P67_11)
        Me.Groupb_P67_05_02.Controls.Add(Me.Label_P67_10)
        Me.Groupb_P67_05_02.Controls.Add(Me.Radio_P67_03_Si_01_Si)
        Me.Groupb_P67_05_02.Controls.Add(Me.Radio_P67_03_Si_01_No)
        Me.Groupb_P67_05_02.Controls.Add(Me.Label_P67_07)
        Me.Groupb_P67_05_02.Controls.Add(Me.Label_P67_08)
        Me.Groupb_P67_05_02.Controls.Add(Me.Label_P67_09)
        Me.Groupb_P67_05_02.Controls.Add(Me.Control_advertencia_P67_03)
        Me.Groupb_P67_05_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P67_05_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P67_05_02.Name = "Groupb_P67_05_02"
        Me.Groupb_P67_05_02.Size = New System.Drawing.Size(380, 150)
        Me.Groupb_P67_05_02.TabIndex = 166
        Me.Groupb_P67_05_02.TabStop = False
        Me.Groupb_P67_05_02.Text = Nothing
        '
        'Label_P67_11
        '
        Me.Label_P67_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P67_11.Location = New System.Drawing.Point(28, 70)
        Me.Label_P67_11.Name = "Label_P67_11"
        Me.Label_P67_11.Size = New System.Drawing.Size(348, 40)
        Me.Label_P67_11.TabIndex = 94
        Me.Label_P67_11.Text = "Cuando deba colocarse una lamina impermeabilizante sobre el hormigón de limpieza " & _
            "del suelo o de la cimentación, la superficie de dicho hormigón debe allanarse."
        '
        'Label_P67_10
        '
        Me.Label_P67_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P67_10.Location = New System.Drawing.Point(20, 70)
        Me.Label_P67_10.Name = "Label_P67_10"
        Me.Label_P67_10.Size = New System.Drawing.Size(12, 16)
        Me.Label_P67_10.TabIndex = 93
        Me.Label_P67_10.Text = "-"
        '
        'Radio_P67_03_Si_01_Si
        '
        Me.Radio_P67_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_03_Si_01_Si.Checked = True
        Me.Radio_P67_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_03_Si_01_Si.Location = New System.Drawing.Point(16, 112)
        Me.Radio_P67_03_Si_01_Si.Name = "Radio_P67_03_Si_01_Si"
        Me.Radio_P67_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P67_03_Si_01_Si.TabIndex = 0
        Me.Radio_P67_03_Si_01_Si.TabStop = True
        Me.Radio_P67_03_Si_01_Si.Tag = "1"
        Me.Radio_P67_03_Si_01_Si.Text = "Si"
        '
        'Radio_P67_03_Si_01_No
        '
        Me.Radio_P67_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_03_Si_01_No.Location = New System.Drawing.Point(16, 128)
        Me.Radio_P67_03_Si_01_No.Name = "Radio_P67_03_Si_01_No"
        Me.Radio_P67_03_Si_01_No.sAdvertencia = "Control_advertencia_P67_03"
        Me.Radio_P67_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P67_03_Si_01_No.TabIndex = 1
        Me.Radio_P67_03_Si_01_No.Tag = "2"
        Me.Radio_P67_03_Si_01_No.Text = "No"
        '
        'Label_P67_07
        '
        Me.Label_P67_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P67_07.Location = New System.Drawing.Point(8, 12)
        Me.Label_P67_07.Name = "Label_P67_07"
        Me.Label_P67_07.Size = New System.Drawing.Size(342, 30)
        Me.Label_P67_07.TabIndex = 73
        Me.Label_P67_07.Text = "¿En la ejecución del hormigón de limpieza se cumplirán estas condiciones? (aparta" & _
            "do 5.1.2.4)"
        '
        'Label_P67_08
        '
        Me.Label_P67_08.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P67_08.Location = New System.Drawing.Point(30, 42)
        Me.Label_P67_08.Name = "Label_P67_08"
        Me.Label_P67_08.Size = New System.Drawing.Size(342, 28)
        Me.Label_P67_08.TabIndex = 89
        Me.Label_P67_08.Text = "El terreno inferior de las soleras y placas drenadas debe compactarse y tener com" & _
            "o mínimo una pendiente del 1%."
        '
        'Label_P67_09
        '
        Me.Label_P67_09.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P67_09.Location = New System.Drawing.Point(22, 42)
        Me.Label_P67_09.Name = "Label_P67_09"
        Me.Label_P67_09.Size = New System.Drawing.Size(12, 16)
        Me.Label_P67_09.TabIndex = 88
        Me.Label_P67_09.Text = "-"
        '
        'Control_advertencia_P67_03
        '
        Me.Control_advertencia_P67_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P67_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P67_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P67_03.Location = New System.Drawing.Point(352, 124)
        Me.Control_advertencia_P67_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P67_03.Name = "Control_advertencia_P67_03"
        Me.Control_advertencia_P67_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P67_03.TabIndex = 92
        Me.Control_advertencia_P67_03.Visible = False
        '
        'TPanel_P67_03
        '
        Me.TPanel_P67_03.Alto_fijo = 141
        Me.TPanel_P67_03.Ancho_fijo = 379
        Me.TPanel_P67_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P67_03.Controls.Add(Me.Groupb_P67_05_01)
        Me.TPanel_P67_03.DATO10 = Nothing
        Me.TPanel_P67_03.DATO11 = Nothing
        Me.TPanel_P67_03.DATO11a = Nothing
        Me.TPanel_P67_03.DATO12 = Nothing
        Me.TPanel_P67_03.DATO3 = Nothing
        Me.TPanel_P67_03.DATO8 = Nothing
        Me.TPanel_P67_03.DATO9 = Nothing
        Me.TPanel_P67_03.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P67_03.Name = "TPanel_P67_03"
        Me.TPanel_P67_03.Size = New System.Drawing.Size(379, 141)
        Me.TPanel_P67_03.TabIndex = 178
        '
        'Groupb_P67_05_01
        '
        Me.Groupb_P67_05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P67_05_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P67_05_01.Controls.Add(Me.Radio_P67_03_Si)
        Me.Groupb_P67_05_01.Controls.Add(Me.Radio_P67_03_No)
        Me.Groupb_P67_05_01.Controls.Add(Me.Label_P67_06)
        Me.Groupb_P67_05_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P67_05_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P67_05_01.Name = "Groupb_P67_05_01"
        Me.Groupb_P67_05_01.Size = New System.Drawing.Size(380, 150)
        Me.Groupb_P67_05_01.TabIndex = 166
        Me.Groupb_P67_05_01.TabStop = False
        Me.Groupb_P67_05_01.Text = Nothing
        '
        'Radio_P67_03_Si
        '
        Me.Radio_P67_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_03_Si.Location = New System.Drawing.Point(16, 112)
        Me.Radio_P67_03_Si.Name = "Radio_P67_03_Si"
        Me.Radio_P67_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P67_03_Si.sPanel = "TPanel_P67_03_01"
        Me.Radio_P67_03_Si.TabIndex = 0
        Me.Radio_P67_03_Si.Tag = "1"
        Me.Radio_P67_03_Si.Text = "Si"
        '
        'Radio_P67_03_No
        '
        Me.Radio_P67_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_03_No.Checked = True
        Me.Radio_P67_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_03_No.Location = New System.Drawing.Point(16, 128)
        Me.Radio_P67_03_No.Name = "Radio_P67_03_No"
        Me.Radio_P67_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P67_03_No.TabIndex = 1
        Me.Radio_P67_03_No.TabStop = True
        Me.Radio_P67_03_No.Tag = "2"
        Me.Radio_P67_03_No.Text = "No"
        '
        'Label_P67_06
        '
        Me.Label_P67_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P67_06.Location = New System.Drawing.Point(8, 12)
        Me.Label_P67_06.Name = "Label_P67_06"
        Me.Label_P67_06.Size = New System.Drawing.Size(342, 84)
        Me.Label_P67_06.TabIndex = 73
        Me.Label_P67_06.Text = "¿Existe hormigón de limpieza?"
        '
        'Groupb_P67_04
        '
        Me.Groupb_P67_04.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P67_04.Controls.Add(Me.TPanel_P67_02_01)
        Me.Groupb_P67_04.Controls.Add(Me.TPanel_P67_02)
        Me.Groupb_P67_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P67_04.Location = New System.Drawing.Point(4, 130)
        Me.Groupb_P67_04.Name = "Groupb_P67_04"
        Me.Groupb_P67_04.Size = New System.Drawing.Size(792, 118)
        Me.Groupb_P67_04.TabIndex = 145
        Me.Groupb_P67_04.TabStop = False
        Me.Groupb_P67_04.Text = "Condiciones de las arquetas (artículo 5.1.2.3)"
        '
        'TPanel_P67_02_01
        '
        Me.TPanel_P67_02_01.Alto_fijo = 85
        Me.TPanel_P67_02_01.Ancho_fijo = 379
        Me.TPanel_P67_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P67_02_01.Controls.Add(Me.Groupb_P67_04_02)
        Me.TPanel_P67_02_01.DATO10 = Nothing
        Me.TPanel_P67_02_01.DATO11 = Nothing
        Me.TPanel_P67_02_01.DATO11a = Nothing
        Me.TPanel_P67_02_01.DATO12 = Nothing
        Me.TPanel_P67_02_01.DATO3 = Nothing
        Me.TPanel_P67_02_01.DATO8 = Nothing
        Me.TPanel_P67_02_01.DATO9 = Nothing
        Me.TPanel_P67_02_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P67_02_01.Name = "TPanel_P67_02_01"
        Me.TPanel_P67_02_01.Size = New System.Drawing.Size(379, 85)
        Me.TPanel_P67_02_01.TabIndex = 179
        Me.TPanel_P67_02_01.Visible = False
        '
        'Groupb_P67_04_02
        '
        Me.Groupb_P67_04_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P67_04_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P67_04_02.Controls.Add(Me.Radio_P67_02_Si_01_Si)
        Me.Groupb_P67_04_02.Controls.Add(Me.Radio_P67_02_Si_01_No)
        Me.Groupb_P67_04_02.Controls.Add(Me.Label_P67_05)
        Me.Groupb_P67_04_02.Controls.Add(Me.Control_advertencia_P67_02)
        Me.Groupb_P67_04_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P67_04_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P67_04_02.Name = "Groupb_P67_04_02"
        Me.Groupb_P67_04_02.Size = New System.Drawing.Size(380, 94)
        Me.Groupb_P67_04_02.TabIndex = 166
        Me.Groupb_P67_04_02.TabStop = False
        Me.Groupb_P67_04_02.Text = Nothing
        '
        'Radio_P67_02_Si_01_Si
        '
        Me.Radio_P67_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_02_Si_01_Si.Checked = True
        Me.Radio_P67_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_02_Si_01_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P67_02_Si_01_Si.Name = "Radio_P67_02_Si_01_Si"
        Me.Radio_P67_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P67_02_Si_01_Si.TabIndex = 0
        Me.Radio_P67_02_Si_01_Si.TabStop = True
        Me.Radio_P67_02_Si_01_Si.Tag = "1"
        Me.Radio_P67_02_Si_01_Si.Text = "Si"
        '
        'Radio_P67_02_Si_01_No
        '
        Me.Radio_P67_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_02_Si_01_No.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P67_02_Si_01_No.Name = "Radio_P67_02_Si_01_No"
        Me.Radio_P67_02_Si_01_No.sAdvertencia = "Control_advertencia_P67_02"
        Me.Radio_P67_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P67_02_Si_01_No.TabIndex = 1
        Me.Radio_P67_02_Si_01_No.Tag = "2"
        Me.Radio_P67_02_Si_01_No.Text = "No"
        '
        'Label_P67_05
        '
        Me.Label_P67_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P67_05.Location = New System.Drawing.Point(8, 12)
        Me.Label_P67_05.Name = "Label_P67_05"
        Me.Label_P67_05.Size = New System.Drawing.Size(342, 44)
        Me.Label_P67_05.TabIndex = 73
        Me.Label_P67_05.Text = "¿Se sellarán todas las tapas de arquetas al propio marco mediante bandas de cauch" & _
            "o o similares que permitan el registro? (apartado 5.1.2.3)"
        '
        'Control_advertencia_P67_02
        '
        Me.Control_advertencia_P67_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P67_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P67_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P67_02.Location = New System.Drawing.Point(352, 68)
        Me.Control_advertencia_P67_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P67_02.Name = "Control_advertencia_P67_02"
        Me.Control_advertencia_P67_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P67_02.TabIndex = 92
        Me.Control_advertencia_P67_02.Visible = False
        '
        'TPanel_P67_02
        '
        Me.TPanel_P67_02.Alto_fijo = 85
        Me.TPanel_P67_02.Ancho_fijo = 379
        Me.TPanel_P67_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P67_02.Controls.Add(Me.Groupb_P67_04_01)
        Me.TPanel_P67_02.DATO10 = Nothing
        Me.TPanel_P67_02.DATO11 = Nothing
        Me.TPanel_P67_02.DATO11a = Nothing
        Me.TPanel_P67_02.DATO12 = Nothing
        Me.TPanel_P67_02.DATO3 = Nothing
        Me.TPanel_P67_02.DATO8 = Nothing
        Me.TPanel_P67_02.DATO9 = Nothing
        Me.TPanel_P67_02.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P67_02.Name = "TPanel_P67_02"
        Me.TPanel_P67_02.Size = New System.Drawing.Size(379, 85)
        Me.TPanel_P67_02.TabIndex = 178
        '
        'Groupb_P67_04_01
        '
        Me.Groupb_P67_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P67_04_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P67_04_01.Controls.Add(Me.Radio_P67_02_Si)
        Me.Groupb_P67_04_01.Controls.Add(Me.Radio_P67_02_No)
        Me.Groupb_P67_04_01.Controls.Add(Me.Label_P67_04)
        Me.Groupb_P67_04_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P67_04_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P67_04_01.Name = "Groupb_P67_04_01"
        Me.Groupb_P67_04_01.Size = New System.Drawing.Size(380, 94)
        Me.Groupb_P67_04_01.TabIndex = 166
        Me.Groupb_P67_04_01.TabStop = False
        Me.Groupb_P67_04_01.Text = Nothing
        '
        'Radio_P67_02_Si
        '
        Me.Radio_P67_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_02_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P67_02_Si.Name = "Radio_P67_02_Si"
        Me.Radio_P67_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P67_02_Si.sPanel = "TPanel_P67_02_01"
        Me.Radio_P67_02_Si.TabIndex = 0
        Me.Radio_P67_02_Si.Tag = "1"
        Me.Radio_P67_02_Si.Text = "Si"
        '
        'Radio_P67_02_No
        '
        Me.Radio_P67_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_02_No.Checked = True
        Me.Radio_P67_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_02_No.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P67_02_No.Name = "Radio_P67_02_No"
        Me.Radio_P67_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P67_02_No.TabIndex = 1
        Me.Radio_P67_02_No.TabStop = True
        Me.Radio_P67_02_No.Tag = "2"
        Me.Radio_P67_02_No.Text = "No"
        '
        'Label_P67_04
        '
        Me.Label_P67_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P67_04.Location = New System.Drawing.Point(8, 12)
        Me.Label_P67_04.Name = "Label_P67_04"
        Me.Label_P67_04.Size = New System.Drawing.Size(342, 40)
        Me.Label_P67_04.TabIndex = 73
        Me.Label_P67_04.Text = "¿Existen arquetas?"
        '
        'Groupb_P67_03
        '
        Me.Groupb_P67_03.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P67_03.Controls.Add(Me.TPanel_P67_01_01)
        Me.Groupb_P67_03.Controls.Add(Me.TPanel_P67_01)
        Me.Groupb_P67_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P67_03.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P67_03.Name = "Groupb_P67_03"
        Me.Groupb_P67_03.Size = New System.Drawing.Size(792, 104)
        Me.Groupb_P67_03.TabIndex = 144
        Me.Groupb_P67_03.TabStop = False
        Me.Groupb_P67_03.Text = "Condiciones de los pasatubos (artículo 5.1.2.1)"
        '
        'TPanel_P67_01_01
        '
        Me.TPanel_P67_01_01.Alto_fijo = 71
        Me.TPanel_P67_01_01.Ancho_fijo = 379
        Me.TPanel_P67_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P67_01_01.Controls.Add(Me.Groupb_P67_01_02)
        Me.TPanel_P67_01_01.DATO10 = Nothing
        Me.TPanel_P67_01_01.DATO11 = Nothing
        Me.TPanel_P67_01_01.DATO11a = Nothing
        Me.TPanel_P67_01_01.DATO12 = Nothing
        Me.TPanel_P67_01_01.DATO3 = Nothing
        Me.TPanel_P67_01_01.DATO8 = Nothing
        Me.TPanel_P67_01_01.DATO9 = Nothing
        Me.TPanel_P67_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P67_01_01.Name = "TPanel_P67_01_01"
        Me.TPanel_P67_01_01.Size = New System.Drawing.Size(379, 71)
        Me.TPanel_P67_01_01.TabIndex = 179
        Me.TPanel_P67_01_01.Visible = False
        '
        'Groupb_P67_01_02
        '
        Me.Groupb_P67_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P67_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P67_01_02.Controls.Add(Me.Radio_P67_01_Si_01_Si)
        Me.Groupb_P67_01_02.Controls.Add(Me.Radio_P67_01_Si_01_No)
        Me.Groupb_P67_01_02.Controls.Add(Me.Label_P67_03)
        Me.Groupb_P67_01_02.Controls.Add(Me.Control_advertencia_P67_01)
        Me.Groupb_P67_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P67_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P67_01_02.Name = "Groupb_P67_01_02"
        Me.Groupb_P67_01_02.Size = New System.Drawing.Size(380, 80)
        Me.Groupb_P67_01_02.TabIndex = 166
        Me.Groupb_P67_01_02.TabStop = False
        Me.Groupb_P67_01_02.Text = Nothing
        '
        'Radio_P67_01_Si_01_Si
        '
        Me.Radio_P67_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_01_Si_01_Si.Checked = True
        Me.Radio_P67_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_01_Si_01_Si.Location = New System.Drawing.Point(16, 42)
        Me.Radio_P67_01_Si_01_Si.Name = "Radio_P67_01_Si_01_Si"
        Me.Radio_P67_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P67_01_Si_01_Si.TabIndex = 0
        Me.Radio_P67_01_Si_01_Si.TabStop = True
        Me.Radio_P67_01_Si_01_Si.Tag = "1"
        Me.Radio_P67_01_Si_01_Si.Text = "Si"
        '
        'Radio_P67_01_Si_01_No
        '
        Me.Radio_P67_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_01_Si_01_No.Location = New System.Drawing.Point(16, 58)
        Me.Radio_P67_01_Si_01_No.Name = "Radio_P67_01_Si_01_No"
        Me.Radio_P67_01_Si_01_No.sAdvertencia = "Control_advertencia_P67_01"
        Me.Radio_P67_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P67_01_Si_01_No.TabIndex = 1
        Me.Radio_P67_01_Si_01_No.Tag = "2"
        Me.Radio_P67_01_Si_01_No.Text = "No"
        '
        'Label_P67_03
        '
        Me.Label_P67_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P67_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P67_03.Name = "Label_P67_03"
        Me.Label_P67_03.Size = New System.Drawing.Size(342, 30)
        Me.Label_P67_03.TabIndex = 73
        Me.Label_P67_03.Text = "¿Los pasatubos serán flexibles para absorber los movimientos previstos y estancos" & _
            "? (apartado 5.1.2.1)"
        '
        'Control_advertencia_P67_01
        '
        Me.Control_advertencia_P67_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P67_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P67_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P67_01.Location = New System.Drawing.Point(352, 54)
        Me.Control_advertencia_P67_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P67_01.Name = "Control_advertencia_P67_01"
        Me.Control_advertencia_P67_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P67_01.TabIndex = 92
        Me.Control_advertencia_P67_01.Visible = False
        '
        'TPanel_P67_01
        '
        Me.TPanel_P67_01.Alto_fijo = 71
        Me.TPanel_P67_01.Ancho_fijo = 379
        Me.TPanel_P67_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P67_01.Controls.Add(Me.Groupb_P67_01_01)
        Me.TPanel_P67_01.DATO10 = Nothing
        Me.TPanel_P67_01.DATO11 = Nothing
        Me.TPanel_P67_01.DATO11a = Nothing
        Me.TPanel_P67_01.DATO12 = Nothing
        Me.TPanel_P67_01.DATO3 = Nothing
        Me.TPanel_P67_01.DATO8 = Nothing
        Me.TPanel_P67_01.DATO9 = Nothing
        Me.TPanel_P67_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P67_01.Name = "TPanel_P67_01"
        Me.TPanel_P67_01.Size = New System.Drawing.Size(379, 71)
        Me.TPanel_P67_01.TabIndex = 178
        '
        'Groupb_P67_01_01
        '
        Me.Groupb_P67_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P67_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P67_01_01.Controls.Add(Me.Radio_P67_01_Si)
        Me.Groupb_P67_01_01.Controls.Add(Me.Radio_P67_01_No)
        Me.Groupb_P67_01_01.Controls.Add(Me.Label_P67_02)
        Me.Groupb_P67_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P67_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P67_01_01.Name = "Groupb_P67_01_01"
        Me.Groupb_P67_01_01.Size = New System.Drawing.Size(380, 80)
        Me.Groupb_P67_01_01.TabIndex = 166
        Me.Groupb_P67_01_01.TabStop = False
        Me.Groupb_P67_01_01.Text = Nothing
        '
        'Radio_P67_01_Si
        '
        Me.Radio_P67_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_01_Si.Location = New System.Drawing.Point(16, 42)
        Me.Radio_P67_01_Si.Name = "Radio_P67_01_Si"
        Me.Radio_P67_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P67_01_Si.sPanel = "TPanel_P67_01_01"
        Me.Radio_P67_01_Si.TabIndex = 0
        Me.Radio_P67_01_Si.Tag = "1"
        Me.Radio_P67_01_Si.Text = "Si"
        '
        'Radio_P67_01_No
        '
        Me.Radio_P67_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_01_No.Checked = True
        Me.Radio_P67_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_01_No.Location = New System.Drawing.Point(16, 58)
        Me.Radio_P67_01_No.Name = "Radio_P67_01_No"
        Me.Radio_P67_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P67_01_No.TabIndex = 1
        Me.Radio_P67_01_No.TabStop = True
        Me.Radio_P67_01_No.Tag = "2"
        Me.Radio_P67_01_No.Text = "No"
        '
        'Label_P67_02
        '
        Me.Label_P67_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P67_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P67_02.Name = "Label_P67_02"
        Me.Label_P67_02.Size = New System.Drawing.Size(342, 30)
        Me.Label_P67_02.TabIndex = 73
        Me.Label_P67_02.Text = "¿Existen pasatubos?"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_67)

    End Sub

#End Region

End Class
