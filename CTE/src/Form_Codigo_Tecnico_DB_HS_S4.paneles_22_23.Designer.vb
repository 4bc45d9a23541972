Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'Nota: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'Radio_P21_02_Si_01_Si
        '
        Me.Radio_P21_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_02_Si_01_Si.TabIndex = 0
        Me.Radio_P21_02_Si_01_Si.TabStop = True
        Me.Radio_P21_02_Si_01_Si.Tag = "1"
        Me.Radio_P21_02_Si_01_Si.Text = "Si"
        '
        'Radio_P21_02_Si_01_No
        '
        Me.Radio_P21_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P21_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P21_02_Si_01_No.Name = "Radio_P21_02_Si_01_No"
        Me.Radio_P21_02_Si_01_No.sAdvertencia = "Control_advertencia_P21_02"
        Me.Radio_P21_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_02_Si_01_No.TabIndex = 1
        Me.Radio_P21_02_Si_01_No.Tag = "2"
        Me.Radio_P21_02_Si_01_No.Text = "No"
        '
        'Lbl_P21_02_Si_01
        '
        Me.Lbl_P21_02_Si_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P21_02_Si_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P21_02_Si_01.Name = "Lbl_P21_02_Si_01"
        Me.Lbl_P21_02_Si_01.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P21_02_Si_01.TabIndex = 73
        Me.Lbl_P21_02_Si_01.Text = "¿Se dispondrán registros para la inspección y control de fugas del Distribuidor p" & _
            "rincipal, al menos en sus extremos y en los cambios de dirección? (apartado 3.2." & _
            "1.2.5.1 HS4)"
        '
        'TPanel_P21_02
        '
        Me.TPanel_P21_02.Alto_fijo = 91
        Me.TPanel_P21_02.Ancho_fijo = 378
        Me.TPanel_P21_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_02.Controls.Add(Me.Groupb79)
        Me.TPanel_P21_02.DATO10 = Nothing
        Me.TPanel_P21_02.DATO11 = Nothing
        Me.TPanel_P21_02.DATO11a = Nothing
        Me.TPanel_P21_02.DATO12 = Nothing
        Me.TPanel_P21_02.DATO3 = Nothing
        Me.TPanel_P21_02.DATO8 = Nothing
        Me.TPanel_P21_02.DATO9 = Nothing
        Me.TPanel_P21_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P21_02.Location = New System.Drawing.Point(5, 178)
        Me.TPanel_P21_02.Name = "TPanel_P21_02"
        Me.TPanel_P21_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P21_02.TabIndex = 180
        '
        'Groupb79
        '
        Me.Groupb79.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb79.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb79.Controls.Add(Me.Control_interrogacion_P21_02)
        Me.Groupb79.Controls.Add(Me.Radio_P21_02_Si)
        Me.Groupb79.Controls.Add(Me.Radio_P21_02_No)
        Me.Groupb79.Controls.Add(Me.Lbl_P21_02)
        Me.Groupb79.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb79.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb79.Name = "Groupb79"
        Me.Groupb79.Size = New System.Drawing.Size(380, 100)
        Me.Groupb79.TabIndex = 166
        Me.Groupb79.TabStop = False
        Me.Groupb79.Text = Nothing
        '
        'Control_interrogacion_P21_02
        '
        Me.Control_interrogacion_P21_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_interrogacion_P21_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P21_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P21_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P21_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P21_02.mensaxe = "Distribuidor principal: Tubería que enlaza los sistemas de control de la presión " & _
            "y las ascendentes o derivaciones."
        Me.Control_interrogacion_P21_02.Name = "Control_interrogacion_P21_02"
        Me.Control_interrogacion_P21_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P21_02.TabIndex = 185
        '
        'Radio_P21_02_Si
        '
        Me.Radio_P21_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P21_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P21_02_Si.Name = "Radio_P21_02_Si"
        Me.Radio_P21_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_02_Si.sPanel = "TPanel_P21_02_Si_01"
        Me.Radio_P21_02_Si.TabIndex = 0
        Me.Radio_P21_02_Si.Tag = "1"
        Me.Radio_P21_02_Si.Text = "Si"
        '
        'Radio_P21_02_No
        '
        Me.Radio_P21_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P21_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_02_No.Checked = True
        Me.Radio_P21_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P21_02_No.Name = "Radio_P21_02_No"
        Me.Radio_P21_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_02_No.TabIndex = 1
        Me.Radio_P21_02_No.TabStop = True
        Me.Radio_P21_02_No.Tag = "2"
        Me.Radio_P21_02_No.Text = "No"
        '
        'Lbl_P21_02
        '
        Me.Lbl_P21_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P21_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P21_02.Name = "Lbl_P21_02"
        Me.Lbl_P21_02.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P21_02.TabIndex = 73
        Me.Lbl_P21_02.Text = "¿El Distribuidor principal irá empotrado?"
        '
        'TPanel_P21_01
        '
        Me.TPanel_P21_01.Alto_fijo = 63
        Me.TPanel_P21_01.Ancho_fijo = 791
        Me.TPanel_P21_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_01.Controls.Add(Me.Groupb80)
        Me.TPanel_P21_01.DATO10 = Nothing
        Me.TPanel_P21_01.DATO11 = Nothing
        Me.TPanel_P21_01.DATO11a = Nothing
        Me.TPanel_P21_01.DATO12 = Nothing
        Me.TPanel_P21_01.DATO3 = Nothing
        Me.TPanel_P21_01.DATO8 = Nothing
        Me.TPanel_P21_01.DATO9 = Nothing
        Me.TPanel_P21_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P21_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P21_01.Name = "TPanel_P21_01"
        Me.TPanel_P21_01.Size = New System.Drawing.Size(791, 63)
        Me.TPanel_P21_01.TabIndex = 179
        '
        'Groupb80
        '
        Me.Groupb80.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb80.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb80.Controls.Add(Me.Control_interrogacion_P21_01)
        Me.Groupb80.Controls.Add(Me.Control_advertencia_P21_01)
        Me.Groupb80.Controls.Add(Me.Radio_P21_01_Si)
        Me.Groupb80.Controls.Add(Me.Radio_P21_01_No)
        Me.Groupb80.Controls.Add(Me.Lbl_P21_01)
        Me.Groupb80.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb80.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb80.Name = "Groupb80"
        Me.Groupb80.Size = New System.Drawing.Size(793, 72)
        Me.Groupb80.TabIndex = 166
        Me.Groupb80.TabStop = False
        Me.Groupb80.Text = Nothing
        '
        'Control_interrogacion_P21_01
        '
        Me.Control_interrogacion_P21_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_interrogacion_P21_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P21_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P21_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P21_01.Location = New System.Drawing.Point(763, 12)
        Me.Control_interrogacion_P21_01.mensaxe = "Distribuidor principal: Tubería que enlaza los sistemas de control de la presión " & _
            "y las ascendentes o derivaciones."
        Me.Control_interrogacion_P21_01.Name = "Control_interrogacion_P21_01"
        Me.Control_interrogacion_P21_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P21_01.TabIndex = 184
        '
        'Control_advertencia_P21_01
        '
        Me.Control_advertencia_P21_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P21_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P21_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P21_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P21_01.Location = New System.Drawing.Point(765, 44)
        Me.Control_advertencia_P21_01.mensaxe = "ADVERTENCIA: ""Debe alojarse en su interior (apartado 3.2.1.2.5.1 HS4)""."
        Me.Control_advertencia_P21_01.Name = "Control_advertencia_P21_01"
        Me.Control_advertencia_P21_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P21_01.TabIndex = 183
        Me.Control_advertencia_P21_01.Visible = False
        '
        'Radio_P21_01_Si
        '
        Me.Radio_P21_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P21_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_01_Si.Checked = True
        Me.Radio_P21_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P21_01_Si.Name = "Radio_P21_01_Si"
        Me.Radio_P21_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_01_Si.TabIndex = 0
        Me.Radio_P21_01_Si.TabStop = True
        Me.Radio_P21_01_Si.Tag = "1"
        Me.Radio_P21_01_Si.Text = "Si"
        '
        'Radio_P21_01_No
        '
        Me.Radio_P21_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P21_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P21_01_No.Name = "Radio_P21_01_No"
        Me.Radio_P21_01_No.sAdvertencia = "Control_advertencia_P21_01"
        Me.Radio_P21_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_01_No.TabIndex = 1
        Me.Radio_P21_01_No.Tag = "2"
        Me.Radio_P21_01_No.Text = "No"
        '
        'Lbl_P21_01
        '
        Me.Lbl_P21_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P21_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P21_01.Name = "Lbl_P21_01"
        Me.Lbl_P21_01.Size = New System.Drawing.Size(750, 16)
        Me.Lbl_P21_01.TabIndex = 73
        Me.Lbl_P21_01.Text = "¿El trazado del Distribuidor principal se realizará por zonas de uso común? (apar" & _
            "tado 3.2.1.2.5.1 HS4)"
        '
        'Panel_DB_HS4_22
        '
        Me.Panel_DB_HS4_22.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_22.Controls.Add(Me.Lbl_P22_titulo)
        Me.Panel_DB_HS4_22.Controls.Add(Me.Groupb84)
        Me.Panel_DB_HS4_22.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_22.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_22.Name = "Panel_DB_HS4_22"
        Me.Panel_DB_HS4_22.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_22.TabIndex = 526
        '
        'Lbl_P22_titulo
        '
        Me.Lbl_P22_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P22_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P22_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P22_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P22_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P22_titulo.Name = "Lbl_P22_titulo"
        Me.Lbl_P22_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P22_titulo.TabIndex = 128
        Me.Lbl_P22_titulo.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Lbl_P22_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb84
        '
        Me.Groupb84.BackColor = System.Drawing.Color.White
        Me.Groupb84.BorderColor = System.Drawing.Color.Black
        Me.Groupb84.Controls.Add(Me.Groupb85)
        Me.Groupb84.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb84.Location = New System.Drawing.Point(4, 60)
        Me.Groupb84.Name = "Groupb84"
        Me.Groupb84.Size = New System.Drawing.Size(809, 456)
        Me.Groupb84.TabIndex = 139
        Me.Groupb84.TabStop = False
        Me.Groupb84.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb85
        '
        Me.Groupb85.BackColor = System.Drawing.Color.White
        Me.Groupb85.BorderColor = System.Drawing.Color.Black
        Me.Groupb85.Controls.Add(Me.TPanel_P22_04)
        Me.Groupb85.Controls.Add(Me.TPanel_P22_03)
        Me.Groupb85.Controls.Add(Me.TPanel_P22_02)
        Me.Groupb85.Controls.Add(Me.TPanel_P22_01)
        Me.Groupb85.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb85.Location = New System.Drawing.Point(4, 22)
        Me.Groupb85.Name = "Groupb85"
        Me.Groupb85.Size = New System.Drawing.Size(801, 430)
        Me.Groupb85.TabIndex = 167
        Me.Groupb85.TabStop = False
        Me.Groupb85.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.2 Instalación general)"
        '
        'TPanel_P22_04
        '
        Me.TPanel_P22_04.Alto_fijo = 77
        Me.TPanel_P22_04.Ancho_fijo = 791
        Me.TPanel_P22_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P22_04.Controls.Add(Me.Groupb86)
        Me.TPanel_P22_04.DATO10 = Nothing
        Me.TPanel_P22_04.DATO11 = Nothing
        Me.TPanel_P22_04.DATO11a = Nothing
        Me.TPanel_P22_04.DATO12 = Nothing
        Me.TPanel_P22_04.DATO3 = Nothing
        Me.TPanel_P22_04.DATO8 = Nothing
        Me.TPanel_P22_04.DATO9 = Nothing
        Me.TPanel_P22_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P22_04.Location = New System.Drawing.Point(5, 288)
        Me.TPanel_P22_04.Name = "TPanel_P22_04"
        Me.TPanel_P22_04.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P22_04.TabIndex = 184
        '
        'Groupb86
        '
        Me.Groupb86.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb86.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb86.Controls.Add(Me.Control_advertencia_P22_04)
        Me.Groupb86.Controls.Add(Me.Radio_P22_04_Si)
        Me.Groupb86.Controls.Add(Me.Radio_P22_04_No)
        Me.Groupb86.Controls.Add(Me.Lbl_P22_04)
        Me.Groupb86.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb86.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb86.Name = "Groupb86"
        Me.Groupb86.Size = New System.Drawing.Size(793, 86)
        Me.Groupb86.TabIndex = 166
        Me.Groupb86.TabStop = False
        Me.Groupb86.Text = Nothing
        '
        'Control_advertencia_P22_04
        '
        Me.Control_advertencia_P22_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P22_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P22_04.Location = New System.Drawing.Point(763, 58)
        Me.Control_advertencia_P22_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.2.6.4 HS4)""."
        Me.Control_advertencia_P22_04.Name = "Control_advertencia_P22_04"
        Me.Control_advertencia_P22_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P22_04.TabIndex = 183
        Me.Control_advertencia_P22_04.Visible = False
        '
        'Radio_P22_04_Si
        '
        Me.Radio_P22_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P22_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_04_Si.Checked = True
        Me.Radio_P22_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_04_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P22_04_Si.Name = "Radio_P22_04_Si"
        Me.Radio_P22_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_04_Si.TabIndex = 0
        Me.Radio_P22_04_Si.TabStop = True
        Me.Radio_P22_04_Si.Tag = "1"
        Me.Radio_P22_04_Si.Text = "Si"
        '
        'Radio_P22_04_No
        '
        Me.Radio_P22_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P22_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_04_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P22_04_No.Name = "Radio_P22_04_No"
        Me.Radio_P22_04_No.sAdvertencia = "Control_advertencia_P22_04"
        Me.Radio_P22_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_04_No.TabIndex = 1
        Me.Radio_P22_04_No.Tag = "2"
        Me.Radio_P22_04_No.Text = "No"
        '
        'Lbl_P22_04
        '
        Me.Lbl_P22_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P22_04.Location = New System.Drawing.Point(6, 12)
        Me.Lbl_P22_04.Name = "Lbl_P22_04"
        Me.Lbl_P22_04.Size = New System.Drawing.Size(750, 30)
        Me.Lbl_P22_04.TabIndex = 73
        Me.Lbl_P22_04.Text = "¿En su parte superior se instalarán dispositivos de purga, automáticos o manuales" & _
            ", con un separador o cámara que reduzca la velocidad del agua facilitando la sali" & _
            "da del aire y disminuyendo los efectos de los posibles golpes de ariete? (apartad" & _
            "o 3.2.1.2.6.4 HS4)"
        '
        'TPanel_P22_03
        '
        Me.TPanel_P22_03.Alto_fijo = 91
        Me.TPanel_P22_03.Ancho_fijo = 791
        Me.TPanel_P22_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P22_03.Controls.Add(Me.Groupb88)
        Me.TPanel_P22_03.DATO10 = Nothing
        Me.TPanel_P22_03.DATO11 = Nothing
        Me.TPanel_P22_03.DATO11a = Nothing
        Me.TPanel_P22_03.DATO12 = Nothing
        Me.TPanel_P22_03.DATO3 = Nothing
        Me.TPanel_P22_03.DATO8 = Nothing
        Me.TPanel_P22_03.DATO9 = Nothing
        Me.TPanel_P22_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P22_03.Location = New System.Drawing.Point(5, 192)
        Me.TPanel_P22_03.Name = "TPanel_P22_03"
        Me.TPanel_P22_03.Size = New System.Drawing.Size(791, 91)
        Me.TPanel_P22_03.TabIndex = 182
        '
        'Groupb88
        '
        Me.Groupb88.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb88.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb88.Controls.Add(Me.Control_advertencia_P22_03)
        Me.Groupb88.Controls.Add(Me.Radio_P22_03_Si)
        Me.Groupb88.Controls.Add(Me.Radio_P22_03_No)
        Me.Groupb88.Controls.Add(Me.Lbl_P22_03)
        Me.Groupb88.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb88.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb88.Name = "Groupb88"
        Me.Groupb88.Size = New System.Drawing.Size(793, 100)
        Me.Groupb88.TabIndex = 166
        Me.Groupb88.TabStop = False
        Me.Groupb88.Text = Nothing
        '
        'Control_advertencia_P22_03
        '
        Me.Control_advertencia_P22_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P22_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P22_03.Location = New System.Drawing.Point(763, 72)
        Me.Control_advertencia_P22_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.2.6.3 HS4)""."
        Me.Control_advertencia_P22_03.Name = "Control_advertencia_P22_03"
        Me.Control_advertencia_P22_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P22_03.TabIndex = 184
        Me.Control_advertencia_P22_03.Visible = False
        '
        'Radio_P22_03_Si
        '
        Me.Radio_P22_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P22_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_03_Si.Checked = True
        Me.Radio_P22_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P22_03_Si.Name = "Radio_P22_03_Si"
        Me.Radio_P22_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_03_Si.TabIndex = 0
        Me.Radio_P22_03_Si.TabStop = True
        Me.Radio_P22_03_Si.Tag = "1"
        Me.Radio_P22_03_Si.Text = "Si"
        '
        'Radio_P22_03_No
        '
        Me.Radio_P22_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P22_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P22_03_No.Name = "Radio_P22_03_No"
        Me.Radio_P22_03_No.sAdvertencia = "Control_advertencia_P22_03"
        Me.Radio_P22_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_03_No.TabIndex = 1
        Me.Radio_P22_03_No.Tag = "2"
        Me.Radio_P22_03_No.Text = "No"
        '
        'Lbl_P22_03
        '
        Me.Lbl_P22_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P22_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P22_03.Name = "Lbl_P22_03"
        Me.Lbl_P22_03.Size = New System.Drawing.Size(750, 44)
        Me.Lbl_P22_03.TabIndex = 73
        Me.Lbl_P22_03.Text = "¿Las ascendentes dispondrán en su base de una válvula de retención (que se dispond" & _
            "rá en primer lugar, según el sentido de circulación del agua), una llave de corte" & _
            " para las operaciones de mantenimiento, y de una llave de paso con grifo o tapón " & _
            "de vaciado, situadas en zonas de fácil acceso y señaladas de forma conveniente? " & _
            "(apartado 3.2.1.2.6.3 HS4)"
        '
        'TPanel_P22_02
        '
        Me.TPanel_P22_02.Alto_fijo = 91
        Me.TPanel_P22_02.Ancho_fijo = 791
        Me.TPanel_P22_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P22_02.Controls.Add(Me.Groupb90)
        Me.TPanel_P22_02.DATO10 = Nothing
        Me.TPanel_P22_02.DATO11 = Nothing
        Me.TPanel_P22_02.DATO11a = Nothing
        Me.TPanel_P22_02.DATO12 = Nothing
        Me.TPanel_P22_02.DATO3 = Nothing
        Me.TPanel_P22_02.DATO8 = Nothing
        Me.TPanel_P22_02.DATO9 = Nothing
        Me.TPanel_P22_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P22_02.Location = New System.Drawing.Point(5, 96)
        Me.TPanel_P22_02.Name = "TPanel_P22_02"
        Me.TPanel_P22_02.Size = New System.Drawing.Size(791, 91)
        Me.TPanel_P22_02.TabIndex = 180
        '
        'Groupb90
        '
        Me.Groupb90.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb90.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb90.Controls.Add(Me.Control_advertencia_P22_02)
        Me.Groupb90.Controls.Add(Me.Radio_P22_02_Si)
        Me.Groupb90.Controls.Add(Me.Radio_P22_02_No)
        Me.Groupb90.Controls.Add(Me.Lbl_P22_02)
        Me.Groupb90.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb90.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb90.Name = "Groupb90"
        Me.Groupb90.Size = New System.Drawing.Size(793, 100)
        Me.Groupb90.TabIndex = 166
        Me.Groupb90.TabStop = False
        Me.Groupb90.Text = Nothing
        '
        'Control_advertencia_P22_02
        '
        Me.Control_advertencia_P22_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P22_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P22_02.Location = New System.Drawing.Point(763, 72)
        Me.Control_advertencia_P22_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.2.6.2 HS4)""."
        Me.Control_advertencia_P22_02.Name = "Control_advertencia_P22_02"
        Me.Control_advertencia_P22_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P22_02.TabIndex = 184
        Me.Control_advertencia_P22_02.Visible = False
        '
        'Radio_P22_02_Si
        '
        Me.Radio_P22_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P22_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_02_Si.Checked = True
        Me.Radio_P22_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P22_02_Si.Name = "Radio_P22_02_Si"
        Me.Radio_P22_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_02_Si.TabIndex = 0
        Me.Radio_P22_02_Si.TabStop = True
        Me.Radio_P22_02_Si.Tag = "1"
        Me.Radio_P22_02_Si.Text = "Si"
        '
        'Radio_P22_02_No
        '
        Me.Radio_P22_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P22_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P22_02_No.Name = "Radio_P22_02_No"
        Me.Radio_P22_02_No.sAdvertencia = "Control_advertencia_P22_02"
        Me.Radio_P22_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_02_No.TabIndex = 1
        Me.Radio_P22_02_No.Tag = "2"
        Me.Radio_P22_02_No.Text = "No"
        '
        'Lbl_P22_02
        '
        Me.Lbl_P22_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P22_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P22_02.Name = "Lbl_P22_02"
        Me.Lbl_P22_02.Size = New System.Drawing.Size(750, 44)
        Me.Lbl_P22_02.TabIndex = 73
        Me.Lbl_P22_02.Text = "¿Las ascendentes  irán alojadas en recintos o huecos, construidos a tal fin, que p" & _
            "odrán ser de uso compartido solamente con otras instalaciones de agua del edifici" & _
            "o, serán registrables y tendrán las dimensiones suficientes para que puedan reali" & _
            "zarse las operaciones de mantenimiento? (apartado 3.2.1.2.6.2 HS4)"
        '
        'TPanel_P22_01
        '
        Me.TPanel_P22_01.Alto_fijo = 63
        Me.TPanel_P22_01.Ancho_fijo = 789
        Me.TPanel_P22_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P22_01.Controls.Add(Me.Groupb91)
        Me.TPanel_P22_01.DATO10 = Nothing
        Me.TPanel_P22_01.DATO11 = Nothing
        Me.TPanel_P22_01.DATO11a = Nothing
        Me.TPanel_P22_01.DATO12 = Nothing
        Me.TPanel_P22_01.DATO3 = Nothing
        Me.TPanel_P22_01.DATO8 = Nothing
        Me.TPanel_P22_01.DATO9 = Nothing
        Me.TPanel_P22_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P22_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P22_01.Name = "TPanel_P22_01"
        Me.TPanel_P22_01.Size = New System.Drawing.Size(791, 63)
        Me.TPanel_P22_01.TabIndex = 179
        '
        'Groupb91
        '
        Me.Groupb91.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb91.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb91.Controls.Add(Me.Control_interrogacion_P22_01)
        Me.Groupb91.Controls.Add(Me.Control_advertencia_P22_01)
        Me.Groupb91.Controls.Add(Me.Radio_P22_01_Si)
        Me.Groupb91.Controls.Add(Me.Radio_P22_01_No)
        Me.Groupb91.Controls.Add(Me.Lbl_P22_01)
        Me.Groupb91.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb91.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb91.Name = "Groupb91"
        Me.Groupb91.Size = New System.Drawing.Size(793, 72)
        Me.Groupb91.TabIndex = 166
        Me.Groupb91.TabStop = False
        Me.Groupb91.Text = Nothing
        '
        'Control_interrogacion_P22_01
        '
        Me.Control_interrogacion_P22_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P22_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P22_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P22_01.Location = New System.Drawing.Point(762, 12)
        Me.Control_interrogacion_P22_01.mensaxe = "Ascendentes (o montantes): Tuberías verticales que enlazan el distribuidor princi" & _
            "pal con las instalaciones interiores particulares o derivaciones colectivas."
        Me.Control_interrogacion_P22_01.Name = "Control_interrogacion_P22_01"
        Me.Control_interrogacion_P22_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P22_01.TabIndex = 185
        '
        'Control_advertencia_P22_01
        '
        Me.Control_advertencia_P22_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P22_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P22_01.Location = New System.Drawing.Point(763, 44)
        Me.Control_advertencia_P22_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.2.6.1 HS4)""."
        Me.Control_advertencia_P22_01.Name = "Control_advertencia_P22_01"
        Me.Control_advertencia_P22_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P22_01.TabIndex = 183
        Me.Control_advertencia_P22_01.Visible = False
        '
        'Radio_P22_01_Si
        '
        Me.Radio_P22_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P22_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_Si.Checked = True
        Me.Radio_P22_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P22_01_Si.Name = "Radio_P22_01_Si"
        Me.Radio_P22_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_01_Si.TabIndex = 0
        Me.Radio_P22_01_Si.TabStop = True
        Me.Radio_P22_01_Si.Tag = "1"
        Me.Radio_P22_01_Si.Text = "Si"
        '
        'Radio_P22_01_No
        '
        Me.Radio_P22_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P22_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P22_01_No.Name = "Radio_P22_01_No"
        Me.Radio_P22_01_No.sAdvertencia = "Control_advertencia_P22_01"
        Me.Radio_P22_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_01_No.TabIndex = 1
        Me.Radio_P22_01_No.Tag = "2"
        Me.Radio_P22_01_No.Text = "No"
        '
        'Lbl_P22_01
        '
        Me.Lbl_P22_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P22_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P22_01.Name = "Lbl_P22_01"
        Me.Lbl_P22_01.Size = New System.Drawing.Size(750, 16)
        Me.Lbl_P22_01.TabIndex = 73
        Me.Lbl_P22_01.Text = "¿Las ascendentes o montantes discurrirán por zonas de uso común? (apartado 3.2.1." & _
            "2.6.1 HS4)"
        '
        'Panel_DB_HS4_23
        '
        Me.Panel_DB_HS4_23.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_23.Controls.Add(Me.Lbl_P23_titulo)
        Me.Panel_DB_HS4_23.Controls.Add(Me.Groupb87)
        Me.Panel_DB_HS4_23.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_23.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_23.Name = "Panel_DB_HS4_23"
        Me.Panel_DB_HS4_23.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_23.TabIndex = 527
        '
        'Lbl_P23_titulo
        '
        Me.Lbl_P23_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P23_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P23_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P23_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P23_titulo.Name = "Lbl_P23_titulo"
        Me.Lbl_P23_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P23_titulo.TabIndex = 128
        Me.Lbl_P23_titulo.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Lbl_P23_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb87
        '
        Me.Groupb87.BackColor = System.Drawing.Color.White
        Me.Groupb87.BorderColor = System.Drawing.Color.Black
        Me.Groupb87.Controls.Add(Me.Groupb89)
        Me.Groupb87.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb87.Location = New System.Drawing.Point(4, 60)
        Me.Groupb87.Name = "Groupb87"
        Me.Groupb87.Size = New System.Drawing.Size(809, 456)
        Me.Groupb87.TabIndex = 139
        Me.Groupb87.TabStop = False
        Me.Groupb87.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb89
        '
        Me.Groupb89.BackColor = System.Drawing.Color.White
        Me.Groupb89.BorderColor = System.Drawing.Color.Black
        Me.Groupb89.Controls.Add(Me.TPanel_P23_03)
        Me.Groupb89.Controls.Add(Me.TPanel_P23_02)
        Me.Groupb89.Controls.Add(Me.TPanel_P23_01)
        Me.Groupb89.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb89.Location = New System.Drawing.Point(4, 22)
        Me.Groupb89.Name = "Groupb89"
        Me.Groupb89.Size = New System.Drawing.Size(801, 430)
        Me.Groupb89.TabIndex = 167
        Me.Groupb89.TabStop = False
        Me.Groupb89.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.2 Instalación general)"
        '
        'TPanel_P23_03
        '
        Me.TPanel_P23_03.Alto_fijo = 77
        Me.TPanel_P23_03.Ancho_fijo = 791
        Me.TPanel_P23_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P23_03.Controls.Add(Me.Groupb94)
        Me.TPanel_P23_03.DATO10 = Nothing
        Me.TPanel_P23_03.DATO11 = Nothing
    End Sub

End Class
