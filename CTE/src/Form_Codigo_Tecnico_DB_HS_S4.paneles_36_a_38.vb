Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart19()
        '
        'Tpanel_P35_01_02
        '
        Me.Tpanel_P35_01_02.Name = "Tpanel_P35_01_02"
        Me.Tpanel_P35_01_02.Size = New System.Drawing.Size(378, 135)
        Me.Tpanel_P35_01_02.TabIndex = 179
        Me.Tpanel_P35_01_02.Visible = False
        '
        'Groupb151
        '
        Me.Groupb151.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb151.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb151.Controls.Add(Me.Control_advertencia_P35_01)
        Me.Groupb151.Controls.Add(Me.Label80)
        Me.Groupb151.Controls.Add(Me.Radio_P35_01_No_01_Si)
        Me.Groupb151.Controls.Add(Me.Radio_P35_01_No_01_No)
        Me.Groupb151.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb151.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb151.Name = "Groupb151"
        Me.Groupb151.Size = New System.Drawing.Size(380, 144)
        Me.Groupb151.TabIndex = 166
        Me.Groupb151.TabStop = False
        Me.Groupb151.Text = Nothing
        '
        'Control_advertencia_P35_01
        '
        Me.Control_advertencia_P35_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P35_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P35_01.Location = New System.Drawing.Point(349, 114)
        Me.Control_advertencia_P35_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.2.1.7 HS4)"""
        Me.Control_advertencia_P35_01.Name = "Control_advertencia_P35_01"
        Me.Control_advertencia_P35_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P35_01.TabIndex = 87
        Me.Control_advertencia_P35_01.Visible = False
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(8, 12)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(342, 88)
        Me.Label80.TabIndex = 73
        Me.Label80.Text = "¿Se dispondrá una bomba de recirculación doble, de montaje paralelo o ""gemelas"", " & _
            "funcionando de forma análoga a como se especifica para las del grupo de presión d" & _
            "e agua fría Pudiendo estar en el caso de las instalaciones individuales incorpora" & _
            "da al equipo de producción? (apartado 3.2.2.1.7 HS4)"
        '
        'Radio_P35_01_No_01_Si
        '
        Me.Radio_P35_01_No_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P35_01_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_No_01_Si.Checked = True
        Me.Radio_P35_01_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_No_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_01_No_01_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P35_01_No_01_Si.Name = "Radio_P35_01_No_01_Si"
        Me.Radio_P35_01_No_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_01_No_01_Si.TabIndex = 0
        Me.Radio_P35_01_No_01_Si.TabStop = True
        Me.Radio_P35_01_No_01_Si.Tag = "1"
        Me.Radio_P35_01_No_01_Si.Text = "Si"
        '
        'Radio_P35_01_No_01_No
        '
        Me.Radio_P35_01_No_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P35_01_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_No_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_01_No_01_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P35_01_No_01_No.Name = "Radio_P35_01_No_01_No"
        Me.Radio_P35_01_No_01_No.sAdvertencia = "Control_advertencia_P35_01"
        Me.Radio_P35_01_No_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_01_No_01_No.TabIndex = 1
        Me.Radio_P35_01_No_01_No.Tag = "2"
        Me.Radio_P35_01_No_01_No.Text = "No"
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.White
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label82.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(5, 8)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(807, 40)
        Me.Label82.TabIndex = 128
        Me.Label82.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_36
        '
        Me.Panel_DB_HS4_36.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_36.Controls.Add(Me.Label81)
        Me.Panel_DB_HS4_36.Controls.Add(Me.Groupb152)
        Me.Panel_DB_HS4_36.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_36.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_36.Name = "Panel_DB_HS4_36"
        Me.Panel_DB_HS4_36.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_36.TabIndex = 540
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.White
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(5, 8)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(807, 40)
        Me.Label81.TabIndex = 128
        Me.Label81.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb152
        '
        Me.Groupb152.BackColor = System.Drawing.Color.White
        Me.Groupb152.BorderColor = System.Drawing.Color.Black
        Me.Groupb152.Controls.Add(Me.Groupb153)
        Me.Groupb152.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb152.Location = New System.Drawing.Point(4, 60)
        Me.Groupb152.Name = "Groupb152"
        Me.Groupb152.Size = New System.Drawing.Size(809, 456)
        Me.Groupb152.TabIndex = 139
        Me.Groupb152.TabStop = False
        Me.Groupb152.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb153
        '
        Me.Groupb153.BackColor = System.Drawing.Color.White
        Me.Groupb153.BorderColor = System.Drawing.Color.Black
        Me.Groupb153.Controls.Add(Me.TPanel_P36_02)
        Me.Groupb153.Controls.Add(Me.TPanel_P36_01)
        Me.Groupb153.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb153.Location = New System.Drawing.Point(4, 22)
        Me.Groupb153.Name = "Groupb153"
        Me.Groupb153.Size = New System.Drawing.Size(801, 430)
        Me.Groupb153.TabIndex = 167
        Me.Groupb153.TabStop = False
        Me.Groupb153.Text = "Instalaciones de agua caliente sanitaria (ACS) (artículo 3.2.2)  (3.2.2.1 Distrib" & _
            "ución (impulsión y retorno))"
        '
        'TPanel_P36_02
        '
        Me.TPanel_P36_02.Alto_fijo = 77
        Me.TPanel_P36_02.Ancho_fijo = 791
        Me.TPanel_P36_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P36_02.Controls.Add(Me.Groupb156)
        Me.TPanel_P36_02.DATO10 = Nothing
        Me.TPanel_P36_02.DATO11 = Nothing
        Me.TPanel_P36_02.DATO11a = Nothing
        Me.TPanel_P36_02.DATO12 = Nothing
        Me.TPanel_P36_02.DATO3 = Nothing
        Me.TPanel_P36_02.DATO8 = Nothing
        Me.TPanel_P36_02.DATO9 = Nothing
        Me.TPanel_P36_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P36_02.Location = New System.Drawing.Point(5, 176)
        Me.TPanel_P36_02.Name = "TPanel_P36_02"
        Me.TPanel_P36_02.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P36_02.TabIndex = 186
        '
        'Groupb156
        '
        Me.Groupb156.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb156.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb156.Controls.Add(Me.Control_advertencia_P36_02)
        Me.Groupb156.Controls.Add(Me.Radio_P36_02_Si)
        Me.Groupb156.Controls.Add(Me.Radio_P36_02_No)
        Me.Groupb156.Controls.Add(Me.Label85)
        Me.Groupb156.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb156.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb156.Name = "Groupb156"
        Me.Groupb156.Size = New System.Drawing.Size(793, 86)
        Me.Groupb156.TabIndex = 166
        Me.Groupb156.TabStop = False
        Me.Groupb156.Text = Nothing
        '
        'Control_advertencia_P36_02
        '
        Me.Control_advertencia_P36_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P36_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P36_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P36_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P36_02.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P36_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.2.1.9 HS4)""."
        Me.Control_advertencia_P36_02.Name = "Control_advertencia_P36_02"
        Me.Control_advertencia_P36_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P36_02.TabIndex = 75
        Me.Control_advertencia_P36_02.Visible = False
        '
        'Radio_P36_02_Si
        '
        Me.Radio_P36_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P36_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P36_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P36_02_Si.Checked = True
        Me.Radio_P36_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P36_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P36_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P36_02_Si.Name = "Radio_P36_02_Si"
        Me.Radio_P36_02_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P36_02_Si.TabIndex = 0
        Me.Radio_P36_02_Si.TabStop = True
        Me.Radio_P36_02_Si.Tag = "1"
        Me.Radio_P36_02_Si.Text = "Si"
        '
        'Radio_P36_02_No
        '
        Me.Radio_P36_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P36_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P36_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P36_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P36_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P36_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P36_02_No.Name = "Radio_P36_02_No"
        Me.Radio_P36_02_No.sAdvertencia = "Control_advertencia_P36_02"
        Me.Radio_P36_02_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P36_02_No.TabIndex = 1
        Me.Radio_P36_02_No.Tag = "2"
        Me.Radio_P36_02_No.Text = "No"
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(8, 12)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(746, 30)
        Me.Label85.TabIndex = 73
        Me.Label85.Text = "¿El aislamiento de las redes de tuberías, tanto en impulsión como en retorno, se " & _
            "ajustará a lo dispuesto en el Reglamento de Instalaciones Térmicas en los Edifici" & _
            "os y sus Instrucciones Técnicas Complementarias ITE? (apartado 3.2.2.1.9 HS4)"
        '
        'TPanel_P36_01
        '
        Me.TPanel_P36_01.Alto_fijo = 143
        Me.TPanel_P36_01.Ancho_fijo = 791
        Me.TPanel_P36_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P36_01.Controls.Add(Me.Groupb157)
        Me.TPanel_P36_01.DATO10 = Nothing
        Me.TPanel_P36_01.DATO11 = Nothing
        Me.TPanel_P36_01.DATO11a = Nothing
        Me.TPanel_P36_01.DATO12 = Nothing
        Me.TPanel_P36_01.DATO3 = Nothing
        Me.TPanel_P36_01.DATO8 = Nothing
        Me.TPanel_P36_01.DATO9 = Nothing
        Me.TPanel_P36_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P36_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P36_01.Name = "TPanel_P36_01"
        Me.TPanel_P36_01.Size = New System.Drawing.Size(791, 143)
        Me.TPanel_P36_01.TabIndex = 179
        '
        'Groupb157
        '
        Me.Groupb157.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb157.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb157.Controls.Add(Me.Label83)
        Me.Groupb157.Controls.Add(Me.Label84)
        Me.Groupb157.Controls.Add(Me.Label88)
        Me.Groupb157.Controls.Add(Me.Label89)
        Me.Groupb157.Controls.Add(Me.Control_advertencia_P36_01)
        Me.Groupb157.Controls.Add(Me.Radio_P36_01_Si)
        Me.Groupb157.Controls.Add(Me.Radio_P36_01_No)
        Me.Groupb157.Controls.Add(Me.Label86)
        Me.Groupb157.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb157.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb157.Name = "Groupb157"
        Me.Groupb157.Size = New System.Drawing.Size(793, 152)
        Me.Groupb157.TabIndex = 166
        Me.Groupb157.TabStop = False
        Me.Groupb157.Text = Nothing
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(36, 78)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(720, 30)
        Me.Label83.TabIndex = 87
        Me.Label83.Text = "En los tramos rectos se considerará la dilatación lineal del material, previendo " & _
            "dilatadores si fuera necesario, cumpliéndose para cada tipo de tubo las distancia" & _
            "s que se especifican en el Reglamento antes citado? (apartado 3.2.2.1.8 HS4)"
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(22, 78)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(16, 16)
        Me.Label84.TabIndex = 86
        Me.Label84.Text = "b)"
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(36, 32)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(720, 44)
        Me.Label88.TabIndex = 85
        Me.Label88.Text = "En las distribuciones principales se dispondrán las tuberías y sus anclajes de ta" & _
            "l modo que dilaten libremente, según lo establecido en el Reglamento de Instalac" & _
            "iones Térmicas en los Edificios y sus Instrucciones Técnicas Complementarias ITE" & _
            " para las redes de calefacción; "
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(22, 32)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(16, 16)
        Me.Label89.TabIndex = 84
        Me.Label89.Text = "a)"
        '
        'Control_advertencia_P36_01
        '
        Me.Control_advertencia_P36_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P36_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P36_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P36_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P36_01.Location = New System.Drawing.Point(764, 124)
        Me.Control_advertencia_P36_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.2.1.8 HS4)""."
        Me.Control_advertencia_P36_01.Name = "Control_advertencia_P36_01"
        Me.Control_advertencia_P36_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P36_01.TabIndex = 75
        Me.Control_advertencia_P36_01.Visible = False
        '
        'Radio_P36_01_Si
        '
        Me.Radio_P36_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P36_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P36_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P36_01_Si.Checked = True
        Me.Radio_P36_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P36_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P36_01_Si.Location = New System.Drawing.Point(16, 112)
        Me.Radio_P36_01_Si.Name = "Radio_P36_01_Si"
        Me.Radio_P36_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P36_01_Si.TabIndex = 0
        Me.Radio_P36_01_Si.TabStop = True
        Me.Radio_P36_01_Si.Tag = "1"
        Me.Radio_P36_01_Si.Text = "Si"
        '
        'Radio_P36_01_No
        '
        Me.Radio_P36_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P36_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P36_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P36_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P36_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P36_01_No.Location = New System.Drawing.Point(16, 128)
        Me.Radio_P36_01_No.Name = "Radio_P36_01_No"
        Me.Radio_P36_01_No.sAdvertencia = "Control_advertencia_P36_01"
        Me.Radio_P36_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P36_01_No.TabIndex = 1
        Me.Radio_P36_01_No.Tag = "2"
        Me.Radio_P36_01_No.Text = "No"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(8, 12)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(746, 16)
        Me.Label86.TabIndex = 73
        Me.Label86.Text = "¿Para soportar adecuadamente los movimientos de dilatación por efectos térmicos s" & _
            "e tomarán las precauciones siguientes:"
        '
        'Panel_DB_HS4_37
        '
        Me.Panel_DB_HS4_37.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_37.Controls.Add(Me.Label90)
        Me.Panel_DB_HS4_37.Controls.Add(Me.Groupb154)
        Me.Panel_DB_HS4_37.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_37.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_37.Name = "Panel_DB_HS4_37"
        Me.Panel_DB_HS4_37.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_37.TabIndex = 541
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.White
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(5, 8)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(807, 40)
        Me.Label90.TabIndex = 128
        Me.Label90.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb154
        '
        Me.Groupb154.BackColor = System.Drawing.Color.White
        Me.Groupb154.BorderColor = System.Drawing.Color.Black
        Me.Groupb154.Controls.Add(Me.Groupb155)
        Me.Groupb154.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb154.Location = New System.Drawing.Point(4, 60)
        Me.Groupb154.Name = "Groupb154"
        Me.Groupb154.Size = New System.Drawing.Size(809, 456)
        Me.Groupb154.TabIndex = 139
        Me.Groupb154.TabStop = False
        Me.Groupb154.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb155
        '
        Me.Groupb155.BackColor = System.Drawing.Color.White
        Me.Groupb155.BorderColor = System.Drawing.Color.Black
        Me.Groupb155.Controls.Add(Me.TPanel_P37_03)
        Me.Groupb155.Controls.Add(Me.TPanel_P37_02)
        Me.Groupb155.Controls.Add(Me.TPanel_P37_01)
        Me.Groupb155.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb155.Location = New System.Drawing.Point(4, 22)
        Me.Groupb155.Name = "Groupb155"
        Me.Groupb155.Size = New System.Drawing.Size(801, 430)
        Me.Groupb155.TabIndex = 167
        Me.Groupb155.TabStop = False
        Me.Groupb155.Text = "Instalaciones de agua caliente sanitaria (ACS) (artículo 3.2.2)  (3.2.2.2 Regulac" & _
            "ión y control )"
        '
        'TPanel_P37_03
        '
        Me.TPanel_P37_03.Alto_fijo = 77
        Me.TPanel_P37_03.Ancho_fijo = 791
        Me.TPanel_P37_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P37_03.Controls.Add(Me.Groupb160)
        Me.TPanel_P37_03.DATO10 = Nothing
        Me.TPanel_P37_03.DATO11 = Nothing
        Me.TPanel_P37_03.DATO11a = Nothing
        Me.TPanel_P37_03.DATO12 = Nothing
        Me.TPanel_P37_03.DATO3 = Nothing
        Me.TPanel_P37_03.DATO8 = Nothing
        Me.TPanel_P37_03.DATO9 = Nothing
        Me.TPanel_P37_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P37_03.Location = New System.Drawing.Point(5, 178)
        Me.TPanel_P37_03.Name = "TPanel_P37_03"
        Me.TPanel_P37_03.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P37_03.TabIndex = 181
        '
        'Groupb160
        '
        Me.Groupb160.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb160.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb160.Controls.Add(Me.Radio_P37_03_Si)
        Me.Groupb160.Controls.Add(Me.Radio_P37_03_No)
        Me.Groupb160.Controls.Add(Me.Label93)
        Me.Groupb160.Controls.Add(Me.Control_advertencia_P37_03)
        Me.Groupb160.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb160.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb160.Name = "Groupb160"
        Me.Groupb160.Size = New System.Drawing.Size(793, 86)
        Me.Groupb160.TabIndex = 166
        Me.Groupb160.TabStop = False
        Me.Groupb160.Text = Nothing
        '
        'Radio_P37_03_Si
        '
        Me.Radio_P37_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P37_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P37_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P37_03_Si.Checked = True
        Me.Radio_P37_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P37_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P37_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P37_03_Si.Name = "Radio_P37_03_Si"
        Me.Radio_P37_03_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P37_03_Si.TabIndex = 0
        Me.Radio_P37_03_Si.TabStop = True
        Me.Radio_P37_03_Si.Tag = "1"
        Me.Radio_P37_03_Si.Text = "Si"
        '
        'Radio_P37_03_No
        '
        Me.Radio_P37_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P37_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P37_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P37_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P37_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P37_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P37_03_No.Name = "Radio_P37_03_No"
        Me.Radio_P37_03_No.sAdvertencia = "Control_advertencia_P37_03"
        Me.Radio_P37_03_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P37_03_No.TabIndex = 1
        Me.Radio_P37_03_No.Tag = "2"
        Me.Radio_P37_03_No.Text = "No"
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(8, 12)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(750, 30)
        Me.Label93.TabIndex = 73
        Me.Label93.Text = "¿El control sobre la recirculación en sistemas individuales con producción direct" & _
            "a será tal que pueda recircularse el agua sin consumo hasta que se alcance la te" & _
            "mperatura adecuada? (apartado 3.2.2.2.2 HS4)"
        '
        'Control_advertencia_P37_03
        '
        Me.Control_advertencia_P37_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P37_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P37_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P37_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P37_03.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P37_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.2.2.2 HS4)""."
        Me.Control_advertencia_P37_03.Name = "Control_advertencia_P37_03"
        Me.Control_advertencia_P37_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P37_03.TabIndex = 74
        Me.Control_advertencia_P37_03.Visible = False
        '
        'TPanel_P37_02
        '
        Me.TPanel_P37_02.Alto_fijo = 77
        Me.TPanel_P37_02.Ancho_fijo = 791
        Me.TPanel_P37_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P37_02.Controls.Add(Me.Groupb158)
        Me.TPanel_P37_02.DATO10 = Nothing
        Me.TPanel_P37_02.DATO11 = Nothing
        Me.TPanel_P37_02.DATO11a = Nothing
        Me.TPanel_P37_02.DATO12 = Nothing
        Me.TPanel_P37_02.DATO3 = Nothing
        Me.TPanel_P37_02.DATO8 = Nothing
        Me.TPanel_P37_02.DATO9 = Nothing
        Me.TPanel_P37_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P37_02.Location = New System.Drawing.Point(5, 96)
        Me.TPanel_P37_02.Name = "TPanel_P37_02"
        Me.TPanel_P37_02.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P37_02.TabIndex = 180
        '
        'Groupb158
        '
        Me.Groupb158.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb158.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb158.Controls.Add(Me.Label91)
        Me.Groupb158.Controls.Add(Me.Radio_P37_02_Si)
        Me.Groupb158.Controls.Add(Me.Radio_P37_02_No)
        Me.Groupb158.Controls.Add(Me.Control_advertencia_P37_02)
        Me.Groupb158.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb158.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb158.Name = "Groupb158"
        Me.Groupb158.Size = New System.Drawing.Size(793, 86)
        Me.Groupb158.TabIndex = 166
        Me.Groupb158.TabStop = False
        Me.Groupb158.Text = Nothing
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(8, 12)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(750, 30)
        Me.Label91.TabIndex = 75
        Me.Label91.Text = "¿En las instalaciones individuales los sistemas de regulación y de control de la " & _
            "temperatura estarán incorporados a los equipos de producción y preparación? (apa" & _
            "rtado 3.2.2.2.2 HS4)"
        '
        'Radio_P37_02_Si
        '
        Me.Radio_P37_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P37_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P37_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P37_02_Si.Checked = True
        Me.Radio_P37_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P37_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P37_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P37_02_Si.Name = "Radio_P37_02_Si"
        Me.Radio_P37_02_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P37_02_Si.TabIndex = 0
        Me.Radio_P37_02_Si.TabStop = True
        Me.Radio_P37_02_Si.Tag = "1"
        Me.Radio_P37_02_Si.Text = "Si"
        '
        'Radio_P37_02_No
        '
        Me.Radio_P37_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P37_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P37_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P37_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P37_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P37_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P37_02_No.Name = "Radio_P37_02_No"
        Me.Radio_P37_02_No.sAdvertencia = "Control_advertencia_P37_02"
        Me.Radio_P37_02_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P37_02_No.TabIndex = 1
        Me.Radio_P37_02_No.Tag = "2"
        Me.Radio_P37_02_No.Text = "No"
        '
        'Control_advertencia_P37_02
        '
        Me.Control_advertencia_P37_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P37_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P37_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P37_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P37_02.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P37_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.2.2.2 HS4)""."
        Me.Control_advertencia_P37_02.Name = "Control_advertencia_P37_02"
        Me.Control_advertencia_P37_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P37_02.TabIndex = 74
        Me.Control_advertencia_P37_02.Visible = False
        '
        'TPanel_P37_01
        '
        Me.TPanel_P37_01.Alto_fijo = 63
        Me.TPanel_P37_01.Ancho_fijo = 791
        Me.TPanel_P37_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P37_01.Controls.Add(Me.Groupb159)
        Me.TPanel_P37_01.DATO10 = Nothing
        Me.TPanel_P37_01.DATO11 = Nothing
        Me.TPanel_P37_01.DATO11a = Nothing
        Me.TPanel_P37_01.DATO12 = Nothing
        Me.TPanel_P37_01.DATO3 = Nothing
        Me.TPanel_P37_01.DATO8 = Nothing
        Me.TPanel_P37_01.DATO9 = Nothing
        Me.TPanel_P37_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P37_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P37_01.Name = "TPanel_P37_01"
        Me.TPanel_P37_01.Size = New System.Drawing.Size(791, 63)
        Me.TPanel_P37_01.TabIndex = 179
        '
        'Groupb159
        '
        Me.Groupb159.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb159.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb159.Controls.Add(Me.Radio_P37_01_Si)
        Me.Groupb159.Controls.Add(Me.Radio_P37_01_No)
        Me.Groupb159.Controls.Add(Me.Label92)
        Me.Groupb159.Controls.Add(Me.Control_advertencia_P37_01)
        Me.Groupb159.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb159.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb159.Name = "Groupb159"
        Me.Groupb159.Size = New System.Drawing.Size(793, 72)
        Me.Groupb159.TabIndex = 166
        Me.Groupb159.TabStop = False
        Me.Groupb159.Text = Nothing
        '
        'Radio_P37_01_Si
        '
        Me.Radio_P37_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P37_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P37_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P37_01_Si.Checked = True
        Me.Radio_P37_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P37_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P37_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P37_01_Si.Name = "Radio_P37_01_Si"
        Me.Radio_P37_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P37_01_Si.TabIndex = 0
        Me.Radio_P37_01_Si.TabStop = True
        Me.Radio_P37_01_Si.Tag = "1"
        Me.Radio_P37_01_Si.Text = "Si"
        '
        'Radio_P37_01_No
        '
        Me.Radio_P37_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P37_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P37_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P37_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P37_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P37_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P37_01_No.Name = "Radio_P37_01_No"
        Me.Radio_P37_01_No.sAdvertencia = "Control_advertencia_P37_01"
        Me.Radio_P37_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P37_01_No.TabIndex = 1
        Me.Radio_P37_01_No.Tag = "2"
        Me.Radio_P37_01_No.Text = "No"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(8, 12)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(750, 16)
        Me.Label92.TabIndex = 73
        Me.Label92.Text = "¿En las instalaciones de ACS se regulará y se controlará la temperatura de prepar" & _
            "ación y la de distribución? (apartado 3.2.2.2.1 HS4)"
        '
        'Control_advertencia_P37_01
        '
        Me.Control_advertencia_P37_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P37_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P37_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P37_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P37_01.Location = New System.Drawing.Point(764, 44)
        Me.Control_advertencia_P37_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.2.2.1 HS4)""."
        Me.Control_advertencia_P37_01.Name = "Control_advertencia_P37_01"
        Me.Control_advertencia_P37_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P37_01.TabIndex = 74
        Me.Control_advertencia_P37_01.Visible = False
        '
        'Panel_DB_HS4_38
        '
        Me.Panel_DB_HS4_38.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_38.Controls.Add(Me.Groupb161)
        Me.Panel_DB_HS4_38.Controls.Add(Me.Label98)
        Me.Panel_DB_HS4_38.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_38.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_38.Name = "Panel_DB_HS4_38"
        Me.Panel_DB_HS4_38.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_38.TabIndex = 542
        '
        'Groupb161
        '
        Me.Groupb161.BackColor = System.Drawing.Color.White
        Me.Groupb161.BorderColor = System.Drawing.Color.Black
        Me.Groupb161.Controls.Add(Me.Groupb162)
        Me.Groupb161.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb161.Location = New System.Drawing.Point(4, 60)
        Me.Groupb161.Name = "Groupb161"
        Me.Groupb161.Size = New System.Drawing.Size(809, 456)
        Me.Groupb161.TabIndex = 139
        Me.Groupb161.TabStop = False
    End Sub

End Class
