Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()
        '
        'Radio_P27_01_Si_01_No
        '
        Me.Radio_P27_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P27_01_Si_01_No.Name = "Radio_P27_01_Si_01_No"
        Me.Radio_P27_01_Si_01_No.sAdvertencia = "Control_advertencia_P27_01"
        Me.Radio_P27_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P27_01_Si_01_No.TabIndex = 2
        Me.Radio_P27_01_Si_01_No.Tag = "2"
        Me.Radio_P27_01_Si_01_No.Text = "No"
        '
        'Panel_DB_HS_28
        '
        Me.Panel_DB_HS_28.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_28.Controls.Add(Me.Label330)
        Me.Panel_DB_HS_28.Controls.Add(Me.Groupb338)
        Me.Panel_DB_HS_28.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_28.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_28.Name = "Panel_DB_HS_28"
        Me.Panel_DB_HS_28.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_28.TabIndex = 457
        '
        'Label330
        '
        Me.Label330.BackColor = System.Drawing.Color.White
        Me.Label330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label330.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.ForeColor = System.Drawing.Color.Black
        Me.Label330.Location = New System.Drawing.Point(5, 8)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(807, 40)
        Me.Label330.TabIndex = 128
        Me.Label330.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb338
        '
        Me.Groupb338.BackColor = System.Drawing.Color.White
        Me.Groupb338.BorderColor = System.Drawing.Color.Black
        Me.Groupb338.Controls.Add(Me.Groupb339)
        Me.Groupb338.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb338.Location = New System.Drawing.Point(4, 60)
        Me.Groupb338.Name = "Groupb338"
        Me.Groupb338.Size = New System.Drawing.Size(809, 456)
        Me.Groupb338.TabIndex = 139
        Me.Groupb338.TabStop = False
        Me.Groupb338.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb339
        '
        Me.Groupb339.BackColor = System.Drawing.Color.White
        Me.Groupb339.BorderColor = System.Drawing.Color.Black
        Me.Groupb339.Controls.Add(Me.Groupb340)
        Me.Groupb339.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb339.Location = New System.Drawing.Point(4, 22)
        Me.Groupb339.Name = "Groupb339"
        Me.Groupb339.Size = New System.Drawing.Size(801, 430)
        Me.Groupb339.TabIndex = 142
        Me.Groupb339.TabStop = False
        Me.Groupb339.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb340
        '
        Me.Groupb340.BorderColor = System.Drawing.Color.Black
        Me.Groupb340.Controls.Add(Me.TPanel_P28_02)
        Me.Groupb340.Controls.Add(Me.TPanel_P28_01)
        Me.Groupb340.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb340.Location = New System.Drawing.Point(4, 22)
        Me.Groupb340.Name = "Groupb340"
        Me.Groupb340.Size = New System.Drawing.Size(792, 404)
        Me.Groupb340.TabIndex = 143
        Me.Groupb340.TabStop = False
        Me.Groupb340.Text = "Cubiertas planas (artículo 2.4.4.1)"
        '
        'TPanel_P28_02
        '
        Me.TPanel_P28_02.Alto_fijo = 325
        Me.TPanel_P28_02.Ancho_fijo = 378
        Me.TPanel_P28_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P28_02.Controls.Add(Me.Groupb337)
        Me.TPanel_P28_02.DATO10 = Nothing
        Me.TPanel_P28_02.DATO11 = Nothing
        Me.TPanel_P28_02.DATO11a = Nothing
        Me.TPanel_P28_02.DATO12 = Nothing
        Me.TPanel_P28_02.DATO3 = Nothing
        Me.TPanel_P28_02.DATO8 = Nothing
        Me.TPanel_P28_02.DATO9 = Nothing
        Me.TPanel_P28_02.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P28_02.Name = "TPanel_P28_02"
        Me.TPanel_P28_02.Size = New System.Drawing.Size(378, 325)
        Me.TPanel_P28_02.TabIndex = 177
        '
        'Groupb337
        '
        Me.Groupb337.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb337.BorderColor = System.Drawing.Color.Black
        Me.Groupb337.Controls.Add(Me.Label343)
        Me.Groupb337.Controls.Add(Me.Label345)
        Me.Groupb337.Controls.Add(Me.Control_advertencia_P28_02)
        Me.Groupb337.Controls.Add(Me.Label341)
        Me.Groupb337.Controls.Add(Me.Label342)
        Me.Groupb337.Controls.Add(Me.Label344)
        Me.Groupb337.Controls.Add(Me.Label346)
        Me.Groupb337.Controls.Add(Me.Label347)
        Me.Groupb337.Controls.Add(Me.Radio_P28_02_Si)
        Me.Groupb337.Controls.Add(Me.Radio_P28_02_No)
        Me.Groupb337.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb337.Location = New System.Drawing.Point(-1, -10)
        Me.Groupb337.Name = "Groupb337"
        Me.Groupb337.Size = New System.Drawing.Size(380, 336)
        Me.Groupb337.TabIndex = 166
        Me.Groupb337.TabStop = False
        Me.Groupb337.Text = Nothing
        '
        'Label343
        '
        Me.Label343.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.Location = New System.Drawing.Point(30, 154)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(330, 60)
        Me.Label343.TabIndex = 77
        Me.Label343.Text = "mediante un retranqueo cuya profundidad con respecto a la superficie externa del " & _
            "paramento vertical debe ser mayor que 5 cm y cuya altura por encima de la protecc" & _
            "ión de la cubierta debe ser mayor que 20 cm;"
        '
        'Label345
        '
        Me.Label345.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(30, 90)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(330, 60)
        Me.Label345.TabIndex = 75
        Me.Label345.Text = "mediante una roza de 3 x 3 cm como mínimo en la que debe recibirse la impermeabil" & _
            "ización con mortero en bisel formando aproximadamente un ángulo de 30º con la ho" & _
            "rizontal y redondeándose la arista del paramento;"
        '
        'Control_advertencia_P28_02
        '
        Me.Control_advertencia_P28_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P28_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P28_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P28_02.Location = New System.Drawing.Point(350, 306)
        Me.Control_advertencia_P28_02.mensaxe = "ADVERTENCIA: ""La impermeabilización debe prolongarse como se indica""."
        Me.Control_advertencia_P28_02.Name = "Control_advertencia_P28_02"
        Me.Control_advertencia_P28_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P28_02.TabIndex = 87
        Me.Control_advertencia_P28_02.Visible = False
        '
        'Label341
        '
        Me.Label341.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(30, 218)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(330, 74)
        Me.Label341.TabIndex = 79
        Me.Label341.Text = "mediante un perfil metálico inoxidable provisto de una pestaña al menos en su part" & _
            "e superior, que sirva de base a un cordón de sellado entre el perfil y el muro. S" & _
            "i en la parte inferior no lleva pestaña, la arista debe ser redondeada para evit" & _
            "ar que pueda dañarse la lámina."
        '
        'Label342
        '
        Me.Label342.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(12, 218)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(18, 16)
        Me.Label342.TabIndex = 78
        Me.Label342.Text = "c)"
        '
        'Label344
        '
        Me.Label344.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(12, 154)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(18, 16)
        Me.Label344.TabIndex = 76
        Me.Label344.Text = "b)"
        '
        'Label346
        '
        Me.Label346.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(12, 90)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(18, 16)
        Me.Label346.TabIndex = 74
        Me.Label346.Text = "a)"
        '
        'Label347
        '
        Me.Label347.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(8, 12)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(352, 74)
        Me.Label347.TabIndex = 73
        Me.Label347.Text = "Para que el agua de las precipitaciones o la que se deslice por el paramento no s" & _
            "e filtre por los remates superiores de la impermeabilización, dichos remates ¿Se " & _
            "realizarán de alguna de las formas siguientes o de cualquier otra que produzca e" & _
            "l mismo efecto?:"
        '
        'Radio_P28_02_Si
        '
        Me.Radio_P28_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_02_Si.Checked = True
        Me.Radio_P28_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P28_02_Si.Location = New System.Drawing.Point(18, 296)
        Me.Radio_P28_02_Si.Name = "Radio_P28_02_Si"
        Me.Radio_P28_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P28_02_Si.TabIndex = 0
        Me.Radio_P28_02_Si.TabStop = True
        Me.Radio_P28_02_Si.Tag = "1"
        Me.Radio_P28_02_Si.Text = "Si"
        '
        'Radio_P28_02_No
        '
        Me.Radio_P28_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P28_02_No.Location = New System.Drawing.Point(18, 312)
        Me.Radio_P28_02_No.Name = "Radio_P28_02_No"
        Me.Radio_P28_02_No.sAdvertencia = "Control_advertencia_P28_02"
        Me.Radio_P28_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P28_02_No.TabIndex = 1
        Me.Radio_P28_02_No.Tag = "2"
        Me.Radio_P28_02_No.Text = "No"
        '
        'TPanel_P28_01
        '
        Me.TPanel_P28_01.Alto_fijo = 105
        Me.TPanel_P28_01.Ancho_fijo = 378
        Me.TPanel_P28_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P28_01.Controls.Add(Me.Groupb341)
        Me.TPanel_P28_01.DATO10 = Nothing
        Me.TPanel_P28_01.DATO11 = Nothing
        Me.TPanel_P28_01.DATO11a = Nothing
        Me.TPanel_P28_01.DATO12 = Nothing
        Me.TPanel_P28_01.DATO3 = Nothing
        Me.TPanel_P28_01.DATO8 = Nothing
        Me.TPanel_P28_01.DATO9 = Nothing
        Me.TPanel_P28_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P28_01.Name = "TPanel_P28_01"
        Me.TPanel_P28_01.Size = New System.Drawing.Size(378, 105)
        Me.TPanel_P28_01.TabIndex = 147
        '
        'Groupb341
        '
        Me.Groupb341.BorderColor = System.Drawing.Color.Black
        Me.Groupb341.Controls.Add(Me.Control_advertencia_P28_01)
        Me.Groupb341.Controls.Add(Me.Label340)
        Me.Groupb341.Controls.Add(Me.Radio_P28_01_Si)
        Me.Groupb341.Controls.Add(Me.Radio_P28_01_No)
        Me.Groupb341.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb341.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb341.Name = "Groupb341"
        Me.Groupb341.Size = New System.Drawing.Size(380, 114)
        Me.Groupb341.TabIndex = 136
        Me.Groupb341.TabStop = False
        Me.Groupb341.Text = Nothing
        '
        'Control_advertencia_P28_01
        '
        Me.Control_advertencia_P28_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P28_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P28_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P28_01.Location = New System.Drawing.Point(350, 86)
        Me.Control_advertencia_P28_01.mensaxe = "ADVERTENCIA: ""La impermeabilización debe prolongarse como se indica""."
        Me.Control_advertencia_P28_01.Name = "Control_advertencia_P28_01"
        Me.Control_advertencia_P28_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P28_01.TabIndex = 5
        Me.Control_advertencia_P28_01.Visible = False
        '
        'Label340
        '
        Me.Label340.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(8, 12)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(360, 60)
        Me.Label340.TabIndex = 0
        Me.Label340.Text = "¿El encuentro con el paramento  se realizará redondeándose con un radio de curvat" & _
            "ura de 5 cm aproximadamente o achaflanándose una medida análoga según el sistema" & _
            " de impermeabilización?"
        '
        'Radio_P28_01_Si
        '
        Me.Radio_P28_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Si.Checked = True
        Me.Radio_P28_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P28_01_Si.Name = "Radio_P28_01_Si"
        Me.Radio_P28_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P28_01_Si.TabIndex = 3
        Me.Radio_P28_01_Si.TabStop = True
        Me.Radio_P28_01_Si.Tag = "1"
        Me.Radio_P28_01_Si.Text = "Si"
        '
        'Radio_P28_01_No
        '
        Me.Radio_P28_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P28_01_No.Name = "Radio_P28_01_No"
        Me.Radio_P28_01_No.sAdvertencia = "Control_advertencia_P28_01"
        Me.Radio_P28_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P28_01_No.TabIndex = 2
        Me.Radio_P28_01_No.Tag = "2"
        Me.Radio_P28_01_No.Text = "No"
        '
        'Panel_DB_HS_29
        '
        Me.Panel_DB_HS_29.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_29.Controls.Add(Me.Label329)
        Me.Panel_DB_HS_29.Controls.Add(Me.Groupb342)
        Me.Panel_DB_HS_29.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_29.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_29.Name = "Panel_DB_HS_29"
        Me.Panel_DB_HS_29.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_29.TabIndex = 458
        '
        'Label329
        '
        Me.Label329.BackColor = System.Drawing.Color.White
        Me.Label329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label329.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.ForeColor = System.Drawing.Color.Black
        Me.Label329.Location = New System.Drawing.Point(5, 8)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(807, 40)
        Me.Label329.TabIndex = 128
        Me.Label329.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb342
        '
        Me.Groupb342.BackColor = System.Drawing.Color.White
        Me.Groupb342.BorderColor = System.Drawing.Color.Black
        Me.Groupb342.Controls.Add(Me.Groupb343)
        Me.Groupb342.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb342.Location = New System.Drawing.Point(4, 60)
        Me.Groupb342.Name = "Groupb342"
        Me.Groupb342.Size = New System.Drawing.Size(809, 456)
        Me.Groupb342.TabIndex = 139
        Me.Groupb342.TabStop = False
        Me.Groupb342.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb343
        '
        Me.Groupb343.BackColor = System.Drawing.Color.White
        Me.Groupb343.BorderColor = System.Drawing.Color.Black
        Me.Groupb343.Controls.Add(Me.Groupb344)
        Me.Groupb343.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb343.Location = New System.Drawing.Point(4, 22)
        Me.Groupb343.Name = "Groupb343"
        Me.Groupb343.Size = New System.Drawing.Size(801, 430)
        Me.Groupb343.TabIndex = 142
        Me.Groupb343.TabStop = False
        Me.Groupb343.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb344
        '
        Me.Groupb344.BorderColor = System.Drawing.Color.Black
        Me.Groupb344.Controls.Add(Me.TPanel_P29_02)
        Me.Groupb344.Controls.Add(Me.TPanel_P29_02_01)
        Me.Groupb344.Controls.Add(Me.TPanel_P29_01_01)
        Me.Groupb344.Controls.Add(Me.TPanel_P29_01)
        Me.Groupb344.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb344.Location = New System.Drawing.Point(4, 22)
        Me.Groupb344.Name = "Groupb344"
        Me.Groupb344.Size = New System.Drawing.Size(792, 404)
        Me.Groupb344.TabIndex = 143
        Me.Groupb344.TabStop = False
        Me.Groupb344.Text = "Cubiertas planas (artículo 2.4.4.1)"
        '
        'TPanel_P29_02
        '
        Me.TPanel_P29_02.Alto_fijo = 107
        Me.TPanel_P29_02.Ancho_fijo = 378
        Me.TPanel_P29_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P29_02.Controls.Add(Me.Groupb347)
        Me.TPanel_P29_02.DATO10 = Nothing
        Me.TPanel_P29_02.DATO11 = Nothing
        Me.TPanel_P29_02.DATO11a = Nothing
        Me.TPanel_P29_02.DATO12 = Nothing
        Me.TPanel_P29_02.DATO3 = Nothing
        Me.TPanel_P29_02.DATO8 = Nothing
        Me.TPanel_P29_02.DATO9 = Nothing
        Me.TPanel_P29_02.Location = New System.Drawing.Point(5, 188)
        Me.TPanel_P29_02.Name = "TPanel_P29_02"
        Me.TPanel_P29_02.Size = New System.Drawing.Size(379, 107)
        Me.TPanel_P29_02.TabIndex = 183
        '
        'Groupb347
        '
        Me.Groupb347.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb347.BorderColor = System.Drawing.Color.Black
        Me.Groupb347.Controls.Add(Me.Radio_P29_02_Si)
        Me.Groupb347.Controls.Add(Me.Radio_P29_02_No)
        Me.Groupb347.Controls.Add(Me.Label348)
        Me.Groupb347.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb347.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb347.Name = "Groupb347"
        Me.Groupb347.Size = New System.Drawing.Size(380, 116)
        Me.Groupb347.TabIndex = 166
        Me.Groupb347.TabStop = False
        Me.Groupb347.Text = Nothing
        '
        'Radio_P29_02_Si
        '
        Me.Radio_P29_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P29_02_Si.Name = "Radio_P29_02_Si"
        Me.Radio_P29_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_02_Si.sPanel = "TPanel_P29_02_01"
        Me.Radio_P29_02_Si.TabIndex = 0
        Me.Radio_P29_02_Si.Tag = "1"
        Me.Radio_P29_02_Si.Text = "Si"
        '
        'Radio_P29_02_No
        '
        Me.Radio_P29_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_02_No.Checked = True
        Me.Radio_P29_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P29_02_No.Name = "Radio_P29_02_No"
        Me.Radio_P29_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_02_No.TabIndex = 1
        Me.Radio_P29_02_No.TabStop = True
        Me.Radio_P29_02_No.Tag = "2"
        Me.Radio_P29_02_No.Text = "No"
        '
        'Label348
        '
        Me.Label348.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(8, 12)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(342, 60)
        Me.Label348.TabIndex = 73
        Me.Label348.Text = "¿Existe encuentro de la cubierta con un sumidero o un canalón? (Apartado 2.4.4.1." & _
            "4)"
        '
        'TPanel_P29_02_01
        '
        Me.TPanel_P29_02_01.Alto_fijo = 107
        Me.TPanel_P29_02_01.Ancho_fijo = 378
        Me.TPanel_P29_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P29_02_01.Controls.Add(Me.Groupb348)
        Me.TPanel_P29_02_01.DATO10 = Nothing
        Me.TPanel_P29_02_01.DATO11 = Nothing
        Me.TPanel_P29_02_01.DATO11a = Nothing
        Me.TPanel_P29_02_01.DATO12 = Nothing
        Me.TPanel_P29_02_01.DATO3 = Nothing
        Me.TPanel_P29_02_01.DATO8 = Nothing
        Me.TPanel_P29_02_01.DATO9 = Nothing
        Me.TPanel_P29_02_01.Location = New System.Drawing.Point(409, 188)
        Me.TPanel_P29_02_01.Name = "TPanel_P29_02_01"
        Me.TPanel_P29_02_01.Size = New System.Drawing.Size(379, 107)
        Me.TPanel_P29_02_01.TabIndex = 182
        Me.TPanel_P29_02_01.Visible = False
        '
        'Groupb348
        '
        Me.Groupb348.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb348.BorderColor = System.Drawing.Color.Black
        Me.Groupb348.Controls.Add(Me.Radio_P29_02_Si_01_Si)
        Me.Groupb348.Controls.Add(Me.Radio_P29_02_Si_01_No)
        Me.Groupb348.Controls.Add(Me.Control_advertencia_P29_02)
        Me.Groupb348.Controls.Add(Me.Label349)
        Me.Groupb348.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb348.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb348.Name = "Groupb348"
        Me.Groupb348.Size = New System.Drawing.Size(380, 116)
        Me.Groupb348.TabIndex = 166
        Me.Groupb348.TabStop = False
        Me.Groupb348.Text = Nothing
        '
        'Radio_P29_02_Si_01_Si
        '
        Me.Radio_P29_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_02_Si_01_Si.Checked = True
        Me.Radio_P29_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_02_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P29_02_Si_01_Si.Name = "Radio_P29_02_Si_01_Si"
        Me.Radio_P29_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_02_Si_01_Si.TabIndex = 0
        Me.Radio_P29_02_Si_01_Si.TabStop = True
        Me.Radio_P29_02_Si_01_Si.Tag = "1"
        Me.Radio_P29_02_Si_01_Si.Text = "Si"
        '
        'Radio_P29_02_Si_01_No
        '
        Me.Radio_P29_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_02_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P29_02_Si_01_No.Name = "Radio_P29_02_Si_01_No"
        Me.Radio_P29_02_Si_01_No.sAdvertencia = "Control_advertencia_P29_02"
        Me.Radio_P29_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_02_Si_01_No.TabIndex = 1
        Me.Radio_P29_02_Si_01_No.Tag = "2"
        Me.Radio_P29_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P29_02
        '
        Me.Control_advertencia_P29_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P29_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P29_02.Location = New System.Drawing.Point(350, 86)
        Me.Control_advertencia_P29_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P29_02.Name = "Control_advertencia_P29_02"
        Me.Control_advertencia_P29_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P29_02.TabIndex = 87
        Me.Control_advertencia_P29_02.Visible = False
        '
        'Label349
        '
        Me.Label349.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.Location = New System.Drawing.Point(8, 12)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(342, 60)
        Me.Label349.TabIndex = 73
        Me.Label349.Text = "¿El sumidero o el canalón será una pieza prefabricada, de un material compatible " & _
            "con el tipo de impermeabilización que se utilice y dispondrá de un ala de 10 cm " & _
            "de anchura como mínimo en el borde superior? (Apartado 2.4.4.1.4.1)"
        '
        'TPanel_P29_01_01
        '
        Me.TPanel_P29_01_01.Alto_fijo = 155
        Me.TPanel_P29_01_01.Ancho_fijo = 378
        Me.TPanel_P29_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P29_01_01.Controls.Add(Me.Groupb345)
        Me.TPanel_P29_01_01.DATO10 = Nothing
        Me.TPanel_P29_01_01.DATO11 = Nothing
        Me.TPanel_P29_01_01.DATO11a = Nothing
        Me.TPanel_P29_01_01.DATO12 = Nothing
        Me.TPanel_P29_01_01.DATO3 = Nothing
        Me.TPanel_P29_01_01.DATO8 = Nothing
        Me.TPanel_P29_01_01.DATO9 = Nothing
        Me.TPanel_P29_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P29_01_01.Name = "TPanel_P29_01_01"
        Me.TPanel_P29_01_01.Size = New System.Drawing.Size(379, 155)
        Me.TPanel_P29_01_01.TabIndex = 177
        Me.TPanel_P29_01_01.Visible = False
        '
        'Groupb345
        '
        Me.Groupb345.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb345.BorderColor = System.Drawing.Color.Black
        Me.Groupb345.Controls.Add(Me.Ckb_P29_02)
        Me.Groupb345.Controls.Add(Me.Ckb_P29_01)
        Me.Groupb345.Controls.Add(Me.Control_advertencia_P29_01)
        Me.Groupb345.Controls.Add(Me.Label355)
        Me.Groupb345.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb345.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb345.Name = "Groupb345"
        Me.Groupb345.Size = New System.Drawing.Size(380, 164)
        Me.Groupb345.TabIndex = 166
        Me.Groupb345.TabStop = False
        Me.Groupb345.Text = Nothing
        '
        'Ckb_P29_02
        '
        Me.Ckb_P29_02.Location = New System.Drawing.Point(18, 80)
        Me.Ckb_P29_02.Name = "Ckb_P29_02"
        Me.Ckb_P29_02.Size = New System.Drawing.Size(340, 80)
        Me.Ckb_P29_02.TabIndex = 89
        Me.Ckb_P29_02.Tag = "2"
        Me.Ckb_P29_02.Text = "Disponiéndose un perfil angular con el ala horizontal, que tendrá una anchura may" & _
            "or que 10 cm, anclada al faldón de tal forma que el ala vertical descuelgue por l" & _
            "a parte exterior del paramento a modo de goterón y prolongando la impermeabiliza" & _
            "ción sobre el ala horizontal."
        '
        'Ckb_P29_01
        '
        Me.Ckb_P29_01.Location = New System.Drawing.Point(18, 46)
        Me.Ckb_P29_01.Name = "Ckb_P29_01"
        Me.Ckb_P29_01.Size = New System.Drawing.Size(340, 30)
        Me.Ckb_P29_01.TabIndex = 88
        Me.Ckb_P29_01.Tag = "1"
        Me.Ckb_P29_01.Text = "Prolongando la impermeabilización 5 cm como mínimo sobre el frente del alero o el " & _
            "paramento"
        '
        'Control_advertencia_P29_01
        '
        Me.Control_advertencia_P29_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P29_01.Location = New System.Drawing.Point(350, 14)
        Me.Control_advertencia_P29_01.mensaxe = "ADVERTENCIA: ""Se debe escoger al menos una opción""."
        Me.Control_advertencia_P29_01.Name = "Control_advertencia_P29_01"
        Me.Control_advertencia_P29_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P29_01.TabIndex = 87
        '
        'Label355
        '
        Me.Label355.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.Location = New System.Drawing.Point(8, 12)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(340, 30)
        Me.Label355.TabIndex = 73
        Me.Label355.Text = "¿Cómo se realizará  el encuentro de la cubierta con el borde lateral?"
        '
        'TPanel_P29_01
        '
        Me.TPanel_P29_01.Alto_fijo = 155
        Me.TPanel_P29_01.Ancho_fijo = 378
        Me.TPanel_P29_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P29_01.Controls.Add(Me.Groupb346)
        Me.TPanel_P29_01.DATO10 = Nothing
        Me.TPanel_P29_01.DATO11 = Nothing
        Me.TPanel_P29_01.DATO11a = Nothing
        Me.TPanel_P29_01.DATO12 = Nothing
        Me.TPanel_P29_01.DATO3 = Nothing
        Me.TPanel_P29_01.DATO8 = Nothing
        Me.TPanel_P29_01.DATO9 = Nothing
        Me.TPanel_P29_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P29_01.Name = "TPanel_P29_01"
        Me.TPanel_P29_01.Size = New System.Drawing.Size(379, 155)
        Me.TPanel_P29_01.TabIndex = 147
        '
        'Groupb346
        '
        Me.Groupb346.BorderColor = System.Drawing.Color.Black
        Me.Groupb346.Controls.Add(Me.Label356)
        Me.Groupb346.Controls.Add(Me.Radio_P29_01_Si)
        Me.Groupb346.Controls.Add(Me.Radio_P29_01_No)
        Me.Groupb346.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb346.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb346.Name = "Groupb346"
        Me.Groupb346.Size = New System.Drawing.Size(380, 164)
        Me.Groupb346.TabIndex = 136
        Me.Groupb346.TabStop = False
        Me.Groupb346.Text = Nothing
        '
        'Label356
        '
        Me.Label356.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.Location = New System.Drawing.Point(8, 12)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(360, 30)
        Me.Label356.TabIndex = 0
        Me.Label356.Text = "¿Existe encuentro de la cubierta con el borde lateral? (Apartado 2.4.4.1.3)"
        '
        'Radio_P29_01_Si
        '
        Me.Radio_P29_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_01_Si.Location = New System.Drawing.Point(16, 126)
        Me.Radio_P29_01_Si.Name = "Radio_P29_01_Si"
        Me.Radio_P29_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P29_01_Si.sPanel = "TPanel_P29_01_01"
        Me.Radio_P29_01_Si.TabIndex = 3
        Me.Radio_P29_01_Si.Tag = "1"
        Me.Radio_P29_01_Si.Text = "Si"
        '
        'Radio_P29_01_No
        '
        Me.Radio_P29_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_01_No.Checked = True
        Me.Radio_P29_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_01_No.Location = New System.Drawing.Point(16, 142)
        Me.Radio_P29_01_No.Name = "Radio_P29_01_No"
        Me.Radio_P29_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P29_01_No.TabIndex = 2
        Me.Radio_P29_01_No.TabStop = True
        Me.Radio_P29_01_No.Tag = "2"
        Me.Radio_P29_01_No.Text = "No"
        '
        'Panel_DB_HS_30
        '
        Me.Panel_DB_HS_30.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_30.Controls.Add(Me.Label350)
        Me.Panel_DB_HS_30.Controls.Add(Me.Groupb349)
        Me.Panel_DB_HS_30.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_30.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_30.Name = "Panel_DB_HS_30"
        Me.Panel_DB_HS_30.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_30.TabIndex = 459
        '
        'Label350
        '
        Me.Label350.BackColor = System.Drawing.Color.White
        Me.Label350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label350.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.Black
        Me.Label350.Location = New System.Drawing.Point(5, 8)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(807, 40)
        Me.Label350.TabIndex = 128
        Me.Label350.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb349
        '
        Me.Groupb349.BackColor = System.Drawing.Color.White
        Me.Groupb349.BorderColor = System.Drawing.Color.Black
        Me.Groupb349.Controls.Add(Me.Groupb350)
        Me.Groupb349.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb349.Location = New System.Drawing.Point(4, 60)
        Me.Groupb349.Name = "Groupb349"
        Me.Groupb349.Size = New System.Drawing.Size(809, 456)
        Me.Groupb349.TabIndex = 139
        Me.Groupb349.TabStop = False
        Me.Groupb349.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb350
        '
        Me.Groupb350.BackColor = System.Drawing.Color.White
        Me.Groupb350.BorderColor = System.Drawing.Color.Black
        Me.Groupb350.Controls.Add(Me.Groupb351)
        Me.Groupb350.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb350.Location = New System.Drawing.Point(4, 22)
        Me.Groupb350.Name = "Groupb350"
        Me.Groupb350.Size = New System.Drawing.Size(801, 430)
        Me.Groupb350.TabIndex = 142
        Me.Groupb350.TabStop = False
        Me.Groupb350.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb351
        '
        Me.Groupb351.BorderColor = System.Drawing.Color.Black
        Me.Groupb351.Controls.Add(Me.Ctrl_imagen_P30_01)
        Me.Groupb351.Controls.Add(Me.TPanel_P30_04)
        Me.Groupb351.Controls.Add(Me.TPanel_P30_03)
        Me.Groupb351.Controls.Add(Me.TPanel_P30_01)
        Me.Groupb351.Controls.Add(Me.TPanel_P30_02)
        Me.Groupb351.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb351.Location = New System.Drawing.Point(4, 22)
        Me.Groupb351.Name = "Groupb351"
        Me.Groupb351.Size = New System.Drawing.Size(792, 404)
        Me.Groupb351.TabIndex = 143
        Me.Groupb351.TabStop = False
        Me.Groupb351.Text = "Cubiertas planas (artículo 2.4.4.1)"
        '
        'Ctrl_imagen_P30_01
        '
        Me.Ctrl_imagen_P30_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P30_01.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
End Class
