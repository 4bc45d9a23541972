Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()

        Me.Groupb169.Controls.Add(Me.Radio_P06_14_01_Si_02_Si)
        Me.Groupb169.Controls.Add(Me.Radio_P06_14_01_Si_02_No)
        Me.Groupb169.Controls.Add(Me.TPanel_P06_14_02_01)
        Me.Groupb169.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb169.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb169.Name = "Groupb169"
        Me.Groupb169.Size = New System.Drawing.Size(380, 184)
        Me.Groupb169.TabIndex = 166
        Me.Groupb169.TabStop = False
        Me.Groupb169.Text = Nothing
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(8, 12)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(336, 30)
        Me.Label146.TabIndex = 73
        Me.Label146.Text = "¿Existen juntas de piezas con goterón?"
        '
        'Radio_P06_14_01_Si_02_Si
        '
        Me.Radio_P06_14_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_14_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_14_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_14_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_14_01_Si_02_Si.Location = New System.Drawing.Point(16, 42)
        Me.Radio_P06_14_01_Si_02_Si.Name = "Radio_P06_14_01_Si_02_Si"
        Me.Radio_P06_14_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_14_01_Si_02_Si.TabIndex = 0
        Me.Radio_P06_14_01_Si_02_Si.Tag = "1"
        Me.Radio_P06_14_01_Si_02_Si.Text = "Si"
        '
        'Radio_P06_14_01_Si_02_No
        '
        Me.Radio_P06_14_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_14_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_14_01_Si_02_No.Checked = True
        Me.Radio_P06_14_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_14_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_14_01_Si_02_No.Location = New System.Drawing.Point(16, 162)
        Me.Radio_P06_14_01_Si_02_No.Name = "Radio_P06_14_01_Si_02_No"
        Me.Radio_P06_14_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_14_01_Si_02_No.TabIndex = 1
        Me.Radio_P06_14_01_Si_02_No.TabStop = True
        Me.Radio_P06_14_01_Si_02_No.Tag = "2"
        Me.Radio_P06_14_01_Si_02_No.Text = "No"
        '
        'TPanel_P06_14_02_01
        '
        Me.TPanel_P06_14_02_01.Alto_fijo = 99
        Me.TPanel_P06_14_02_01.Ancho_fijo = 358
        Me.TPanel_P06_14_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_14_02_01.Controls.Add(Me.Groupb170)
        Me.TPanel_P06_14_02_01.DATO10 = Nothing
        Me.TPanel_P06_14_02_01.DATO11 = Nothing
        Me.TPanel_P06_14_02_01.DATO11a = Nothing
        Me.TPanel_P06_14_02_01.DATO12 = Nothing
        Me.TPanel_P06_14_02_01.DATO3 = Nothing
        Me.TPanel_P06_14_02_01.DATO8 = Nothing
        Me.TPanel_P06_14_02_01.DATO9 = Nothing
        Me.TPanel_P06_14_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P06_14_02_01.Location = New System.Drawing.Point(18, 62)
        Me.TPanel_P06_14_02_01.Name = "TPanel_P06_14_02_01"
        Me.TPanel_P06_14_02_01.Size = New System.Drawing.Size(358, 99)
        Me.TPanel_P06_14_02_01.TabIndex = 170
        Me.TPanel_P06_14_02_01.Visible = False
        '
        'Groupb170
        '
        Me.Groupb170.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb170.BorderColor = System.Drawing.Color.Black
        Me.Groupb170.Controls.Add(Me.Control_advertencia_P06_14_02)
        Me.Groupb170.Controls.Add(Me.Label147)
        Me.Groupb170.Controls.Add(Me.Radio_P06_14_01_Si_02_Si_01_Si)
        Me.Groupb170.Controls.Add(Me.Radio_P06_14_01_Si_02_Si_01_No)
        Me.Groupb170.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb170.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb170.Name = "Groupb170"
        Me.Groupb170.Size = New System.Drawing.Size(360, 108)
        Me.Groupb170.TabIndex = 166
        Me.Groupb170.TabStop = False
        Me.Groupb170.Text = Nothing
        '
        'Control_advertencia_P06_14_02
        '
        Me.Control_advertencia_P06_14_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_14_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_14_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_14_02.Location = New System.Drawing.Point(330, 78)
        Me.Control_advertencia_P06_14_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_14_02.Name = "Control_advertencia_P06_14_02"
        Me.Control_advertencia_P06_14_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_14_02.TabIndex = 87
        Me.Control_advertencia_P06_14_02.Visible = False
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(8, 12)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(344, 44)
        Me.Label147.TabIndex = 73
        Me.Label147.Text = "¿La junta de las piezas con goterón tendrá la forma del mismo para no crear a tr" & _
            "avés de ella un puente hacia la fachada?"
        '
        'Radio_P06_14_01_Si_02_Si_01_Si
        '
        Me.Radio_P06_14_01_Si_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_14_01_Si_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_14_01_Si_02_Si_01_Si.Checked = True
        Me.Radio_P06_14_01_Si_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_14_01_Si_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_14_01_Si_02_Si_01_Si.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P06_14_01_Si_02_Si_01_Si.Name = "Radio_P06_14_01_Si_02_Si_01_Si"
        Me.Radio_P06_14_01_Si_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_14_01_Si_02_Si_01_Si.TabIndex = 0
        Me.Radio_P06_14_01_Si_02_Si_01_Si.TabStop = True
        Me.Radio_P06_14_01_Si_02_Si_01_Si.Tag = "1"
        Me.Radio_P06_14_01_Si_02_Si_01_Si.Text = "Si"
        '
        'Radio_P06_14_01_Si_02_Si_01_No
        '
        Me.Radio_P06_14_01_Si_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_14_01_Si_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_14_01_Si_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_14_01_Si_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_14_01_Si_02_Si_01_No.Location = New System.Drawing.Point(16, 86)
        Me.Radio_P06_14_01_Si_02_Si_01_No.Name = "Radio_P06_14_01_Si_02_Si_01_No"
        Me.Radio_P06_14_01_Si_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_14_01_Si_02_Si_01_No.TabIndex = 1
        Me.Radio_P06_14_01_Si_02_Si_01_No.Tag = "2"
        Me.Radio_P06_14_01_Si_02_Si_01_No.Text = "No"
        '
        'Groupb172
        '
        Me.Groupb172.BorderColor = System.Drawing.Color.Black
        Me.Groupb172.Controls.Add(Me.Label149)
        Me.Groupb172.Controls.Add(Me.Radio_P06_14_01_Si)
        Me.Groupb172.Controls.Add(Me.Radio_P06_14_01_No)
        Me.Groupb172.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb172.Location = New System.Drawing.Point(4, 20)
        Me.Groupb172.Name = "Groupb172"
        Me.Groupb172.Size = New System.Drawing.Size(380, 112)
        Me.Groupb172.TabIndex = 144
        Me.Groupb172.TabStop = False
        Me.Groupb172.Text = Nothing
        '
        'Label149
        '
        Me.Label149.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(8, 12)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(332, 30)
        Me.Label149.TabIndex = 0
        Me.Label149.Text = "¿En el proyecto existen aleros o cornisas?"
        '
        'Radio_P06_14_01_Si
        '
        Me.Radio_P06_14_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_14_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_14_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_14_01_Si.Location = New System.Drawing.Point(16, 74)
        Me.Radio_P06_14_01_Si.Name = "Radio_P06_14_01_Si"
        Me.Radio_P06_14_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_14_01_Si.TabIndex = 3
        Me.Radio_P06_14_01_Si.Tag = "1"
        Me.Radio_P06_14_01_Si.Text = "Si"
        '
        'Radio_P06_14_01_No
        '
        Me.Radio_P06_14_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_14_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_14_01_No.Checked = True
        Me.Radio_P06_14_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_14_01_No.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P06_14_01_No.Name = "Radio_P06_14_01_No"
        Me.Radio_P06_14_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_14_01_No.TabIndex = 2
        Me.Radio_P06_14_01_No.TabStop = True
        Me.Radio_P06_14_01_No.Tag = "2"
        Me.Radio_P06_14_01_No.Text = "No"
        '
        'TPanel_P06_14_01
        '
        Me.TPanel_P06_14_01.Alto_fijo = 347
        Me.TPanel_P06_14_01.Ancho_fijo = 378
        Me.TPanel_P06_14_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_14_01.Controls.Add(Me.Groupb173)
        Me.TPanel_P06_14_01.DATO10 = Nothing
        Me.TPanel_P06_14_01.DATO11 = Nothing
        Me.TPanel_P06_14_01.DATO11a = Nothing
        Me.TPanel_P06_14_01.DATO12 = Nothing
        Me.TPanel_P06_14_01.DATO3 = Nothing
        Me.TPanel_P06_14_01.DATO8 = Nothing
        Me.TPanel_P06_14_01.DATO9 = Nothing
        Me.TPanel_P06_14_01.Location = New System.Drawing.Point(408, 28)
        Me.TPanel_P06_14_01.Name = "TPanel_P06_14_01"
        Me.TPanel_P06_14_01.Size = New System.Drawing.Size(379, 347)
        Me.TPanel_P06_14_01.TabIndex = 173
        Me.TPanel_P06_14_01.Visible = False
        '
        'Groupb173
        '
        Me.Groupb173.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb173.BorderColor = System.Drawing.Color.Black
        Me.Groupb173.Controls.Add(Me.Control_informacion_P06_14_01)
        Me.Groupb173.Controls.Add(Me.Label154)
        Me.Groupb173.Controls.Add(Me.Control_advertencia_P06_14_01)
        Me.Groupb173.Controls.Add(Me.Label156)
        Me.Groupb173.Controls.Add(Me.Label157)
        Me.Groupb173.Controls.Add(Me.Label158)
        Me.Groupb173.Controls.Add(Me.Label159)
        Me.Groupb173.Controls.Add(Me.Label160)
        Me.Groupb173.Controls.Add(Me.Label161)
        Me.Groupb173.Controls.Add(Me.Radio_P06_14_01_Si_01_Si)
        Me.Groupb173.Controls.Add(Me.Radio_P06_14_01_Si_01_No)
        Me.Groupb173.Controls.Add(Me.Label162)
        Me.Groupb173.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb173.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb173.Name = "Groupb173"
        Me.Groupb173.Size = New System.Drawing.Size(380, 356)
        Me.Groupb173.TabIndex = 166
        Me.Groupb173.TabStop = False
        Me.Groupb173.Text = Nothing
        '
        'Control_informacion_P06_14_01
        '
        Me.Control_informacion_P06_14_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_14_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_14_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_14_01.Location = New System.Drawing.Point(350, 14)
        Me.Control_informacion_P06_14_01.Name = "Control_informacion_P06_14_01"
        Me.Control_informacion_P06_14_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_14_01.TabIndex = 170
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(8, 268)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(364, 44)
        Me.Label154.TabIndex = 89
        Me.Label154.Text = "o en el caso de que no se ajusten a las condiciones antes expuestas debe adoptars" & _
            "e otra solución que produzca el mismo efecto?"
        '
        'Control_advertencia_P06_14_01
        '
        Me.Control_advertencia_P06_14_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_14_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_14_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_14_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P06_14_01.Location = New System.Drawing.Point(350, 326)
        Me.Control_advertencia_P06_14_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_14_01.Name = "Control_advertencia_P06_14_01"
        Me.Control_advertencia_P06_14_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_14_01.TabIndex = 87
        Me.Control_advertencia_P06_14_01.Visible = False
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(30, 216)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(342, 46)
        Me.Label156.TabIndex = 79
        Me.Label156.Text = "disponer de un goterón en el borde exterior de la cara inferior para evitar que e" & _
            "l agua de lluvia evacuada alcance la fachada por la parte inmediatamente inferio" & _
            "r al mismo."
        '
        'Label157
        '
        Me.Label157.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(12, 216)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(18, 16)
        Me.Label157.TabIndex = 78
        Me.Label157.Text = "c)"
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(30, 124)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(348, 88)
        Me.Label158.TabIndex = 77
        Me.Label158.Text = "disponer en el encuentro con el paramento vertical de elementos de protección pre" & _
            "fabricados o realizados in situ que se extiendan hacia arriba al menos 15 cm y c" & _
            "uyo remate superior se resuelva de forma similar a la descrita en el apartado 2." & _
            "4.4.1.2 (ver info), para evitar que el agua se filtre en el encuentro y en el re" & _
            "mate;"
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(12, 124)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(18, 26)
        Me.Label159.TabIndex = 76
        Me.Label159.Text = "b)"
        '
        'Label160
        '
        Me.Label160.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(30, 76)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(340, 44)
        Me.Label160.TabIndex = 75
        Me.Label160.Text = "ser impermeables o tener la cara superior protegida por una barrera impermeable, " & _
            "para evitar que el agua se filtre a través de ellos;"
        '
        'Label161
        '
        Me.Label161.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(12, 76)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(18, 16)
        Me.Label161.TabIndex = 74
        Me.Label161.Text = "a)"
        '
        'Radio_P06_14_01_Si_01_Si
        '
        Me.Radio_P06_14_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_14_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_14_01_Si_01_Si.Checked = True
        Me.Radio_P06_14_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_14_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_14_01_Si_01_Si.Location = New System.Drawing.Point(16, 316)
        Me.Radio_P06_14_01_Si_01_Si.Name = "Radio_P06_14_01_Si_01_Si"
        Me.Radio_P06_14_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_14_01_Si_01_Si.TabIndex = 0
        Me.Radio_P06_14_01_Si_01_Si.TabStop = True
        Me.Radio_P06_14_01_Si_01_Si.Tag = "1"
        Me.Radio_P06_14_01_Si_01_Si.Text = "Si"
        '
        'Radio_P06_14_01_Si_01_No
        '
        Me.Radio_P06_14_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_14_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_14_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_14_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_14_01_Si_01_No.Location = New System.Drawing.Point(16, 332)
        Me.Radio_P06_14_01_Si_01_No.Name = "Radio_P06_14_01_Si_01_No"
        Me.Radio_P06_14_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_14_01_Si_01_No.TabIndex = 1
        Me.Radio_P06_14_01_Si_01_No.Tag = "2"
        Me.Radio_P06_14_01_Si_01_No.Text = "No"
        '
        'Label162
        '
        Me.Label162.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(8, 12)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(336, 58)
        Me.Label162.TabIndex = 73
        Me.Label162.Text = "¿Los aleros y las cornisas de constitución continua tendrán una pendiente hacia e" & _
            "l exterior para evacuar el agua de10º como mínimo y los que sobresalgan más de 2" & _
            "0 cm del plano de la fachada deberán"
        '
        'Panel_DB_HS_07
        '
        Me.Panel_DB_HS_07.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_07.Controls.Add(Me.Control_informacion_P07_01)
        Me.Panel_DB_HS_07.Controls.Add(Me.Label148)
        Me.Panel_DB_HS_07.Controls.Add(Me.Groupb171)
        Me.Panel_DB_HS_07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_07.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_07.Name = "Panel_DB_HS_07"
        Me.Panel_DB_HS_07.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_07.TabIndex = 424
        '
        'Control_informacion_P07_01
        '
        Me.Control_informacion_P07_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P07_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P07_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P07_01.Location = New System.Drawing.Point(396, 80)
        Me.Control_informacion_P07_01.Name = "Control_informacion_P07_01"
        Me.Control_informacion_P07_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P07_01.TabIndex = 174
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.White
        Me.Label148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label148.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Location = New System.Drawing.Point(5, 8)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(807, 40)
        Me.Label148.TabIndex = 128
        Me.Label148.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb171
        '
        Me.Groupb171.BackColor = System.Drawing.Color.White
        Me.Groupb171.BorderColor = System.Drawing.Color.Black
        Me.Groupb171.Controls.Add(Me.Groupb175)
        Me.Groupb171.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb171.Location = New System.Drawing.Point(4, 60)
        Me.Groupb171.Name = "Groupb171"
        Me.Groupb171.Size = New System.Drawing.Size(809, 456)
        Me.Groupb171.TabIndex = 139
        Me.Groupb171.TabStop = False
        Me.Groupb171.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb175
        '
        Me.Groupb175.BorderColor = System.Drawing.Color.Black
        Me.Groupb175.Controls.Add(Me.TPanel_P07_02)
        Me.Groupb175.Controls.Add(Me.Groupb178)
        Me.Groupb175.Controls.Add(Me.TPanel_P07_01)
        Me.Groupb175.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb175.Location = New System.Drawing.Point(4, 22)
        Me.Groupb175.Name = "Groupb175"
        Me.Groupb175.Size = New System.Drawing.Size(801, 430)
        Me.Groupb175.TabIndex = 144
        Me.Groupb175.TabStop = False
        Me.Groupb175.Text = "Condiciones de las soluciones constructivas (artículo 2.4.2)"
        '
        'TPanel_P07_02
        '
        Me.TPanel_P07_02.Alto_fijo = 219
        Me.TPanel_P07_02.Ancho_fijo = 378
        Me.TPanel_P07_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P07_02.Controls.Add(Me.Groupb176)
        Me.TPanel_P07_02.DATO10 = Nothing
        Me.TPanel_P07_02.DATO11 = Nothing
        Me.TPanel_P07_02.DATO11a = Nothing
        Me.TPanel_P07_02.DATO12 = Nothing
        Me.TPanel_P07_02.DATO3 = Nothing
        Me.TPanel_P07_02.DATO8 = Nothing
        Me.TPanel_P07_02.DATO9 = Nothing
        Me.TPanel_P07_02.Location = New System.Drawing.Point(417, 154)
        Me.TPanel_P07_02.Name = "TPanel_P07_02"
        Me.TPanel_P07_02.Size = New System.Drawing.Size(378, 219)
        Me.TPanel_P07_02.TabIndex = 172
        Me.TPanel_P07_02.Visible = False
        '
        'Groupb176
        '
        Me.Groupb176.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb176.BorderColor = System.Drawing.Color.Black
        Me.Groupb176.Controls.Add(Me.Label150)
        Me.Groupb176.Controls.Add(Me.Radio_P07_01_Si_02_Si)
        Me.Groupb176.Controls.Add(Me.Radio_P07_01_Si_02_No)
        Me.Groupb176.Controls.Add(Me.TPanel_P07_02_01)
        Me.Groupb176.Controls.Add(Me.Control_informacion_P07_02)
        Me.Groupb176.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb176.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb176.Name = "Groupb176"
        Me.Groupb176.Size = New System.Drawing.Size(380, 228)
        Me.Groupb176.TabIndex = 166
        Me.Groupb176.TabStop = False
        Me.Groupb176.Text = Nothing
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(8, 12)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(336, 44)
        Me.Label150.TabIndex = 73
        Me.Label150.Text = "¿Según el cálculo descrito en la sección HE1 del DB ""Ahorro de energía"", se prev" & _
            "é que vayan a producirse condensaciones en algún elemento?"
        '
        'Radio_P07_01_Si_02_Si
        '
        Me.Radio_P07_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_01_Si_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P07_01_Si_02_Si.Name = "Radio_P07_01_Si_02_Si"
        Me.Radio_P07_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_01_Si_02_Si.TabIndex = 0
        Me.Radio_P07_01_Si_02_Si.Tag = "1"
        Me.Radio_P07_01_Si_02_Si.Text = "Si"
        '
        'Radio_P07_01_Si_02_No
        '
        Me.Radio_P07_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_01_Si_02_No.Checked = True
        Me.Radio_P07_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_01_Si_02_No.Location = New System.Drawing.Point(16, 204)
        Me.Radio_P07_01_Si_02_No.Name = "Radio_P07_01_Si_02_No"
        Me.Radio_P07_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_01_Si_02_No.TabIndex = 1
        Me.Radio_P07_01_Si_02_No.TabStop = True
        Me.Radio_P07_01_Si_02_No.Tag = "2"
        Me.Radio_P07_01_Si_02_No.Text = "No"
        '
        'TPanel_P07_02_01
        '
        Me.TPanel_P07_02_01.Alto_fijo = 121
        Me.TPanel_P07_02_01.Ancho_fijo = 358
        Me.TPanel_P07_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P07_02_01.Controls.Add(Me.Groupb177)
        Me.TPanel_P07_02_01.DATO10 = Nothing
        Me.TPanel_P07_02_01.DATO11 = Nothing
        Me.TPanel_P07_02_01.DATO11a = Nothing
        Me.TPanel_P07_02_01.DATO12 = Nothing
        Me.TPanel_P07_02_01.DATO3 = Nothing
        Me.TPanel_P07_02_01.DATO8 = Nothing
        Me.TPanel_P07_02_01.DATO9 = Nothing
        Me.TPanel_P07_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P07_02_01.Location = New System.Drawing.Point(18, 80)
        Me.TPanel_P07_02_01.Name = "TPanel_P07_02_01"
        Me.TPanel_P07_02_01.Size = New System.Drawing.Size(358, 121)
        Me.TPanel_P07_02_01.TabIndex = 170
        Me.TPanel_P07_02_01.Visible = False
        '
        'Groupb177
        '
        Me.Groupb177.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb177.BorderColor = System.Drawing.Color.Black
        Me.Groupb177.Controls.Add(Me.Control_advertencia_P07_02)
        Me.Groupb177.Controls.Add(Me.Label151)
        Me.Groupb177.Controls.Add(Me.Radio_P07_01_Si_02_Si_01_Si)
        Me.Groupb177.Controls.Add(Me.Radio_P07_01_Si_02_Si_01_No)
        Me.Groupb177.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb177.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb177.Name = "Groupb177"
        Me.Groupb177.Size = New System.Drawing.Size(360, 130)
        Me.Groupb177.TabIndex = 166
        Me.Groupb177.TabStop = False
        Me.Groupb177.Text = Nothing
        '
        'Control_advertencia_P07_02
        '
        Me.Control_advertencia_P07_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P07_02.Location = New System.Drawing.Point(330, 100)
        Me.Control_advertencia_P07_02.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P07_02.Name = "Control_advertencia_P07_02"
        Me.Control_advertencia_P07_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P07_02.TabIndex = 87
        Me.Control_advertencia_P07_02.Visible = False
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(8, 12)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(344, 74)
        Me.Label151.TabIndex = 73
        Me.Label151.Text = "¿La cubierta dispondrá de  una barrera contra el vapor inmediatamente por debajo " & _
        "del aislante térmico cuando, según el cálculo descrito en la sección HE1 del DB " & _
        """Ahorro de energía"", se prevea que vayan a producirse condensaciones en dicho e" & _
        "lemento? (apartado 2.4.2.1.b)"
        '
        'Radio_P07_01_Si_02_Si_01_Si
        '
        Me.Radio_P07_01_Si_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_01_Si_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_01_Si_02_Si_01_Si.Checked = True
        Me.Radio_P07_01_Si_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_01_Si_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_01_Si_02_Si_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P07_01_Si_02_Si_01_Si.Name = "Radio_P07_01_Si_02_Si_01_Si"
        Me.Radio_P07_01_Si_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_01_Si_02_Si_01_Si.TabIndex = 0
        Me.Radio_P07_01_Si_02_Si_01_Si.TabStop = True
        Me.Radio_P07_01_Si_02_Si_01_Si.Tag = "1"
        Me.Radio_P07_01_Si_02_Si_01_Si.Text = "Si"
        '
        'Radio_P07_01_Si_02_Si_01_No
        '
        Me.Radio_P07_01_Si_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_01_Si_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_01_Si_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_01_Si_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_01_Si_02_Si_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P07_01_Si_02_Si_01_No.Name = "Radio_P07_01_Si_02_Si_01_No"
        Me.Radio_P07_01_Si_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_01_Si_02_Si_01_No.TabIndex = 1
        Me.Radio_P07_01_Si_02_Si_01_No.Tag = "2"
        Me.Radio_P07_01_Si_02_Si_01_No.Text = "No"
        '
        'Control_informacion_P07_02
        '
        Me.Control_informacion_P07_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P07_02.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_informacion_P07_02.Location = New System.Drawing.Point(350, 14)
        Me.Control_informacion_P07_02.Name = "Control_informacion_P07_02"
        Me.Control_informacion_P07_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P07_02.TabIndex = 170
        '
        'Groupb178
        '
        Me.Groupb178.BorderColor = System.Drawing.Color.Black
        Me.Groupb178.Controls.Add(Me.Label152)
        Me.Groupb178.Controls.Add(Me.Radio_P07_01_Si)
        Me.Groupb178.Controls.Add(Me.Radio_P07_01_No)
        Me.Groupb178.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb178.Location = New System.Drawing.Point(4, 20)
        Me.Groupb178.Name = "Groupb178"
        Me.Groupb178.Size = New System.Drawing.Size(380, 130)
        Me.Groupb178.TabIndex = 144
        Me.Groupb178.TabStop = False
        Me.Groupb178.Text = Nothing
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(8, 12)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(332, 30)
        Me.Label152.TabIndex = 0
        Me.Label152.Text = "¿En el proyecto existen cubiertas?"
        '
        'Radio_P07_01_Si
        '
        Me.Radio_P07_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_01_Si.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P07_01_Si.Name = "Radio_P07_01_Si"
        Me.Radio_P07_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P07_01_Si.TabIndex = 3
        Me.Radio_P07_01_Si.Tag = "1"
        Me.Radio_P07_01_Si.Text = "Si"
        '
        'Radio_P07_01_No
        '
        Me.Radio_P07_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_01_No.Checked = True
        Me.Radio_P07_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_01_No.Location = New System.Drawing.Point(16, 108)
        Me.Radio_P07_01_No.Name = "Radio_P07_01_No"
        Me.Radio_P07_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P07_01_No.TabIndex = 2
        Me.Radio_P07_01_No.TabStop = True
        Me.Radio_P07_01_No.Tag = "2"
        Me.Radio_P07_01_No.Text = "No"
        '
        'TPanel_P07_01
        '
        Me.TPanel_P07_01.Alto_fijo = 121
        Me.TPanel_P07_01.Ancho_fijo = 378
        Me.TPanel_P07_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P07_01.Controls.Add(Me.Groupb179)
        Me.TPanel_P07_01.DATO10 = Nothing
        Me.TPanel_P07_01.DATO11 = Nothing
        Me.TPanel_P07_01.DATO11a = Nothing
        Me.TPanel_P07_01.DATO12 = Nothing
        Me.TPanel_P07_01.DATO3 = Nothing
        Me.TPanel_P07_01.DATO8 = Nothing
        Me.TPanel_P07_01.DATO9 = Nothing
        Me.TPanel_P07_01.Location = New System.Drawing.Point(417, 28)
        Me.TPanel_P07_01.Name = "TPanel_P07_01"
        Me.TPanel_P07_01.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P07_01.TabIndex = 173
        Me.TPanel_P07_01.Visible = False
        '
        'Groupb179
        '
        Me.Groupb179.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb179.BorderColor = System.Drawing.Color.Black
        Me.Groupb179.Controls.Add(Me.Control_advertencia_P07_01)
        Me.Groupb179.Controls.Add(Me.Radio_P07_01_Si_01_Si)
        Me.Groupb179.Controls.Add(Me.Radio_P07_01_Si_01_No)
        Me.Groupb179.Controls.Add(Me.Label169)
        Me.Groupb179.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb179.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb179.Name = "Groupb179"
        Me.Groupb179.Size = New System.Drawing.Size(380, 130)
        Me.Groupb179.TabIndex = 166
        Me.Groupb179.TabStop = False
        Me.Groupb179.Text = Nothing
        '
        'Control_advertencia_P07_01
        '
        Me.Control_advertencia_P07_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P07_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P07_01.Location = New System.Drawing.Point(350, 100)
        Me.Control_advertencia_P07_01.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P07_01.Name = "Control_advertencia_P07_01"
        Me.Control_advertencia_P07_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P07_01.TabIndex = 87
        Me.Control_advertencia_P07_01.Visible = False
        '
        'Radio_P07_01_Si_01_Si
        '
        Me.Radio_P07_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_01_Si_01_Si.Checked = True
        Me.Radio_P07_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_01_Si_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P07_01_Si_01_Si.Name = "Radio_P07_01_Si_01_Si"
        Me.Radio_P07_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_01_Si_01_Si.TabIndex = 0
        Me.Radio_P07_01_Si_01_Si.TabStop = True
        Me.Radio_P07_01_Si_01_Si.Tag = "1"
        Me.Radio_P07_01_Si_01_Si.Text = "Si"
        '
        'Radio_P07_01_Si_01_No
        '
        Me.Radio_P07_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_01_Si_01_No.Location = New System.Drawing.Point(16, 106)
    End Sub


End Class
