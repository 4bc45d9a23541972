Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.Groupb43.Controls.Add(Me.Radio_P13_01_Multiple)
        Me.Groupb43.Controls.Add(Me.Lbl_P13_01)
        Me.Groupb43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb43.Location = New System.Drawing.Point(7, 20)
        Me.Groupb43.Name = "Groupb43"
        Me.Groupb43.Size = New System.Drawing.Size(380, 100)
        Me.Groupb43.TabIndex = 166
        Me.Groupb43.TabStop = False
        Me.Groupb43.Text = Nothing
        '
        'Radio_P13_01_Unica
        '
        Me.Radio_P13_01_Unica.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P13_01_Unica.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Unica.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Unica.Checked = True
        Me.Radio_P13_01_Unica.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Unica.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_01_Unica.Location = New System.Drawing.Point(16, 58)
        Me.Radio_P13_01_Unica.Name = "Radio_P13_01_Unica"
        Me.Radio_P13_01_Unica.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_01_Unica.sPanel = "TPanel_P13_01_unica"
        Me.Radio_P13_01_Unica.TabIndex = 0
        Me.Radio_P13_01_Unica.TabStop = True
        Me.Radio_P13_01_Unica.Tag = "1"
        Me.Radio_P13_01_Unica.Text = "Única"
        '
        'Radio_P13_01_Multiple
        '
        Me.Radio_P13_01_Multiple.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P13_01_Multiple.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Multiple.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Multiple.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Multiple.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_01_Multiple.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P13_01_Multiple.Name = "Radio_P13_01_Multiple"
        Me.Radio_P13_01_Multiple.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_01_Multiple.sPanel = "TPanel_P13_01_multiple"
        Me.Radio_P13_01_Multiple.TabIndex = 1
        Me.Radio_P13_01_Multiple.Tag = "2"
        Me.Radio_P13_01_Multiple.Text = "Múltiple"
        '
        'Lbl_P13_01
        '
        Me.Lbl_P13_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P13_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P13_01.Name = "Lbl_P13_01"
        Me.Lbl_P13_01.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P13_01.TabIndex = 73
        Me.Lbl_P13_01.Text = "¿La contabilización del suministro de agua es única o múltiple? (apartado 3.1 HS4" & _
            ")"
        '
        'TPanel_P13_01_unica
        '
        Me.TPanel_P13_01_unica.Alto_fijo = 91
        Me.TPanel_P13_01_unica.Ancho_fijo = 378
        Me.TPanel_P13_01_unica.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_01_unica.Controls.Add(Me.Groupb42)
        Me.TPanel_P13_01_unica.DATO10 = Nothing
        Me.TPanel_P13_01_unica.DATO11 = Nothing
        Me.TPanel_P13_01_unica.DATO11a = Nothing
        Me.TPanel_P13_01_unica.DATO12 = Nothing
        Me.TPanel_P13_01_unica.DATO3 = Nothing
        Me.TPanel_P13_01_unica.DATO8 = Nothing
        Me.TPanel_P13_01_unica.DATO9 = Nothing
        Me.TPanel_P13_01_unica.Location = New System.Drawing.Point(423, 28)
        Me.TPanel_P13_01_unica.Name = "TPanel_P13_01_unica"
        Me.TPanel_P13_01_unica.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P13_01_unica.TabIndex = 185
        '
        'Groupb42
        '
        Me.Groupb42.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb42.Controls.Add(Me.Radio_P13_01_Unica_01_Si)
        Me.Groupb42.Controls.Add(Me.Radio_P13_01_Unica_01_No)
        Me.Groupb42.Controls.Add(Me.Control_advertencia_P13_02)
        Me.Groupb42.Controls.Add(Me.Lbl_P13_01_unica)
        Me.Groupb42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb42.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb42.Name = "Groupb42"
        Me.Groupb42.Size = New System.Drawing.Size(380, 100)
        Me.Groupb42.TabIndex = 166
        Me.Groupb42.TabStop = False
        Me.Groupb42.Text = Nothing
        '
        'Radio_P13_01_Unica_01_Si
        '
        Me.Radio_P13_01_Unica_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P13_01_Unica_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Unica_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Unica_01_Si.Checked = True
        Me.Radio_P13_01_Unica_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Unica_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_01_Unica_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P13_01_Unica_01_Si.Name = "Radio_P13_01_Unica_01_Si"
        Me.Radio_P13_01_Unica_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_01_Unica_01_Si.TabIndex = 0
        Me.Radio_P13_01_Unica_01_Si.TabStop = True
        Me.Radio_P13_01_Unica_01_Si.Tag = "1"
        Me.Radio_P13_01_Unica_01_Si.Text = "Si"
        '
        'Radio_P13_01_Unica_01_No
        '
        Me.Radio_P13_01_Unica_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P13_01_Unica_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Unica_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Unica_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Unica_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_01_Unica_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P13_01_Unica_01_No.Name = "Radio_P13_01_Unica_01_No"
        Me.Radio_P13_01_Unica_01_No.sAdvertencia = "Control_advertencia_P13_02"
        Me.Radio_P13_01_Unica_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_01_Unica_01_No.TabIndex = 1
        Me.Radio_P13_01_Unica_01_No.Tag = "2"
        Me.Radio_P13_01_Unica_01_No.Text = "No"
        '
        'Control_advertencia_P13_02
        '
        Me.Control_advertencia_P13_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P13_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P13_02.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P13_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P13_02.Name = "Control_advertencia_P13_02"
        Me.Control_advertencia_P13_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P13_02.TabIndex = 74
        Me.Control_advertencia_P13_02.Visible = False
        '
        'Lbl_P13_01_unica
        '
        Me.Lbl_P13_01_unica.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P13_01_unica.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P13_01_unica.Name = "Lbl_P13_01_unica"
        Me.Lbl_P13_01_unica.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P13_01_unica.TabIndex = 73
        Me.Lbl_P13_01_unica.Text = "¿La instalación de suministro de agua desarrollada en el proyecto del edificio es" & _
            "tará compuesta de una acometida, una instalación general e instalaciones particul" & _
            "ares?"
        '
        'TPanel_P13_01_multiple
        '
        Me.TPanel_P13_01_multiple.Alto_fijo = 91
        Me.TPanel_P13_01_multiple.Ancho_fijo = 378
        Me.TPanel_P13_01_multiple.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_01_multiple.Controls.Add(Me.Groupb41)
        Me.TPanel_P13_01_multiple.DATO10 = Nothing
        Me.TPanel_P13_01_multiple.DATO11 = Nothing
        Me.TPanel_P13_01_multiple.DATO11a = Nothing
        Me.TPanel_P13_01_multiple.DATO12 = Nothing
        Me.TPanel_P13_01_multiple.DATO3 = Nothing
        Me.TPanel_P13_01_multiple.DATO8 = Nothing
        Me.TPanel_P13_01_multiple.DATO9 = Nothing
        Me.TPanel_P13_01_multiple.Location = New System.Drawing.Point(423, 28)
        Me.TPanel_P13_01_multiple.Name = "TPanel_P13_01_multiple"
        Me.TPanel_P13_01_multiple.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P13_01_multiple.TabIndex = 186
        Me.TPanel_P13_01_multiple.Visible = False
        '
        'Groupb41
        '
        Me.Groupb41.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb41.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb41.Controls.Add(Me.Radio_P13_01_Multiple_01_Si)
        Me.Groupb41.Controls.Add(Me.Radio_P13_01_Multiple_01_No)
        Me.Groupb41.Controls.Add(Me.Control_advertencia_P13_01)
        Me.Groupb41.Controls.Add(Me.Lbl_P13_01_multiple)
        Me.Groupb41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb41.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb41.Name = "Groupb41"
        Me.Groupb41.Size = New System.Drawing.Size(380, 100)
        Me.Groupb41.TabIndex = 166
        Me.Groupb41.TabStop = False
        Me.Groupb41.Text = Nothing
        '
        'Radio_P13_01_Multiple_01_Si
        '
        Me.Radio_P13_01_Multiple_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P13_01_Multiple_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Multiple_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Multiple_01_Si.Checked = True
        Me.Radio_P13_01_Multiple_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Multiple_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_01_Multiple_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P13_01_Multiple_01_Si.Name = "Radio_P13_01_Multiple_01_Si"
        Me.Radio_P13_01_Multiple_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_01_Multiple_01_Si.TabIndex = 0
        Me.Radio_P13_01_Multiple_01_Si.TabStop = True
        Me.Radio_P13_01_Multiple_01_Si.Tag = "1"
        Me.Radio_P13_01_Multiple_01_Si.Text = "Si"
        '
        'Radio_P13_01_Multiple_01_No
        '
        Me.Radio_P13_01_Multiple_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P13_01_Multiple_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Multiple_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Multiple_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Multiple_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_01_Multiple_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P13_01_Multiple_01_No.Name = "Radio_P13_01_Multiple_01_No"
        Me.Radio_P13_01_Multiple_01_No.sAdvertencia = "Control_advertencia_P13_01"
        Me.Radio_P13_01_Multiple_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_01_Multiple_01_No.TabIndex = 1
        Me.Radio_P13_01_Multiple_01_No.Tag = "2"
        Me.Radio_P13_01_Multiple_01_No.Text = "No"
        '
        'Control_advertencia_P13_01
        '
        Me.Control_advertencia_P13_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P13_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P13_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P13_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P13_01.Name = "Control_advertencia_P13_01"
        Me.Control_advertencia_P13_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P13_01.TabIndex = 74
        Me.Control_advertencia_P13_01.Visible = False
        '
        'Lbl_P13_01_multiple
        '
        Me.Lbl_P13_01_multiple.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P13_01_multiple.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P13_01_multiple.Name = "Lbl_P13_01_multiple"
        Me.Lbl_P13_01_multiple.Size = New System.Drawing.Size(356, 44)
        Me.Lbl_P13_01_multiple.TabIndex = 73
        Me.Lbl_P13_01_multiple.Text = "¿La instalación de suministro de agua desarrollada en el proyecto del edificio es" & _
            "tará compuesta de una acometida, una instalación general y derivaciones colectiva" & _
            "s?"
        '
        'Panel_DB_HS4_14_RED
        '
        Me.Panel_DB_HS4_14_RED.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_14_RED.Controls.Add(Me.Groupb44)
        Me.Panel_DB_HS4_14_RED.Controls.Add(Me.Lbl_P14_titulo)
        Me.Panel_DB_HS4_14_RED.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_14_RED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_14_RED.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_14_RED.Name = "Panel_DB_HS4_14_RED"
        Me.Panel_DB_HS4_14_RED.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_14_RED.TabIndex = 518
        '
        'Groupb44
        '
        Me.Groupb44.BackColor = System.Drawing.Color.White
        Me.Groupb44.BorderColor = System.Drawing.Color.Black
        Me.Groupb44.Controls.Add(Me.Groupb40)
        Me.Groupb44.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb44.Location = New System.Drawing.Point(4, 60)
        Me.Groupb44.Name = "Groupb44"
        Me.Groupb44.Size = New System.Drawing.Size(809, 456)
        Me.Groupb44.TabIndex = 139
        Me.Groupb44.TabStop = False
        Me.Groupb44.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb40
        '
        Me.Groupb40.BackColor = System.Drawing.Color.White
        Me.Groupb40.BorderColor = System.Drawing.Color.Black
        Me.Groupb40.Controls.Add(Me.Groupb47)
        Me.Groupb40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb40.Location = New System.Drawing.Point(4, 22)
        Me.Groupb40.Name = "Groupb40"
        Me.Groupb40.Size = New System.Drawing.Size(801, 430)
        Me.Groupb40.TabIndex = 184
        Me.Groupb40.TabStop = False
        Me.Groupb40.Text = "Red de agua fría (artículo 3.2.1)"
        '
        'Groupb47
        '
        Me.Groupb47.BackColor = System.Drawing.Color.White
        Me.Groupb47.BorderColor = System.Drawing.Color.Black
        Me.Groupb47.Controls.Add(Me.Radio_P14_01_Si)
        Me.Groupb47.Controls.Add(Me.Radio_P14_01_No)
        Me.Groupb47.Controls.Add(Me.Lbl_P14_01)
        Me.Groupb47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb47.Location = New System.Drawing.Point(4, 20)
        Me.Groupb47.Name = "Groupb47"
        Me.Groupb47.Size = New System.Drawing.Size(793, 76)
        Me.Groupb47.TabIndex = 166
        Me.Groupb47.TabStop = False
        Me.Groupb47.Text = Nothing
        '
        'Radio_P14_01_Si
        '
        Me.Radio_P14_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P14_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_Si.Location = New System.Drawing.Point(16, 36)
        Me.Radio_P14_01_Si.Name = "Radio_P14_01_Si"
        Me.Radio_P14_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_Si.TabIndex = 0
        Me.Radio_P14_01_Si.Tag = "1"
        Me.Radio_P14_01_Si.Text = "Si"
        '
        'Radio_P14_01_No
        '
        Me.Radio_P14_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P14_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_No.Checked = True
        Me.Radio_P14_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_No.Location = New System.Drawing.Point(16, 52)
        Me.Radio_P14_01_No.Name = "Radio_P14_01_No"
        Me.Radio_P14_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_No.TabIndex = 1
        Me.Radio_P14_01_No.TabStop = True
        Me.Radio_P14_01_No.Tag = "2"
        Me.Radio_P14_01_No.Text = "No"
        '
        'Lbl_P14_01
        '
        Me.Lbl_P14_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P14_01.Location = New System.Drawing.Point(8, 16)
        Me.Lbl_P14_01.Name = "Lbl_P14_01"
        Me.Lbl_P14_01.Size = New System.Drawing.Size(750, 16)
        Me.Lbl_P14_01.TabIndex = 73
        Me.Lbl_P14_01.Text = "¿Existe red de agua fría? (apartado 3.2.1 HS4)"
        '
        'Lbl_P14_titulo
        '
        Me.Lbl_P14_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P14_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P14_titulo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P14_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P14_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P14_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P14_titulo.Name = "Lbl_P14_titulo"
        Me.Lbl_P14_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P14_titulo.TabIndex = 128
        Me.Lbl_P14_titulo.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Lbl_P14_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_15
        '
        Me.Panel_DB_HS4_15.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_15.Controls.Add(Me.Lbl_P15_titulo)
        Me.Panel_DB_HS4_15.Controls.Add(Me.Groupb45)
        Me.Panel_DB_HS4_15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_15.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_15.Name = "Panel_DB_HS4_15"
        Me.Panel_DB_HS4_15.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_15.TabIndex = 519
        '
        'Lbl_P15_titulo
        '
        Me.Lbl_P15_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P15_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P15_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P15_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P15_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P15_titulo.Name = "Lbl_P15_titulo"
        Me.Lbl_P15_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P15_titulo.TabIndex = 128
        Me.Lbl_P15_titulo.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Lbl_P15_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb45
        '
        Me.Groupb45.BackColor = System.Drawing.Color.White
        Me.Groupb45.BorderColor = System.Drawing.Color.Black
        Me.Groupb45.Controls.Add(Me.Groupb46)
        Me.Groupb45.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb45.Location = New System.Drawing.Point(4, 60)
        Me.Groupb45.Name = "Groupb45"
        Me.Groupb45.Size = New System.Drawing.Size(809, 456)
        Me.Groupb45.TabIndex = 139
        Me.Groupb45.TabStop = False
        Me.Groupb45.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb46
        '
        Me.Groupb46.BackColor = System.Drawing.Color.White
        Me.Groupb46.BorderColor = System.Drawing.Color.Black
        Me.Groupb46.Controls.Add(Me.TPanel_P15_02_01)
        Me.Groupb46.Controls.Add(Me.TPanel_P15_02)
        Me.Groupb46.Controls.Add(Me.TPanel_P15_01)
        Me.Groupb46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb46.Location = New System.Drawing.Point(4, 22)
        Me.Groupb46.Name = "Groupb46"
        Me.Groupb46.Size = New System.Drawing.Size(801, 430)
        Me.Groupb46.TabIndex = 167
        Me.Groupb46.TabStop = False
        Me.Groupb46.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.1 Acometida) "
        '
        'TPanel_P15_02_01
        '
        Me.TPanel_P15_02_01.Alto_fijo = 121
        Me.TPanel_P15_02_01.Ancho_fijo = 378
        Me.TPanel_P15_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P15_02_01.Controls.Add(Me.Groupb50)
        Me.TPanel_P15_02_01.DATO10 = Nothing
        Me.TPanel_P15_02_01.DATO11 = Nothing
        Me.TPanel_P15_02_01.DATO11a = Nothing
        Me.TPanel_P15_02_01.DATO12 = Nothing
        Me.TPanel_P15_02_01.DATO3 = Nothing
        Me.TPanel_P15_02_01.DATO8 = Nothing
        Me.TPanel_P15_02_01.DATO9 = Nothing
        Me.TPanel_P15_02_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P15_02_01.Location = New System.Drawing.Point(418, 166)
        Me.TPanel_P15_02_01.Name = "TPanel_P15_02_01"
        Me.TPanel_P15_02_01.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P15_02_01.TabIndex = 182
        Me.TPanel_P15_02_01.Visible = False
        '
        'Groupb50
        '
        Me.Groupb50.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb50.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb50.Controls.Add(Me.Lbl_P15_03b)
        Me.Groupb50.Controls.Add(Me.Lbl_P15_03c)
        Me.Groupb50.Controls.Add(Me.Lbl_P15_03a)
        Me.Groupb50.Controls.Add(Me.Lbl_P15_03)
        Me.Groupb50.Controls.Add(Me.Radio_P15_02_Si_si)
        Me.Groupb50.Controls.Add(Me.Radio_P15_02_Si_no)
        Me.Groupb50.Controls.Add(Me.Control_advertencia_P15_02)
        Me.Groupb50.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb50.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb50.Name = "Groupb50"
        Me.Groupb50.Size = New System.Drawing.Size(380, 130)
        Me.Groupb50.TabIndex = 166
        Me.Groupb50.TabStop = False
        Me.Groupb50.Text = Nothing
        '
        'Lbl_P15_03b
        '
        Me.Lbl_P15_03b.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P15_03b.Location = New System.Drawing.Point(24, 58)
        Me.Lbl_P15_03b.Name = "Lbl_P15_03b"
        Me.Lbl_P15_03b.Size = New System.Drawing.Size(318, 14)
        Me.Lbl_P15_03b.TabIndex = 187
        Me.Lbl_P15_03b.Text = "- bomba para el trasiego del agua y "
        '
        'Lbl_P15_03c
        '
        Me.Lbl_P15_03c.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P15_03c.Location = New System.Drawing.Point(24, 72)
        Me.Lbl_P15_03c.Name = "Lbl_P15_03c"
        Me.Lbl_P15_03c.Size = New System.Drawing.Size(318, 14)
        Me.Lbl_P15_03c.TabIndex = 186
        Me.Lbl_P15_03c.Text = "- válvulas de registro y general de corte."
        '
        'Lbl_P15_03a
        '
        Me.Lbl_P15_03a.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P15_03a.Location = New System.Drawing.Point(24, 44)
        Me.Lbl_P15_03a.Name = "Lbl_P15_03a"
        Me.Lbl_P15_03a.Size = New System.Drawing.Size(318, 14)
        Me.Lbl_P15_03a.TabIndex = 185
        Me.Lbl_P15_03a.Text = "- válvula de pié, "
        '
        'Lbl_P15_03
        '
        Me.Lbl_P15_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P15_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P15_03.Name = "Lbl_P15_03"
        Me.Lbl_P15_03.Size = New System.Drawing.Size(342, 28)
        Me.Lbl_P15_03.TabIndex = 183
        Me.Lbl_P15_03.Text = "¿Los equipos a instalar (además de la captación propiamente dicha) serán los sigui" & _
            "entes?:"
        '
        'Radio_P15_02_Si_si
        '
        Me.Radio_P15_02_Si_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P15_02_Si_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_02_Si_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_02_Si_si.Checked = True
        Me.Radio_P15_02_Si_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_02_Si_si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P15_02_Si_si.Location = New System.Drawing.Point(18, 90)
        Me.Radio_P15_02_Si_si.Name = "Radio_P15_02_Si_si"
        Me.Radio_P15_02_Si_si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P15_02_Si_si.TabIndex = 178
        Me.Radio_P15_02_Si_si.TabStop = True
        Me.Radio_P15_02_Si_si.Tag = "1"
        Me.Radio_P15_02_Si_si.Text = "Si"
        '
        'Radio_P15_02_Si_no
        '
        Me.Radio_P15_02_Si_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P15_02_Si_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_02_Si_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_02_Si_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_02_Si_no.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P15_02_Si_no.Location = New System.Drawing.Point(18, 106)
        Me.Radio_P15_02_Si_no.Name = "Radio_P15_02_Si_no"
        Me.Radio_P15_02_Si_no.sAdvertencia = "Control_advertencia_P15_02"
        Me.Radio_P15_02_Si_no.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P15_02_Si_no.TabIndex = 179
        Me.Radio_P15_02_Si_no.Tag = "2"
        Me.Radio_P15_02_Si_no.Text = "No"
        '
        'Control_advertencia_P15_02
        '
        Me.Control_advertencia_P15_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P15_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P15_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P15_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P15_02.Location = New System.Drawing.Point(352, 102)
        Me.Control_advertencia_P15_02.mensaxe = "ADVERTENCIA: ""Deben instalarse los equipos indicados. (apartado 3.2.1.1.2 HS4)""" & _
            "."
        Me.Control_advertencia_P15_02.Name = "Control_advertencia_P15_02"
        Me.Control_advertencia_P15_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P15_02.TabIndex = 180
        Me.Control_advertencia_P15_02.Visible = False
        '
        'TPanel_P15_02
        '
        Me.TPanel_P15_02.Alto_fijo = 121
        Me.TPanel_P15_02.Ancho_fijo = 378
        Me.TPanel_P15_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P15_02.Controls.Add(Me.Groupb48)
        Me.TPanel_P15_02.DATO10 = Nothing
        Me.TPanel_P15_02.DATO11 = Nothing
        Me.TPanel_P15_02.DATO11a = Nothing
        Me.TPanel_P15_02.DATO12 = Nothing
        Me.TPanel_P15_02.DATO3 = Nothing
        Me.TPanel_P15_02.DATO8 = Nothing
        Me.TPanel_P15_02.DATO9 = Nothing
        Me.TPanel_P15_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P15_02.Location = New System.Drawing.Point(5, 166)
        Me.TPanel_P15_02.Name = "TPanel_P15_02"
        Me.TPanel_P15_02.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P15_02.TabIndex = 181
        '
        'Groupb48
        '
        Me.Groupb48.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb48.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb48.Controls.Add(Me.Radio_P15_02_Si)
        Me.Groupb48.Controls.Add(Me.Radio_P15_02_No)
        Me.Groupb48.Controls.Add(Me.Lbl_P15_02)
        Me.Groupb48.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb48.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb48.Name = "Groupb48"
        Me.Groupb48.Size = New System.Drawing.Size(380, 130)
        Me.Groupb48.TabIndex = 166
        Me.Groupb48.TabStop = False
        Me.Groupb48.Text = Nothing
        '
        'Radio_P15_02_Si
        '
        Me.Radio_P15_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P15_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P15_02_Si.Location = New System.Drawing.Point(18, 90)
        Me.Radio_P15_02_Si.Name = "Radio_P15_02_Si"
        Me.Radio_P15_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P15_02_Si.sPanel = "TPanel_P15_02_01"
        Me.Radio_P15_02_Si.TabIndex = 178
        Me.Radio_P15_02_Si.Tag = "1"
        Me.Radio_P15_02_Si.Text = "Si"
        '
        'Radio_P15_02_No
        '
        Me.Radio_P15_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P15_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_02_No.Checked = True
        Me.Radio_P15_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P15_02_No.Location = New System.Drawing.Point(18, 106)
        Me.Radio_P15_02_No.Name = "Radio_P15_02_No"
        Me.Radio_P15_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P15_02_No.TabIndex = 179
        Me.Radio_P15_02_No.TabStop = True
        Me.Radio_P15_02_No.Tag = "2"
        Me.Radio_P15_02_No.Text = "No"
        '
        'Lbl_P15_02
        '
        Me.Lbl_P15_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P15_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P15_02.Name = "Lbl_P15_02"
        Me.Lbl_P15_02.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P15_02.TabIndex = 73
        Me.Lbl_P15_02.Text = "¿La acometida se realiza desde una captación privada o en zonas rurales en las qu" & _
            "e no exista una red general de suministro de agua? (apartado 3.2.1.1.2 HS4)"
        '
        'TPanel_P15_01
        '
        Me.TPanel_P15_01.Alto_fijo = 133
        Me.TPanel_P15_01.Ancho_fijo = 791
        Me.TPanel_P15_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P15_01.Controls.Add(Me.Groupb49)
        Me.TPanel_P15_01.DATO10 = Nothing
        Me.TPanel_P15_01.DATO11 = Nothing
        Me.TPanel_P15_01.DATO11a = Nothing
        Me.TPanel_P15_01.DATO12 = Nothing
        Me.TPanel_P15_01.DATO3 = Nothing
        Me.TPanel_P15_01.DATO8 = Nothing
        Me.TPanel_P15_01.DATO9 = Nothing
        Me.TPanel_P15_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P15_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P15_01.Name = "TPanel_P15_01"
        Me.TPanel_P15_01.Size = New System.Drawing.Size(791, 133)
        Me.TPanel_P15_01.TabIndex = 179
        '
        'Groupb49
        '
        Me.Groupb49.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb49.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb49.Controls.Add(Me.Control_interrogacion_P15_01)
        Me.Groupb49.Controls.Add(Me.Lbl_P15_01c)
        Me.Groupb49.Controls.Add(Me.Label4)
        Me.Groupb49.Controls.Add(Me.Lbl_P15_01b)
        Me.Groupb49.Controls.Add(Me.Label9)
        Me.Groupb49.Controls.Add(Me.Lbl_P15_01a)
        Me.Groupb49.Controls.Add(Me.Label15)
        Me.Groupb49.Controls.Add(Me.Radio_P15_01_Si)
        Me.Groupb49.Controls.Add(Me.Radio_P15_01_No)
        Me.Groupb49.Controls.Add(Me.Control_advertencia_P15_01)
        Me.Groupb49.Controls.Add(Me.Lbl_P15_01)
        Me.Groupb49.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb49.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb49.Name = "Groupb49"
        Me.Groupb49.Size = New System.Drawing.Size(793, 142)
        Me.Groupb49.TabIndex = 166
        Me.Groupb49.TabStop = False
        Me.Groupb49.Text = Nothing
        '
        'Control_interrogacion_P15_01
        '
        Me.Control_interrogacion_P15_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_interrogacion_P15_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P15_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P15_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P15_01.Location = New System.Drawing.Point(763, 12)
        Me.Control_interrogacion_P15_01.mensaxe = "Acometida: tubería que enlaza la instalación general del edificio con la red exte" & _
            "rior de suministro."
        Me.Control_interrogacion_P15_01.Name = "Control_interrogacion_P15_01"
        Me.Control_interrogacion_P15_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P15_01.TabIndex = 185
        '
        'Lbl_P15_01c
        '
        Me.Lbl_P15_01c.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P15_01c.Location = New System.Drawing.Point(40, 82)
        Me.Lbl_P15_01c.Name = "Lbl_P15_01c"
        Me.Lbl_P15_01c.Size = New System.Drawing.Size(720, 16)
        Me.Lbl_P15_01c.TabIndex = 184
        Me.Lbl_P15_01c.Text = "una llave de corte en el exterior de la propiedad"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 16)
        Me.Label4.TabIndex = 183
        Me.Label4.Text = "c)"
        '
        'Lbl_P15_01b
        '
        Me.Lbl_P15_01b.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P15_01b.Location = New System.Drawing.Point(40, 64)
        Me.Lbl_P15_01b.Name = "Lbl_P15_01b"
        Me.Lbl_P15_01b.Size = New System.Drawing.Size(720, 16)
        Me.Lbl_P15_01b.TabIndex = 182
        Me.Lbl_P15_01b.Text = "un tubo de acometida que enlace la llave de toma con la llave de corte general;"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(24, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 16)
        Me.Label9.TabIndex = 181
        Me.Label9.Text = "b)"
        '
        'Lbl_P15_01a
        '
        Me.Lbl_P15_01a.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P15_01a.Location = New System.Drawing.Point(40, 32)
        Me.Lbl_P15_01a.Name = "Lbl_P15_01a"
        Me.Lbl_P15_01a.Size = New System.Drawing.Size(720, 30)
        Me.Lbl_P15_01a.TabIndex = 180
        Me.Lbl_P15_01a.Text = "una llave de toma o un collarín de toma en carga, sobre la tubería de distribución" & _
            " de la red exterior de suministro que abra el paso a la acometida;"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(24, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 16)
        Me.Label15.TabIndex = 179
        Me.Label15.Text = "a)"
        '
        'Radio_P15_01_Si
        '
        Me.Radio_P15_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P15_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_Si.Checked = True
        Me.Radio_P15_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P15_01_Si.Location = New System.Drawing.Point(16, 102)
        Me.Radio_P15_01_Si.Name = "Radio_P15_01_Si"
        Me.Radio_P15_01_Si.Size = New System.Drawing.Size(305, 19)
    End Sub

End Class
