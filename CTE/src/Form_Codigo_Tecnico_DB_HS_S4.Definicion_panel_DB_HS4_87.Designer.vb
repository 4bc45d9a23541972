Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    Private Sub Definicion_panel_DB_HS4_87()
        Me.Panel_DB_HS4_87 = New System.Windows.Forms.Panel
        Me.Label355 = New System.Windows.Forms.Label
        Me.Groupb455 = New controles.Groupb
        Me.Groupb456 = New controles.Groupb
        Me.TPanel_P87_02 = New controles.TransPanel(Me.components)
        Me.Groupb458 = New controles.Groupb
        Me.Label357 = New System.Windows.Forms.Label
        Me.Radio_P87_02_Si = New controles.control_radio_flat
        Me.Radio_P87_02_No = New controles.control_radio_flat
        Me.TPanel_P87_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb459 = New controles.Groupb
        Me.Control_advertencia_P87_02 = New controles.control_advertencia
        Me.Label358 = New System.Windows.Forms.Label
        Me.Radio_P87_02_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P87_02_Si_01_No = New controles.control_radio_flat
        Me.TPanel_P87_01 = New controles.TransPanel(Me.components)
        Me.Groupb460 = New controles.Groupb
        Me.Label359 = New System.Windows.Forms.Label
        Me.Radio_P87_01_Si = New controles.control_radio_flat
        Me.Radio_P87_01_No = New controles.control_radio_flat
        Me.TPanel_P87_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb461 = New controles.Groupb
        Me.Control_advertencia_P87_01 = New controles.control_advertencia
        Me.Label360 = New System.Windows.Forms.Label
        Me.Radio_P87_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P87_01_Si_01_No = New controles.control_radio_flat
        Me.Panel_DB_HS4_87.SuspendLayout()
        Me.Groupb455.SuspendLayout()
        Me.Groupb456.SuspendLayout()
        Me.TPanel_P87_02.SuspendLayout()
        Me.Groupb458.SuspendLayout()
        Me.TPanel_P87_02_01.SuspendLayout()
        Me.Groupb459.SuspendLayout()
        Me.TPanel_P87_01.SuspendLayout()
        Me.Groupb460.SuspendLayout()
        Me.TPanel_P87_01_01.SuspendLayout()
        Me.Groupb461.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS4_87
        '
        Me.Panel_DB_HS4_87.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_87.Controls.Add(Me.Label355)
        Me.Panel_DB_HS4_87.Controls.Add(Me.Groupb455)
        Me.Panel_DB_HS4_87.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_87.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_87.Name = "Panel_DB_HS4_87"
        Me.Panel_DB_HS4_87.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_87.TabIndex = 592
        '
        'Label355
        '
        Me.Label355.BackColor = System.Drawing.Color.White
        Me.Label355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label355.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.ForeColor = System.Drawing.Color.Black
        Me.Label355.Location = New System.Drawing.Point(5, 8)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(807, 40)
        Me.Label355.TabIndex = 128
        Me.Label355.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb455
        '
        Me.Groupb455.BackColor = System.Drawing.Color.White
        Me.Groupb455.BorderColor = System.Drawing.Color.Black
        Me.Groupb455.Controls.Add(Me.Groupb456)
        Me.Groupb455.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb455.Location = New System.Drawing.Point(4, 60)
        Me.Groupb455.Name = "Groupb455"
        Me.Groupb455.Size = New System.Drawing.Size(809, 456)
        Me.Groupb455.TabIndex = 139
        Me.Groupb455.TabStop = False
        Me.Groupb455.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb456
        '
        Me.Groupb456.BackColor = System.Drawing.Color.White
        Me.Groupb456.BorderColor = System.Drawing.Color.Black
        Me.Groupb456.Controls.Add(Me.TPanel_P87_02)
        Me.Groupb456.Controls.Add(Me.TPanel_P87_02_01)
        Me.Groupb456.Controls.Add(Me.TPanel_P87_01)
        Me.Groupb456.Controls.Add(Me.TPanel_P87_01_01)
        Me.Groupb456.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb456.Location = New System.Drawing.Point(4, 22)
        Me.Groupb456.Name = "Groupb456"
        Me.Groupb456.Size = New System.Drawing.Size(801, 430)
        Me.Groupb456.TabIndex = 167
        Me.Groupb456.TabStop = False
        Me.Groupb456.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.3 Ejecu" & _
            "ción y montaje del reductor de presión)"
        '
        'TPanel_P87_02
        '
        Me.TPanel_P87_02.Alto_fijo = 77
        Me.TPanel_P87_02.Ancho_fijo = 378
        Me.TPanel_P87_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P87_02.Controls.Add(Me.Groupb458)
        Me.TPanel_P87_02.DATO10 = Nothing
        Me.TPanel_P87_02.DATO11 = Nothing
        Me.TPanel_P87_02.DATO11a = Nothing
        Me.TPanel_P87_02.DATO12 = Nothing
        Me.TPanel_P87_02.DATO3 = Nothing
        Me.TPanel_P87_02.DATO8 = Nothing
        Me.TPanel_P87_02.DATO9 = Nothing
        Me.TPanel_P87_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P87_02.Location = New System.Drawing.Point(5, 124)
        Me.TPanel_P87_02.Name = "TPanel_P87_02"
        Me.TPanel_P87_02.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P87_02.TabIndex = 192
        '
        'Groupb458
        '
        Me.Groupb458.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb458.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb458.Controls.Add(Me.Label357)
        Me.Groupb458.Controls.Add(Me.Radio_P87_02_Si)
        Me.Groupb458.Controls.Add(Me.Radio_P87_02_No)
        Me.Groupb458.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb458.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb458.Name = "Groupb458"
        Me.Groupb458.Size = New System.Drawing.Size(380, 86)
        Me.Groupb458.TabIndex = 166
        Me.Groupb458.TabStop = False
        Me.Groupb458.Text = Nothing
        '
        'Label357
        '
        Me.Label357.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(8, 12)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(342, 30)
        Me.Label357.TabIndex = 73
        Me.Label357.Text = "¿Se montará un sistema de tratamiento electrolítico del agua mediante ánodos de a" & _
            "luminio? (apartado 5.1.4.2.5  HS4)"
        '
        'Radio_P87_02_Si
        '
        Me.Radio_P87_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P87_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P87_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P87_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P87_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P87_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P87_02_Si.Name = "Radio_P87_02_Si"
        Me.Radio_P87_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P87_02_Si.sPanel = "TPanel_P87_02_01"
        Me.Radio_P87_02_Si.TabIndex = 0
        Me.Radio_P87_02_Si.Tag = "1"
        Me.Radio_P87_02_Si.Text = "Si"
        '
        'Radio_P87_02_No
        '
        Me.Radio_P87_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P87_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P87_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P87_02_No.Checked = True
        Me.Radio_P87_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P87_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P87_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P87_02_No.Name = "Radio_P87_02_No"
        Me.Radio_P87_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P87_02_No.TabIndex = 1
        Me.Radio_P87_02_No.TabStop = True
        Me.Radio_P87_02_No.Tag = "2"
        Me.Radio_P87_02_No.Text = "No"
        '
        'TPanel_P87_02_01
        '
        Me.TPanel_P87_02_01.Alto_fijo = 77
        Me.TPanel_P87_02_01.Ancho_fijo = 378
        Me.TPanel_P87_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P87_02_01.Controls.Add(Me.Groupb459)
        Me.TPanel_P87_02_01.DATO10 = Nothing
        Me.TPanel_P87_02_01.DATO11 = Nothing
        Me.TPanel_P87_02_01.DATO11a = Nothing
        Me.TPanel_P87_02_01.DATO12 = Nothing
        Me.TPanel_P87_02_01.DATO3 = Nothing
        Me.TPanel_P87_02_01.DATO8 = Nothing
        Me.TPanel_P87_02_01.DATO9 = Nothing
        Me.TPanel_P87_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P87_02_01.Location = New System.Drawing.Point(418, 124)
        Me.TPanel_P87_02_01.Name = "TPanel_P87_02_01"
        Me.TPanel_P87_02_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P87_02_01.TabIndex = 191
        Me.TPanel_P87_02_01.Visible = False
        '
        'Groupb459
        '
        Me.Groupb459.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb459.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb459.Controls.Add(Me.Control_advertencia_P87_02)
        Me.Groupb459.Controls.Add(Me.Label358)
        Me.Groupb459.Controls.Add(Me.Radio_P87_02_Si_01_Si)
        Me.Groupb459.Controls.Add(Me.Radio_P87_02_Si_01_No)
        Me.Groupb459.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb459.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb459.Name = "Groupb459"
        Me.Groupb459.Size = New System.Drawing.Size(380, 86)
        Me.Groupb459.TabIndex = 166
        Me.Groupb459.TabStop = False
        Me.Groupb459.Text = Nothing
        '
        'Control_advertencia_P87_02
        '
        Me.Control_advertencia_P87_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P87_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P87_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P87_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P87_02.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P87_02.mensaxe = "ADVERTENCIA: ""Se instalará en el último acumulador de ACS de la serie, como especifica la norma " & _
            "UNE 100 050:2000. (apartado 5.1.4.2.5  HS4)""."
        Me.Control_advertencia_P87_02.Name = "Control_advertencia_P87_02"
        Me.Control_advertencia_P87_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P87_02.TabIndex = 76
        Me.Control_advertencia_P87_02.Visible = False
        '
        'Label358
        '
        Me.Label358.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(8, 12)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(342, 30)
        Me.Label358.TabIndex = 73
        Me.Label358.Text = "¿Se instalará en el último acumulador de ACS de la serie, como especifica la norma" & _
            " UNE 100 050:2000? "
        '
        'Radio_P87_02_Si_01_Si
        '
        Me.Radio_P87_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P87_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P87_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P87_02_Si_01_Si.Checked = True
        Me.Radio_P87_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P87_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P87_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P87_02_Si_01_Si.Name = "Radio_P87_02_Si_01_Si"
        Me.Radio_P87_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P87_02_Si_01_Si.TabIndex = 0
        Me.Radio_P87_02_Si_01_Si.TabStop = True
        Me.Radio_P87_02_Si_01_Si.Tag = "1"
        Me.Radio_P87_02_Si_01_Si.Text = "Si"
        '
        'Radio_P87_02_Si_01_No
        '
        Me.Radio_P87_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P87_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P87_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P87_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P87_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P87_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P87_02_Si_01_No.Name = "Radio_P87_02_Si_01_No"
        Me.Radio_P87_02_Si_01_No.sAdvertencia = "Control_advertencia_P87_02"
        Me.Radio_P87_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P87_02_Si_01_No.TabIndex = 1
        Me.Radio_P87_02_Si_01_No.Tag = "2"
        Me.Radio_P87_02_Si_01_No.Text = "No"
        '
        'TPanel_P87_01
        '
        Me.TPanel_P87_01.Alto_fijo = 91
        Me.TPanel_P87_01.Ancho_fijo = 378
        Me.TPanel_P87_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P87_01.Controls.Add(Me.Groupb460)
        Me.TPanel_P87_01.DATO10 = Nothing
        Me.TPanel_P87_01.DATO11 = Nothing
        Me.TPanel_P87_01.DATO11a = Nothing
        Me.TPanel_P87_01.DATO12 = Nothing
        Me.TPanel_P87_01.DATO3 = Nothing
        Me.TPanel_P87_01.DATO8 = Nothing
        Me.TPanel_P87_01.DATO9 = Nothing
        Me.TPanel_P87_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P87_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P87_01.Name = "TPanel_P87_01"
        Me.TPanel_P87_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P87_01.TabIndex = 190
        '
        'Groupb460
        '
        Me.Groupb460.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb460.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb460.Controls.Add(Me.Label359)
        Me.Groupb460.Controls.Add(Me.Radio_P87_01_Si)
        Me.Groupb460.Controls.Add(Me.Radio_P87_01_No)
        Me.Groupb460.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb460.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb460.Name = "Groupb460"
        Me.Groupb460.Size = New System.Drawing.Size(380, 100)
        Me.Groupb460.TabIndex = 166
        Me.Groupb460.TabStop = False
        Me.Groupb460.Text = Nothing
        '
        'Label359
        '
        Me.Label359.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(8, 12)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(342, 44)
        Me.Label359.TabIndex = 73
        Me.Label359.Text = "¿Debe corregirse la dureza del agua? (apartado 5.1.4.2.4  HS4)"
        '
        'Radio_P87_01_Si
        '
        Me.Radio_P87_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P87_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P87_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P87_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P87_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P87_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P87_01_Si.Name = "Radio_P87_01_Si"
        Me.Radio_P87_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P87_01_Si.sPanel = "TPanel_P87_01_01"
        Me.Radio_P87_01_Si.TabIndex = 0
        Me.Radio_P87_01_Si.Tag = "1"
        Me.Radio_P87_01_Si.Text = "Si"
        '
        'Radio_P87_01_No
        '
        Me.Radio_P87_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P87_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P87_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P87_01_No.Checked = True
        Me.Radio_P87_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P87_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P87_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P87_01_No.Name = "Radio_P87_01_No"
        Me.Radio_P87_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P87_01_No.TabIndex = 1
        Me.Radio_P87_01_No.TabStop = True
        Me.Radio_P87_01_No.Tag = "2"
        Me.Radio_P87_01_No.Text = "No"
        '
        'TPanel_P87_01_01
        '
        Me.TPanel_P87_01_01.Alto_fijo = 91
        Me.TPanel_P87_01_01.Ancho_fijo = 378
        Me.TPanel_P87_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P87_01_01.Controls.Add(Me.Groupb461)
        Me.TPanel_P87_01_01.DATO10 = Nothing
        Me.TPanel_P87_01_01.DATO11 = Nothing
        Me.TPanel_P87_01_01.DATO11a = Nothing
        Me.TPanel_P87_01_01.DATO12 = Nothing
        Me.TPanel_P87_01_01.DATO3 = Nothing
        Me.TPanel_P87_01_01.DATO8 = Nothing
        Me.TPanel_P87_01_01.DATO9 = Nothing
        Me.TPanel_P87_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P87_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P87_01_01.Name = "TPanel_P87_01_01"
        Me.TPanel_P87_01_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P87_01_01.TabIndex = 189
        Me.TPanel_P87_01_01.Visible = False
        '
        'Groupb461
        '
        Me.Groupb461.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb461.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb461.Controls.Add(Me.Control_advertencia_P87_01)
        Me.Groupb461.Controls.Add(Me.Label360)
        Me.Groupb461.Controls.Add(Me.Radio_P87_01_Si_01_Si)
        Me.Groupb461.Controls.Add(Me.Radio_P87_01_Si_01_No)
        Me.Groupb461.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb461.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb461.Name = "Groupb461"
        Me.Groupb461.Size = New System.Drawing.Size(380, 100)
        Me.Groupb461.TabIndex = 166
        Me.Groupb461.TabStop = False
        Me.Groupb461.Text = Nothing
        '
        'Control_advertencia_P87_01
        '
        Me.Control_advertencia_P87_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P87_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P87_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P87_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P87_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P87_01.mensaxe = "ADVERTENCIA: ""Cuando sea pertinente, se mezclará el agua descalcificada con agua " & _
            "dura para obtener la adecuada dureza de la misma. (apartado 5.1.4.2.4  HS4)""."
        Me.Control_advertencia_P87_01.Name = "Control_advertencia_P87_01"
        Me.Control_advertencia_P87_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P87_01.TabIndex = 76
        Me.Control_advertencia_P87_01.Visible = False
        '
        'Label360
        '
        Me.Label360.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.Location = New System.Drawing.Point(8, 12)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(342, 44)
        Me.Label360.TabIndex = 73
        Me.Label360.Text = "¿Se mezclará el agua descalcificada con agua dura para obtener la adecuada durez" & _
            "a de la misma? (apartado 5.1.4.2.4  HS4)"
        '
        'Radio_P87_01_Si_01_Si
        '
        Me.Radio_P87_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P87_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P87_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P87_01_Si_01_Si.Checked = True
        Me.Radio_P87_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P87_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P87_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P87_01_Si_01_Si.Name = "Radio_P87_01_Si_01_Si"
        Me.Radio_P87_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P87_01_Si_01_Si.TabIndex = 0
        Me.Radio_P87_01_Si_01_Si.TabStop = True
        Me.Radio_P87_01_Si_01_Si.Tag = "1"
        Me.Radio_P87_01_Si_01_Si.Text = "Si"
        '
        'Radio_P87_01_Si_01_No
        '
        Me.Radio_P87_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P87_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P87_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P87_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P87_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P87_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P87_01_Si_01_No.Name = "Radio_P87_01_Si_01_No"
        Me.Radio_P87_01_Si_01_No.sAdvertencia = "Control_advertencia_P87_01"
        Me.Radio_P87_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P87_01_Si_01_No.TabIndex = 1
        Me.Radio_P87_01_Si_01_No.Tag = "2"
        Me.Radio_P87_01_Si_01_No.Text = "No"
        '
        'Form_Codigo_Tecnico_DB_HS_S4
        '
        Me.Controls.Add(Me.Panel_DB_HS4_87)
    End Sub
End Class
