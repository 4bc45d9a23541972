Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Me.Groupb161.Text = "Protección contra retornos (artículo 3.3)"
        Me.Groupb162.BackColor = System.Drawing.Color.White
        Me.Groupb162.BorderColor = System.Drawing.Color.Black
        Me.Groupb162.Controls.Add(Me.TPanel_P38_01)
        Me.Groupb162.Controls.Add(Me.Groupb166)
        Me.Groupb162.Controls.Add(Me.Groupb163)
        Me.Groupb162.Controls.Add(Me.Groupb164)
        Me.Groupb162.Controls.Add(Me.Groupb165)
        Me.Groupb162.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb162.Location = New System.Drawing.Point(4, 22)
        Me.Groupb162.Name = "Groupb162"
        Me.Groupb162.Size = New System.Drawing.Size(801, 430)
        Me.Groupb162.TabIndex = 184
        Me.Groupb162.TabStop = False
        Me.Groupb162.Text = "Condiciones generales de la instalación de suministro (artículo 3.3.1)"
        '
        'TPanel_P38_01
        '
        Me.TPanel_P38_01.Alto_fijo = CType(105, Short)
        Me.TPanel_P38_01.Ancho_fijo = CType(378, Short)
        Me.TPanel_P38_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P38_01.Controls.Add(Me.Groupb167)
        Me.TPanel_P38_01.DATO10 = Nothing
        Me.TPanel_P38_01.DATO11 = Nothing
        Me.TPanel_P38_01.DATO11a = Nothing
        Me.TPanel_P38_01.DATO12 = Nothing
        Me.TPanel_P38_01.DATO3 = Nothing
        Me.TPanel_P38_01.DATO8 = Nothing
        Me.TPanel_P38_01.DATO9 = Nothing
        Me.TPanel_P38_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P38_01.Location = New System.Drawing.Point(418, 260)
        Me.TPanel_P38_01.Name = "TPanel_P38_01"
        Me.TPanel_P38_01.Size = New System.Drawing.Size(378, 105)
        Me.TPanel_P38_01.TabIndex = 179
        Me.TPanel_P38_01.Visible = False
        '
        'Groupb167
        '
        Me.Groupb167.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb167.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb167.Controls.Add(Me.Radio_P38_04_Si_01_Si)
        Me.Groupb167.Controls.Add(Me.Radio_P38_04_Si_01_No)
        Me.Groupb167.Controls.Add(Me.Control_advertencia_P38_04)
        Me.Groupb167.Controls.Add(Me.Label99)
        Me.Groupb167.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb167.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb167.Name = "Groupb167"
        Me.Groupb167.Size = New System.Drawing.Size(380, 114)
        Me.Groupb167.TabIndex = 166
        Me.Groupb167.TabStop = False
        Me.Groupb167.Text = Nothing
        '
        'Radio_P38_04_Si_01_Si
        '
        Me.Radio_P38_04_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P38_04_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_04_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_04_Si_01_Si.Checked = True
        Me.Radio_P38_04_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_04_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P38_04_Si_01_Si.Location = New System.Drawing.Point(16, 75)
        Me.Radio_P38_04_Si_01_Si.Name = "Radio_P38_04_Si_01_Si"
        Me.Radio_P38_04_Si_01_Si.Size = New System.Drawing.Size(307, 19)
        Me.Radio_P38_04_Si_01_Si.TabIndex = 0
        Me.Radio_P38_04_Si_01_Si.TabStop = True
        Me.Radio_P38_04_Si_01_Si.Tag = "1"
        Me.Radio_P38_04_Si_01_Si.Text = "Si"
        '
        'Radio_P38_04_Si_01_No
        '
        Me.Radio_P38_04_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P38_04_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_04_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_04_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_04_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P38_04_Si_01_No.Location = New System.Drawing.Point(16, 91)
        Me.Radio_P38_04_Si_01_No.Name = "Radio_P38_04_Si_01_No"
        Me.Radio_P38_04_Si_01_No.sAdvertencia = "Control_advertencia_P38_04"
        Me.Radio_P38_04_Si_01_No.Size = New System.Drawing.Size(307, 19)
        Me.Radio_P38_04_Si_01_No.TabIndex = 1
        Me.Radio_P38_04_Si_01_No.Tag = "2"
        Me.Radio_P38_04_Si_01_No.Text = "No"
        '
        'Control_advertencia_P38_04
        '
        Me.Control_advertencia_P38_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P38_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P38_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P38_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P38_04.Location = New System.Drawing.Point(352, 87)
        Me.Control_advertencia_P38_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.3.1.4 HS4)""."
        Me.Control_advertencia_P38_04.Name = "Control_advertencia_P38_04"
        Me.Control_advertencia_P38_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P38_04.TabIndex = 74
        Me.Control_advertencia_P38_04.Visible = False
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(8, 12)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(342, 60)
        Me.Label99.TabIndex = 73
        Me.Label99.Text = "¿Esta instalación estará provista de un dispositivo para impedir el retorno que s" & _
            "e situará antes del sistema y lo más cerca posible del contador general si lo hu" & _
            "biera? (apartado 3.3.1.4 HS4)"
        '
        'Groupb166
        '
        Me.Groupb166.BackColor = System.Drawing.Color.White
        Me.Groupb166.BorderColor = System.Drawing.Color.Black
        Me.Groupb166.Controls.Add(Me.Control_advertencia_P38_01)
        Me.Groupb166.Controls.Add(Me.Radio_P38_01_Si)
        Me.Groupb166.Controls.Add(Me.Radio_P38_01_No)
        Me.Groupb166.Controls.Add(Me.Label97)
        Me.Groupb166.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb166.Location = New System.Drawing.Point(4, 20)
        Me.Groupb166.Name = "Groupb166"
        Me.Groupb166.Size = New System.Drawing.Size(793, 86)
        Me.Groupb166.TabIndex = 166
        Me.Groupb166.TabStop = False
        Me.Groupb166.Text = Nothing
        '
        'Control_advertencia_P38_01
        '
        Me.Control_advertencia_P38_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P38_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P38_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P38_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P38_01.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P38_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.3.1.1 HS4)""."
        Me.Control_advertencia_P38_01.Name = "Control_advertencia_P38_01"
        Me.Control_advertencia_P38_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P38_01.TabIndex = 74
        Me.Control_advertencia_P38_01.Visible = False
        '
        'Radio_P38_01_Si
        '
        Me.Radio_P38_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P38_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_01_Si.Checked = True
        Me.Radio_P38_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P38_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P38_01_Si.Name = "Radio_P38_01_Si"
        Me.Radio_P38_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P38_01_Si.TabIndex = 0
        Me.Radio_P38_01_Si.TabStop = True
        Me.Radio_P38_01_Si.Tag = "1"
        Me.Radio_P38_01_Si.Text = "Si"
        '
        'Radio_P38_01_No
        '
        Me.Radio_P38_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P38_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P38_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P38_01_No.Name = "Radio_P38_01_No"
        Me.Radio_P38_01_No.sAdvertencia = "Control_advertencia_P38_01"
        Me.Radio_P38_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P38_01_No.TabIndex = 1
        Me.Radio_P38_01_No.Tag = "2"
        Me.Radio_P38_01_No.Text = "No"
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(8, 12)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(750, 30)
        Me.Label97.TabIndex = 73
        Me.Label97.Text = "¿La constitución de los aparatos y dispositivos instalados y su modo de instalaci" & _
            "ón serán tales que se impida la introducción de cualquier fluido en la instalaci" & _
            "ón y el retorno del agua salida de ella? (apartado 3.3.1.1 HS4)"
        '
        'Groupb163
        '
        Me.Groupb163.BackColor = System.Drawing.Color.White
        Me.Groupb163.BorderColor = System.Drawing.Color.Black
        Me.Groupb163.Controls.Add(Me.Control_advertencia_P38_02)
        Me.Groupb163.Controls.Add(Me.Radio_P38_02_Si)
        Me.Groupb163.Controls.Add(Me.Radio_P38_02_No)
        Me.Groupb163.Controls.Add(Me.Label94)
        Me.Groupb163.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb163.Location = New System.Drawing.Point(4, 102)
        Me.Groupb163.Name = "Groupb163"
        Me.Groupb163.Size = New System.Drawing.Size(793, 72)
        Me.Groupb163.TabIndex = 167
        Me.Groupb163.TabStop = False
        Me.Groupb163.Text = Nothing
        '
        'Control_advertencia_P38_02
        '
        Me.Control_advertencia_P38_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P38_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P38_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P38_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P38_02.Location = New System.Drawing.Point(764, 44)
        Me.Control_advertencia_P38_02.mensaxe = "ADVERTENCIA: ""La instalación no puede empalmarse directamente a una conducción d" & _
            "e evacuación de aguas residuales. (apartado 3.3.1.2 HS4)""."
        Me.Control_advertencia_P38_02.Name = "Control_advertencia_P38_02"
        Me.Control_advertencia_P38_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P38_02.TabIndex = 74
        Me.Control_advertencia_P38_02.Visible = False
        '
        'Radio_P38_02_Si
        '
        Me.Radio_P38_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P38_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P38_02_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P38_02_Si.Name = "Radio_P38_02_Si"
        Me.Radio_P38_02_Si.sAdvertencia = "Control_advertencia_P38_02"
        Me.Radio_P38_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P38_02_Si.TabIndex = 0
        Me.Radio_P38_02_Si.Tag = "1"
        Me.Radio_P38_02_Si.Text = "Si"
        '
        'Radio_P38_02_No
        '
        Me.Radio_P38_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P38_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_02_No.Checked = True
        Me.Radio_P38_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P38_02_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P38_02_No.Name = "Radio_P38_02_No"
        Me.Radio_P38_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P38_02_No.TabIndex = 1
        Me.Radio_P38_02_No.TabStop = True
        Me.Radio_P38_02_No.Tag = "2"
        Me.Radio_P38_02_No.Text = "No"
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(8, 12)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(750, 16)
        Me.Label94.TabIndex = 73
        Me.Label94.Text = "¿La instalación se empalmará directamente a una conducción de evacuación de aguas" & _
            " residuales? (apartado 3.3.1.2 HS4)"
        '
        'Groupb164
        '
        Me.Groupb164.BackColor = System.Drawing.Color.White
        Me.Groupb164.BorderColor = System.Drawing.Color.Black
        Me.Groupb164.Controls.Add(Me.Control_advertencia_P38_03)
        Me.Groupb164.Controls.Add(Me.Radio_P38_03_Si)
        Me.Groupb164.Controls.Add(Me.Radio_P38_03_No)
        Me.Groupb164.Controls.Add(Me.Label95)
        Me.Groupb164.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb164.Location = New System.Drawing.Point(4, 170)
        Me.Groupb164.Name = "Groupb164"
        Me.Groupb164.Size = New System.Drawing.Size(793, 86)
        Me.Groupb164.TabIndex = 168
        Me.Groupb164.TabStop = False
        Me.Groupb164.Text = Nothing
        '
        'Control_advertencia_P38_03
        '
        Me.Control_advertencia_P38_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P38_03.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P38_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P38_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P38_03.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P38_03.mensaxe = "ADVERTENCIA: ""No pueden establecerse uniones entre las conducciones interiores e" & _
            "mpalmadas a las redes de distribución pública y otras instalaciones, tales como " & _
            "las de aprovechamiento de agua que no sea procedente de la red de distribución p" & _
            "ública. (apartado 3.3.1.3 HS4)""."
        Me.Control_advertencia_P38_03.Name = "Control_advertencia_P38_03"
        Me.Control_advertencia_P38_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P38_03.TabIndex = 74
        Me.Control_advertencia_P38_03.Visible = False
        '
        'Radio_P38_03_Si
        '
        Me.Radio_P38_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P38_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P38_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P38_03_Si.Name = "Radio_P38_03_Si"
        Me.Radio_P38_03_Si.sAdvertencia = "Control_advertencia_P38_03"
        Me.Radio_P38_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P38_03_Si.TabIndex = 0
        Me.Radio_P38_03_Si.Tag = "1"
        Me.Radio_P38_03_Si.Text = "Si"
        '
        'Radio_P38_03_No
        '
        Me.Radio_P38_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P38_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_03_No.Checked = True
        Me.Radio_P38_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P38_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P38_03_No.Name = "Radio_P38_03_No"
        Me.Radio_P38_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P38_03_No.TabIndex = 1
        Me.Radio_P38_03_No.TabStop = True
        Me.Radio_P38_03_No.Tag = "2"
        Me.Radio_P38_03_No.Text = "No"
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(8, 12)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(750, 30)
        Me.Label95.TabIndex = 73
        Me.Label95.Text = "¿Se establecen uniones entre las conducciones interiores empalmadas a las redes d" & _
            "e distribución pública y otras instalaciones, tales como las de aprovechamiento " & _
            "de agua que no sea procedente de la red de distribución pública? (apartado 3.3." & _
            "1.3 HS4)"
        '
        'Groupb165
        '
        Me.Groupb165.BackColor = System.Drawing.Color.White
        Me.Groupb165.BorderColor = System.Drawing.Color.Black
        Me.Groupb165.Controls.Add(Me.Radio_P38_04_Si)
        Me.Groupb165.Controls.Add(Me.Radio_P38_04_No)
        Me.Groupb165.Controls.Add(Me.Label96)
        Me.Groupb165.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb165.Location = New System.Drawing.Point(4, 252)
        Me.Groupb165.Name = "Groupb165"
        Me.Groupb165.Size = New System.Drawing.Size(380, 114)
        Me.Groupb165.TabIndex = 169
        Me.Groupb165.TabStop = False
        Me.Groupb165.Text = Nothing
        '
        'Radio_P38_04_Si
        '
        Me.Radio_P38_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P38_04_Si.Location = New System.Drawing.Point(16, 75)
        Me.Radio_P38_04_Si.Name = "Radio_P38_04_Si"
        Me.Radio_P38_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P38_04_Si.sPanel = "TPanel_P38_01"
        Me.Radio_P38_04_Si.TabIndex = 0
        Me.Radio_P38_04_Si.Tag = "1"
        Me.Radio_P38_04_Si.Text = "Si"
        '
        'Radio_P38_04_No
        '
        Me.Radio_P38_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P38_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_04_No.Checked = True
        Me.Radio_P38_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P38_04_No.Location = New System.Drawing.Point(16, 91)
        Me.Radio_P38_04_No.Name = "Radio_P38_04_No"
        Me.Radio_P38_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P38_04_No.TabIndex = 1
        Me.Radio_P38_04_No.TabStop = True
        Me.Radio_P38_04_No.Tag = "2"
        Me.Radio_P38_04_No.Text = "No"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(8, 12)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(342, 60)
        Me.Label96.TabIndex = 73
        Me.Label96.Text = "¿Alguna instalación de suministro dispondrá de sistema de tratamiento de agua? (a" & _
            "partado 3.3.1.4 HS4)"
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.White
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label98.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(5, 8)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(807, 40)
        Me.Label98.TabIndex = 128
        Me.Label98.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_39
        '
        Me.Panel_DB_HS4_39.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_39.Controls.Add(Me.Groupb168)
        Me.Panel_DB_HS4_39.Controls.Add(Me.Label105)
        Me.Panel_DB_HS4_39.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_39.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_39.Name = "Panel_DB_HS4_39"
        Me.Panel_DB_HS4_39.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_39.TabIndex = 543
        '
        'Groupb168
        '
        Me.Groupb168.BackColor = System.Drawing.Color.White
        Me.Groupb168.BorderColor = System.Drawing.Color.Black
        Me.Groupb168.Controls.Add(Me.Groupb169)
        Me.Groupb168.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb168.Location = New System.Drawing.Point(4, 60)
        Me.Groupb168.Name = "Groupb168"
        Me.Groupb168.Size = New System.Drawing.Size(809, 456)
        Me.Groupb168.TabIndex = 139
        Me.Groupb168.TabStop = False
        Me.Groupb168.Text = "Protección contra retornos (artículo 3.3)"
        '
        'Groupb169
        '
        Me.Groupb169.BackColor = System.Drawing.Color.White
        Me.Groupb169.BorderColor = System.Drawing.Color.Black
        Me.Groupb169.Controls.Add(Me.Groupb170)
        Me.Groupb169.Controls.Add(Me.Groupb174)
        Me.Groupb169.Controls.Add(Me.TPanel_P39_01)
        Me.Groupb169.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb169.Location = New System.Drawing.Point(4, 22)
        Me.Groupb169.Name = "Groupb169"
        Me.Groupb169.Size = New System.Drawing.Size(801, 430)
        Me.Groupb169.TabIndex = 184
        Me.Groupb169.TabStop = False
        Me.Groupb169.Text = "Puntos de consumo de alimentación directa (artículo 3.3.2)"
        '
        'Groupb170
        '
        Me.Groupb170.BackColor = System.Drawing.Color.White
        Me.Groupb170.BorderColor = System.Drawing.Color.Black
        Me.Groupb170.Controls.Add(Me.Control_advertencia_P39_01)
        Me.Groupb170.Controls.Add(Me.Radio_P39_01_Si)
        Me.Groupb170.Controls.Add(Me.Radio_P39_01_No)
        Me.Groupb170.Controls.Add(Me.Label100)
        Me.Groupb170.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb170.Location = New System.Drawing.Point(4, 20)
        Me.Groupb170.Name = "Groupb170"
        Me.Groupb170.Size = New System.Drawing.Size(793, 100)
        Me.Groupb170.TabIndex = 166
        Me.Groupb170.TabStop = False
        Me.Groupb170.Text = Nothing
        '
        'Control_advertencia_P39_01
        '
        Me.Control_advertencia_P39_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P39_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P39_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P39_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P39_01.Location = New System.Drawing.Point(764, 72)
        Me.Control_advertencia_P39_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.3.2.1 HS4)""."
        Me.Control_advertencia_P39_01.Name = "Control_advertencia_P39_01"
        Me.Control_advertencia_P39_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P39_01.TabIndex = 74
        Me.Control_advertencia_P39_01.Visible = False
        '
        'Radio_P39_01_Si
        '
        Me.Radio_P39_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P39_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P39_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P39_01_Si.Checked = True
        Me.Radio_P39_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P39_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P39_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P39_01_Si.Name = "Radio_P39_01_Si"
        Me.Radio_P39_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P39_01_Si.TabIndex = 0
        Me.Radio_P39_01_Si.TabStop = True
        Me.Radio_P39_01_Si.Tag = "1"
        Me.Radio_P39_01_Si.Text = "Si"
        '
        'Radio_P39_01_No
        '
        Me.Radio_P39_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P39_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P39_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P39_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P39_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P39_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P39_01_No.Name = "Radio_P39_01_No"
        Me.Radio_P39_01_No.sAdvertencia = "Control_advertencia_P39_01"
        Me.Radio_P39_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P39_01_No.TabIndex = 1
        Me.Radio_P39_01_No.Tag = "2"
        Me.Radio_P39_01_No.Text = "No"
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(8, 12)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(750, 44)
        Me.Label100.TabIndex = 73
        Me.Label100.Text = "¿En todos los aparatos que se alimentan directamente de la distribución de agua, " & _
            "tales como bañeras, lavabos, bidés, fregaderos, lavaderos, y en general, en todos" & _
            " los recipientes, el nivel inferior de la llegada del agua verterá a 20 mm, por " & _
            "lo menos, por encima del borde superior del recipiente? (apartado 3.3.2.1 HS4)"
        '
        'Groupb174
        '
        Me.Groupb174.BackColor = System.Drawing.Color.White
        Me.Groupb174.BorderColor = System.Drawing.Color.Black
        Me.Groupb174.Controls.Add(Me.Radio_P39_02_Si)
        Me.Groupb174.Controls.Add(Me.Radio_P39_02_No)
        Me.Groupb174.Controls.Add(Me.Label104)
        Me.Groupb174.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb174.Location = New System.Drawing.Point(4, 116)
        Me.Groupb174.Name = "Groupb174"
        Me.Groupb174.Size = New System.Drawing.Size(380, 86)
        Me.Groupb174.TabIndex = 169
        Me.Groupb174.TabStop = False
        Me.Groupb174.Text = Nothing
        '
        'Radio_P39_02_Si
        '
        Me.Radio_P39_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P39_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P39_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P39_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P39_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P39_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P39_02_Si.Name = "Radio_P39_02_Si"
        Me.Radio_P39_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P39_02_Si.sPanel = "TPanel_P39_01"
        Me.Radio_P39_02_Si.TabIndex = 0
        Me.Radio_P39_02_Si.Tag = "1"
        Me.Radio_P39_02_Si.Text = "Si"
        '
        'Radio_P39_02_No
        '
        Me.Radio_P39_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P39_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P39_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P39_02_No.Checked = True
        Me.Radio_P39_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P39_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P39_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P39_02_No.Name = "Radio_P39_02_No"
        Me.Radio_P39_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P39_02_No.TabIndex = 1
        Me.Radio_P39_02_No.TabStop = True
        Me.Radio_P39_02_No.Tag = "2"
        Me.Radio_P39_02_No.Text = "No"
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(8, 12)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(342, 30)
        Me.Label104.TabIndex = 73
        Me.Label104.Text = "¿Existen rociadores de ducha manual? (apartado 3.3.2.2 HS4)"
        '
        'TPanel_P39_01
        '
        Me.TPanel_P39_01.Alto_fijo = CType(77, Short)
        Me.TPanel_P39_01.Ancho_fijo = CType(378, Short)
        Me.TPanel_P39_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P39_01.Controls.Add(Me.Groupb175)
        Me.TPanel_P39_01.DATO10 = Nothing
        Me.TPanel_P39_01.DATO11 = Nothing
        Me.TPanel_P39_01.DATO11a = Nothing
        Me.TPanel_P39_01.DATO12 = Nothing
        Me.TPanel_P39_01.DATO3 = Nothing
        Me.TPanel_P39_01.DATO8 = Nothing
        Me.TPanel_P39_01.DATO9 = Nothing
        Me.TPanel_P39_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P39_01.Location = New System.Drawing.Point(418, 124)
        Me.TPanel_P39_01.Name = "TPanel_P39_01"
        Me.TPanel_P39_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P39_01.TabIndex = 179
        Me.TPanel_P39_01.Visible = False
        '
        'Groupb175
        '
        Me.Groupb175.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb175.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb175.Controls.Add(Me.Label103)
        Me.Groupb175.Controls.Add(Me.Radio_P39_02_Si_01_Si)
        Me.Groupb175.Controls.Add(Me.Radio_P39_02_Si_01_No)
        Me.Groupb175.Controls.Add(Me.Control_advertencia_P39_02)
        Me.Groupb175.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb175.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb175.Name = "Groupb175"
        Me.Groupb175.Size = New System.Drawing.Size(380, 86)
        Me.Groupb175.TabIndex = 166
        Me.Groupb175.TabStop = False
        Me.Groupb175.Text = Nothing
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(8, 12)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(342, 30)
        Me.Label103.TabIndex = 73
        Me.Label103.Text = "¿Los rociadores de ducha manual tendrán incorporado un dispositivo antirretorno? " & _
            "(apartado 3.3.2.2 HS4)"
        '
        'Radio_P39_02_Si_01_Si
        '
        Me.Radio_P39_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P39_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P39_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P39_02_Si_01_Si.Checked = True
        Me.Radio_P39_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P39_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P39_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P39_02_Si_01_Si.Name = "Radio_P39_02_Si_01_Si"
        Me.Radio_P39_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P39_02_Si_01_Si.TabIndex = 0
        Me.Radio_P39_02_Si_01_Si.TabStop = True
        Me.Radio_P39_02_Si_01_Si.Tag = "1"
        Me.Radio_P39_02_Si_01_Si.Text = "Si"
        '
        'Radio_P39_02_Si_01_No
        '
        Me.Radio_P39_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P39_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P39_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P39_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P39_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P39_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P39_02_Si_01_No.Name = "Radio_P39_02_Si_01_No"
        Me.Radio_P39_02_Si_01_No.sAdvertencia = "Control_advertencia_P39_02"
        Me.Radio_P39_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P39_02_Si_01_No.TabIndex = 1
        Me.Radio_P39_02_Si_01_No.Tag = "2"
        Me.Radio_P39_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P39_02
        '
        Me.Control_advertencia_P39_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P39_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P39_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P39_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P39_02.Location = New System.Drawing.Point(351, 58)
        Me.Control_advertencia_P39_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.3.2.2 HS4)""."
        Me.Control_advertencia_P39_02.Name = "Control_advertencia_P39_02"
        Me.Control_advertencia_P39_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P39_02.TabIndex = 74
        Me.Control_advertencia_P39_02.Visible = False
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.White
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label105.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(5, 8)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(807, 40)
        Me.Label105.TabIndex = 128
        Me.Label105.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_40
        '
        Me.Panel_DB_HS4_40.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_40.Controls.Add(Me.Groupb171)
        Me.Panel_DB_HS4_40.Controls.Add(Me.Label107)
        Me.Panel_DB_HS4_40.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_40.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_40.Name = "Panel_DB_HS4_40"
        Me.Panel_DB_HS4_40.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_40.TabIndex = 544
        '
        'Groupb171
        '
        Me.Groupb171.BackColor = System.Drawing.Color.White
        Me.Groupb171.BorderColor = System.Drawing.Color.Black
        Me.Groupb171.Controls.Add(Me.Groupb172)
        Me.Groupb171.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb171.Location = New System.Drawing.Point(4, 60)
        Me.Groupb171.Name = "Groupb171"
        Me.Groupb171.Size = New System.Drawing.Size(809, 456)
        Me.Groupb171.TabIndex = 139
        Me.Groupb171.TabStop = False
        Me.Groupb171.Text = "Protección contra retornos (artículo 3.3)"
        '
        'Groupb172
        '
        Me.Groupb172.BackColor = System.Drawing.Color.White
        Me.Groupb172.BorderColor = System.Drawing.Color.Black
        Me.Groupb172.Controls.Add(Me.Groupb176)
        Me.Groupb172.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb172.Location = New System.Drawing.Point(4, 22)
        Me.Groupb172.Name = "Groupb172"
        Me.Groupb172.Size = New System.Drawing.Size(801, 430)
        Me.Groupb172.TabIndex = 184
        Me.Groupb172.TabStop = False
        Me.Groupb172.Text = "Depósitos cerrados (artículo 3.3.3)"
        '
        'Groupb176
        '
        Me.Groupb176.BackColor = System.Drawing.Color.White
        Me.Groupb176.BorderColor = System.Drawing.Color.Black
        Me.Groupb176.Controls.Add(Me.Control_advertencia_P40_01)
        Me.Groupb176.Controls.Add(Me.Radio_P40_01_Si)
        Me.Groupb176.Controls.Add(Me.Radio_P40_01_No)
        Me.Groupb176.Controls.Add(Me.Label101)
        Me.Groupb176.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
