Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'SE REQUIERE EL Microsoft Windows Forms
    'Se puede modificar usando Microsoft Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        'Control_advertencia_P52_02
        '
        Me.Control_advertencia_P52_02.Visible = False
        '
        '
        '
        '
        'Radio_P52_02_Si
        '
        Me.Radio_P52_02_Si.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Radio_P52_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_02_Si.Checked = True
        Me.Radio_P52_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P52_02_Si.Name = "Radio_P52_02_Si"
        Me.Radio_P52_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_02_Si.TabIndex = 0
        Me.Radio_P52_02_Si.TabStop = True
        Me.Radio_P52_02_Si.Tag = "1"
        Me.Radio_P52_02_Si.Text = "Si"
        '
        'Radio_P52_02_No
        '
        Me.Radio_P52_02_No.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Radio_P52_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P52_02_No.Name = "Radio_P52_02_No"
        Me.Radio_P52_02_No.sAdvertencia = "Control_advertencia_P52_02"
        Me.Radio_P52_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_02_No.TabIndex = 1
        Me.Radio_P52_02_No.Tag = "2"
        Me.Radio_P52_02_No.Text = "No"
        '
        'Label165
        '
        Me.Label165.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(8, 12)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(750, 30)
        Me.Label165.TabIndex = 73
        Me.Label165.Text = "¿Las uniones de tubos resistirán adecuadamente la tracción, o bien la red la abso" & _
            "rberá con el adecuado establecimiento de puntos fijos, y en tuberías enterradas " & _
            "mediante estribos y apoyos dispuestos en curvas y derivaciones?  (apartado 5.1.1." & _
            "2.2 HS4) "
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.White
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label164.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Black
        Me.Label164.Location = New System.Drawing.Point(5, 8)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(807, 40)
        Me.Label164.TabIndex = 128
        Me.Label164.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_53
        '
        Me.Panel_DB_HS4_53.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_53.Controls.Add(Me.Groupb248)
        Me.Panel_DB_HS4_53.Controls.Add(Me.Label171)
        Me.Panel_DB_HS4_53.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_53.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_53.Name = "Panel_DB_HS4_53"
        Me.Panel_DB_HS4_53.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_53.TabIndex = 557
        '
        'Groupb248
        '
        Me.Groupb248.BackColor = System.Drawing.Color.White
        Me.Groupb248.BorderColor = System.Drawing.Color.Black
        Me.Groupb248.Controls.Add(Me.Groupb249)
        Me.Groupb248.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb248.Location = New System.Drawing.Point(4, 60)
        Me.Groupb248.Name = "Groupb248"
        Me.Groupb248.Size = New System.Drawing.Size(809, 456)
        Me.Groupb248.TabIndex = 139
        Me.Groupb248.TabStop = False
        Me.Groupb248.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb249
        '
        Me.Groupb249.BackColor = System.Drawing.Color.White
        Me.Groupb249.BorderColor = System.Drawing.Color.Black
        Me.Groupb249.Controls.Add(Me.TPanel_P53_01_02)
        Me.Groupb249.Controls.Add(Me.TPanel_P53_01)
        Me.Groupb249.Controls.Add(Me.TPanel_P53_01_01)
        Me.Groupb249.Controls.Add(Me.TPanel_P53_03)
        Me.Groupb249.Controls.Add(Me.TPanel_P53_02)
        Me.Groupb249.Controls.Add(Me.TPanel_P53_03_01)
        Me.Groupb249.Controls.Add(Me.TPanel_P53_02_01)
        Me.Groupb249.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb249.Location = New System.Drawing.Point(4, 22)
        Me.Groupb249.Name = "Groupb249"
        Me.Groupb249.Size = New System.Drawing.Size(801, 430)
        Me.Groupb249.TabIndex = 184
        Me.Groupb249.TabStop = False
        Me.Groupb249.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.2 Uniones y juntas)"
        '
        'TPanel_P53_01_02
        '
        '
        '
        '
        Me.TPanel_P53_01_02.Alto_fijo = 151
        Me.TPanel_P53_01_02.Ancho_fijo = 378
        Me.TPanel_P53_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P53_01_02.Controls.Add(Me.Groupb256)
        Me.TPanel_P53_01_02.DATO10 = Nothing
        Me.TPanel_P53_01_02.DATO11 = Nothing
        Me.TPanel_P53_01_02.DATO11a = Nothing
        Me.TPanel_P53_01_02.DATO12 = Nothing
        Me.TPanel_P53_01_02.DATO3 = Nothing
        Me.TPanel_P53_01_02.DATO8 = Nothing
        Me.TPanel_P53_01_02.DATO9 = Nothing
        Me.TPanel_P53_01_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P53_01_02.Location = New System.Drawing.Point(418, 260)
        Me.TPanel_P53_01_02.Name = "TPanel_P53_01_02"
        Me.TPanel_P53_01_02.Size = New System.Drawing.Size(378, 151)
        Me.TPanel_P53_01_02.TabIndex = 194
        Me.TPanel_P53_01_02.Visible = False
        '
        'Groupb256
        '
        Me.Groupb256.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb256.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb256.Controls.Add(Me.TPanel_P53_01_02_01)
        Me.Groupb256.Controls.Add(Me.Radio_P53_01_Si_02_Si)
        Me.Groupb256.Controls.Add(Me.Radio_P53_01_Si_02_No)
        Me.Groupb256.Controls.Add(Me.Label174)
        Me.Groupb256.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb256.ForeColor = System.Drawing.Color.Black
        Me.Groupb256.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb256.Name = "Groupb256"
        Me.Groupb256.Size = New System.Drawing.Size(380, 160)
        Me.Groupb256.TabIndex = 187
        Me.Groupb256.TabStop = False
        Me.Groupb256.Text = Nothing
        '
        'TPanel_P53_01_02_01
        '
        '
        '
        '
        Me.TPanel_P53_01_02_01.Alto_fijo = 63
        Me.TPanel_P53_01_02_01.Ancho_fijo = 355
        Me.TPanel_P53_01_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P53_01_02_01.Controls.Add(Me.Groupb257)
        Me.TPanel_P53_01_02_01.DATO10 = Nothing
        Me.TPanel_P53_01_02_01.DATO11 = Nothing
        Me.TPanel_P53_01_02_01.DATO11a = Nothing
        Me.TPanel_P53_01_02_01.DATO12 = Nothing
        Me.TPanel_P53_01_02_01.DATO3 = Nothing
        Me.TPanel_P53_01_02_01.DATO8 = Nothing
        Me.TPanel_P53_01_02_01.DATO9 = Nothing
        Me.TPanel_P53_01_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P53_01_02_01.Location = New System.Drawing.Point(18, 68)
        Me.TPanel_P53_01_02_01.Name = "TPanel_P53_01_02_01"
        Me.TPanel_P53_01_02_01.Size = New System.Drawing.Size(355, 63)
        Me.TPanel_P53_01_02_01.TabIndex = 178
        Me.TPanel_P53_01_02_01.Visible = False
        '
        'Groupb257
        '
        Me.Groupb257.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb257.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb257.Controls.Add(Me.Control_advertencia_P53_02)
        Me.Groupb257.Controls.Add(Me.Label173)
        Me.Groupb257.Controls.Add(Me.Radio_P53_01_Si_02_Si_01_Si)
        Me.Groupb257.Controls.Add(Me.Radio_P53_01_Si_02_Si_01_No)
        Me.Groupb257.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb257.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb257.Name = "Groupb257"
        Me.Groupb257.Size = New System.Drawing.Size(357, 72)
        Me.Groupb257.TabIndex = 166
        Me.Groupb257.TabStop = False
        Me.Groupb257.Text = Nothing
        '
        'Control_advertencia_P53_02
        '
        Me.Control_advertencia_P53_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P53_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P53_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P53_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P53_02.Location = New System.Drawing.Point(326, 42)
        Me.Control_advertencia_P53_02.mensaxe = "ADVERTENCIA: ""Son admisibles las soldaduras fuertes, siempre que se sigan las inst" & _
            "rucciones del fabricante.. (apartado 5.1.1.2.3 HS4) """
        Me.Control_advertencia_P53_02.Name = "Control_advertencia_P53_02"
        Me.Control_advertencia_P53_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P53_02.TabIndex = 87
        Me.Control_advertencia_P53_02.Visible = False
        '
        'Label173
        '
        Me.Label173.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(8, 12)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(332, 16)
        Me.Label173.TabIndex = 73
        Me.Label173.Text = "¿Se seguirán las instrucciones del fabricante?"
        '
        'Radio_P53_01_Si_02_Si_01_Si
        '
        Me.Radio_P53_01_Si_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_01_Si_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_01_Si_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_01_Si_02_Si_01_Si.Checked = True
        Me.Radio_P53_01_Si_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_01_Si_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_01_Si_02_Si_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P53_01_Si_02_Si_01_Si.Name = "Radio_P53_01_Si_02_Si_01_Si"
        Me.Radio_P53_01_Si_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_01_Si_02_Si_01_Si.TabIndex = 0
        Me.Radio_P53_01_Si_02_Si_01_Si.TabStop = True
        Me.Radio_P53_01_Si_02_Si_01_Si.Tag = "1"
        Me.Radio_P53_01_Si_02_Si_01_Si.Text = "Si"
        '
        'Radio_P53_01_Si_02_Si_01_No
        '
        Me.Radio_P53_01_Si_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_01_Si_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_01_Si_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_01_Si_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_01_Si_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_01_Si_02_Si_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P53_01_Si_02_Si_01_No.Name = "Radio_P53_01_Si_02_Si_01_No"
        Me.Radio_P53_01_Si_02_Si_01_No.sAdvertencia = "Control_advertencia_P53_02"
        Me.Radio_P53_01_Si_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_01_Si_02_Si_01_No.TabIndex = 1
        Me.Radio_P53_01_Si_02_Si_01_No.Tag = "2"
        Me.Radio_P53_01_Si_02_Si_01_No.Text = "No"
        '
        'Radio_P53_01_Si_02_Si
        '
        Me.Radio_P53_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_01_Si_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P53_01_Si_02_Si.Name = "Radio_P53_01_Si_02_Si"
        Me.Radio_P53_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_01_Si_02_Si.sPanel = "TPanel_P53_01_02_01"
        Me.Radio_P53_01_Si_02_Si.TabIndex = 74
        Me.Radio_P53_01_Si_02_Si.Tag = "1"
        Me.Radio_P53_01_Si_02_Si.Text = "Si"
        '
        'Radio_P53_01_Si_02_No
        '
        Me.Radio_P53_01_Si_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_01_Si_02_No.Checked = True
        Me.Radio_P53_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_01_Si_02_No.Location = New System.Drawing.Point(16, 136)
        Me.Radio_P53_01_Si_02_No.Name = "Radio_P53_01_Si_02_No"
        Me.Radio_P53_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_01_Si_02_No.TabIndex = 75
        Me.Radio_P53_01_Si_02_No.TabStop = True
        Me.Radio_P53_01_Si_02_No.Tag = "2"
        Me.Radio_P53_01_Si_02_No.Text = "No"
        '
        'Label174
        '
        Me.Label174.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(8, 12)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(342, 30)
        Me.Label174.TabIndex = 73
        Me.Label174.Text = "¿Existen soldaduras fuertes en los  tubos de acero galvanizado o zincado?"
        '
        'TPanel_P53_01
        '
        '
        '
        '
        Me.TPanel_P53_01.Alto_fijo = 77
        Me.TPanel_P53_01.Ancho_fijo = 378
        Me.TPanel_P53_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P53_01.Controls.Add(Me.Groupb251)
        Me.TPanel_P53_01.DATO10 = Nothing
        Me.TPanel_P53_01.DATO11 = Nothing
        Me.TPanel_P53_01.DATO11a = Nothing
        Me.TPanel_P53_01.DATO12 = Nothing
        Me.TPanel_P53_01.DATO3 = Nothing
        Me.TPanel_P53_01.DATO8 = Nothing
        Me.TPanel_P53_01.DATO9 = Nothing
        Me.TPanel_P53_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P53_01.Location = New System.Drawing.Point(5, 178)
        Me.TPanel_P53_01.Name = "TPanel_P53_01"
        Me.TPanel_P53_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P53_01.TabIndex = 186
        '
        'Groupb251
        '
        Me.Groupb251.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb251.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb251.Controls.Add(Me.Label167)
        Me.Groupb251.Controls.Add(Me.Radio_P53_01_Si)
        Me.Groupb251.Controls.Add(Me.Radio_P53_01_No)
        Me.Groupb251.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb251.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb251.Name = "Groupb251"
        Me.Groupb251.Size = New System.Drawing.Size(380, 86)
        Me.Groupb251.TabIndex = 166
        Me.Groupb251.TabStop = False
        Me.Groupb251.Text = Nothing
        '
        'Label167
        '
        Me.Label167.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(8, 12)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(342, 30)
        Me.Label167.TabIndex = 73
        Me.Label167.Text = "¿Se soldarán tubos de acero galvanizado o zincado?"
        '
        'Radio_P53_01_Si
        '
        Me.Radio_P53_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P53_01_Si.Name = "Radio_P53_01_Si"
        Me.Radio_P53_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_01_Si.TabIndex = 0
        Me.Radio_P53_01_Si.Tag = "1"
        Me.Radio_P53_01_Si.Text = "Si"
        '
        'Radio_P53_01_No
        '
        Me.Radio_P53_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_01_No.Checked = True
        Me.Radio_P53_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P53_01_No.Name = "Radio_P53_01_No"
        Me.Radio_P53_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_01_No.TabIndex = 1
        Me.Radio_P53_01_No.TabStop = True
        Me.Radio_P53_01_No.Tag = "2"
        Me.Radio_P53_01_No.Text = "No"
        '
        'TPanel_P53_01_01
        '
        '
        '
        '
        Me.TPanel_P53_01_01.Alto_fijo = 77
        Me.TPanel_P53_01_01.Ancho_fijo = 378
        Me.TPanel_P53_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P53_01_01.Controls.Add(Me.Groupb252)
        Me.TPanel_P53_01_01.DATO10 = Nothing
        Me.TPanel_P53_01_01.DATO11 = Nothing
        Me.TPanel_P53_01_01.DATO11a = Nothing
        Me.TPanel_P53_01_01.DATO12 = Nothing
        Me.TPanel_P53_01_01.DATO3 = Nothing
        Me.TPanel_P53_01_01.DATO8 = Nothing
        Me.TPanel_P53_01_01.DATO9 = Nothing
        Me.TPanel_P53_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P53_01_01.Location = New System.Drawing.Point(418, 178)
        Me.TPanel_P53_01_01.Name = "TPanel_P53_01_01"
        Me.TPanel_P53_01_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P53_01_01.TabIndex = 182
        Me.TPanel_P53_01_01.Visible = False
        '
        'Groupb252
        '
        Me.Groupb252.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb252.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb252.Controls.Add(Me.Label168)
        Me.Groupb252.Controls.Add(Me.Radio_P53_01_Si_01_Si)
        Me.Groupb252.Controls.Add(Me.Radio_P53_01_Si_01_No)
        Me.Groupb252.Controls.Add(Me.Control_advertencia_P53_01)
        Me.Groupb252.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb252.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb252.Name = "Groupb252"
        Me.Groupb252.Size = New System.Drawing.Size(380, 86)
        Me.Groupb252.TabIndex = 166
        Me.Groupb252.TabStop = False
        Me.Groupb252.Text = Nothing
        '
        'Label168
        '
        Me.Label168.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(8, 12)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(342, 30)
        Me.Label168.TabIndex = 73
        Me.Label168.Text = "¿Despues de la soldadura la protección interior se restablece o se aplica una nue" & _
            "va?"
        '
        'Radio_P53_01_Si_01_Si
        '
        Me.Radio_P53_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_01_Si_01_Si.Checked = True
        Me.Radio_P53_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P53_01_Si_01_Si.Name = "Radio_P53_01_Si_01_Si"
        Me.Radio_P53_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_01_Si_01_Si.TabIndex = 0
        Me.Radio_P53_01_Si_01_Si.TabStop = True
        Me.Radio_P53_01_Si_01_Si.Tag = "1"
        Me.Radio_P53_01_Si_01_Si.Text = "Si"
        '
        'Radio_P53_01_Si_01_No
        '
        Me.Radio_P53_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P53_01_Si_01_No.Name = "Radio_P53_01_Si_01_No"
        Me.Radio_P53_01_Si_01_No.sAdvertencia = "Control_advertencia_P53_01"
        Me.Radio_P53_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_01_Si_01_No.TabIndex = 1
        Me.Radio_P53_01_Si_01_No.Tag = "2"
        Me.Radio_P53_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P53_01
        '
        Me.Control_advertencia_P53_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P53_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P53_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P53_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P53_01.Location = New System.Drawing.Point(351, 58)
        Me.Control_advertencia_P53_01.mensaxe = "ADVERTENCIA: ""Los tubos sólo pueden soldarse si la protección interior se puede res" & _
            "tablecer o si puede aplicarse una nueva. (apartado 5.1.1.2.3 HS4)""."
        Me.Control_advertencia_P53_01.Name = "Control_advertencia_P53_01"
        Me.Control_advertencia_P53_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P53_01.TabIndex = 74
        Me.Control_advertencia_P53_01.Visible = False
        '
        'TPanel_P53_03
        '
        '
        '
        '
        Me.TPanel_P53_03.Alto_fijo = 63
        Me.TPanel_P53_03.Ancho_fijo = 378
        Me.TPanel_P53_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P53_03.Controls.Add(Me.Groupb255)
        Me.TPanel_P53_03.DATO10 = Nothing
        Me.TPanel_P53_03.DATO11 = Nothing
        Me.TPanel_P53_03.DATO11a = Nothing
        Me.TPanel_P53_03.DATO12 = Nothing
        Me.TPanel_P53_03.DATO3 = Nothing
        Me.TPanel_P53_03.DATO8 = Nothing
        Me.TPanel_P53_03.DATO9 = Nothing
        Me.TPanel_P53_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P53_03.Location = New System.Drawing.Point(5, 110)
        Me.TPanel_P53_03.Name = "TPanel_P53_03"
        Me.TPanel_P53_03.Size = New System.Drawing.Size(378, 63)
        Me.TPanel_P53_03.TabIndex = 188
        '
        'Groupb255
        '
        Me.Groupb255.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb255.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb255.Controls.Add(Me.Label172)
        Me.Groupb255.Controls.Add(Me.Radio_P53_03_Si)
        Me.Groupb255.Controls.Add(Me.Radio_P53_03_No)
        Me.Groupb255.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb255.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb255.Name = "Groupb255"
        Me.Groupb255.Size = New System.Drawing.Size(380, 72)
        Me.Groupb255.TabIndex = 166
        Me.Groupb255.TabStop = False
        Me.Groupb255.Text = Nothing
        '
        'Label172
        '
        Me.Label172.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(8, 12)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(342, 16)
        Me.Label172.TabIndex = 73
        Me.Label172.Text = "¿Existen uniones tubo-accesorio?"
        '
        'Radio_P53_03_Si
        '
        Me.Radio_P53_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_03_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P53_03_Si.Name = "Radio_P53_03_Si"
        Me.Radio_P53_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_03_Si.sPanel = "TPanel_P53_03_01"
        Me.Radio_P53_03_Si.TabIndex = 0
        Me.Radio_P53_03_Si.Tag = "1"
        Me.Radio_P53_03_Si.Text = "Si"
        '
        'Radio_P53_03_No
        '
        Me.Radio_P53_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_03_No.Checked = True
        Me.Radio_P53_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_03_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P53_03_No.Name = "Radio_P53_03_No"
        Me.Radio_P53_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_03_No.TabIndex = 1
        Me.Radio_P53_03_No.TabStop = True
        Me.Radio_P53_03_No.Tag = "2"
        Me.Radio_P53_03_No.Text = "No"
        '
        'TPanel_P53_02
        '
        '
        '
        '
        Me.TPanel_P53_02.Alto_fijo = 77
        Me.TPanel_P53_02.Ancho_fijo = 378
        Me.TPanel_P53_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P53_02.Controls.Add(Me.Groupb253)
        Me.TPanel_P53_02.DATO10 = Nothing
        Me.TPanel_P53_02.DATO11 = Nothing
        Me.TPanel_P53_02.DATO11a = Nothing
        Me.TPanel_P53_02.DATO12 = Nothing
        Me.TPanel_P53_02.DATO3 = Nothing
        Me.TPanel_P53_02.DATO8 = Nothing
        Me.TPanel_P53_02.DATO9 = Nothing
        Me.TPanel_P53_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P53_02.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P53_02.Name = "TPanel_P53_02"
        Me.TPanel_P53_02.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P53_02.TabIndex = 187
        '
        'Groupb253
        '
        Me.Groupb253.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb253.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb253.Controls.Add(Me.Label169)
        Me.Groupb253.Controls.Add(Me.Radio_P53_02_Si)
        Me.Groupb253.Controls.Add(Me.Radio_P53_02_No)
        Me.Groupb253.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb253.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb253.Name = "Groupb253"
        Me.Groupb253.Size = New System.Drawing.Size(380, 86)
        Me.Groupb253.TabIndex = 166
        Me.Groupb253.TabStop = False
        Me.Groupb253.Text = Nothing
        '
        'Label169
        '
        Me.Label169.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(8, 12)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(342, 30)
        Me.Label169.TabIndex = 73
        Me.Label169.Text = "¿Se curvarán los tubos?"
        '
        'Radio_P53_02_Si
        '
        Me.Radio_P53_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P53_02_Si.Name = "Radio_P53_02_Si"
        Me.Radio_P53_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_02_Si.sPanel = "TPanel_P53_02_01"
        Me.Radio_P53_02_Si.TabIndex = 0
        Me.Radio_P53_02_Si.Tag = "1"
        Me.Radio_P53_02_Si.Text = "Si"
        '
        'Radio_P53_02_No
        '
        Me.Radio_P53_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_02_No.Checked = True
        Me.Radio_P53_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P53_02_No.Name = "Radio_P53_02_No"
        Me.Radio_P53_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_02_No.TabIndex = 1
        Me.Radio_P53_02_No.TabStop = True
        Me.Radio_P53_02_No.Tag = "2"
        Me.Radio_P53_02_No.Text = "No"
        '
        'TPanel_P53_03_01
        '
        '
        '
        '
        Me.TPanel_P53_03_01.Alto_fijo = 63
        Me.TPanel_P53_03_01.Ancho_fijo = 378
        Me.TPanel_P53_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P53_03_01.Controls.Add(Me.Groupb250)
        Me.TPanel_P53_03_01.DATO10 = Nothing
        Me.TPanel_P53_03_01.DATO11 = Nothing
        Me.TPanel_P53_03_01.DATO11a = Nothing
        Me.TPanel_P53_03_01.DATO12 = Nothing
        Me.TPanel_P53_03_01.DATO3 = Nothing
        Me.TPanel_P53_03_01.DATO8 = Nothing
        Me.TPanel_P53_03_01.DATO9 = Nothing
        Me.TPanel_P53_03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P53_03_01.Location = New System.Drawing.Point(418, 110)
        Me.TPanel_P53_03_01.Name = "TPanel_P53_03_01"
        Me.TPanel_P53_03_01.Size = New System.Drawing.Size(378, 63)
        Me.TPanel_P53_03_01.TabIndex = 185
        Me.TPanel_P53_03_01.Visible = False
        '
        'Groupb250
        '
        Me.Groupb250.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb250.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb250.Controls.Add(Me.Label166)
        Me.Groupb250.Controls.Add(Me.Radio_P53_03_Si_01_Si)
        Me.Groupb250.Controls.Add(Me.Radio_P53_03_Si_01_No)
        Me.Groupb250.Controls.Add(Me.Control_advertencia_P53_04)
        Me.Groupb250.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb250.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb250.Name = "Groupb250"
        Me.Groupb250.Size = New System.Drawing.Size(380, 72)
        Me.Groupb250.TabIndex = 166
        Me.Groupb250.TabStop = False
        Me.Groupb250.Text = Nothing
        '
        'Label166
        '
        Me.Label166.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(8, 12)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(342, 16)
        Me.Label166.TabIndex = 73
        Me.Label166.Text = "¿Se seguirán las instrucciones del fabricante?"
        '
        'Radio_P53_03_Si_01_Si
        '
        Me.Radio_P53_03_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_03_Si_01_Si.Checked = True
        Me.Radio_P53_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_03_Si_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P53_03_Si_01_Si.Name = "Radio_P53_03_Si_01_Si"
        Me.Radio_P53_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_03_Si_01_Si.TabIndex = 0
        Me.Radio_P53_03_Si_01_Si.TabStop = True
        Me.Radio_P53_03_Si_01_Si.Tag = "1"
        Me.Radio_P53_03_Si_01_Si.Text = "Si"
        '
        'Radio_P53_03_Si_01_No
        '
        Me.Radio_P53_03_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_03_Si_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P53_03_Si_01_No.Name = "Radio_P53_03_Si_01_No"
        Me.Radio_P53_03_Si_01_No.sAdvertencia = "Control_advertencia_P53_04"
        Me.Radio_P53_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_03_Si_01_No.TabIndex = 1
        Me.Radio_P53_03_Si_01_No.Tag = "2"
        Me.Radio_P53_03_Si_01_No.Text = "No"
        '
        'Control_advertencia_P53_04
        '
        Me.Control_advertencia_P53_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P53_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P53_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P53_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P53_04.Location = New System.Drawing.Point(351, 44)
        Me.Control_advertencia_P53_04.mensaxe = "ADVERTENCIA: ""En las uniones tubo-accesorio se observarán las indicaciones del fabr" & _
            "icante. (apartado 5.1.1.2.3 HS4)""."
        Me.Control_advertencia_P53_04.Name = "Control_advertencia_P53_04"
        Me.Control_advertencia_P53_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P53_04.TabIndex = 74
        Me.Control_advertencia_P53_04.Visible = False
        '
        'TPanel_P53_02_01
        '
        '
        '
        '
        Me.TPanel_P53_02_01.Alto_fijo = 77
        Me.TPanel_P53_02_01.Ancho_fijo = 378
        Me.TPanel_P53_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P53_02_01.Controls.Add(Me.Groupb254)
        Me.TPanel_P53_02_01.DATO10 = Nothing
        Me.TPanel_P53_02_01.DATO11 = Nothing
        Me.TPanel_P53_02_01.DATO11a = Nothing
        Me.TPanel_P53_02_01.DATO12 = Nothing
        Me.TPanel_P53_02_01.DATO3 = Nothing
        Me.TPanel_P53_02_01.DATO8 = Nothing
        Me.TPanel_P53_02_01.DATO9 = Nothing
        Me.TPanel_P53_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P53_02_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P53_02_01.Name = "TPanel_P53_02_01"
        Me.TPanel_P53_02_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P53_02_01.TabIndex = 184
        Me.TPanel_P53_02_01.Visible = False
        '
        'Groupb254
        '
        Me.Groupb254.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb254.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb254.Controls.Add(Me.Label170)
        Me.Groupb254.Controls.Add(Me.Radio_P53_02_Si_01_Si)
        Me.Groupb254.Controls.Add(Me.Radio_P53_02_Si_01_No)
        Me.Groupb254.Controls.Add(Me.Control_advertencia_P53_03)
        Me.Groupb254.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb254.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb254.Name = "Groupb254"
        Me.Groupb254.Size = New System.Drawing.Size(380, 86)
        Me.Groupb254.TabIndex = 166
        Me.Groupb254.TabStop = False
        Me.Groupb254.Text = Nothing
        '
        'Label170
        '
        Me.Label170.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(8, 12)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(342, 30)
    End Sub

End Class
