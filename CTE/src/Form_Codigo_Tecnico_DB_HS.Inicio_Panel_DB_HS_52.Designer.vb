Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

#Region " Windows Form Designer generated code "

    Private Sub Inicio_Panel_DB_HS_52()
        '
        'Panel_DB_HS_52
        '
        Me.Panel_DB_HS_52 = New System.Windows.Forms.Panel
        Me.Lbl_P52_01 = New System.Windows.Forms.Label
        Me.Groupb_P52_01 = New controles.Groupb
        Me.TPanel_P52_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P52_03 = New controles.Groupb
        Me.Control_advertencia_P52_01 = New controles.control_advertencia
        Me.Radio_P52_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P52_01_Si_01_No = New controles.control_radio_flat
        Me.Label_P52_03 = New System.Windows.Forms.Label
        Me.TPanel_P52_02 = New controles.TransPanel(Me.components)
        Me.Groupb_P52_04 = New controles.Groupb
        Me.Radio_P52_01_Si_02_Si = New controles.control_radio_flat
        Me.Radio_P52_01_Si_02_No = New controles.control_radio_flat
        Me.Label_P52_04 = New System.Windows.Forms.Label
        Me.TPanel_P52_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P52_05 = New controles.Groupb
        Me.Label_P52_05 = New System.Windows.Forms.Label
        Me.Radio_P52_01_Si_02_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P52_01_Si_02_Si_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P52_02 = New controles.control_advertencia
        Me.TPanel_P52_03 = New controles.TransPanel(Me.components)
        Me.Pctb_P52_01 = New System.Windows.Forms.PictureBox
        Me.Groupb_P52_01_01 = New controles.Groupb
        Me.Radio_P52_01_Si = New controles.control_radio_flat
        Me.Radio_P52_01_No = New controles.control_radio_flat
        Me.Label_P52_02 = New System.Windows.Forms.Label
        Me.Panel_DB_HS_52.SuspendLayout()
        Me.Groupb_P52_01.SuspendLayout()
        Me.TPanel_P52_01.SuspendLayout()
        Me.Groupb_P52_03.SuspendLayout()
        Me.TPanel_P52_02.SuspendLayout()
        Me.Groupb_P52_04.SuspendLayout()
        Me.TPanel_P52_02_01.SuspendLayout()
        Me.Groupb_P52_05.SuspendLayout()
        Me.TPanel_P52_03.SuspendLayout()
        Me.Groupb_P52_01_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_52
        '
        Me.Panel_DB_HS_52.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_52.Controls.Add(Me.Lbl_P52_01)
        Me.Panel_DB_HS_52.Controls.Add(Me.Groupb_P52_01)
        Me.Panel_DB_HS_52.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_52.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_52.Name = "Panel_DB_HS_52"
        Me.Panel_DB_HS_52.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_52.TabIndex = 464
        '
        'Lbl_P52_01
        '
        Me.Lbl_P52_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P52_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P52_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P52_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P52_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P52_01.Name = "Lbl_P52_01"
        Me.Lbl_P52_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P52_01.TabIndex = 128
        Me.Lbl_P52_01.Text = "Dimensionado (artículo 3). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P52_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P52_01
        '
        Me.Groupb_P52_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P52_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P52_01.Controls.Add(Me.TPanel_P52_01)
        Me.Groupb_P52_01.Controls.Add(Me.TPanel_P52_02)
        Me.Groupb_P52_01.Controls.Add(Me.TPanel_P52_03)
        Me.Groupb_P52_01.Controls.Add(Me.Groupb_P52_01_01)
        Me.Groupb_P52_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P52_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P52_01.Name = "Groupb_P52_01"
        Me.Groupb_P52_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P52_01.TabIndex = 139
        Me.Groupb_P52_01.TabStop = False
        Me.Groupb_P52_01.Text = "Canaletas de recogida (artículo 3.2)"
        '
        'TPanel_P52_01
        '
        Me.TPanel_P52_01.Alto_fijo = 101
        Me.TPanel_P52_01.Ancho_fijo = 379
        Me.TPanel_P52_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P52_01.Controls.Add(Me.Groupb_P52_03)
        Me.TPanel_P52_01.DATO10 = Nothing
        Me.TPanel_P52_01.DATO11 = Nothing
        Me.TPanel_P52_01.DATO11a = Nothing
        Me.TPanel_P52_01.DATO12 = Nothing
        Me.TPanel_P52_01.DATO3 = Nothing
        Me.TPanel_P52_01.DATO8 = Nothing
        Me.TPanel_P52_01.DATO9 = Nothing
        Me.TPanel_P52_01.Location = New System.Drawing.Point(426, 28)
        Me.TPanel_P52_01.Name = "TPanel_P52_01"
        Me.TPanel_P52_01.Size = New System.Drawing.Size(379, 101)
        Me.TPanel_P52_01.TabIndex = 179
        Me.TPanel_P52_01.Visible = False
        '
        'Groupb_P52_03
        '
        Me.Groupb_P52_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P52_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P52_03.Controls.Add(Me.Control_advertencia_P52_01)
        Me.Groupb_P52_03.Controls.Add(Me.Radio_P52_01_Si_01_Si)
        Me.Groupb_P52_03.Controls.Add(Me.Radio_P52_01_Si_01_No)
        Me.Groupb_P52_03.Controls.Add(Me.Label_P52_03)
        Me.Groupb_P52_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P52_03.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P52_03.Name = "Groupb_P52_03"
        Me.Groupb_P52_03.Size = New System.Drawing.Size(380, 110)
        Me.Groupb_P52_03.TabIndex = 166
        Me.Groupb_P52_03.TabStop = False
        Me.Groupb_P52_03.Text = Nothing
        '
        'Control_advertencia_P52_01
        '
        Me.Control_advertencia_P52_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P52_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P52_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P52_01.Location = New System.Drawing.Point(352, 84)
        Me.Control_advertencia_P52_01.mensaxe = "ADVERTENCIA: ""Deben cumplir las condiciones""."
        Me.Control_advertencia_P52_01.Name = "Control_advertencia_P52_01"
        Me.Control_advertencia_P52_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P52_01.TabIndex = 74
        Me.Control_advertencia_P52_01.Visible = False
        '
        'Radio_P52_01_Si_01_Si
        '
        Me.Radio_P52_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_01_Si_01_Si.Checked = True
        Me.Radio_P52_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_01_Si_01_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P52_01_Si_01_Si.Name = "Radio_P52_01_Si_01_Si"
        Me.Radio_P52_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_01_Si_01_Si.TabIndex = 0
        Me.Radio_P52_01_Si_01_Si.TabStop = True
        Me.Radio_P52_01_Si_01_Si.Tag = "1"
        Me.Radio_P52_01_Si_01_Si.Text = "Si"
        '
        'Radio_P52_01_Si_01_No
        '
        Me.Radio_P52_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_01_Si_01_No.Location = New System.Drawing.Point(16, 88)
        Me.Radio_P52_01_Si_01_No.Name = "Radio_P52_01_Si_01_No"
        Me.Radio_P52_01_Si_01_No.sAdvertencia = "Control_advertencia_P52_01"
        Me.Radio_P52_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_01_Si_01_No.TabIndex = 1
        Me.Radio_P52_01_Si_01_No.Tag = "2"
        Me.Radio_P52_01_Si_01_No.Text = "No"
        '
        'Label_P52_03
        '
        Me.Label_P52_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P52_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P52_03.Name = "Label_P52_03"
        Me.Label_P52_03.Size = New System.Drawing.Size(342, 60)
        Me.Label_P52_03.TabIndex = 73
        Me.Label_P52_03.Text = "¿Las pendientes mínima y máxima de la canaleta y el número mínimo de sumideros en " & _
            "función del grado de impermeabilidad exigido al muro cumplirán lo que se indica e" & _
            "n la tabla 3.3? (apartado 3.2.2)"
        '
        'TPanel_P52_02
        '
        Me.TPanel_P52_02.Alto_fijo = 165
        Me.TPanel_P52_02.Ancho_fijo = 379
        Me.TPanel_P52_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P52_02.Controls.Add(Me.Groupb_P52_04)
        Me.TPanel_P52_02.DATO10 = Nothing
        Me.TPanel_P52_02.DATO11 = Nothing
        Me.TPanel_P52_02.DATO11a = Nothing
        Me.TPanel_P52_02.DATO12 = Nothing
        Me.TPanel_P52_02.DATO3 = Nothing
        Me.TPanel_P52_02.DATO8 = Nothing
        Me.TPanel_P52_02.DATO9 = Nothing
        Me.TPanel_P52_02.Location = New System.Drawing.Point(426, 134)
        Me.TPanel_P52_02.Name = "TPanel_P52_02"
        Me.TPanel_P52_02.Size = New System.Drawing.Size(379, 165)
        Me.TPanel_P52_02.TabIndex = 178
        Me.TPanel_P52_02.Visible = False
        '
        'Groupb_P52_04
        '
        Me.Groupb_P52_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P52_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P52_04.Controls.Add(Me.Radio_P52_01_Si_02_Si)
        Me.Groupb_P52_04.Controls.Add(Me.Radio_P52_01_Si_02_No)
        Me.Groupb_P52_04.Controls.Add(Me.Label_P52_04)
        Me.Groupb_P52_04.Controls.Add(Me.TPanel_P52_02_01)
        Me.Groupb_P52_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P52_04.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P52_04.Name = "Groupb_P52_04"
        Me.Groupb_P52_04.Size = New System.Drawing.Size(380, 174)
        Me.Groupb_P52_04.TabIndex = 166
        Me.Groupb_P52_04.TabStop = False
        Me.Groupb_P52_04.Text = Nothing
        '
        'Radio_P52_01_Si_02_Si
        '
        Me.Radio_P52_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_01_Si_02_Si.Location = New System.Drawing.Point(16, 42)
        Me.Radio_P52_01_Si_02_Si.Name = "Radio_P52_01_Si_02_Si"
        Me.Radio_P52_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_01_Si_02_Si.TabIndex = 0
        Me.Radio_P52_01_Si_02_Si.Tag = "1"
        Me.Radio_P52_01_Si_02_Si.Text = "Si"
        '
        'Radio_P52_01_Si_02_No
        '
        Me.Radio_P52_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_01_Si_02_No.Checked = True
        Me.Radio_P52_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_01_Si_02_No.Location = New System.Drawing.Point(16, 150)
        Me.Radio_P52_01_Si_02_No.Name = "Radio_P52_01_Si_02_No"
        Me.Radio_P52_01_Si_02_No.sAdvertencia = "Control_advertencia_P33_01"
        Me.Radio_P52_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_01_Si_02_No.TabIndex = 1
        Me.Radio_P52_01_Si_02_No.TabStop = True
        Me.Radio_P52_01_Si_02_No.Tag = "2"
        Me.Radio_P52_01_Si_02_No.Text = "No"
        '
        'Label_P52_04
        '
        Me.Label_P52_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P52_04.Location = New System.Drawing.Point(8, 12)
        Me.Label_P52_04.Name = "Label_P52_04"
        Me.Label_P52_04.Size = New System.Drawing.Size(342, 30)
        Me.Label_P52_04.TabIndex = 73
        Me.Label_P52_04.Text = "¿Existen sumideros de las canaletas de recogida del agua en los muros parcialment" & _
            "e estancos?"
        '
        'TPanel_P52_02_01
        '
        Me.TPanel_P52_02_01.Alto_fijo = 85
        Me.TPanel_P52_02_01.Ancho_fijo = 358
        Me.TPanel_P52_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P52_02_01.Controls.Add(Me.Groupb_P52_05)
        Me.TPanel_P52_02_01.DATO10 = Nothing
        Me.TPanel_P52_02_01.DATO11 = Nothing
        Me.TPanel_P52_02_01.DATO11a = Nothing
        Me.TPanel_P52_02_01.DATO12 = Nothing
        Me.TPanel_P52_02_01.DATO3 = Nothing
        Me.TPanel_P52_02_01.DATO8 = Nothing
        Me.TPanel_P52_02_01.DATO9 = Nothing
        Me.TPanel_P52_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P52_02_01.Location = New System.Drawing.Point(18, 62)
        Me.TPanel_P52_02_01.Name = "TPanel_P52_02_01"
        Me.TPanel_P52_02_01.Size = New System.Drawing.Size(358, 85)
        Me.TPanel_P52_02_01.TabIndex = 171
        Me.TPanel_P52_02_01.Visible = False
        '
        'Groupb_P52_05
        '
        Me.Groupb_P52_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P52_05.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P52_05.Controls.Add(Me.Label_P52_05)
        Me.Groupb_P52_05.Controls.Add(Me.Radio_P52_01_Si_02_Si_01_Si)
        Me.Groupb_P52_05.Controls.Add(Me.Radio_P52_01_Si_02_Si_01_No)
        Me.Groupb_P52_05.Controls.Add(Me.Control_advertencia_P52_02)
        Me.Groupb_P52_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P52_05.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P52_05.Name = "Groupb_P52_05"
        Me.Groupb_P52_05.Size = New System.Drawing.Size(360, 94)
        Me.Groupb_P52_05.TabIndex = 166
        Me.Groupb_P52_05.TabStop = False
        Me.Groupb_P52_05.Text = Nothing
        '
        'Label_P52_05
        '
        Me.Label_P52_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P52_05.Location = New System.Drawing.Point(8, 12)
        Me.Label_P52_05.Name = "Label_P52_05"
        Me.Label_P52_05.Size = New System.Drawing.Size(332, 44)
        Me.Label_P52_05.TabIndex = 73
        Me.Label_P52_05.Text = "¿El diámetro de los sumideros de las canaletas de recogida del agua en los muros " & _
            "parcialmente estancos será, como mínimo de 110 mm? (apartado 3.2.1)"
        '
        'Radio_P52_01_Si_02_Si_01_Si
        '
        Me.Radio_P52_01_Si_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_01_Si_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_01_Si_02_Si_01_Si.Checked = True
        Me.Radio_P52_01_Si_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_01_Si_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_01_Si_02_Si_01_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P52_01_Si_02_Si_01_Si.Name = "Radio_P52_01_Si_02_Si_01_Si"
        Me.Radio_P52_01_Si_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_01_Si_02_Si_01_Si.TabIndex = 0
        Me.Radio_P52_01_Si_02_Si_01_Si.TabStop = True
        Me.Radio_P52_01_Si_02_Si_01_Si.Tag = "1"
        Me.Radio_P52_01_Si_02_Si_01_Si.Text = "Si"
        '
        'Radio_P52_01_Si_02_Si_01_No
        '
        Me.Radio_P52_01_Si_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_01_Si_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_01_Si_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_01_Si_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_01_Si_02_Si_01_No.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P52_01_Si_02_Si_01_No.Name = "Radio_P52_01_Si_02_Si_01_No"
        Me.Radio_P52_01_Si_02_Si_01_No.sAdvertencia = "Control_advertencia_P52_02"
        Me.Radio_P52_01_Si_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_01_Si_02_Si_01_No.TabIndex = 1
        Me.Radio_P52_01_Si_02_Si_01_No.Tag = "2"
        Me.Radio_P52_01_Si_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P52_02
        '
        Me.Control_advertencia_P52_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P52_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P52_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P52_02.Location = New System.Drawing.Point(332, 66)
        Me.Control_advertencia_P52_02.mensaxe = "ADVERTENCIA: ""El diámetro debe ser superior""."
        Me.Control_advertencia_P52_02.Name = "Control_advertencia_P52_02"
        Me.Control_advertencia_P52_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P52_02.TabIndex = 74
        Me.Control_advertencia_P52_02.Visible = False
        '
        'TPanel_P52_03
        '
        Me.TPanel_P52_03.Alto_fijo = 148
        Me.TPanel_P52_03.Ancho_fijo = 800
        Me.TPanel_P52_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P52_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_P52_03.Controls.Add(Me.Pctb_P52_01)
        Me.TPanel_P52_03.DATO10 = Nothing
        Me.TPanel_P52_03.DATO11 = Nothing
        Me.TPanel_P52_03.DATO11a = Nothing
        Me.TPanel_P52_03.DATO12 = Nothing
        Me.TPanel_P52_03.DATO3 = Nothing
        Me.TPanel_P52_03.DATO8 = Nothing
        Me.TPanel_P52_03.DATO9 = Nothing
        Me.TPanel_P52_03.Location = New System.Drawing.Point(5, 304)
        Me.TPanel_P52_03.Name = "TPanel_P52_03"
        Me.TPanel_P52_03.Size = New System.Drawing.Size(800, 148)
        Me.TPanel_P52_03.TabIndex = 177
        Me.TPanel_P52_03.Visible = False
        '
        'Pctb_P52_01
        '
        Me.Pctb_P52_01.Image = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("DB_HS_Canaletas_de_recollida_taboa_3_3_rgb.png")
        Me.Pctb_P52_01.Location = New System.Drawing.Point(75, 0)
        Me.Pctb_P52_01.Name = "Pctb_P52_01"
        Me.Pctb_P52_01.Size = New System.Drawing.Size(661, 150)
        Me.Pctb_P52_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pctb_P52_01.TabIndex = 0
        Me.Pctb_P52_01.TabStop = False
        '
        'Groupb_P52_01_01
        '
        Me.Groupb_P52_01_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P52_01_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P52_01_01.Controls.Add(Me.Radio_P52_01_Si)
        Me.Groupb_P52_01_01.Controls.Add(Me.Radio_P52_01_No)
        Me.Groupb_P52_01_01.Controls.Add(Me.Label_P52_02)
        Me.Groupb_P52_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P52_01_01.Location = New System.Drawing.Point(4, 20)
        Me.Groupb_P52_01_01.Name = "Groupb_P52_01_01"
        Me.Groupb_P52_01_01.Size = New System.Drawing.Size(380, 110)
        Me.Groupb_P52_01_01.TabIndex = 166
        Me.Groupb_P52_01_01.TabStop = False
        Me.Groupb_P52_01_01.Text = Nothing
        '
        'Radio_P52_01_Si
        '
        Me.Radio_P52_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_01_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P52_01_Si.Name = "Radio_P52_01_Si"
        Me.Radio_P52_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_01_Si.TabIndex = 0
        Me.Radio_P52_01_Si.Tag = "1"
        Me.Radio_P52_01_Si.Text = "Si"
        '
        'Radio_P52_01_No
        '
        Me.Radio_P52_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_01_No.Checked = True
        Me.Radio_P52_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_01_No.Location = New System.Drawing.Point(16, 88)
        Me.Radio_P52_01_No.Name = "Radio_P52_01_No"
        Me.Radio_P52_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_01_No.TabIndex = 1
        Me.Radio_P52_01_No.TabStop = True
        Me.Radio_P52_01_No.Tag = "2"
        Me.Radio_P52_01_No.Text = "No"
        '
        'Label_P52_02
        '
        Me.Label_P52_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P52_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P52_02.Name = "Label_P52_02"
        Me.Label_P52_02.Size = New System.Drawing.Size(342, 42)
        Me.Label_P52_02.TabIndex = 73
        Me.Label_P52_02.Text = "¿Existen canaletas de recogida?"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_52)
    End Sub

#End Region

End Class
