Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

#Region "Windows Form Designer generated code "
    Private Sub Definicion_panel_DB_HS4_83()
        Me.Panel_DB_HS4_83 = New System.Windows.Forms.Panel()
        Me.Label331 = New System.Windows.Forms.Label()
        Me.Groupb427 = New controles.Groupb()
        Me.Groupb428 = New controles.Groupb()
        Me.TPanel_P83_02_02 = New controles.TransPanel(Me.components)
        Me.Groupb433 = New controles.Groupb()
        Me.Control_advertencia_P83_03 = New controles.control_advertencia()
        Me.Label336 = New System.Windows.Forms.Label()
        Me.Radio_P83_02_Si_02_Si = New controles.control_radio_flat()
        Me.Radio_P83_02_Si_02_No = New controles.control_radio_flat()
        Me.TPanel_P83_02 = New controles.TransPanel(Me.components)
        Me.Groupb429 = New controles.Groupb()
        Me.Label332 = New System.Windows.Forms.Label()
        Me.Radio_P83_02_Si = New controles.control_radio_flat()
        Me.Radio_P83_02_No = New controles.control_radio_flat()
        Me.TPanel_P83_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb432 = New controles.Groupb()
        Me.Control_advertencia_P83_02 = New controles.control_advertencia()
        Me.Label335 = New System.Windows.Forms.Label()
        Me.Radio_P83_02_Si_01_Si = New controles.control_radio_flat()
        Me.Radio_P83_02_Si_01_No = New controles.control_radio_flat()
        Me.TPanel_P83_01 = New controles.TransPanel(Me.components)
        Me.Groupb430 = New controles.Groupb()
        Me.Label333 = New System.Windows.Forms.Label()
        Me.Radio_P83_01_Si = New controles.control_radio_flat()
        Me.Radio_P83_01_No = New controles.control_radio_flat()
        Me.TPanel_P83_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb431 = New controles.Groupb()
        Me.Control_advertencia_P83_01 = New controles.control_advertencia()
        Me.Label334 = New System.Windows.Forms.Label()
        Me.Radio_P83_01_Si_01_Si = New controles.control_radio_flat()
        Me.Radio_P83_01_Si_01_No = New controles.control_radio_flat()
        Me.Panel_DB_HS4_83.SuspendLayout()
        Me.Groupb427.SuspendLayout()
        Me.Groupb428.SuspendLayout()
        Me.TPanel_P83_02_02.SuspendLayout()
        Me.Groupb433.SuspendLayout()
        Me.TPanel_P83_02.SuspendLayout()
        Me.Groupb429.SuspendLayout()
        Me.TPanel_P83_02_01.SuspendLayout()
        Me.Groupb432.SuspendLayout()
        Me.TPanel_P83_01.SuspendLayout()
        Me.Groupb430.SuspendLayout()
        Me.TPanel_P83_01_01.SuspendLayout()
        Me.Groupb431.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS4_83
        '
        Me.Panel_DB_HS4_83.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_83.Controls.Add(Me.Label331)
        Me.Panel_DB_HS4_83.Controls.Add(Me.Groupb427)
        Me.Panel_DB_HS4_83.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_83.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_83.Name = "Panel_DB_HS4_83"
        Me.Panel_DB_HS4_83.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_83.TabIndex = 588
        '
        'Label331
        '
        Me.Label331.BackColor = System.Drawing.Color.White
        Me.Label331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label331.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.ForeColor = System.Drawing.Color.Black
        Me.Label331.Location = New System.Drawing.Point(5, 8)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(807, 40)
        Me.Label331.TabIndex = 128
        Me.Label331.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb427
        '
        Me.Groupb427.BackColor = System.Drawing.Color.White
        Me.Groupb427.BorderColor = System.Drawing.Color.Black
        Me.Groupb427.Controls.Add(Me.Groupb428)
        Me.Groupb427.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb427.Location = New System.Drawing.Point(4, 60)
        Me.Groupb427.Name = "Groupb427"
        Me.Groupb427.Size = New System.Drawing.Size(809, 456)
        Me.Groupb427.TabIndex = 139
        Me.Groupb427.TabStop = False
        Me.Groupb427.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb428
        '
        Me.Groupb428.BackColor = System.Drawing.Color.White
        Me.Groupb428.BorderColor = System.Drawing.Color.Black
        Me.Groupb428.Controls.Add(Me.TPanel_P83_02_02)
        Me.Groupb428.Controls.Add(Me.TPanel_P83_02)
        Me.Groupb428.Controls.Add(Me.TPanel_P83_02_01)
        Me.Groupb428.Controls.Add(Me.TPanel_P83_01)
        Me.Groupb428.Controls.Add(Me.TPanel_P83_01_01)
        Me.Groupb428.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb428.Location = New System.Drawing.Point(4, 22)
        Me.Groupb428.Name = "Groupb428"
        Me.Groupb428.Size = New System.Drawing.Size(801, 430)
        Me.Groupb428.TabIndex = 167
        Me.Groupb428.TabStop = False
        Me.Groupb428.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.3 Ejecu" & _
        "ción y montaje del reductor de presión)"
        '
        'TPanel_P83_02_02
        '
        Me.TPanel_P83_02_02.Alto_fijo = 91
        Me.TPanel_P83_02_02.Ancho_fijo = 378
        Me.TPanel_P83_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P83_02_02.Controls.Add(Me.Groupb433)
        Me.TPanel_P83_02_02.DATO10 = Nothing
        Me.TPanel_P83_02_02.DATO11 = Nothing
        Me.TPanel_P83_02_02.DATO11a = Nothing
        Me.TPanel_P83_02_02.DATO12 = Nothing
        Me.TPanel_P83_02_02.DATO3 = Nothing
        Me.TPanel_P83_02_02.DATO8 = Nothing
        Me.TPanel_P83_02_02.DATO9 = Nothing
        Me.TPanel_P83_02_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P83_02_02.Location = New System.Drawing.Point(418, 208)
        Me.TPanel_P83_02_02.Name = "TPanel_P83_02_02"
        Me.TPanel_P83_02_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P83_02_02.TabIndex = 193
        Me.TPanel_P83_02_02.Visible = False
        '
        'Groupb433
        '
        Me.Groupb433.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb433.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb433.Controls.Add(Me.Control_advertencia_P83_03)
        Me.Groupb433.Controls.Add(Me.Label336)
        Me.Groupb433.Controls.Add(Me.Radio_P83_02_Si_02_Si)
        Me.Groupb433.Controls.Add(Me.Radio_P83_02_Si_02_No)
        Me.Groupb433.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb433.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb433.Name = "Groupb433"
        Me.Groupb433.Size = New System.Drawing.Size(380, 100)
        Me.Groupb433.TabIndex = 166
        Me.Groupb433.TabStop = False
        Me.Groupb433.Text = Nothing
        '
        'Control_advertencia_P83_03
        '
        Me.Control_advertencia_P83_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P83_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P83_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P83_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P83_03.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P83_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 5.1.3.3.5  HS4)""."
        Me.Control_advertencia_P83_03.Name = "Control_advertencia_P83_03"
        Me.Control_advertencia_P83_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P83_03.TabIndex = 76
        Me.Control_advertencia_P83_03.Visible = False
        '
        'Label336
        '
        Me.Label336.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.Location = New System.Drawing.Point(8, 12)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(342, 44)
        Me.Label336.TabIndex = 73
        Me.Label336.Text = "¿Se instalarán libres de presiones y preferentemente con la caperuza de muelle di" & _
        "spuesta en vertical? (apartado 5.1.3.3.2  HS4)"
        '
        'Radio_P83_02_Si_02_Si
        '
        Me.Radio_P83_02_Si_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P83_02_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P83_02_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P83_02_Si_02_Si.Checked = True
        Me.Radio_P83_02_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P83_02_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P83_02_Si_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P83_02_Si_02_Si.Name = "Radio_P83_02_Si_02_Si"
        Me.Radio_P83_02_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P83_02_Si_02_Si.TabIndex = 0
        Me.Radio_P83_02_Si_02_Si.TabStop = True
        Me.Radio_P83_02_Si_02_Si.Tag = "1"
        Me.Radio_P83_02_Si_02_Si.Text = "Si"
        '
        'Radio_P83_02_Si_02_No
        '
        Me.Radio_P83_02_Si_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P83_02_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P83_02_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P83_02_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P83_02_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P83_02_Si_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P83_02_Si_02_No.Name = "Radio_P83_02_Si_02_No"
        Me.Radio_P83_02_Si_02_No.sAdvertencia = "Control_advertencia_P83_03"
        Me.Radio_P83_02_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P83_02_Si_02_No.TabIndex = 1
        Me.Radio_P83_02_Si_02_No.Tag = "2"
        Me.Radio_P83_02_Si_02_No.Text = "No"
        '
        'TPanel_P83_02
        '
        Me.TPanel_P83_02.Alto_fijo = 63
        Me.TPanel_P83_02.Ancho_fijo = 378
        Me.TPanel_P83_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P83_02.Controls.Add(Me.Groupb429)
        Me.TPanel_P83_02.DATO10 = Nothing
        Me.TPanel_P83_02.DATO11 = Nothing
        Me.TPanel_P83_02.DATO11a = Nothing
        Me.TPanel_P83_02.DATO12 = Nothing
        Me.TPanel_P83_02.DATO3 = Nothing
        Me.TPanel_P83_02.DATO8 = Nothing
        Me.TPanel_P83_02.DATO9 = Nothing
        Me.TPanel_P83_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P83_02.Location = New System.Drawing.Point(5, 140)
        Me.TPanel_P83_02.Name = "TPanel_P83_02"
        Me.TPanel_P83_02.Size = New System.Drawing.Size(378, 63)
        Me.TPanel_P83_02.TabIndex = 192
        '
        'Groupb429
        '
        Me.Groupb429.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb429.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb429.Controls.Add(Me.Label332)
        Me.Groupb429.Controls.Add(Me.Radio_P83_02_Si)
        Me.Groupb429.Controls.Add(Me.Radio_P83_02_No)
        Me.Groupb429.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb429.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb429.Name = "Groupb429"
        Me.Groupb429.Size = New System.Drawing.Size(380, 72)
        Me.Groupb429.TabIndex = 166
        Me.Groupb429.TabStop = False
        Me.Groupb429.Text = Nothing
        '
        'Label332
        '
        Me.Label332.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(8, 12)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(342, 16)
        Me.Label332.TabIndex = 73
        Me.Label332.Text = "¿Existen baterías mezcladoras? (apartado 5.1.3.3.1  HS4)"
        '
        'Radio_P83_02_Si
        '
        Me.Radio_P83_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P83_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P83_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P83_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P83_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P83_02_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P83_02_Si.Name = "Radio_P83_02_Si"
        Me.Radio_P83_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P83_02_Si.TabIndex = 0
        Me.Radio_P83_02_Si.Tag = "1"
        Me.Radio_P83_02_Si.Text = "Si"
        '
        'Radio_P83_02_No
        '
        Me.Radio_P83_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P83_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P83_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P83_02_No.Checked = True
        Me.Radio_P83_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P83_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P83_02_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P83_02_No.Name = "Radio_P83_02_No"
        Me.Radio_P83_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P83_02_No.TabIndex = 1
        Me.Radio_P83_02_No.TabStop = True
        Me.Radio_P83_02_No.Tag = "2"
        Me.Radio_P83_02_No.Text = "No"
        '
        'TPanel_P83_02_01
        '
        Me.TPanel_P83_02_01.Alto_fijo = 63
        Me.TPanel_P83_02_01.Ancho_fijo = 378
        Me.TPanel_P83_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P83_02_01.Controls.Add(Me.Groupb432)
        Me.TPanel_P83_02_01.DATO10 = Nothing
        Me.TPanel_P83_02_01.DATO11 = Nothing
        Me.TPanel_P83_02_01.DATO11a = Nothing
        Me.TPanel_P83_02_01.DATO12 = Nothing
        Me.TPanel_P83_02_01.DATO3 = Nothing
        Me.TPanel_P83_02_01.DATO8 = Nothing
        Me.TPanel_P83_02_01.DATO9 = Nothing
        Me.TPanel_P83_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P83_02_01.Location = New System.Drawing.Point(418, 140)
        Me.TPanel_P83_02_01.Name = "TPanel_P83_02_01"
        Me.TPanel_P83_02_01.Size = New System.Drawing.Size(378, 63)
        Me.TPanel_P83_02_01.TabIndex = 191
        Me.TPanel_P83_02_01.Visible = False
        '
        'Groupb432
        '
        Me.Groupb432.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb432.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb432.Controls.Add(Me.Control_advertencia_P83_02)
        Me.Groupb432.Controls.Add(Me.Label335)
        Me.Groupb432.Controls.Add(Me.Radio_P83_02_Si_01_Si)
        Me.Groupb432.Controls.Add(Me.Radio_P83_02_Si_01_No)
        Me.Groupb432.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb432.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb432.Name = "Groupb432"
        Me.Groupb432.Size = New System.Drawing.Size(380, 72)
        Me.Groupb432.TabIndex = 166
        Me.Groupb432.TabStop = False
        Me.Groupb432.Text = Nothing
        '
        'Control_advertencia_P83_02
        '
        Me.Control_advertencia_P83_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P83_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P83_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P83_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P83_02.Location = New System.Drawing.Point(352, 44)
        Me.Control_advertencia_P83_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 5.1.3.3.5  HS4)""."
        Me.Control_advertencia_P83_02.Name = "Control_advertencia_P83_02"
        Me.Control_advertencia_P83_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P83_02.TabIndex = 76
        Me.Control_advertencia_P83_02.Visible = False
        '
        'Label335
        '
        Me.Label335.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.Location = New System.Drawing.Point(8, 12)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(342, 16)
        Me.Label335.TabIndex = 73
        Me.Label335.Text = "¿Se instalará una reducción de presión centralizada?"
        '
        'Radio_P83_02_Si_01_Si
        '
        Me.Radio_P83_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P83_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P83_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P83_02_Si_01_Si.Checked = True
        Me.Radio_P83_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P83_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P83_02_Si_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P83_02_Si_01_Si.Name = "Radio_P83_02_Si_01_Si"
        Me.Radio_P83_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P83_02_Si_01_Si.TabIndex = 0
        Me.Radio_P83_02_Si_01_Si.TabStop = True
        Me.Radio_P83_02_Si_01_Si.Tag = "1"
        Me.Radio_P83_02_Si_01_Si.Text = "Si"
        '
        'Radio_P83_02_Si_01_No
        '
        Me.Radio_P83_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P83_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P83_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P83_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P83_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P83_02_Si_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P83_02_Si_01_No.Name = "Radio_P83_02_Si_01_No"
        Me.Radio_P83_02_Si_01_No.sAdvertencia = "Control_advertencia_P83_02"
        Me.Radio_P83_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P83_02_Si_01_No.TabIndex = 1
        Me.Radio_P83_02_Si_01_No.Tag = "2"
        Me.Radio_P83_02_Si_01_No.Text = "No"
        '
        'TPanel_P83_01
        '
        Me.TPanel_P83_01.Alto_fijo = 107
        Me.TPanel_P83_01.Ancho_fijo = 378
        Me.TPanel_P83_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P83_01.Controls.Add(Me.Groupb430)
        Me.TPanel_P83_01.DATO10 = Nothing
        Me.TPanel_P83_01.DATO11 = Nothing
        Me.TPanel_P83_01.DATO11a = Nothing
        Me.TPanel_P83_01.DATO12 = Nothing
        Me.TPanel_P83_01.DATO3 = Nothing
        Me.TPanel_P83_01.DATO8 = Nothing
        Me.TPanel_P83_01.DATO9 = Nothing
        Me.TPanel_P83_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P83_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P83_01.Name = "TPanel_P83_01"
        Me.TPanel_P83_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P83_01.TabIndex = 190
        '
        'Groupb430
        '
        Me.Groupb430.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb430.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb430.Controls.Add(Me.Label333)
        Me.Groupb430.Controls.Add(Me.Radio_P83_01_Si)
        Me.Groupb430.Controls.Add(Me.Radio_P83_01_No)
        Me.Groupb430.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb430.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb430.Name = "Groupb430"
        Me.Groupb430.Size = New System.Drawing.Size(380, 116)
        Me.Groupb430.TabIndex = 166
        Me.Groupb430.TabStop = False
        Me.Groupb430.Text = Nothing
        '
        'Label333
        '
        Me.Label333.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(8, 12)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(342, 60)
        Me.Label333.TabIndex = 73
        Me.Label333.Text = "¿En el lado de salida se podrían encontrar partes de la instalación que por un ci" & _
        "erre incompleto del reductor serán sobrecargadas con una presión no admisible? (" & _
        "apartado 5.1.3.3.5  HS4)"
        '
        'Radio_P83_01_Si
        '
        Me.Radio_P83_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P83_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P83_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P83_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P83_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P83_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P83_01_Si.Name = "Radio_P83_01_Si"
        Me.Radio_P83_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P83_01_Si.sPanel = "TPanel_P83_01_01"
        Me.Radio_P83_01_Si.TabIndex = 0
        Me.Radio_P83_01_Si.Tag = "1"
        Me.Radio_P83_01_Si.Text = "Si"
        '
        'Radio_P83_01_No
        '
        Me.Radio_P83_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P83_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P83_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P83_01_No.Checked = True
        Me.Radio_P83_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P83_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P83_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P83_01_No.Name = "Radio_P83_01_No"
        Me.Radio_P83_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P83_01_No.TabIndex = 1
        Me.Radio_P83_01_No.TabStop = True
        Me.Radio_P83_01_No.Tag = "2"
        Me.Radio_P83_01_No.Text = "No"
        '
        'TPanel_P83_01_01
        '
        Me.TPanel_P83_01_01.Alto_fijo = 107
        Me.TPanel_P83_01_01.Ancho_fijo = 378
        Me.TPanel_P83_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P83_01_01.Controls.Add(Me.Groupb431)
        Me.TPanel_P83_01_01.DATO10 = Nothing
        Me.TPanel_P83_01_01.DATO11 = Nothing
        Me.TPanel_P83_01_01.DATO11a = Nothing
        Me.TPanel_P83_01_01.DATO12 = Nothing
        Me.TPanel_P83_01_01.DATO3 = Nothing
        Me.TPanel_P83_01_01.DATO8 = Nothing
        Me.TPanel_P83_01_01.DATO9 = Nothing
        Me.TPanel_P83_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P83_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P83_01_01.Name = "TPanel_P83_01_01"
        Me.TPanel_P83_01_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P83_01_01.TabIndex = 189
        Me.TPanel_P83_01_01.Visible = False
        '
        'Groupb431
        '
        Me.Groupb431.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb431.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb431.Controls.Add(Me.Control_advertencia_P83_01)
        Me.Groupb431.Controls.Add(Me.Label334)
        Me.Groupb431.Controls.Add(Me.Radio_P83_01_Si_01_Si)
        Me.Groupb431.Controls.Add(Me.Radio_P83_01_Si_01_No)
        Me.Groupb431.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb431.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb431.Name = "Groupb431"
        Me.Groupb431.Size = New System.Drawing.Size(380, 116)
        Me.Groupb431.TabIndex = 166
        Me.Groupb431.TabStop = False
        Me.Groupb431.Text = Nothing
        '
        'Control_advertencia_P83_01
        '
        Me.Control_advertencia_P83_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P83_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P83_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P83_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P83_01.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P83_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 5.1.3.3.5  HS4)""."
        Me.Control_advertencia_P83_01.Name = "Control_advertencia_P83_01"
        Me.Control_advertencia_P83_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P83_01.TabIndex = 76
        Me.Control_advertencia_P83_01.Visible = False
        '
        'Label334
        '
        Me.Label334.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(8, 12)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(342, 60)
        Me.Label334.TabIndex = 73
        Me.Label334.Text = "¿Se instalará una válvula de seguridad y la presión de salida del reductor en est" & _
        "os casos ha de ajustarse como mínimo un 20 % por debajo de la presión de reacció" & _
        "n de la válvula de seguridad?"
        '
        'Radio_P83_01_Si_01_Si
        '
        Me.Radio_P83_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P83_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P83_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P83_01_Si_01_Si.Checked = True
        Me.Radio_P83_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P83_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P83_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P83_01_Si_01_Si.Name = "Radio_P83_01_Si_01_Si"
        Me.Radio_P83_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P83_01_Si_01_Si.TabIndex = 0
        Me.Radio_P83_01_Si_01_Si.TabStop = True
        Me.Radio_P83_01_Si_01_Si.Tag = "1"
        Me.Radio_P83_01_Si_01_Si.Text = "Si"
        '
        'Radio_P83_01_Si_01_No
        '
        Me.Radio_P83_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P83_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P83_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P83_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P83_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P83_01_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P83_01_Si_01_No.Name = "Radio_P83_01_Si_01_No"
        Me.Radio_P83_01_Si_01_No.sAdvertencia = "Control_advertencia_P83_01"
        Me.Radio_P83_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P83_01_Si_01_No.TabIndex = 1
        Me.Radio_P83_01_Si_01_No.Tag = "2"
        Me.Radio_P83_01_Si_01_No.Text = "No"
        '
        'Form_Codigo_Tecnico_DB_HS_S4
        '
        Me.Controls.Add(Me.Panel_DB_HS4_83)
    End Sub
#End Region

End Class
