Partial Class Control_dotacions
    Inherits System.Windows.Forms.UserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Control_advertencia_P07_04.Location = New System.Drawing.Point(146, 286)
        Me.Control_advertencia_P07_04.mensaxe = "ADVERTENCIA: ""Son necesarios hidrantes exteriores si la superficie construida exc" & _
            "ede de 2.000 m²"""
        Me.Control_advertencia_P07_04.Name = "Control_advertencia_P07_04"
        Me.Control_advertencia_P07_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P07_04.TabIndex = 156
        Me.Control_advertencia_P07_04.Visible = False
        '
        'Control_interrogacion5
        '
        Me.Control_interrogacion5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion5.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion5.Location = New System.Drawing.Point(194, 234)
        Me.Control_interrogacion5.mensaxe = "En las zonas de hospitalización y de tratamiento intensivo cuya altura de evacuac" & _
            "ión es mayor que 15 m."
        Me.Control_interrogacion5.Name = "Control_interrogacion5"
        Me.Control_interrogacion5.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion5.TabIndex = 155
        '
        'Control_advertencia_P07_03
        '
        Me.Control_advertencia_P07_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P07_03.Location = New System.Drawing.Point(146, 186)
        Me.Control_advertencia_P07_03.mensaxe = "ADVERTENCIA: ""Siempre es necesario un sistema de detección y alarma de incendios" & _
            """"
        Me.Control_advertencia_P07_03.Name = "Control_advertencia_P07_03"
        Me.Control_advertencia_P07_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P07_03.TabIndex = 154
        Me.Control_advertencia_P07_03.Visible = False
        '
        'Control_interrogacion1
        '
        Me.Control_interrogacion1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion1.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion1.Location = New System.Drawing.Point(194, 184)
        Me.Control_interrogacion1.mensaxe = "En todo caso.  El sistema dispondrá de detectores y de pulsadores manuales ydebe " & _
            "permitir la transmisión de alarmas locales, de alarma general y de instruccionesv" & _
            "erbales.Si el edificio dispone de más de 100 camas debe contar con comunicación " & _
            "telefónicadirecta con el servicio de bomberos."
        Me.Control_interrogacion1.Name = "Control_interrogacion1"
        Me.Control_interrogacion1.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion1.TabIndex = 153
        '
        'Control_advertencia_P07_02
        '
        Me.Control_advertencia_P07_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P07_02.Location = New System.Drawing.Point(146, 126)
        Me.Control_advertencia_P07_02.mensaxe = "ADVERTENCIA: ""Al menos una boca de incendio siempre es necesaria"""
        Me.Control_advertencia_P07_02.Name = "Control_advertencia_P07_02"
        Me.Control_advertencia_P07_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P07_02.TabIndex = 152
        Me.Control_advertencia_P07_02.Visible = False
        '
        'Control_advertencia_P07_01
        '
        Me.Control_advertencia_P07_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P07_01.Location = New System.Drawing.Point(146, 76)
        Me.Control_advertencia_P07_01.mensaxe = "ADVERTENCIA: ""Es necesaria al menos una columna seca si la altura de evacuación e" & _
            "xcede de 15 m"""
        Me.Control_advertencia_P07_01.Name = "Control_advertencia_P07_01"
        Me.Control_advertencia_P07_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P07_01.TabIndex = 151
        Me.Control_advertencia_P07_01.Visible = False
        '
        'Control_interrogacion2
        '
        Me.Control_interrogacion2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion2.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion2.Location = New System.Drawing.Point(194, 124)
        Me.Control_interrogacion2.mensaxe = "En todo caso"
        Me.Control_interrogacion2.Name = "Control_interrogacion2"
        Me.Control_interrogacion2.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion2.TabIndex = 150
        '
        'Control_interrogacion3
        '
        Me.Control_interrogacion3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion3.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion3.Location = New System.Drawing.Point(194, 74)
        Me.Control_interrogacion3.mensaxe = "Si, si la altura de evacuación excede de 15 m."
        Me.Control_interrogacion3.Name = "Control_interrogacion3"
        Me.Control_interrogacion3.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion3.TabIndex = 149
        '
        'Control_interrogacion4
        '
        Me.Control_interrogacion4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion4.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion4.Location = New System.Drawing.Point(194, 24)
        Me.Control_interrogacion4.mensaxe = "En las zonas de riesgo especial alto, conforme al capítulo 2 de la Sección 1 de e" & _
            "ste DB, cuya superficie construida exceda de 500 m², un extintor móvil de 25 kg " & _
            "de polvo o de CO² por cada 2.500 m² de superficie o fracción."
        Me.Control_interrogacion4.Name = "Control_interrogacion4"
        Me.Control_interrogacion4.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion4.TabIndex = 148
        '
        'Ccf_P07_06
        '
        Me.Ccf_P07_06.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P07_06.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P07_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P07_06.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P07_06.Location = New System.Drawing.Point(32, 286)
        Me.Ccf_P07_06.Name = "Ccf_P07_06"
        Me.Ccf_P07_06.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P07_06.TabIndex = 126
        '
        'LinkLabel9
        '
        Me.LinkLabel9.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel9.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel9.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel9.Location = New System.Drawing.Point(32, 264)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel9.TabIndex = 125
        Me.LinkLabel9.Text = "Hidrantes exteriores"
        Me.LinkLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P07_04
        '
        Me.Control_informacion_P07_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P07_04.Location = New System.Drawing.Point(4, 262)
        Me.Control_informacion_P07_04.Name = "Control_informacion_P07_04"
        Me.Control_informacion_P07_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P07_04.TabIndex = 124
        '
        'Ccf_P07_05
        '
        Me.Ccf_P07_05.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P07_05.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P07_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P07_05.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P07_05.Location = New System.Drawing.Point(32, 236)
        Me.Ccf_P07_05.Name = "Ccf_P07_05"
        Me.Ccf_P07_05.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P07_05.TabIndex = 122
        '
        'LinkLabel3
        '
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel3.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel3.Location = New System.Drawing.Point(32, 214)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel3.TabIndex = 121
        Me.LinkLabel3.Text = "Ascensor de emergencia"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P07_03
        '
        Me.Control_informacion_P07_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P07_03.Location = New System.Drawing.Point(4, 210)
        Me.Control_informacion_P07_03.Name = "Control_informacion_P07_03"
        Me.Control_informacion_P07_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P07_03.TabIndex = 120
        '
        'Ccf_P07_04
        '
        Me.Ccf_P07_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P07_04.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P07_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P07_04.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P07_04.Location = New System.Drawing.Point(32, 186)
        Me.Ccf_P07_04.Name = "Ccf_P07_04"
        Me.Ccf_P07_04.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P07_04.TabIndex = 118
        '
        'LinkLabel4
        '
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel4.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.Location = New System.Drawing.Point(32, 154)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(188, 30)
        Me.LinkLabel4.TabIndex = 117
        Me.LinkLabel4.Text = "Sistema de detección y de alarma de incendio"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P07_03
        '
        Me.Ccf_P07_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P07_03.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P07_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P07_03.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P07_03.Location = New System.Drawing.Point(32, 126)
        Me.Ccf_P07_03.Name = "Ccf_P07_03"
        Me.Ccf_P07_03.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P07_03.TabIndex = 114
        '
        'LinkLabel5
        '
        Me.LinkLabel5.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel5.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel5.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel5.Location = New System.Drawing.Point(32, 104)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel5.TabIndex = 113
        Me.LinkLabel5.Text = "Bocas de incendio"
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P07_02
        '
        Me.Ccf_P07_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P07_02.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P07_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P07_02.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P07_02.Location = New System.Drawing.Point(32, 76)
        Me.Ccf_P07_02.Name = "Ccf_P07_02"
        Me.Ccf_P07_02.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P07_02.TabIndex = 110
        '
        'LinkLabel6
        '
        Me.LinkLabel6.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel6.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel6.Location = New System.Drawing.Point(32, 54)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel6.TabIndex = 109
        Me.LinkLabel6.Text = "Columna seca"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P07_01
        '
        Me.Control_informacion_P07_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P07_01.Location = New System.Drawing.Point(4, 50)
        Me.Control_informacion_P07_01.Name = "Control_informacion_P07_01"
        Me.Control_informacion_P07_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P07_01.TabIndex = 108
        '
        'Ccf_P07_01
        '
        Me.Ccf_P07_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P07_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P07_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P07_01.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P07_01.Location = New System.Drawing.Point(32, 28)
        Me.Ccf_P07_01.Name = "Ccf_P07_01"
        Me.Ccf_P07_01.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P07_01.TabIndex = 106
        '
        'LinkLabel7
        '
        Me.LinkLabel7.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel7.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel7.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel7.Location = New System.Drawing.Point(32, 5)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel7.TabIndex = 105
        Me.LinkLabel7.Text = "Extintores portátiles"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P07_02
        '
        Me.Control_informacion_P07_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P07_02.Location = New System.Drawing.Point(4, 100)
        Me.Control_informacion_P07_02.Name = "Control_informacion_P07_02"
        Me.Control_informacion_P07_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P07_02.TabIndex = 104
        '
        'Pnl_05_Administrativo_Docente_PublicaConcurrencia
        '
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Control_advertencia_P05_05)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Control_advertencia_P05_04)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Control_interrogacion_P05_05)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Control_interrogacion_P05_04)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Control_advertencia_P05_03)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Control_advertencia_P05_02)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Control_interrogacion_P05_03)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Control_interrogacion_P05_02)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Control_interrogacion_P05_01)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Control_advertencia_P05_01)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Ccf_P05_05)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.LinkLabel2)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Control_informacion_P05_03)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Ccf_P05_04)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.LinkLabel17)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Ccf_P05_03)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.LinkLabel18)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Ccf_P05_02)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.LinkLabel19)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Control_informacion_P05_02)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Ccf_P05_01)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.LinkLabel20)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Controls.Add(Me.Control_informacion_P05_01)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Location = New System.Drawing.Point(-1, 40)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Name = "Pnl_05_Administrativo_Docente_PublicaConcurrencia"
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Size = New System.Drawing.Size(225, 376)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.TabIndex = 116
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.Visible = False
        '
        'Control_advertencia_P05_05
        '
        Me.Control_advertencia_P05_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P05_05.Location = New System.Drawing.Point(146, 234)
        Me.Control_advertencia_P05_05.mensaxe = "ADVERTENCIA: ""Es necesario unos hidrantes exteriores si la superficie construida " & _
            "excede de 5.000 m²"""
        Me.Control_advertencia_P05_05.Name = "Control_advertencia_P05_05"
        Me.Control_advertencia_P05_05.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P05_05.TabIndex = 136
        Me.Control_advertencia_P05_05.Visible = False
        '
        'Control_advertencia_P05_04
        '
        Me.Control_advertencia_P05_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P05_04.Location = New System.Drawing.Point(146, 184)
        Me.Control_advertencia_P05_04.mensaxe = "ADVERTENCIA: ""Es necesario un sistema de detección de incendios si la superficie" & _
            " construida excede de 2.000 m²"""
        Me.Control_advertencia_P05_04.Name = "Control_advertencia_P05_04"
        Me.Control_advertencia_P05_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P05_04.TabIndex = 135
        Me.Control_advertencia_P05_04.Visible = False
        '
        'Control_interrogacion_P05_05
        '
        Me.Control_interrogacion_P05_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P05_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P05_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P05_05.Location = New System.Drawing.Point(194, 232)
        Me.Control_interrogacion_P05_05.mensaxe = "Uno si la superficie total construida está comprendida entre 5.000 y 10.000 m².Un" & _
            "o más por cada 10.000 m² adicionales o fracción."
        Me.Control_interrogacion_P05_05.Name = "Control_interrogacion_P05_05"
        Me.Control_interrogacion_P05_05.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P05_05.TabIndex = 134
        '
        'Control_interrogacion_P05_04
        '
        Me.Control_interrogacion_P05_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P05_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P05_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P05_04.Location = New System.Drawing.Point(194, 182)
        Me.Control_interrogacion_P05_04.mensaxe = "Si la superficie construida excede de 2.000 m², detectores en zonas de riesgo alto" & _
            " conforme al capítulo 2 de la Sección 1 de este DB. Si excede de 5.000 m², en to" & _
            "do el edificio"
        Me.Control_interrogacion_P05_04.Name = "Control_interrogacion_P05_04"
        Me.Control_interrogacion_P05_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P05_04.TabIndex = 133
        '
        'Control_advertencia_P05_03
        '
        Me.Control_advertencia_P05_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P05_03.Location = New System.Drawing.Point(146, 126)
        Me.Control_advertencia_P05_03.mensaxe = "ADVERTENCIA: ""Es necesario un sistema de alarma si la superficie construida exced" & _
            "e de 1.000 m²"""
        Me.Control_advertencia_P05_03.Name = "Control_advertencia_P05_03"
        Me.Control_advertencia_P05_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P05_03.TabIndex = 132
        Me.Control_advertencia_P05_03.Visible = False
        '
        'Control_advertencia_P05_02
        '
        Me.Control_advertencia_P05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P05_02.Location = New System.Drawing.Point(146, 76)
        Me.Control_advertencia_P05_02.mensaxe = "ADVERTENCIA: ""Es necesaria al menos una columna seca si la altura de evacuación e" & _
            "xcede de 24 m"""
        Me.Control_advertencia_P05_02.Name = "Control_advertencia_P05_02"
        Me.Control_advertencia_P05_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P05_02.TabIndex = 131
        Me.Control_advertencia_P05_02.Visible = False
        '
        'Control_interrogacion_P05_03
        '
        Me.Control_interrogacion_P05_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P05_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P05_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P05_03.Location = New System.Drawing.Point(194, 122)
        Me.Control_interrogacion_P05_03.mensaxe = "Si la superficie construida excede de 1.000 m²."
        Me.Control_interrogacion_P05_03.Name = "Control_interrogacion_P05_03"
        Me.Control_interrogacion_P05_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P05_03.TabIndex = 130
        '
        'Control_interrogacion_P05_02
        '
        Me.Control_interrogacion_P05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P05_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P05_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P05_02.Location = New System.Drawing.Point(194, 74)
        Me.Control_interrogacion_P05_02.mensaxe = "Si, si la altura de evacuación excede de 24 m."
        Me.Control_interrogacion_P05_02.Name = "Control_interrogacion_P05_02"
        Me.Control_interrogacion_P05_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P05_02.TabIndex = 129
        '
        'Control_interrogacion_P05_01
        '
        Me.Control_interrogacion_P05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P05_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P05_01.Location = New System.Drawing.Point(194, 24)
        Me.Control_interrogacion_P05_01.mensaxe = "Si, si la superficie construida excede de 2.000 m²."
        Me.Control_interrogacion_P05_01.Name = "Control_interrogacion_P05_01"
        Me.Control_interrogacion_P05_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P05_01.TabIndex = 128
        '
        'Control_advertencia_P05_01
        '
        Me.Control_advertencia_P05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P05_01.Location = New System.Drawing.Point(146, 28)
        Me.Control_advertencia_P05_01.mensaxe = "ADVERTENCIA: ""Es necesaria al menos una boca de incendio, si la superficie constr" & _
            "uida excede de 2.000 m²"""
        Me.Control_advertencia_P05_01.Name = "Control_advertencia_P05_01"
        Me.Control_advertencia_P05_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P05_01.TabIndex = 127
        Me.Control_advertencia_P05_01.Visible = False
        '
        'Ccf_P05_05
        '
        Me.Ccf_P05_05.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P05_05.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P05_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P05_05.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P05_05.Location = New System.Drawing.Point(32, 234)
        Me.Ccf_P05_05.Name = "Ccf_P05_05"
        Me.Ccf_P05_05.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P05_05.TabIndex = 122
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(32, 212)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel2.TabIndex = 121
        Me.LinkLabel2.Text = "Hidrantes exteriores"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P05_03
        '
        Me.Control_informacion_P05_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P05_03.Location = New System.Drawing.Point(4, 208)
        Me.Control_informacion_P05_03.Name = "Control_informacion_P05_03"
        Me.Control_informacion_P05_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P05_03.TabIndex = 120
        '
        'Ccf_P05_04
        '
        Me.Ccf_P05_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P05_04.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P05_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P05_04.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P05_04.Location = New System.Drawing.Point(32, 184)
        Me.Ccf_P05_04.Name = "Ccf_P05_04"
        Me.Ccf_P05_04.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P05_04.TabIndex = 118
        '
        'LinkLabel17
        '
        Me.LinkLabel17.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel17.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel17.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel17.Location = New System.Drawing.Point(32, 152)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(188, 30)
        Me.LinkLabel17.TabIndex = 117
        Me.LinkLabel17.Text = "Sistema de detección de incendio"
        Me.LinkLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P05_03
        '
        Me.Ccf_P05_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P05_03.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P05_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P05_03.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P05_03.Location = New System.Drawing.Point(32, 126)
        Me.Ccf_P05_03.Name = "Ccf_P05_03"
        Me.Ccf_P05_03.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P05_03.TabIndex = 114
        '
        'LinkLabel18
        '
        Me.LinkLabel18.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel18.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel18.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel18.Location = New System.Drawing.Point(32, 104)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel18.TabIndex = 113
        Me.LinkLabel18.Text = "Sistema de alarma"
        Me.LinkLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P05_02
        '
        Me.Ccf_P05_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P05_02.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P05_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P05_02.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P05_02.Location = New System.Drawing.Point(32, 76)
        Me.Ccf_P05_02.Name = "Ccf_P05_02"
        Me.Ccf_P05_02.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P05_02.TabIndex = 110
        '
        'LinkLabel19
        '
        Me.LinkLabel19.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel19.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel19.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel19.Location = New System.Drawing.Point(32, 54)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel19.TabIndex = 109
        Me.LinkLabel19.Text = "Columna seca"
        Me.LinkLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P05_02
        '
        Me.Control_informacion_P05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P05_02.Location = New System.Drawing.Point(4, 50)
        Me.Control_informacion_P05_02.Name = "Control_informacion_P05_02"
        Me.Control_informacion_P05_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P05_02.TabIndex = 108
        '
        'Ccf_P05_01
        '
        Me.Ccf_P05_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P05_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P05_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P05_01.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P05_01.Location = New System.Drawing.Point(32, 26)
        Me.Ccf_P05_01.Name = "Ccf_P05_01"
        Me.Ccf_P05_01.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P05_01.TabIndex = 106
        '
        'LinkLabel20
        '
        Me.LinkLabel20.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel20.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel20.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel20.Location = New System.Drawing.Point(32, 5)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel20.TabIndex = 105
        Me.LinkLabel20.Text = "Bocas de incendio"
        Me.LinkLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P05_01
        '
        Me.Control_informacion_P05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P05_01.Location = New System.Drawing.Point(4, 2)
        Me.Control_informacion_P05_01.Name = "Control_informacion_P05_01"
        Me.Control_informacion_P05_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P05_01.TabIndex = 104
        '
        'Pnl_04_ResidencialVivenda
        '
        Me.Pnl_04_ResidencialVivenda.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Control_advertencia_P04_01)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Control_advertencia_P04_04)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Control_advertencia_P04_03)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Control_interrogacion_P04_04)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Control_interrogacion_P04_03)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Control_interrogacion_P04_02)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Control_interrogacion_P04_01)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Control_advertencia_P04_02)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Ccf_P04_04)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.LinkLabel13)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Control_informacion_P04_03)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Ccf_P04_03)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.LinkLabel14)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Control_informacion_P04_02)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Ccf_P04_02)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.LinkLabel15)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Ccf_P04_01)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.LinkLabel16)
        Me.Pnl_04_ResidencialVivenda.Controls.Add(Me.Control_informacion_P04_01)
        Me.Pnl_04_ResidencialVivenda.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_04_ResidencialVivenda.Location = New System.Drawing.Point(-1, 40)
        Me.Pnl_04_ResidencialVivenda.Name = "Pnl_04_ResidencialVivenda"
        Me.Pnl_04_ResidencialVivenda.Size = New System.Drawing.Size(225, 376)
        Me.Pnl_04_ResidencialVivenda.TabIndex = 115
        Me.Pnl_04_ResidencialVivenda.Visible = False
        '
        'Control_advertencia_P04_01
        '
        Me.Control_advertencia_P04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_01.Location = New System.Drawing.Point(146, 28)
        Me.Control_advertencia_P04_01.mensaxe = "ADVERTENCIA: ""La columna seca es necesaria pues la altura de evacuación excede de" & _
            " 24 m."""
        Me.Control_advertencia_P04_01.Name = "Control_advertencia_P04_01"
        Me.Control_advertencia_P04_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P04_01.TabIndex = 134
        Me.Control_advertencia_P04_01.Visible = False
        '
        'Control_advertencia_P04_04
        '
        Me.Control_advertencia_P04_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_04.Location = New System.Drawing.Point(146, 188)
        Me.Control_advertencia_P04_04.mensaxe = "ADVERTENCIA: ""Es necesario al menos un hidrante exterior pues la superficie es sup" & _
            "erior a 5000 m²."""
        Me.Control_advertencia_P04_04.Name = "Control_advertencia_P04_04"
        Me.Control_advertencia_P04_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P04_04.TabIndex = 133
        Me.Control_advertencia_P04_04.Visible = False
        '
        'Control_advertencia_P04_03
        '
        Me.Control_advertencia_P04_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_03.Location = New System.Drawing.Point(146, 136)
        Me.Control_advertencia_P04_03.mensaxe = "ADVERTENCIA: ""El ascensor de emergencia es necesario pues la altura de evacuación" & _
            " excede de 35 m."""
        Me.Control_advertencia_P04_03.Name = "Control_advertencia_P04_03"
        Me.Control_advertencia_P04_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P04_03.TabIndex = 132
        Me.Control_advertencia_P04_03.Visible = False
        '
        'Control_interrogacion_P04_04
        '
        Me.Control_interrogacion_P04_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P04_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P04_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P04_04.Location = New System.Drawing.Point(194, 186)
        Me.Control_interrogacion_P04_04.mensaxe = "Uno si la superficie total construida esté comprendida entre 5.000 y 10.000 m².Un" & _
            "o más por cada 10.000 m² adicionales o fracción."
        Me.Control_interrogacion_P04_04.Name = "Control_interrogacion_P04_04"
        Me.Control_interrogacion_P04_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P04_04.TabIndex = 131
        '
        'Control_interrogacion_P04_03
        '
        Me.Control_interrogacion_P04_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

End Class
