Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    Private Sub Inicio_Panel_DB_HS_71()

        Me.Panel_DB_HS_71 = New System.Windows.Forms.Panel
        Me.Lbl_P71_01 = New System.Windows.Forms.Label
        Me.Groupb_P71_01 = New controles.Groupb
        Me.Groupb_P71_02 = New controles.Groupb
        Me.Groupb_P71_04 = New controles.Groupb
        Me.TPanel_P71_03_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P71_04_02 = New controles.Groupb
        Me.Radio_P71_03_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P71_03_Si_01_No = New controles.control_radio_flat
        Me.Label_P71_09 = New System.Windows.Forms.Label
        Me.Control_advertencia_P71_03 = New controles.control_advertencia
        Me.TPanel_P71_03 = New controles.TransPanel(Me.components)
        Me.Groupb_P71_04_01 = New controles.Groupb
        Me.Radio_P71_03_Si = New controles.control_radio_flat
        Me.Radio_P71_03_No = New controles.control_radio_flat
        Me.Label_P71_08 = New System.Windows.Forms.Label
        Me.Groupb_P71_05 = New controles.Groupb
        Me.TPanel_P71_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P71_05_02 = New controles.Groupb
        Me.Radio_P71_02_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P71_02_Si_01_No = New controles.control_radio_flat
        Me.Label_P71_07 = New System.Windows.Forms.Label
        Me.Control_advertencia_P71_02 = New controles.control_advertencia
        Me.TPanel_P71_02 = New controles.TransPanel(Me.components)
        Me.Groupb_P71_05_01 = New controles.Groupb
        Me.Control_interrogacion_P71_02 = New controles.Control_interrogacion
        Me.Radio_P71_02_Si = New controles.control_radio_flat
        Me.Radio_P71_02_No = New controles.control_radio_flat
        Me.Label_P71_06 = New System.Windows.Forms.Label
        Me.Groupb_P71_03 = New controles.Groupb
        Me.TPanel_P71_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P71_01_02 = New controles.Groupb
        Me.Radio_P71_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P71_01_Si_01_No = New controles.control_radio_flat
        Me.Label_P71_03 = New System.Windows.Forms.Label
        Me.Control_advertencia_P71_01 = New controles.control_advertencia
        Me.TPanel_P71_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P71_01_01 = New controles.Groupb
        Me.Control_interrogacion_P71_01 = New controles.Control_interrogacion
        Me.Radio_P71_01_Si = New controles.control_radio_flat
        Me.Radio_P71_01_No = New controles.control_radio_flat
        Me.Label_P71_02 = New System.Windows.Forms.Label
        Me.Panel_DB_HS_71.SuspendLayout()
        Me.Groupb_P71_01.SuspendLayout()
        Me.Groupb_P71_02.SuspendLayout()
        Me.Groupb_P71_04.SuspendLayout()
        Me.TPanel_P71_03_01.SuspendLayout()
        Me.Groupb_P71_04_02.SuspendLayout()
        Me.TPanel_P71_03.SuspendLayout()
        Me.Groupb_P71_04_01.SuspendLayout()
        Me.Groupb_P71_05.SuspendLayout()
        Me.TPanel_P71_02_01.SuspendLayout()
        Me.Groupb_P71_05_02.SuspendLayout()
        Me.TPanel_P71_02.SuspendLayout()
        Me.Groupb_P71_05_01.SuspendLayout()
        Me.Groupb_P71_03.SuspendLayout()
        Me.TPanel_P71_01_01.SuspendLayout()
        Me.Groupb_P71_01_02.SuspendLayout()
        Me.TPanel_P71_01.SuspendLayout()
        Me.Groupb_P71_01_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_71
        '
        Me.Panel_DB_HS_71.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_71.Controls.Add(Me.Lbl_P71_01)
        Me.Panel_DB_HS_71.Controls.Add(Me.Groupb_P71_01)
        Me.Panel_DB_HS_71.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_71.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_71.Name = "Panel_DB_HS_71"
        Me.Panel_DB_HS_71.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_71.TabIndex = 478
        '
        'Lbl_P71_01
        '
        Me.Lbl_P71_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P71_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P71_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P71_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P71_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P71_01.Name = "Lbl_P71_01"
        Me.Lbl_P71_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P71_01.TabIndex = 128
        Me.Lbl_P71_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P71_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P71_01
        '
        Me.Groupb_P71_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P71_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P71_01.Controls.Add(Me.Groupb_P71_02)
        Me.Groupb_P71_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P71_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P71_01.Name = "Groupb_P71_01"
        Me.Groupb_P71_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P71_01.TabIndex = 139
        Me.Groupb_P71_01.TabStop = False
        Me.Groupb_P71_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P71_02
        '
        Me.Groupb_P71_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P71_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P71_02.Controls.Add(Me.Groupb_P71_04)
        Me.Groupb_P71_02.Controls.Add(Me.Groupb_P71_05)
        Me.Groupb_P71_02.Controls.Add(Me.Groupb_P71_03)
        Me.Groupb_P71_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P71_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P71_02.Name = "Groupb_P71_02"
        Me.Groupb_P71_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P71_02.TabIndex = 167
        Me.Groupb_P71_02.TabStop = False
        Me.Groupb_P71_02.Text = "Fachadas (artículo 5.1.3)"
        '
        'Groupb_P71_04
        '
        Me.Groupb_P71_04.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P71_04.Controls.Add(Me.TPanel_P71_03_01)
        Me.Groupb_P71_04.Controls.Add(Me.TPanel_P71_03)
        Me.Groupb_P71_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P71_04.Location = New System.Drawing.Point(4, 284)
        Me.Groupb_P71_04.Name = "Groupb_P71_04"
        Me.Groupb_P71_04.Size = New System.Drawing.Size(792, 142)
        Me.Groupb_P71_04.TabIndex = 147
        Me.Groupb_P71_04.TabStop = False
        Me.Groupb_P71_04.Text = "Condiciones de los puntos singulares  (artículo 5.1.3.6)"
        '
        'TPanel_P71_03_01
        '
        Me.TPanel_P71_03_01.Alto_fijo = 77
        Me.TPanel_P71_03_01.Ancho_fijo = 379
        Me.TPanel_P71_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P71_03_01.Controls.Add(Me.Groupb_P71_04_02)
        Me.TPanel_P71_03_01.DATO10 = Nothing
        Me.TPanel_P71_03_01.DATO11 = Nothing
        Me.TPanel_P71_03_01.DATO11a = Nothing
        Me.TPanel_P71_03_01.DATO12 = Nothing
        Me.TPanel_P71_03_01.DATO3 = Nothing
        Me.TPanel_P71_03_01.DATO8 = Nothing
        Me.TPanel_P71_03_01.DATO9 = Nothing
        Me.TPanel_P71_03_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P71_03_01.Name = "TPanel_P71_03_01"
        Me.TPanel_P71_03_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P71_03_01.TabIndex = 180
        Me.TPanel_P71_03_01.Visible = False
        '
        'Groupb_P71_04_02
        '
        Me.Groupb_P71_04_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P71_04_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P71_04_02.Controls.Add(Me.Radio_P71_03_Si_01_Si)
        Me.Groupb_P71_04_02.Controls.Add(Me.Radio_P71_03_Si_01_No)
        Me.Groupb_P71_04_02.Controls.Add(Me.Label_P71_09)
        Me.Groupb_P71_04_02.Controls.Add(Me.Control_advertencia_P71_03)
        Me.Groupb_P71_04_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P71_04_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P71_04_02.Name = "Groupb_P71_04_02"
        Me.Groupb_P71_04_02.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P71_04_02.TabIndex = 166
        Me.Groupb_P71_04_02.TabStop = False
        Me.Groupb_P71_04_02.Text = Nothing
        '
        'Radio_P71_03_Si_01_Si
        '
        Me.Radio_P71_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P71_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_03_Si_01_Si.Checked = True
        Me.Radio_P71_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_03_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P71_03_Si_01_Si.Name = "Radio_P71_03_Si_01_Si"
        Me.Radio_P71_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P71_03_Si_01_Si.TabIndex = 0
        Me.Radio_P71_03_Si_01_Si.TabStop = True
        Me.Radio_P71_03_Si_01_Si.Tag = "1"
        Me.Radio_P71_03_Si_01_Si.Text = "Si"
        '
        'Radio_P71_03_Si_01_No
        '
        Me.Radio_P71_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P71_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_03_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P71_03_Si_01_No.Name = "Radio_P71_03_Si_01_No"
        Me.Radio_P71_03_Si_01_No.sAdvertencia = "Control_advertencia_P71_03"
        Me.Radio_P71_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P71_03_Si_01_No.TabIndex = 1
        Me.Radio_P71_03_Si_01_No.Tag = "2"
        Me.Radio_P71_03_Si_01_No.Text = "No"
        '
        'Label_P71_09
        '
        Me.Label_P71_09.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P71_09.Location = New System.Drawing.Point(8, 12)
        Me.Label_P71_09.Name = "Label_P71_09"
        Me.Label_P71_09.Size = New System.Drawing.Size(342, 30)
        Me.Label_P71_09.TabIndex = 73
        Me.Label_P71_09.Text = "¿Las juntas de dilatación se ejecutarán aplomadas y se dejarán limpias para la ap" & _
            "licación del relleno y del sellado?"
        '
        'Control_advertencia_P71_03
        '
        Me.Control_advertencia_P71_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P71_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P71_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P71_03.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P71_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P71_03.Name = "Control_advertencia_P71_03"
        Me.Control_advertencia_P71_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P71_03.TabIndex = 92
        Me.Control_advertencia_P71_03.Visible = False
        '
        'TPanel_P71_03
        '
        Me.TPanel_P71_03.Alto_fijo = 77
        Me.TPanel_P71_03.Ancho_fijo = 379
        Me.TPanel_P71_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P71_03.Controls.Add(Me.Groupb_P71_04_01)
        Me.TPanel_P71_03.DATO10 = Nothing
        Me.TPanel_P71_03.DATO11 = Nothing
        Me.TPanel_P71_03.DATO11a = Nothing
        Me.TPanel_P71_03.DATO12 = Nothing
        Me.TPanel_P71_03.DATO3 = Nothing
        Me.TPanel_P71_03.DATO8 = Nothing
        Me.TPanel_P71_03.DATO9 = Nothing
        Me.TPanel_P71_03.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P71_03.Name = "TPanel_P71_03"
        Me.TPanel_P71_03.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P71_03.TabIndex = 178
        '
        'Groupb_P71_04_01
        '
        Me.Groupb_P71_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P71_04_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P71_04_01.Controls.Add(Me.Radio_P71_03_Si)
        Me.Groupb_P71_04_01.Controls.Add(Me.Radio_P71_03_No)
        Me.Groupb_P71_04_01.Controls.Add(Me.Label_P71_08)
        Me.Groupb_P71_04_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P71_04_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P71_04_01.Name = "Groupb_P71_04_01"
        Me.Groupb_P71_04_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P71_04_01.TabIndex = 166
        Me.Groupb_P71_04_01.TabStop = False
        Me.Groupb_P71_04_01.Text = Nothing
        '
        'Radio_P71_03_Si
        '
        Me.Radio_P71_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P71_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P71_03_Si.Name = "Radio_P71_03_Si"
        Me.Radio_P71_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P71_03_Si.sPanel = "TPanel_P71_03_01"
        Me.Radio_P71_03_Si.TabIndex = 0
        Me.Radio_P71_03_Si.Tag = "1"
        Me.Radio_P71_03_Si.Text = "Si"
        '
        'Radio_P71_03_No
        '
        Me.Radio_P71_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P71_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_03_No.Checked = True
        Me.Radio_P71_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P71_03_No.Name = "Radio_P71_03_No"
        Me.Radio_P71_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P71_03_No.TabIndex = 1
        Me.Radio_P71_03_No.TabStop = True
        Me.Radio_P71_03_No.Tag = "2"
        Me.Radio_P71_03_No.Text = "No"
        '
        'Label_P71_08
        '
        Me.Label_P71_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P71_08.Location = New System.Drawing.Point(8, 12)
        Me.Label_P71_08.Name = "Label_P71_08"
        Me.Label_P71_08.Size = New System.Drawing.Size(342, 30)
        Me.Label_P71_08.TabIndex = 73
        Me.Label_P71_08.Text = "¿Existen puntos singulares (juntas de dilatación)? "
        '
        'Groupb_P71_05
        '
        Me.Groupb_P71_05.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P71_05.Controls.Add(Me.TPanel_P71_02_01)
        Me.Groupb_P71_05.Controls.Add(Me.TPanel_P71_02)
        Me.Groupb_P71_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P71_05.Location = New System.Drawing.Point(4, 168)
        Me.Groupb_P71_05.Name = "Groupb_P71_05"
        Me.Groupb_P71_05.Size = New System.Drawing.Size(792, 110)
        Me.Groupb_P71_05.TabIndex = 146
        Me.Groupb_P71_05.TabStop = False
        Me.Groupb_P71_05.Text = "Condiciones del revestimiento exterior (artículo 5.1.3.5)"
        '
        'TPanel_P71_02_01
        '
        Me.TPanel_P71_02_01.Alto_fijo = 77
        Me.TPanel_P71_02_01.Ancho_fijo = 379
        Me.TPanel_P71_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P71_02_01.Controls.Add(Me.Groupb_P71_05_02)
        Me.TPanel_P71_02_01.DATO10 = Nothing
        Me.TPanel_P71_02_01.DATO11 = Nothing
        Me.TPanel_P71_02_01.DATO11a = Nothing
        Me.TPanel_P71_02_01.DATO12 = Nothing
        Me.TPanel_P71_02_01.DATO3 = Nothing
        Me.TPanel_P71_02_01.DATO8 = Nothing
        Me.TPanel_P71_02_01.DATO9 = Nothing
        Me.TPanel_P71_02_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P71_02_01.Name = "TPanel_P71_02_01"
        Me.TPanel_P71_02_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P71_02_01.TabIndex = 180
        Me.TPanel_P71_02_01.Visible = False
        '
        'Groupb_P71_05_02
        '
        Me.Groupb_P71_05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P71_05_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P71_05_02.Controls.Add(Me.Radio_P71_02_Si_01_Si)
        Me.Groupb_P71_05_02.Controls.Add(Me.Radio_P71_02_Si_01_No)
        Me.Groupb_P71_05_02.Controls.Add(Me.Label_P71_07)
        Me.Groupb_P71_05_02.Controls.Add(Me.Control_advertencia_P71_02)
        Me.Groupb_P71_05_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P71_05_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P71_05_02.Name = "Groupb_P71_05_02"
        Me.Groupb_P71_05_02.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P71_05_02.TabIndex = 166
        Me.Groupb_P71_05_02.TabStop = False
        Me.Groupb_P71_05_02.Text = Nothing
        '
        'Radio_P71_02_Si_01_Si
        '
        Me.Radio_P71_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P71_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_02_Si_01_Si.Checked = True
        Me.Radio_P71_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P71_02_Si_01_Si.Name = "Radio_P71_02_Si_01_Si"
        Me.Radio_P71_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P71_02_Si_01_Si.TabIndex = 0
        Me.Radio_P71_02_Si_01_Si.TabStop = True
        Me.Radio_P71_02_Si_01_Si.Tag = "1"
        Me.Radio_P71_02_Si_01_Si.Text = "Si"
        '
        'Radio_P71_02_Si_01_No
        '
        Me.Radio_P71_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P71_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P71_02_Si_01_No.Name = "Radio_P71_02_Si_01_No"
        Me.Radio_P71_02_Si_01_No.sAdvertencia = "Control_advertencia_P71_02"
        Me.Radio_P71_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P71_02_Si_01_No.TabIndex = 1
        Me.Radio_P71_02_Si_01_No.Tag = "2"
        Me.Radio_P71_02_Si_01_No.Text = "No"
        '
        'Label_P71_07
        '
        Me.Label_P71_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P71_07.Location = New System.Drawing.Point(8, 12)
        Me.Label_P71_07.Name = "Label_P71_07"
        Me.Label_P71_07.Size = New System.Drawing.Size(342, 30)
        Me.Label_P71_07.TabIndex = 73
        Me.Label_P71_07.Text = "¿El revestimiento exterior se dispondrá adherido o fijado al elemento que sirve d" & _
            "e soporte? (apartado 5.1.3.5)"
        '
        'Control_advertencia_P71_02
        '
        Me.Control_advertencia_P71_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P71_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P71_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P71_02.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P71_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P71_02.Name = "Control_advertencia_P71_02"
        Me.Control_advertencia_P71_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P71_02.TabIndex = 92
        Me.Control_advertencia_P71_02.Visible = False
        '
        'TPanel_P71_02
        '
        Me.TPanel_P71_02.Alto_fijo = 77
        Me.TPanel_P71_02.Ancho_fijo = 379
        Me.TPanel_P71_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P71_02.Controls.Add(Me.Groupb_P71_05_01)
        Me.TPanel_P71_02.DATO10 = Nothing
        Me.TPanel_P71_02.DATO11 = Nothing
        Me.TPanel_P71_02.DATO11a = Nothing
        Me.TPanel_P71_02.DATO12 = Nothing
        Me.TPanel_P71_02.DATO3 = Nothing
        Me.TPanel_P71_02.DATO8 = Nothing
        Me.TPanel_P71_02.DATO9 = Nothing
        Me.TPanel_P71_02.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P71_02.Name = "TPanel_P71_02"
        Me.TPanel_P71_02.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P71_02.TabIndex = 178
        '
        'Groupb_P71_05_01
        '
        Me.Groupb_P71_05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P71_05_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P71_05_01.Controls.Add(Me.Control_interrogacion_P71_02)
        Me.Groupb_P71_05_01.Controls.Add(Me.Radio_P71_02_Si)
        Me.Groupb_P71_05_01.Controls.Add(Me.Radio_P71_02_No)
        Me.Groupb_P71_05_01.Controls.Add(Me.Label_P71_06)
        Me.Groupb_P71_05_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P71_05_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P71_05_01.Name = "Groupb_P71_05_01"
        Me.Groupb_P71_05_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P71_05_01.TabIndex = 166
        Me.Groupb_P71_05_01.TabStop = False
        Me.Groupb_P71_05_01.Text = Nothing
        '
        'Control_interrogacion_P71_02
        '
        Me.Control_interrogacion_P71_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P71_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P71_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P71_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P71_02.mensaxe = "Barrera contra el vapor: elemento que tiene una resistencia a la difusión de vapo" & _
            "r mayor que 10 MN •s/g equivalente a 2,7 m²•h•Pa/mg."
        Me.Control_interrogacion_P71_02.Name = "Control_interrogacion_P71_02"
        Me.Control_interrogacion_P71_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P71_02.TabIndex = 101
        '
        'Radio_P71_02_Si
        '
        Me.Radio_P71_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P71_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P71_02_Si.Name = "Radio_P71_02_Si"
        Me.Radio_P71_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P71_02_Si.sPanel = "TPanel_P71_02_01"
        Me.Radio_P71_02_Si.TabIndex = 0
        Me.Radio_P71_02_Si.Tag = "1"
        Me.Radio_P71_02_Si.Text = "Si"
        '
        'Radio_P71_02_No
        '
        Me.Radio_P71_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P71_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_02_No.Checked = True
        Me.Radio_P71_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P71_02_No.Name = "Radio_P71_02_No"
        Me.Radio_P71_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P71_02_No.TabIndex = 1
        Me.Radio_P71_02_No.TabStop = True
        Me.Radio_P71_02_No.Tag = "2"
        Me.Radio_P71_02_No.Text = "No"
        '
        'Label_P71_06
        '
        Me.Label_P71_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P71_06.Location = New System.Drawing.Point(8, 12)
        Me.Label_P71_06.Name = "Label_P71_06"
        Me.Label_P71_06.Size = New System.Drawing.Size(342, 30)
        Me.Label_P71_06.TabIndex = 73
        Me.Label_P71_06.Text = "¿Existe revestimiento exterior?"
        '
        'Groupb_P71_03
        '
        Me.Groupb_P71_03.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P71_03.Controls.Add(Me.TPanel_P71_01_01)
        Me.Groupb_P71_03.Controls.Add(Me.TPanel_P71_01)
        Me.Groupb_P71_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P71_03.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P71_03.Name = "Groupb_P71_03"
        Me.Groupb_P71_03.Size = New System.Drawing.Size(792, 140)
        Me.Groupb_P71_03.TabIndex = 144
        Me.Groupb_P71_03.TabStop = False
        Me.Groupb_P71_03.Text = "Condiciones de la cámara de aire ventilada (artículo 5.1.3.4)"
        '
        'TPanel_P71_01_01
        '
        Me.TPanel_P71_01_01.Alto_fijo = 107
        Me.TPanel_P71_01_01.Ancho_fijo = 379
        Me.TPanel_P71_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P71_01_01.Controls.Add(Me.Groupb_P71_01_02)
        Me.TPanel_P71_01_01.DATO10 = Nothing
        Me.TPanel_P71_01_01.DATO11 = Nothing
        Me.TPanel_P71_01_01.DATO11a = Nothing
        Me.TPanel_P71_01_01.DATO12 = Nothing
        Me.TPanel_P71_01_01.DATO3 = Nothing
        Me.TPanel_P71_01_01.DATO8 = Nothing
        Me.TPanel_P71_01_01.DATO9 = Nothing
        Me.TPanel_P71_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P71_01_01.Name = "TPanel_P71_01_01"
        Me.TPanel_P71_01_01.Size = New System.Drawing.Size(379, 107)
        Me.TPanel_P71_01_01.TabIndex = 179
        Me.TPanel_P71_01_01.Visible = False
        '
        'Groupb_P71_01_02
        '
        Me.Groupb_P71_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P71_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P71_01_02.Controls.Add(Me.Radio_P71_01_Si_01_Si)
        Me.Groupb_P71_01_02.Controls.Add(Me.Radio_P71_01_Si_01_No)
        Me.Groupb_P71_01_02.Controls.Add(Me.Label_P71_03)
        Me.Groupb_P71_01_02.Controls.Add(Me.Control_advertencia_P71_01)
        Me.Groupb_P71_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P71_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P71_01_02.Name = "Groupb_P71_01_02"
        Me.Groupb_P71_01_02.Size = New System.Drawing.Size(380, 116)
        Me.Groupb_P71_01_02.TabIndex = 166
        Me.Groupb_P71_01_02.TabStop = False
        Me.Groupb_P71_01_02.Text = Nothing
        '
        'Radio_P71_01_Si_01_Si
        '
        Me.Radio_P71_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P71_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_01_Si_01_Si.Checked = True
        Me.Radio_P71_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P71_01_Si_01_Si.Name = "Radio_P71_01_Si_01_Si"
        Me.Radio_P71_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P71_01_Si_01_Si.TabIndex = 0
        Me.Radio_P71_01_Si_01_Si.TabStop = True
        Me.Radio_P71_01_Si_01_Si.Tag = "1"
        Me.Radio_P71_01_Si_01_Si.Text = "Si"
        '
        'Radio_P71_01_Si_01_No
        '
        Me.Radio_P71_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P71_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_01_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P71_01_Si_01_No.Name = "Radio_P71_01_Si_01_No"
        Me.Radio_P71_01_Si_01_No.sAdvertencia = "Control_advertencia_P71_01"
        Me.Radio_P71_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P71_01_Si_01_No.TabIndex = 1
        Me.Radio_P71_01_Si_01_No.Tag = "2"
        Me.Radio_P71_01_Si_01_No.Text = "No"
        '
        'Label_P71_03
        '
        Me.Label_P71_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P71_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P71_03.Name = "Label_P71_03"
        Me.Label_P71_03.Size = New System.Drawing.Size(342, 60)
        Me.Label_P71_03.TabIndex = 73
        Me.Label_P71_03.Text = "¿Durante la construcción de la fachada se evitará que caigan cascotes, rebabas de" & _
            " mortero y suciedad en la cámara de aire y en las llagas que se utilicen para su" & _
            " ventilación? (apartado 5.1.3.4)"
        '
        'Control_advertencia_P71_01
        '
        Me.Control_advertencia_P71_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P71_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P71_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P71_01.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P71_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P71_01.Name = "Control_advertencia_P71_01"
        Me.Control_advertencia_P71_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P71_01.TabIndex = 92
        Me.Control_advertencia_P71_01.Visible = False
        '
        'TPanel_P71_01
        '
        Me.TPanel_P71_01.Alto_fijo = 107
        Me.TPanel_P71_01.Ancho_fijo = 379
        Me.TPanel_P71_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P71_01.Controls.Add(Me.Groupb_P71_01_01)
        Me.TPanel_P71_01.DATO10 = Nothing
        Me.TPanel_P71_01.DATO11 = Nothing
        Me.TPanel_P71_01.DATO11a = Nothing
        Me.TPanel_P71_01.DATO12 = Nothing
        Me.TPanel_P71_01.DATO3 = Nothing
        Me.TPanel_P71_01.DATO8 = Nothing
        Me.TPanel_P71_01.DATO9 = Nothing
        Me.TPanel_P71_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P71_01.Name = "TPanel_P71_01"
        Me.TPanel_P71_01.Size = New System.Drawing.Size(379, 107)
        Me.TPanel_P71_01.TabIndex = 178
        '
        'Groupb_P71_01_01
        '
        Me.Groupb_P71_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P71_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P71_01_01.Controls.Add(Me.Control_interrogacion_P71_01)
        Me.Groupb_P71_01_01.Controls.Add(Me.Radio_P71_01_Si)
        Me.Groupb_P71_01_01.Controls.Add(Me.Radio_P71_01_No)
        Me.Groupb_P71_01_01.Controls.Add(Me.Label_P71_02)
        Me.Groupb_P71_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P71_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P71_01_01.Name = "Groupb_P71_01_01"
        Me.Groupb_P71_01_01.Size = New System.Drawing.Size(380, 116)
        Me.Groupb_P71_01_01.TabIndex = 166
        Me.Groupb_P71_01_01.TabStop = False
        Me.Groupb_P71_01_01.Text = Nothing
        '
        'Control_interrogacion_P71_01
        '
        Me.Control_interrogacion_P71_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P71_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P71_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P71_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P71_01.mensaxe = "Cámara de aire ventilada: espacio de separación en la sección constructiva de una " & _
            "fachada o de una cubierta que permite la difusión del vapor de agua a través de " & _
            "aberturas al exterior dispuestas de forma que se garantiza la ventilación cruzada."
        Me.Control_interrogacion_P71_01.Name = "Control_interrogacion_P71_01"
        Me.Control_interrogacion_P71_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P71_01.TabIndex = 102
        '
        'Radio_P71_01_Si
        '
        Me.Radio_P71_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P71_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P71_01_Si.Name = "Radio_P71_01_Si"
        Me.Radio_P71_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P71_01_Si.sPanel = "TPanel_P71_01_01"
        Me.Radio_P71_01_Si.TabIndex = 0
        Me.Radio_P71_01_Si.Tag = "1"
        Me.Radio_P71_01_Si.Text = "Si"
        '
        'Radio_P71_01_No
        '
        Me.Radio_P71_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P71_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_01_No.Checked = True
        Me.Radio_P71_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P71_01_No.Name = "Radio_P71_01_No"
        Me.Radio_P71_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P71_01_No.TabIndex = 1
        Me.Radio_P71_01_No.TabStop = True
        Me.Radio_P71_01_No.Tag = "2"
        Me.Radio_P71_01_No.Text = "No"
        '
        'Label_P71_02
        '
        Me.Label_P71_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P71_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P71_02.Name = "Label_P71_02"
        Me.Label_P71_02.Size = New System.Drawing.Size(342, 30)
        Me.Label_P71_02.TabIndex = 73
        Me.Label_P71_02.Text = "¿Existe cámara de aire ventilada?"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_71)
    End Sub

End Class
