Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart16()
        '
        'LinkLabel33
        '
        Me.LinkLabel33.Location = New System.Drawing.Point(30, 47)
        Me.LinkLabel33.Name = "LinkLabel33"
        Me.LinkLabel33.Size = New System.Drawing.Size(760, 30)
        Me.LinkLabel33.TabIndex = 129
        Me.LinkLabel33.Text = "La luminancia de cualquier área de color de seguridad de la señal debe ser al men" & _
        "os de 2 cd/m² en todas las direcciones de visión importantes."
        '
        'Label170
        '
        Me.Label170.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(16, 132)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(16, 16)
        Me.Label170.TabIndex = 140
        Me.Label170.Text = "d)"
        Me.Label170.Visible = False
        '
        'Label171
        '
        Me.Label171.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(16, 113)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(15, 16)
        Me.Label171.TabIndex = 137
        Me.Label171.Text = "c)"
        Me.Label171.Visible = False
        '
        'Label172
        '
        Me.Label172.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(8, 12)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(744, 30)
        Me.Label172.TabIndex = 126
        Me.Label172.Text = "¿La iluminación de las señales de evacuación indicativas de las salidas y de las " & _
        "señales indicativas de los medios manuales de protección contra incendios y de l" & _
        "os de primeros auxilios, cumplen los siguientes requisitos?:"
        '
        'Radio_P27_01_Si
        '
        Me.Radio_P27_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P27_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P27_01_Si.Checked = True
        Me.Radio_P27_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P27_01_Si.Location = New System.Drawing.Point(16, 150)
        Me.Radio_P27_01_Si.Name = "Radio_P27_01_Si"
        Me.Radio_P27_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P27_01_Si.TabIndex = 66
        Me.Radio_P27_01_Si.TabStop = True
        Me.Radio_P27_01_Si.Tag = "1"
        Me.Radio_P27_01_Si.Text = "Si"
        '
        'Radio_P27_01_No
        '
        Me.Radio_P27_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P27_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P27_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P27_01_No.Location = New System.Drawing.Point(16, 167)
        Me.Radio_P27_01_No.Name = "Radio_P27_01_No"
        Me.Radio_P27_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P27_01_No.TabIndex = 64
        Me.Radio_P27_01_No.Tag = "2"
        Me.Radio_P27_01_No.Text = "No"
        '
        'CAdvertencia_P27_01
        '
        Me.CAdvertencia_P27_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P27_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P27_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P27_01.Location = New System.Drawing.Point(764, 163)
        Me.CAdvertencia_P27_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir los requisitos""."
        Me.CAdvertencia_P27_01.Name = "CAdvertencia_P27_01"
        Me.CAdvertencia_P27_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P27_01.TabIndex = 4
        Me.CAdvertencia_P27_01.Visible = False
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.White
        Me.Label156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label156.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(5, 8)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(807, 40)
        Me.Label156.TabIndex = 128
        Me.Label156.Text = "Alumbrado de emergencia (artículo 2). Sección SU 4 Seguridad frente al riesgo cau" & _
        "sado por iluminación inadecuada"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_SU_28
        '
        Me.Panel_DB_SU_28.Controls.Add(Me.Groupb151)
        Me.Panel_DB_SU_28.Controls.Add(Me.Label143)
        Me.Panel_DB_SU_28.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_28.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_28.Name = "Panel_DB_SU_28"
        Me.Panel_DB_SU_28.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_28.TabIndex = 372
        '
        'Groupb151
        '
        Me.Groupb151.BackColor = System.Drawing.Color.White
        Me.Groupb151.BorderColor = System.Drawing.Color.Black
        Me.Groupb151.Controls.Add(Me.TPanel_P28_02)
        Me.Groupb151.Controls.Add(Me.TPanel_P28_01)
        Me.Groupb151.Controls.Add(Me.Groupb81)
        Me.Groupb151.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb151.Location = New System.Drawing.Point(4, 60)
        Me.Groupb151.Name = "Groupb151"
        Me.Groupb151.Size = New System.Drawing.Size(809, 456)
        Me.Groupb151.TabIndex = 171
        Me.Groupb151.TabStop = False
        Me.Groupb151.Text = "Barreras de protección (Artículo 1.1)"
        '
        'TPanel_P28_02
        '
        Me.TPanel_P28_02.Alto_fijo = 124
        Me.TPanel_P28_02.Ancho_fijo = 379
        Me.TPanel_P28_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P28_02.Controls.Add(Me.Groupb85)
        Me.TPanel_P28_02.DATO10 = Nothing
        Me.TPanel_P28_02.DATO11 = Nothing
        Me.TPanel_P28_02.DATO11a = Nothing
        Me.TPanel_P28_02.DATO12 = Nothing
        Me.TPanel_P28_02.DATO3 = Nothing
        Me.TPanel_P28_02.DATO8 = Nothing
        Me.TPanel_P28_02.DATO9 = Nothing
        Me.TPanel_P28_02.Location = New System.Drawing.Point(422, 188)
        Me.TPanel_P28_02.Name = "TPanel_P28_02"
        Me.TPanel_P28_02.Size = New System.Drawing.Size(379, 124)
        Me.TPanel_P28_02.TabIndex = 138
        Me.TPanel_P28_02.Visible = False
        '
        'Groupb85
        '
        Me.Groupb85.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb85.Controls.Add(Me.CInformacion_P28_01)
        Me.Groupb85.Controls.Add(Me.CAdvertencia_P28_02)
        Me.Groupb85.Controls.Add(Me.Radio_P28_01_Si_02_Si)
        Me.Groupb85.Controls.Add(Me.Radio_P28_01_Si_02_No)
        Me.Groupb85.Controls.Add(Me.Label155)
        Me.Groupb85.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb85.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb85.Name = "Groupb85"
        Me.Groupb85.Size = New System.Drawing.Size(380, 132)
        Me.Groupb85.TabIndex = 137
        Me.Groupb85.TabStop = False
        Me.Groupb85.Text = Nothing
        '
        'CInformacion_P28_01
        '
        Me.CInformacion_P28_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P28_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P28_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P28_01.Location = New System.Drawing.Point(348, 12)
        Me.CInformacion_P28_01.Name = "CInformacion_P28_01"
        Me.CInformacion_P28_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P28_01.TabIndex = 5
        '
        'CAdvertencia_P28_02
        '
        Me.CAdvertencia_P28_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P28_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P28_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P28_02.Location = New System.Drawing.Point(350, 103)
        Me.CAdvertencia_P28_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las características de la instalación""."
        Me.CAdvertencia_P28_02.Name = "CAdvertencia_P28_02"
        Me.CAdvertencia_P28_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P28_02.TabIndex = 4
        Me.CAdvertencia_P28_02.Visible = False
        '
        'Radio_P28_01_Si_02_Si
        '
        Me.Radio_P28_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Si_02_Si.Checked = True
        Me.Radio_P28_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Si_02_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P28_01_Si_02_Si.Name = "Radio_P28_01_Si_02_Si"
        Me.Radio_P28_01_Si_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P28_01_Si_02_Si.TabIndex = 3
        Me.Radio_P28_01_Si_02_Si.TabStop = True
        Me.Radio_P28_01_Si_02_Si.Tag = "1"
        Me.Radio_P28_01_Si_02_Si.Text = "Si"
        '
        'Radio_P28_01_Si_02_No
        '
        Me.Radio_P28_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Si_02_No.Location = New System.Drawing.Point(16, 107)
        Me.Radio_P28_01_Si_02_No.Name = "Radio_P28_01_Si_02_No"
        Me.Radio_P28_01_Si_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P28_01_Si_02_No.TabIndex = 2
        Me.Radio_P28_01_Si_02_No.Tag = "2"
        Me.Radio_P28_01_Si_02_No.Text = "No"
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(8, 12)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(336, 74)
        Me.Label155.TabIndex = 0
        Me.Label155.Text = "¿Las barreras de protección tendrán una altura mínima de 1200 mm, resistirán una " & _
        "fuerza horizontal aplicada en el borde superior de 0,5 kN/m y tendrán las condici" & _
        "ones constructivas establecidas en el apartado 3.2.3 de la Sección SU 1?"
        '
        'TPanel_P28_01
        '
        Me.TPanel_P28_01.Alto_fijo = 124
        Me.TPanel_P28_01.Ancho_fijo = 379
        Me.TPanel_P28_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P28_01.Controls.Add(Me.Groupb84)
        Me.TPanel_P28_01.DATO10 = Nothing
        Me.TPanel_P28_01.DATO11 = Nothing
        Me.TPanel_P28_01.DATO11a = Nothing
        Me.TPanel_P28_01.DATO12 = Nothing
        Me.TPanel_P28_01.DATO3 = Nothing
        Me.TPanel_P28_01.DATO8 = Nothing
        Me.TPanel_P28_01.DATO9 = Nothing
        Me.TPanel_P28_01.Location = New System.Drawing.Point(422, 56)
        Me.TPanel_P28_01.Name = "TPanel_P28_01"
        Me.TPanel_P28_01.Size = New System.Drawing.Size(379, 124)
        Me.TPanel_P28_01.TabIndex = 54
        Me.TPanel_P28_01.Visible = False
        '
        'Groupb84
        '
        Me.Groupb84.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb84.Controls.Add(Me.CAdvertencia_P28_01)
        Me.Groupb84.Controls.Add(Me.Label152)
        Me.Groupb84.Controls.Add(Me.Radio_P28_01_Si_01_Si)
        Me.Groupb84.Controls.Add(Me.Radio_P28_01_Si_01_No)
        Me.Groupb84.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb84.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb84.Name = "Groupb84"
        Me.Groupb84.Size = New System.Drawing.Size(380, 132)
        Me.Groupb84.TabIndex = 136
        Me.Groupb84.TabStop = False
        Me.Groupb84.Text = Nothing
        '
        'CAdvertencia_P28_01
        '
        Me.CAdvertencia_P28_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P28_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P28_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P28_01.Location = New System.Drawing.Point(350, 103)
        Me.CAdvertencia_P28_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P28_01.Name = "CAdvertencia_P28_01"
        Me.CAdvertencia_P28_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P28_01.TabIndex = 4
        Me.CAdvertencia_P28_01.Visible = False
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(8, 12)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(352, 74)
        Me.Label152.TabIndex = 0
        Me.Label152.Text = "¿Las piscinas en las que el acceso de niños a la zona de baño no esté controlado " & _
        "dispondrán de barreras de protección que impidan su acceso al vaso excepto a tra" & _
        "vés de puntos previstos para ello, los cuales tendrán elementos practicables con " & _
        "sistema de cierre y bloqueo?"
        '
        'Radio_P28_01_Si_01_Si
        '
        Me.Radio_P28_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Si_01_Si.Checked = True
        Me.Radio_P28_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Si_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P28_01_Si_01_Si.Name = "Radio_P28_01_Si_01_Si"
        Me.Radio_P28_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P28_01_Si_01_Si.TabIndex = 3
        Me.Radio_P28_01_Si_01_Si.TabStop = True
        Me.Radio_P28_01_Si_01_Si.Tag = "1"
        Me.Radio_P28_01_Si_01_Si.Text = "Si"
        '
        'Radio_P28_01_Si_01_No
        '
        Me.Radio_P28_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Si_01_No.Location = New System.Drawing.Point(16, 107)
        Me.Radio_P28_01_Si_01_No.Name = "Radio_P28_01_Si_01_No"
        Me.Radio_P28_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P28_01_Si_01_No.TabIndex = 2
        Me.Radio_P28_01_Si_01_No.Tag = "2"
        Me.Radio_P28_01_Si_01_No.Text = "No"
        '
        'Groupb81
        '
        Me.Groupb81.BorderColor = System.Drawing.Color.Black
        Me.Groupb81.Controls.Add(Me.Label144)
        Me.Groupb81.Controls.Add(Me.Radio_P28_01_Si)
        Me.Groupb81.Controls.Add(Me.Radio_P28_01_No)
        Me.Groupb81.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb81.Location = New System.Drawing.Point(8, 50)
        Me.Groupb81.Name = "Groupb81"
        Me.Groupb81.Size = New System.Drawing.Size(380, 132)
        Me.Groupb81.TabIndex = 131
        Me.Groupb81.TabStop = False
        Me.Groupb81.Text = Nothing
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.White
        Me.Label144.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(8, 12)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(332, 30)
        Me.Label144.TabIndex = 0
        Me.Label144.Text = "¿Existen piscinas de uso colectivo?"
        '
        'Radio_P28_01_Si
        '
        Me.Radio_P28_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P28_01_Si.Name = "Radio_P28_01_Si"
        Me.Radio_P28_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P28_01_Si.TabIndex = 3
        Me.Radio_P28_01_Si.Tag = "1"
        Me.Radio_P28_01_Si.Text = "Si"
        '
        'Radio_P28_01_No
        '
        Me.Radio_P28_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_No.Checked = True
        Me.Radio_P28_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_No.Location = New System.Drawing.Point(16, 107)
        Me.Radio_P28_01_No.Name = "Radio_P28_01_No"
        Me.Radio_P28_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P28_01_No.TabIndex = 2
        Me.Radio_P28_01_No.TabStop = True
        Me.Radio_P28_01_No.Tag = "2"
        Me.Radio_P28_01_No.Text = "No"
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.White
        Me.Label143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label143.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.Black
        Me.Label143.Location = New System.Drawing.Point(5, 8)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(807, 40)
        Me.Label143.TabIndex = 128
        Me.Label143.Text = "Piscinas (artículo 1). Sección SU 6 Seguridad frente al riesgo de ahogamiento"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_SU_29
        '
        Me.Panel_DB_SU_29.BackColor = System.Drawing.Color.White
        Me.Panel_DB_SU_29.Controls.Add(Me.Label157)
        Me.Panel_DB_SU_29.Controls.Add(Me.Groupb90)
        Me.Panel_DB_SU_29.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_29.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_29.Name = "Panel_DB_SU_29"
        Me.Panel_DB_SU_29.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_29.TabIndex = 373
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.White
        Me.Label157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label157.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Black
        Me.Label157.Location = New System.Drawing.Point(5, 8)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(807, 40)
        Me.Label157.TabIndex = 128
        Me.Label157.Text = "Piscinas (artículo 1). Sección SU 6 Seguridad frente al riesgo de ahogamiento"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb90
        '
        Me.Groupb90.BackColor = System.Drawing.Color.White
        Me.Groupb90.BorderColor = System.Drawing.Color.Black
        Me.Groupb90.Controls.Add(Me.Groupb91)
        Me.Groupb90.Controls.Add(Me.Groupb88)
        Me.Groupb90.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb90.Location = New System.Drawing.Point(4, 60)
        Me.Groupb90.Name = "Groupb90"
        Me.Groupb90.Size = New System.Drawing.Size(809, 456)
        Me.Groupb90.TabIndex = 139
        Me.Groupb90.TabStop = False
        Me.Groupb90.Text = "Características del vaso de la piscina (artículo 1.2)"
        '
        'Groupb91
        '
        Me.Groupb91.BorderColor = System.Drawing.Color.Black
        Me.Groupb91.Controls.Add(Me.Groupb92)
        Me.Groupb91.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb91.Location = New System.Drawing.Point(417, 25)
        Me.Groupb91.Name = "Groupb91"
        Me.Groupb91.Size = New System.Drawing.Size(388, 427)
        Me.Groupb91.TabIndex = 141
        Me.Groupb91.TabStop = False
        Me.Groupb91.Text = "Pendiente (artículo 1.2.2)"
        '
        'Groupb92
        '
        Me.Groupb92.BorderColor = System.Drawing.Color.Black
        Me.Groupb92.Controls.Add(Me.Label162)
        Me.Groupb92.Controls.Add(Me.Label163)
        Me.Groupb92.Controls.Add(Me.Label161)
        Me.Groupb92.Controls.Add(Me.Label159)
        Me.Groupb92.Controls.Add(Me.CAdvertencia_P29_03)
        Me.Groupb92.Controls.Add(Me.Label158)
        Me.Groupb92.Controls.Add(Me.Radio_P29_03_Si)
        Me.Groupb92.Controls.Add(Me.Radio_P29_03_No)
        Me.Groupb92.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb92.Location = New System.Drawing.Point(4, 25)
        Me.Groupb92.Name = "Groupb92"
        Me.Groupb92.Size = New System.Drawing.Size(380, 148)
        Me.Groupb92.TabIndex = 136
        Me.Groupb92.TabStop = False
        Me.Groupb92.Text = Nothing
        '
        'Label162
        '
        Me.Label162.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(30, 62)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(330, 44)
        Me.Label162.TabIndex = 8
        Me.Label162.Text = "En piscinas de recreo o polivalentes, el 10 % hasta una profundidad de 1.400  mm " & _
        "y el 35% en el resto de las zonas."
        '
        'Label163
        '
        Me.Label163.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(16, 62)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(16, 16)
        Me.Label163.TabIndex = 7
        Me.Label163.Text = "b)"
        '
        'Label161
        '
        Me.Label161.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(30, 44)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(330, 16)
        Me.Label161.TabIndex = 6
        Me.Label161.Text = "En piscinas infantiles el 6%."
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(16, 44)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(16, 16)
        Me.Label159.TabIndex = 5
        Me.Label159.Text = "a)"
        '
        'CAdvertencia_P29_03
        '
        Me.CAdvertencia_P29_03.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P29_03.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P29_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P29_03.Location = New System.Drawing.Point(350, 119)
        Me.CAdvertencia_P29_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P29_03.Name = "CAdvertencia_P29_03"
        Me.CAdvertencia_P29_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P29_03.TabIndex = 4
        Me.CAdvertencia_P29_03.Visible = False
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(8, 12)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(352, 30)
        Me.Label158.TabIndex = 0
        Me.Label158.Text = "¿Los cambios de profundidad se resolverán mediante pendientes que serán, como máx" & _
        "imo, las siguientes?:"
        '
        'Radio_P29_03_Si
        '
        Me.Radio_P29_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_03_Si.Checked = True
        Me.Radio_P29_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_03_Si.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P29_03_Si.Name = "Radio_P29_03_Si"
        Me.Radio_P29_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P29_03_Si.TabIndex = 3
        Me.Radio_P29_03_Si.TabStop = True
        Me.Radio_P29_03_Si.Tag = "1"
        Me.Radio_P29_03_Si.Text = "Si"
        '
        'Radio_P29_03_No
        '
        Me.Radio_P29_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_03_No.Location = New System.Drawing.Point(16, 123)
        Me.Radio_P29_03_No.Name = "Radio_P29_03_No"
        Me.Radio_P29_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P29_03_No.TabIndex = 2
        Me.Radio_P29_03_No.Tag = "2"
        Me.Radio_P29_03_No.Text = "No"
        '
        'Groupb88
        '
        Me.Groupb88.BorderColor = System.Drawing.Color.Black
        Me.Groupb88.Controls.Add(Me.Groupb93)
        Me.Groupb88.Controls.Add(Me.Groupb94)
        Me.Groupb88.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb88.Location = New System.Drawing.Point(4, 25)
        Me.Groupb88.Name = "Groupb88"
        Me.Groupb88.Size = New System.Drawing.Size(388, 427)
        Me.Groupb88.TabIndex = 140
        Me.Groupb88.TabStop = False
        Me.Groupb88.Text = "Profundidad (artículo 1.2.1)"
        '
        'Groupb93
        '
        Me.Groupb93.BorderColor = System.Drawing.Color.Black
        Me.Groupb93.Controls.Add(Me.CAdvertencia_P29_01)
        Me.Groupb93.Controls.Add(Me.Label142)
        Me.Groupb93.Controls.Add(Me.Radio_P29_01_Si)
        Me.Groupb93.Controls.Add(Me.Radio_P29_01_No)
        Me.Groupb93.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb93.Location = New System.Drawing.Point(4, 25)
        Me.Groupb93.Name = "Groupb93"
        Me.Groupb93.Size = New System.Drawing.Size(380, 148)
        Me.Groupb93.TabIndex = 136
        Me.Groupb93.TabStop = False
        Me.Groupb93.Text = Nothing
        '
        'CAdvertencia_P29_01
        '
        Me.CAdvertencia_P29_01.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P29_01.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P29_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P29_01.Location = New System.Drawing.Point(350, 119)
        Me.CAdvertencia_P29_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P29_01.Name = "CAdvertencia_P29_01"
        Me.CAdvertencia_P29_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P29_01.TabIndex = 4
        Me.CAdvertencia_P29_01.Visible = False
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(8, 12)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(352, 60)
        Me.Label142.TabIndex = 0
        Me.Label142.Text = "¿La profundidad del vaso en piscinas infantiles será 500 mm., como máximo. En el " & _
        "resto de piscinas la profundidad será de 3.000 mm., como máximo, y contarán con " & _
        "zonas cuya profundidad será menor que 1.400 mm.?"
        '
        'Radio_P29_01_Si
        '
        Me.Radio_P29_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_01_Si.Checked = True
        Me.Radio_P29_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_01_Si.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P29_01_Si.Name = "Radio_P29_01_Si"
        Me.Radio_P29_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P29_01_Si.TabIndex = 3
        Me.Radio_P29_01_Si.TabStop = True
        Me.Radio_P29_01_Si.Tag = "1"
        Me.Radio_P29_01_Si.Text = "Si"
        '
        'Radio_P29_01_No
        '
        Me.Radio_P29_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_01_No.Location = New System.Drawing.Point(16, 123)
        Me.Radio_P29_01_No.Name = "Radio_P29_01_No"
        Me.Radio_P29_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P29_01_No.TabIndex = 2
        Me.Radio_P29_01_No.Tag = "2"
        Me.Radio_P29_01_No.Text = "No"
        '
        'Groupb94
        '
        Me.Groupb94.BorderColor = System.Drawing.Color.Black
        Me.Groupb94.Controls.Add(Me.CAdvertencia_P29_02)
        Me.Groupb94.Controls.Add(Me.Radio_P29_02_Si)
        Me.Groupb94.Controls.Add(Me.Radio_P29_02_No)
        Me.Groupb94.Controls.Add(Me.Label160)
        Me.Groupb94.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb94.Location = New System.Drawing.Point(4, 173)
        Me.Groupb94.Name = "Groupb94"
        Me.Groupb94.Size = New System.Drawing.Size(380, 140)
        Me.Groupb94.TabIndex = 137
        Me.Groupb94.TabStop = False
        Me.Groupb94.Text = Nothing
        '
        'CAdvertencia_P29_02
        '
        Me.CAdvertencia_P29_02.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P29_02.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P29_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P29_02.Location = New System.Drawing.Point(350, 111)
        Me.CAdvertencia_P29_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P29_02.Name = "CAdvertencia_P29_02"
        Me.CAdvertencia_P29_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P29_02.TabIndex = 4
        Me.CAdvertencia_P29_02.Visible = False
        '
        'Radio_P29_02_Si
        '
        Me.Radio_P29_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_02_Si.Checked = True
        Me.Radio_P29_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_02_Si.Location = New System.Drawing.Point(16, 98)
        Me.Radio_P29_02_Si.Name = "Radio_P29_02_Si"
        Me.Radio_P29_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P29_02_Si.TabIndex = 3
        Me.Radio_P29_02_Si.TabStop = True
        Me.Radio_P29_02_Si.Tag = "1"
        Me.Radio_P29_02_Si.Text = "Si"
        '
        'Radio_P29_02_No
        '
        Me.Radio_P29_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_02_No.Location = New System.Drawing.Point(16, 115)
        Me.Radio_P29_02_No.Name = "Radio_P29_02_No"
        Me.Radio_P29_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P29_02_No.TabIndex = 2
        Me.Radio_P29_02_No.Tag = "2"
        Me.Radio_P29_02_No.Text = "No"
        '
        'Label160
        '
        Me.Label160.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(8, 12)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(352, 84)
        Me.Label160.TabIndex = 0
        Me.Label160.Text = "¿Se señalizarán los puntos en donde se supere la profundidad de 1.400 mm., e igua" & _
        "lmente se señalizará el valor de la máxima y la mínima profundidad en sus puntos" & _
        " correspondientes mediante rótulos al menos en las paredes del vaso y en el andé" & _
        "n, con el fin de facilitar su visibilidad, tanto desde dentro como desde fuera de" & _
        "l vaso?"
        '
        'Panel_DB_SU_30
        '
        Me.Panel_DB_SU_30.BackColor = System.Drawing.Color.White
        Me.Panel_DB_SU_30.Controls.Add(Me.Label166)
        Me.Panel_DB_SU_30.Controls.Add(Me.Groupb100)
        Me.Panel_DB_SU_30.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_30.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_30.Name = "Panel_DB_SU_30"
        Me.Panel_DB_SU_30.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_30.TabIndex = 374
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.White
        Me.Label166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label166.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.Location = New System.Drawing.Point(5, 8)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(807, 40)
        Me.Label166.TabIndex = 128
        Me.Label166.Text = "Piscinas (artículo 1). Sección SU 6 Seguridad frente al riesgo de ahogamiento"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb100
        '
        Me.Groupb100.BackColor = System.Drawing.Color.White
        Me.Groupb100.BorderColor = System.Drawing.Color.Black
        Me.Groupb100.Controls.Add(Me.Groupb101)
        Me.Groupb100.Controls.Add(Me.Groupb104)
        Me.Groupb100.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb100.Location = New System.Drawing.Point(4, 60)
        Me.Groupb100.Name = "Groupb100"
        Me.Groupb100.Size = New System.Drawing.Size(809, 456)
        Me.Groupb100.TabIndex = 139
        Me.Groupb100.TabStop = False
        Me.Groupb100.Text = "Características del vaso de la piscina (artículo 1.2)"
        '
        'Groupb101
        '
        Me.Groupb101.BorderColor = System.Drawing.Color.Black
        Me.Groupb101.Controls.Add(Me.Groupb102)
        Me.Groupb101.Controls.Add(Me.Groupb103)
        Me.Groupb101.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb101.Location = New System.Drawing.Point(417, 25)
        Me.Groupb101.Name = "Groupb101"
        Me.Groupb101.Size = New System.Drawing.Size(388, 427)
        Me.Groupb101.TabIndex = 143
        Me.Groupb101.TabStop = False
        Me.Groupb101.Text = "Materiales (artículo 1.2.4)"
        '
        'Groupb102
        '
        Me.Groupb102.BorderColor = System.Drawing.Color.Black
        Me.Groupb102.Controls.Add(Me.CAdvertencia_P30_02)
        Me.Groupb102.Controls.Add(Me.Label174)
        Me.Groupb102.Controls.Add(Me.Radio_P30_02_Si)
        Me.Groupb102.Controls.Add(Me.Radio_P30_02_No)
        Me.Groupb102.Controls.Add(Me.CInformacion_P30_01)
        Me.Groupb102.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb102.Location = New System.Drawing.Point(4, 25)
        Me.Groupb102.Name = "Groupb102"
        Me.Groupb102.Size = New System.Drawing.Size(380, 114)
        Me.Groupb102.TabIndex = 136
        Me.Groupb102.TabStop = False
        Me.Groupb102.Text = Nothing
        '
        'CAdvertencia_P30_02
        '
        Me.CAdvertencia_P30_02.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P30_02.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P30_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P30_02.Location = New System.Drawing.Point(350, 85)
        Me.CAdvertencia_P30_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P30_02.Name = "CAdvertencia_P30_02"
        Me.CAdvertencia_P30_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P30_02.TabIndex = 4
        Me.CAdvertencia_P30_02.Visible = False
        '
        'Label174
        '
        Me.Label174.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(8, 12)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(328, 60)
        Me.Label174.TabIndex = 0
        Me.Label174.Text = "¿En zonas cuya profundidad no exceda de 1500 mm, el material del fondo será de Cl" & _
        "ase 3 en función de su resbaladicidad, determinada de acuerdo con lo especificad" & _
        "o en el apartado 1 de la Sección SU 1?"
        '
        'Radio_P30_02_Si
        '
        Me.Radio_P30_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_02_Si.Checked = True
        Me.Radio_P30_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_02_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P30_02_Si.Name = "Radio_P30_02_Si"
        Me.Radio_P30_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P30_02_Si.TabIndex = 3
        Me.Radio_P30_02_Si.TabStop = True
    End Sub

#End Region

End Class
