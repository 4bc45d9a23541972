Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    Private Sub Inicio_Panel_DB_HS_70()
        Me.Panel_DB_HS_70 = New System.Windows.Forms.Panel()
        Me.Lbl_P70_01 = New System.Windows.Forms.Label()
        Me.Groupb_P70_01 = New controles.Groupb()
        Me.Groupb_P70_02 = New controles.Groupb()
        Me.Groupb_P70_05 = New controles.Groupb()
        Me.TPanel_P70_03_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P70_05_02 = New controles.Groupb()
        Me.Label_P70_11 = New System.Windows.Forms.Label()
        Me.Label_P70_10 = New System.Windows.Forms.Label()
        Me.Radio_P70_03_Si_01_Si = New controles.control_radio_flat()
        Me.Radio_P70_03_Si_01_No = New controles.control_radio_flat()
        Me.Label_P70_07 = New System.Windows.Forms.Label()
        Me.Label_P70_08 = New System.Windows.Forms.Label()
        Me.Label_P70_09 = New System.Windows.Forms.Label()
        Me.Control_advertencia_P70_03 = New controles.control_advertencia()
        Me.TPanel_P70_03 = New controles.TransPanel(Me.components)
        Me.Groupb_P70_05_01 = New controles.Groupb()
        Me.Control_interrogacion_P70_01 = New controles.Control_interrogacion()
        Me.Radio_P70_03_Si = New controles.control_radio_flat()
        Me.Radio_P70_03_No = New controles.control_radio_flat()
        Me.Label_P70_06 = New System.Windows.Forms.Label()
        Me.Groupb_P70_03 = New controles.Groupb()
        Me.TPanel_P70_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P70_01_02 = New controles.Groupb()
        Me.Radio_P70_01_Si_01_Si = New controles.control_radio_flat()
        Me.Radio_P70_01_Si_01_No = New controles.control_radio_flat()
        Me.Label_P70_03 = New System.Windows.Forms.Label()
        Me.Control_advertencia_P70_01 = New controles.control_advertencia()
        Me.TPanel_P70_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P70_01_01 = New controles.Groupb()
        Me.Radio_P70_01_Si = New controles.control_radio_flat()
        Me.Radio_P70_01_No = New controles.control_radio_flat()
        Me.Label_P70_02 = New System.Windows.Forms.Label()
        Me.Panel_DB_HS_70.SuspendLayout()
        Me.Groupb_P70_01.SuspendLayout()
        Me.Groupb_P70_02.SuspendLayout()
        Me.Groupb_P70_05.SuspendLayout()
        Me.TPanel_P70_03_01.SuspendLayout()
        Me.Groupb_P70_05_02.SuspendLayout()
        Me.TPanel_P70_03.SuspendLayout()
        Me.Groupb_P70_05_01.SuspendLayout()
        Me.Groupb_P70_03.SuspendLayout()
        Me.TPanel_P70_01_01.SuspendLayout()
        Me.Groupb_P70_01_02.SuspendLayout()
        Me.TPanel_P70_01.SuspendLayout()
        Me.Groupb_P70_01_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_70
        '
        Me.Panel_DB_HS_70.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_70.Controls.Add(Me.Lbl_P70_01)
        Me.Panel_DB_HS_70.Controls.Add(Me.Groupb_P70_01)
        Me.Panel_DB_HS_70.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_70.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_70.Name = "Panel_DB_HS_70"
        Me.Panel_DB_HS_70.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_70.TabIndex = 478
        '
        'Lbl_P70_01
        '
        Me.Lbl_P70_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P70_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P70_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P70_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P70_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P70_01.Name = "Lbl_P70_01"
        Me.Lbl_P70_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P70_01.TabIndex = 128
        Me.Lbl_P70_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P70_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P70_01
        '
        Me.Groupb_P70_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P70_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P70_01.Controls.Add(Me.Groupb_P70_02)
        Me.Groupb_P70_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P70_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P70_01.Name = "Groupb_P70_01"
        Me.Groupb_P70_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P70_01.TabIndex = 139
        Me.Groupb_P70_01.TabStop = False
        Me.Groupb_P70_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P70_02
        '
        Me.Groupb_P70_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P70_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P70_02.Controls.Add(Me.Groupb_P70_05)
        Me.Groupb_P70_02.Controls.Add(Me.Groupb_P70_03)
        Me.Groupb_P70_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P70_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P70_02.Name = "Groupb_P70_02"
        Me.Groupb_P70_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P70_02.TabIndex = 167
        Me.Groupb_P70_02.TabStop = False
        Me.Groupb_P70_02.Text = "Fachadas (artículo 5.1.3)"
        '
        'Groupb_P70_05
        '
        Me.Groupb_P70_05.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P70_05.Controls.Add(Me.TPanel_P70_03_01)
        Me.Groupb_P70_05.Controls.Add(Me.TPanel_P70_03)
        Me.Groupb_P70_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P70_05.Location = New System.Drawing.Point(4, 152)
        Me.Groupb_P70_05.Name = "Groupb_P70_05"
        Me.Groupb_P70_05.Size = New System.Drawing.Size(792, 274)
        Me.Groupb_P70_05.TabIndex = 146
        Me.Groupb_P70_05.TabStop = False
        Me.Groupb_P70_05.Text = "Condiciones del aislante térmico (artículo 5.1.3.3)"
        '
        'TPanel_P70_03_01
        '
        Me.TPanel_P70_03_01.Alto_fijo = 163
        Me.TPanel_P70_03_01.Ancho_fijo = 379
        Me.TPanel_P70_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P70_03_01.Controls.Add(Me.Groupb_P70_05_02)
        Me.TPanel_P70_03_01.DATO10 = Nothing
        Me.TPanel_P70_03_01.DATO11 = Nothing
        Me.TPanel_P70_03_01.DATO11a = Nothing
        Me.TPanel_P70_03_01.DATO12 = Nothing
        Me.TPanel_P70_03_01.DATO3 = Nothing
        Me.TPanel_P70_03_01.DATO8 = Nothing
        Me.TPanel_P70_03_01.DATO9 = Nothing
        Me.TPanel_P70_03_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P70_03_01.Name = "TPanel_P70_03_01"
        Me.TPanel_P70_03_01.Size = New System.Drawing.Size(379, 163)
        Me.TPanel_P70_03_01.TabIndex = 180
        Me.TPanel_P70_03_01.Visible = False
        '
        'Groupb_P70_05_02
        '
        Me.Groupb_P70_05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P70_05_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P70_05_02.Controls.Add(Me.Label_P70_11)
        Me.Groupb_P70_05_02.Controls.Add(Me.Label_P70_10)
        Me.Groupb_P70_05_02.Controls.Add(Me.Radio_P70_03_Si_01_Si)
        Me.Groupb_P70_05_02.Controls.Add(Me.Radio_P70_03_Si_01_No)
        Me.Groupb_P70_05_02.Controls.Add(Me.Label_P70_07)
        Me.Groupb_P70_05_02.Controls.Add(Me.Label_P70_08)
        Me.Groupb_P70_05_02.Controls.Add(Me.Label_P70_09)
        Me.Groupb_P70_05_02.Controls.Add(Me.Control_advertencia_P70_03)
        Me.Groupb_P70_05_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P70_05_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P70_05_02.Name = "Groupb_P70_05_02"
        Me.Groupb_P70_05_02.Size = New System.Drawing.Size(380, 172)
        Me.Groupb_P70_05_02.TabIndex = 166
        Me.Groupb_P70_05_02.TabStop = False
        Me.Groupb_P70_05_02.Text = Nothing
        '
        'Label_P70_11
        '
        Me.Label_P70_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P70_11.Location = New System.Drawing.Point(28, 62)
        Me.Label_P70_11.Name = "Label_P70_11"
        Me.Label_P70_11.Size = New System.Drawing.Size(348, 66)
        Me.Label_P70_11.TabIndex = 94
        Me.Label_P70_11.Text = "Cuando el aislante térmico sea a base de paneles o mantas y no rellene la totalid" & _
    "ad del espacio entre las dos hojas de la fachada, el aislante térmico debe dispo" & _
    "nerse en contacto con la hoja interior y deben utilizarse elementos separadores " & _
    "entre la hoja exterior y el aislante."
        '
        'Label_P70_10
        '
        Me.Label_P70_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P70_10.Location = New System.Drawing.Point(20, 62)
        Me.Label_P70_10.Name = "Label_P70_10"
        Me.Label_P70_10.Size = New System.Drawing.Size(12, 16)
        Me.Label_P70_10.TabIndex = 93
        Me.Label_P70_10.Text = "-"
        '
        'Radio_P70_03_Si_01_Si
        '
        Me.Radio_P70_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P70_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P70_03_Si_01_Si.Checked = True
        Me.Radio_P70_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P70_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P70_03_Si_01_Si.Location = New System.Drawing.Point(16, 132)
        Me.Radio_P70_03_Si_01_Si.Name = "Radio_P70_03_Si_01_Si"
        Me.Radio_P70_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P70_03_Si_01_Si.TabIndex = 0
        Me.Radio_P70_03_Si_01_Si.TabStop = True
        Me.Radio_P70_03_Si_01_Si.Tag = "1"
        Me.Radio_P70_03_Si_01_Si.Text = "Si"
        '
        'Radio_P70_03_Si_01_No
        '
        Me.Radio_P70_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P70_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P70_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P70_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P70_03_Si_01_No.Location = New System.Drawing.Point(16, 148)
        Me.Radio_P70_03_Si_01_No.Name = "Radio_P70_03_Si_01_No"
        Me.Radio_P70_03_Si_01_No.sAdvertencia = "Control_advertencia_P70_03"
        Me.Radio_P70_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P70_03_Si_01_No.TabIndex = 1
        Me.Radio_P70_03_Si_01_No.Tag = "2"
        Me.Radio_P70_03_Si_01_No.Text = "No"
        '
        'Label_P70_07
        '
        Me.Label_P70_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P70_07.Location = New System.Drawing.Point(8, 12)
        Me.Label_P70_07.Name = "Label_P70_07"
        Me.Label_P70_07.Size = New System.Drawing.Size(342, 30)
        Me.Label_P70_07.TabIndex = 73
        Me.Label_P70_07.Text = "¿En la ejecución del aislante térmico se cumplirán estas condiciones? (apartado 5" & _
    ".1.3.3)"
        '
        'Label_P70_08
        '
        Me.Label_P70_08.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P70_08.Location = New System.Drawing.Point(28, 44)
        Me.Label_P70_08.Name = "Label_P70_08"
        Me.Label_P70_08.Size = New System.Drawing.Size(342, 16)
        Me.Label_P70_08.TabIndex = 89
        Me.Label_P70_08.Text = "Debe colocarse de forma continua y estable."
        '
        'Label_P70_09
        '
        Me.Label_P70_09.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P70_09.Location = New System.Drawing.Point(20, 44)
        Me.Label_P70_09.Name = "Label_P70_09"
        Me.Label_P70_09.Size = New System.Drawing.Size(12, 16)
        Me.Label_P70_09.TabIndex = 88
        Me.Label_P70_09.Text = "-"
        '
        'Control_advertencia_P70_03
        '
        Me.Control_advertencia_P70_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P70_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P70_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P70_03.Location = New System.Drawing.Point(352, 144)
        Me.Control_advertencia_P70_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P70_03.Name = "Control_advertencia_P70_03"
        Me.Control_advertencia_P70_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P70_03.TabIndex = 92
        Me.Control_advertencia_P70_03.Visible = False
        '
        'TPanel_P70_03
        '
        Me.TPanel_P70_03.Alto_fijo = 163
        Me.TPanel_P70_03.Ancho_fijo = 379
        Me.TPanel_P70_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P70_03.Controls.Add(Me.Groupb_P70_05_01)
        Me.TPanel_P70_03.DATO10 = Nothing
        Me.TPanel_P70_03.DATO11 = Nothing
        Me.TPanel_P70_03.DATO11a = Nothing
        Me.TPanel_P70_03.DATO12 = Nothing
        Me.TPanel_P70_03.DATO3 = Nothing
        Me.TPanel_P70_03.DATO8 = Nothing
        Me.TPanel_P70_03.DATO9 = Nothing
        Me.TPanel_P70_03.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P70_03.Name = "TPanel_P70_03"
        Me.TPanel_P70_03.Size = New System.Drawing.Size(379, 163)
        Me.TPanel_P70_03.TabIndex = 178
        '
        'Groupb_P70_05_01
        '
        Me.Groupb_P70_05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P70_05_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P70_05_01.Controls.Add(Me.Control_interrogacion_P70_01)
        Me.Groupb_P70_05_01.Controls.Add(Me.Radio_P70_03_Si)
        Me.Groupb_P70_05_01.Controls.Add(Me.Radio_P70_03_No)
        Me.Groupb_P70_05_01.Controls.Add(Me.Label_P70_06)
        Me.Groupb_P70_05_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P70_05_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P70_05_01.Name = "Groupb_P70_05_01"
        Me.Groupb_P70_05_01.Size = New System.Drawing.Size(380, 172)
        Me.Groupb_P70_05_01.TabIndex = 166
        Me.Groupb_P70_05_01.TabStop = False
        Me.Groupb_P70_05_01.Text = Nothing
        '
        'Control_interrogacion_P70_01
        '
        Me.Control_interrogacion_P70_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P70_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P70_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P70_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P70_01.mensaxe = "Aislante térmico: elemento que tiene una conductividad térmica menor que 0,060 W/(" & _
    "m" & Global.Microsoft.VisualBasic.ChrW(8226) & "K) y una resistencia térmica mayor que 0,25 m" & Global.Microsoft.VisualBasic.ChrW(178) & "" & Global.Microsoft.VisualBasic.ChrW(8226) & "K/W"
        Me.Control_interrogacion_P70_01.Name = "Control_interrogacion_P70_01"
        Me.Control_interrogacion_P70_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P70_01.TabIndex = 101
        '
        'Radio_P70_03_Si
        '
        Me.Radio_P70_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P70_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P70_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P70_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P70_03_Si.Location = New System.Drawing.Point(16, 132)
        Me.Radio_P70_03_Si.Name = "Radio_P70_03_Si"
        Me.Radio_P70_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P70_03_Si.sPanel = "TPanel_P70_03_01"
        Me.Radio_P70_03_Si.TabIndex = 0
        Me.Radio_P70_03_Si.Tag = "1"
        Me.Radio_P70_03_Si.Text = "Si"
        '
        'Radio_P70_03_No
        '
        Me.Radio_P70_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P70_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P70_03_No.Checked = True
        Me.Radio_P70_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P70_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P70_03_No.Location = New System.Drawing.Point(16, 148)
        Me.Radio_P70_03_No.Name = "Radio_P70_03_No"
        Me.Radio_P70_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P70_03_No.TabIndex = 1
        Me.Radio_P70_03_No.TabStop = True
        Me.Radio_P70_03_No.Tag = "2"
        Me.Radio_P70_03_No.Text = "No"
        '
        'Label_P70_06
        '
        Me.Label_P70_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P70_06.Location = New System.Drawing.Point(8, 12)
        Me.Label_P70_06.Name = "Label_P70_06"
        Me.Label_P70_06.Size = New System.Drawing.Size(342, 84)
        Me.Label_P70_06.TabIndex = 73
        Me.Label_P70_06.Text = "¿Existe aislante térmico? "
        '
        'Groupb_P70_03
        '
        Me.Groupb_P70_03.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P70_03.Controls.Add(Me.TPanel_P70_01_01)
        Me.Groupb_P70_03.Controls.Add(Me.TPanel_P70_01)
        Me.Groupb_P70_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P70_03.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P70_03.Name = "Groupb_P70_03"
        Me.Groupb_P70_03.Size = New System.Drawing.Size(792, 124)
        Me.Groupb_P70_03.TabIndex = 144
        Me.Groupb_P70_03.TabStop = False
        Me.Groupb_P70_03.Text = "Condiciones del revestimiento intermedio (artículo 5.1.3.2)"
        '
        'TPanel_P70_01_01
        '
        Me.TPanel_P70_01_01.Alto_fijo = 91
        Me.TPanel_P70_01_01.Ancho_fijo = 379
        Me.TPanel_P70_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P70_01_01.Controls.Add(Me.Groupb_P70_01_02)
        Me.TPanel_P70_01_01.DATO10 = Nothing
        Me.TPanel_P70_01_01.DATO11 = Nothing
        Me.TPanel_P70_01_01.DATO11a = Nothing
        Me.TPanel_P70_01_01.DATO12 = Nothing
        Me.TPanel_P70_01_01.DATO3 = Nothing
        Me.TPanel_P70_01_01.DATO8 = Nothing
        Me.TPanel_P70_01_01.DATO9 = Nothing
        Me.TPanel_P70_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P70_01_01.Name = "TPanel_P70_01_01"
        Me.TPanel_P70_01_01.Size = New System.Drawing.Size(379, 91)
        Me.TPanel_P70_01_01.TabIndex = 179
        Me.TPanel_P70_01_01.Visible = False
        '
        'Groupb_P70_01_02
        '
        Me.Groupb_P70_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P70_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P70_01_02.Controls.Add(Me.Radio_P70_01_Si_01_Si)
        Me.Groupb_P70_01_02.Controls.Add(Me.Radio_P70_01_Si_01_No)
        Me.Groupb_P70_01_02.Controls.Add(Me.Label_P70_03)
        Me.Groupb_P70_01_02.Controls.Add(Me.Control_advertencia_P70_01)
        Me.Groupb_P70_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P70_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P70_01_02.Name = "Groupb_P70_01_02"
        Me.Groupb_P70_01_02.Size = New System.Drawing.Size(380, 100)
        Me.Groupb_P70_01_02.TabIndex = 166
        Me.Groupb_P70_01_02.TabStop = False
        Me.Groupb_P70_01_02.Text = Nothing
        '
        'Radio_P70_01_Si_01_Si
        '
        Me.Radio_P70_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P70_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P70_01_Si_01_Si.Checked = True
        Me.Radio_P70_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P70_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P70_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P70_01_Si_01_Si.Name = "Radio_P70_01_Si_01_Si"
        Me.Radio_P70_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P70_01_Si_01_Si.TabIndex = 0
        Me.Radio_P70_01_Si_01_Si.TabStop = True
        Me.Radio_P70_01_Si_01_Si.Tag = "1"
        Me.Radio_P70_01_Si_01_Si.Text = "Si"
        '
        'Radio_P70_01_Si_01_No
        '
        Me.Radio_P70_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P70_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P70_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P70_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P70_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P70_01_Si_01_No.Name = "Radio_P70_01_Si_01_No"
        Me.Radio_P70_01_Si_01_No.sAdvertencia = "Control_advertencia_P70_01"
        Me.Radio_P70_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P70_01_Si_01_No.TabIndex = 1
        Me.Radio_P70_01_Si_01_No.Tag = "2"
        Me.Radio_P70_01_Si_01_No.Text = "No"
        '
        'Label_P70_03
        '
        Me.Label_P70_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P70_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P70_03.Name = "Label_P70_03"
        Me.Label_P70_03.Size = New System.Drawing.Size(342, 44)
        Me.Label_P70_03.TabIndex = 73
        Me.Label_P70_03.Text = "¿El revestimiento intermedio se dispondrá adherido al elemento que sirve de sopor" & _
    "te y se aplicará de manera uniforme sobre éste.? (apartado 5.1.3.2)"
        '
        'Control_advertencia_P70_01
        '
        Me.Control_advertencia_P70_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P70_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P70_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P70_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P70_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P70_01.Name = "Control_advertencia_P70_01"
        Me.Control_advertencia_P70_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P70_01.TabIndex = 92
        Me.Control_advertencia_P70_01.Visible = False
        '
        'TPanel_P70_01
        '
        Me.TPanel_P70_01.Alto_fijo = 91
        Me.TPanel_P70_01.Ancho_fijo = 379
        Me.TPanel_P70_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P70_01.Controls.Add(Me.Groupb_P70_01_01)
        Me.TPanel_P70_01.DATO10 = Nothing
        Me.TPanel_P70_01.DATO11 = Nothing
        Me.TPanel_P70_01.DATO11a = Nothing
        Me.TPanel_P70_01.DATO12 = Nothing
        Me.TPanel_P70_01.DATO3 = Nothing
        Me.TPanel_P70_01.DATO8 = Nothing
        Me.TPanel_P70_01.DATO9 = Nothing
        Me.TPanel_P70_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P70_01.Name = "TPanel_P70_01"
        Me.TPanel_P70_01.Size = New System.Drawing.Size(379, 91)
        Me.TPanel_P70_01.TabIndex = 178
        '
        'Groupb_P70_01_01
        '
        Me.Groupb_P70_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P70_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P70_01_01.Controls.Add(Me.Radio_P70_01_Si)
        Me.Groupb_P70_01_01.Controls.Add(Me.Radio_P70_01_No)
        Me.Groupb_P70_01_01.Controls.Add(Me.Label_P70_02)
        Me.Groupb_P70_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P70_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P70_01_01.Name = "Groupb_P70_01_01"
        Me.Groupb_P70_01_01.Size = New System.Drawing.Size(380, 100)
        Me.Groupb_P70_01_01.TabIndex = 166
        Me.Groupb_P70_01_01.TabStop = False
        Me.Groupb_P70_01_01.Text = Nothing
        '
        'Radio_P70_01_Si
        '
        Me.Radio_P70_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P70_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P70_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P70_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P70_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P70_01_Si.Name = "Radio_P70_01_Si"
        Me.Radio_P70_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P70_01_Si.sPanel = "TPanel_P70_01_01"
        Me.Radio_P70_01_Si.TabIndex = 0
        Me.Radio_P70_01_Si.Tag = "1"
        Me.Radio_P70_01_Si.Text = "Si"
        '
        'Radio_P70_01_No
        '
        Me.Radio_P70_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P70_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P70_01_No.Checked = True
        Me.Radio_P70_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P70_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P70_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P70_01_No.Name = "Radio_P70_01_No"
        Me.Radio_P70_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P70_01_No.TabIndex = 1
        Me.Radio_P70_01_No.TabStop = True
        Me.Radio_P70_01_No.Tag = "2"
        Me.Radio_P70_01_No.Text = "No"
        '
        'Label_P70_02
        '
        Me.Label_P70_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P70_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P70_02.Name = "Label_P70_02"
        Me.Label_P70_02.Size = New System.Drawing.Size(342, 30)
        Me.Label_P70_02.TabIndex = 73
        Me.Label_P70_02.Text = "¿Existe revestimiento intermedio?"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_70)

    End Sub

End Class
