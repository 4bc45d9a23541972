Partial Class Control_dotacions
    Inherits System.Windows.Forms.UserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
    
        Me.LinkLabel8.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel8.Location = New System.Drawing.Point(32, 5)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel8.TabIndex = 105
        Me.LinkLabel8.Text = "Extintor portátil"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pnl_01_Xeral
        '
        Me.Pnl_01_Xeral.Controls.Add(Me.Control_informacion_P01_01)
        Me.Pnl_01_Xeral.Controls.Add(Me.Control_advertencia_P01_03)
        Me.Pnl_01_Xeral.Controls.Add(Me.Control_advertencia_P01_02)
        Me.Pnl_01_Xeral.Controls.Add(Me.Ctrl_interrogacion_P01_04)
        Me.Pnl_01_Xeral.Controls.Add(Me.Ctrl_interrogacion_P01_03)
        Me.Pnl_01_Xeral.Controls.Add(Me.Ctrl_interrogacion_P01_02)
        Me.Pnl_01_Xeral.Controls.Add(Me.Ctrl_interrogacion_P01_01)
        Me.Pnl_01_Xeral.Controls.Add(Me.Control_advertencia_P01_01)
        Me.Pnl_01_Xeral.Controls.Add(Me.Ccf_P01_04)
        Me.Pnl_01_Xeral.Controls.Add(Me.Lkl_P01_04)
        Me.Pnl_01_Xeral.Controls.Add(Me.Ccf_P01_03)
        Me.Pnl_01_Xeral.Controls.Add(Me.Lkl_P01_03)
        Me.Pnl_01_Xeral.Controls.Add(Me.Ccf_P01_02)
        Me.Pnl_01_Xeral.Controls.Add(Me.Lkl_P01_02)
        Me.Pnl_01_Xeral.Controls.Add(Me.Ccf_P01_01)
        Me.Pnl_01_Xeral.Controls.Add(Me.Lkl_P01_01)
        Me.Pnl_01_Xeral.Location = New System.Drawing.Point(-1, 40)
        Me.Pnl_01_Xeral.Name = "Pnl_01_Xeral"
        Me.Pnl_01_Xeral.Size = New System.Drawing.Size(225, 376)
        Me.Pnl_01_Xeral.TabIndex = 112
        Me.Pnl_01_Xeral.Visible = False
        '
        'Control_informacion_P01_01
        '
        Me.Control_informacion_P01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P01_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P01_01.Location = New System.Drawing.Point(4, 62)
        Me.Control_informacion_P01_01.Name = "Control_informacion_P01_01"
        Me.Control_informacion_P01_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P01_01.TabIndex = 108
        '
        'Control_advertencia_P01_03
        '
        Me.Control_advertencia_P01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P01_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P01_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P01_03.Location = New System.Drawing.Point(146, 198)
        Me.Control_advertencia_P01_03.mensaxe = "ADVERTENCIA: ""La instalación automática de extinción es necesaria pues la altura" & _
            " de evacuación descendente excede de 80 m."""
        Me.Control_advertencia_P01_03.Name = "Control_advertencia_P01_03"
        Me.Control_advertencia_P01_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P01_03.TabIndex = 126
        Me.Control_advertencia_P01_03.Visible = False
        '
        'Control_advertencia_P01_02
        '
        Me.Control_advertencia_P01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P01_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P01_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P01_02.Location = New System.Drawing.Point(146, 138)
        Me.Control_advertencia_P01_02.mensaxe = "ADVERTENCIA: ""Los hidrantes exterires es necesario pues la altura de evacuación d" & _
            "escendente excede de 28 m o si la ascendente excede de 6 m"""
        Me.Control_advertencia_P01_02.Name = "Control_advertencia_P01_02"
        Me.Control_advertencia_P01_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P01_02.TabIndex = 125
        Me.Control_advertencia_P01_02.Visible = False
        '
        'Ctrl_interrogacion_P01_04
        '
        Me.Ctrl_interrogacion_P01_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Ctrl_interrogacion_P01_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Ctrl_interrogacion_P01_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_interrogacion_P01_04.Location = New System.Drawing.Point(194, 196)
        Me.Ctrl_interrogacion_P01_04.mensaxe = "Salvo otra indicación en relación con el uso, en todo edificio cuya altura de evac" & _
            "uación exceda de 80 m. En cocinas en las que la potencia instalada exceda de 20 k" & _
            "W en uso Hospitalario o Residencial Público o de 50 kW en cualquier otro uso (Par" & _
            "a la determinación de la potencia instalada sólo se considerarán los aparatos des" & _
            "tinados a la preparación de alimentos Las freidoras y las sartenes basculantes se" & _
            " computarán a razón de 1 kW por cada litro de capacidad, independientemente de la" & _
            " potencia que tengan. La eficacia del sistema debe quedar asegurada teniendo en c" & _
            "uenta la actuación del sistema de extracción de humos). En centros de transformac" & _
            "ión cuyos aparatos tengan aislamiento dieléctrico con punto de inflamación menor " & _
            "que 300 ºC y potencia instalada mayor que 1.000 kVA en cada aparato o mayor que 4" & _
            ".000 kVA en el conjunto de los aparatos. Si el centro está integrado en un edifici" & _
            "o de uso Pública Concurrencia y tiene acceso desde el interior del edificio, dicha" & _
            "s potencias son 630 kVA y 2.520 kVA respectivamente."
        Me.Ctrl_interrogacion_P01_04.Name = "Ctrl_interrogacion_P01_04"
        Me.Ctrl_interrogacion_P01_04.Size = New System.Drawing.Size(26, 26)
        Me.Ctrl_interrogacion_P01_04.TabIndex = 124
        '
        'Ctrl_interrogacion_P01_03
        '
        Me.Ctrl_interrogacion_P01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Ctrl_interrogacion_P01_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Ctrl_interrogacion_P01_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_interrogacion_P01_03.Location = New System.Drawing.Point(194, 136)
        Me.Ctrl_interrogacion_P01_03.mensaxe = "Si la altura de evacuación descendente exceda de 28 m o si la ascendente excede 6" & _
            " m, así como en establecimientos de densidad de ocupación mayor que 1 persona ca" & _
            "da 5 m² y cuya superficie construida está comprendida entre 2.000 y 10.000 m².Al " & _
            "menos un hidrante hasta 10.000 m² de superficie construida y uno más por cada10." & _
            "000 m² adicionales o fracción. (Para el cómputo de la dotación que se establece s" & _
            "e pueden considerar los hidrantes que se encuentran en la vía pública a menos de " & _
            "100 de la fachada accesible del edificio."
        Me.Ctrl_interrogacion_P01_03.Name = "Ctrl_interrogacion_P01_03"
        Me.Ctrl_interrogacion_P01_03.Size = New System.Drawing.Size(26, 26)
        Me.Ctrl_interrogacion_P01_03.TabIndex = 123
        '
        'Ctrl_interrogacion_P01_02
        '
        Me.Ctrl_interrogacion_P01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Ctrl_interrogacion_P01_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Ctrl_interrogacion_P01_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_interrogacion_P01_02.Location = New System.Drawing.Point(194, 86)
        Me.Ctrl_interrogacion_P01_02.mensaxe = "En las plantas cuya altura de evacuación exceda de 50 m."
        Me.Ctrl_interrogacion_P01_02.Name = "Ctrl_interrogacion_P01_02"
        Me.Ctrl_interrogacion_P01_02.Size = New System.Drawing.Size(26, 26)
        Me.Ctrl_interrogacion_P01_02.TabIndex = 122
        '
        'Ctrl_interrogacion_P01_01
        '
        Me.Ctrl_interrogacion_P01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Ctrl_interrogacion_P01_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Ctrl_interrogacion_P01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_interrogacion_P01_01.Location = New System.Drawing.Point(194, 36)
        Me.Ctrl_interrogacion_P01_01.mensaxe = "A 15 m de recorrido en cada planta, como máximo, desde todo origen de evacuación." & _
            " Entendemos que como es a 15 m de recorrido en cada planta, el interior de las vi" & _
            "viendas unifamiliares está exento."
        Me.Ctrl_interrogacion_P01_01.Name = "Ctrl_interrogacion_P01_01"
        Me.Ctrl_interrogacion_P01_01.Size = New System.Drawing.Size(26, 26)
        Me.Ctrl_interrogacion_P01_01.TabIndex = 121
        '
        'Control_advertencia_P01_01
        '
        Me.Control_advertencia_P01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P01_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P01_01.Location = New System.Drawing.Point(146, 88)
        Me.Control_advertencia_P01_01.mensaxe = "ADVERTENCIA: ""La altura de evacuación excede de 50 m y es necesario un ascensor " & _
            "de emergencia"""
        Me.Control_advertencia_P01_01.Name = "Control_advertencia_P01_01"
        Me.Control_advertencia_P01_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P01_01.TabIndex = 120
        Me.Control_advertencia_P01_01.Visible = False
        '
        'Ccf_P01_04
        '
        Me.Ccf_P01_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P01_04.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P01_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P01_04.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P01_04.Location = New System.Drawing.Point(32, 198)
        Me.Ccf_P01_04.Name = "Ccf_P01_04"
        Me.Ccf_P01_04.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P01_04.TabIndex = 118
        Me.Ccf_P01_04.Text = "Si"
        '
        'Lkl_P01_04
        '
        Me.Lkl_P01_04.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P01_04.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_P01_04.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_P01_04.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P01_04.Location = New System.Drawing.Point(32, 166)
        Me.Lkl_P01_04.Name = "Lkl_P01_04"
        Me.Lkl_P01_04.Size = New System.Drawing.Size(188, 30)
        Me.Lkl_P01_04.TabIndex = 117
        Me.Lkl_P01_04.Text = "Instalación automática de extinción"
        Me.Lkl_P01_04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P01_03
        '
        Me.Ccf_P01_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P01_03.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P01_03.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P01_03.Location = New System.Drawing.Point(32, 138)
        Me.Ccf_P01_03.Name = "Ccf_P01_03"
        Me.Ccf_P01_03.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P01_03.TabIndex = 114
        Me.Ccf_P01_03.Text = "Si"
        '
        'Lkl_P01_03
        '
        Me.Lkl_P01_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P01_03.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_P01_03.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_P01_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P01_03.Location = New System.Drawing.Point(32, 116)
        Me.Lkl_P01_03.Name = "Lkl_P01_03"
        Me.Lkl_P01_03.Size = New System.Drawing.Size(188, 20)
        Me.Lkl_P01_03.TabIndex = 113
        Me.Lkl_P01_03.Text = "Hidrantes exteriores"
        Me.Lkl_P01_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P01_02
        '
        Me.Ccf_P01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P01_02.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P01_02.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P01_02.Location = New System.Drawing.Point(32, 88)
        Me.Ccf_P01_02.Name = "Ccf_P01_02"
        Me.Ccf_P01_02.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P01_02.TabIndex = 110
        Me.Ccf_P01_02.Text = "Si"
        '
        'Lkl_P01_02
        '
        Me.Lkl_P01_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P01_02.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_P01_02.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_P01_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P01_02.Location = New System.Drawing.Point(32, 66)
        Me.Lkl_P01_02.Name = "Lkl_P01_02"
        Me.Lkl_P01_02.Size = New System.Drawing.Size(188, 20)
        Me.Lkl_P01_02.TabIndex = 109
        Me.Lkl_P01_02.Text = "Ascensor de emergencia"
        Me.Lkl_P01_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P01_01
        '
        Me.Ccf_P01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P01_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P01_01.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P01_01.Location = New System.Drawing.Point(32, 38)
        Me.Ccf_P01_01.Name = "Ccf_P01_01"
        Me.Ccf_P01_01.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P01_01.TabIndex = 106
        Me.Ccf_P01_01.Text = "Si"
        '
        'Lkl_P01_01
        '
        Me.Lkl_P01_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P01_01.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_P01_01.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_P01_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P01_01.Location = New System.Drawing.Point(32, 5)
        Me.Lkl_P01_01.Name = "Lkl_P01_01"
        Me.Lkl_P01_01.Size = New System.Drawing.Size(188, 30)
        Me.Lkl_P01_01.TabIndex = 105
        Me.Lkl_P01_01.Text = "Extintor portátil. De eficacia 21ª – 113B"
        Me.Lkl_P01_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pnl_P10_aparcamiento
        '
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Control_advertencia_P10_03)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Control_advertencia_P10_01)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Control_interrogacion_P10_06)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Control_interrogacion_P10_05)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Control_advertencia_P10_02)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Control_interrogacion_P10_04)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Control_interrogacion_P10_02)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Control_interrogacion_P10_01)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Ccf_P10_05)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.LinkLabel34)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Ccf_P10_04)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.LinkLabel29)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Control_informacion_P10_03)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Ccf_P10_03)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.LinkLabel30)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Ccf_P10_02)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.LinkLabel32)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Control_informacion_P10_02)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Ccf_P10_01)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.LinkLabel33)
        Me.Pnl_P10_aparcamiento.Controls.Add(Me.Control_informacion_P10_01)
        Me.Pnl_P10_aparcamiento.Location = New System.Drawing.Point(-1, 40)
        Me.Pnl_P10_aparcamiento.Name = "Pnl_P10_aparcamiento"
        Me.Pnl_P10_aparcamiento.Size = New System.Drawing.Size(225, 376)
        Me.Pnl_P10_aparcamiento.TabIndex = 121
        Me.Pnl_P10_aparcamiento.Visible = False
        '
        'Control_advertencia_P10_03
        '
        Me.Control_advertencia_P10_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P10_03.Location = New System.Drawing.Point(146, 136)
        Me.Control_advertencia_P10_03.mensaxe = "ADVERTENCIA: ""Es necesario un sistema de detección de incendio en aparcamientos c" & _
            "onvencionales cuya superficie construida exceda de 500 m²"""
        Me.Control_advertencia_P10_03.Name = "Control_advertencia_P10_03"
        Me.Control_advertencia_P10_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P10_03.TabIndex = 169
        Me.Control_advertencia_P10_03.Visible = False
        '
        'Control_advertencia_P10_01
        '
        Me.Control_advertencia_P10_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P10_01.Location = New System.Drawing.Point(146, 28)
        Me.Control_advertencia_P10_01.mensaxe = "ADVERTENCIA: ""Es necesaria al menos una boca de incendio si la superfice construi" & _
            "da excede de 500 m²"""
        Me.Control_advertencia_P10_01.Name = "Control_advertencia_P10_01"
        Me.Control_advertencia_P10_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P10_01.TabIndex = 168
        Me.Control_advertencia_P10_01.Visible = False
        '
        'Control_interrogacion_P10_06
        '
        Me.Control_interrogacion_P10_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P10_06.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P10_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P10_06.Location = New System.Drawing.Point(194, 246)
        Me.Control_interrogacion_P10_06.mensaxe = "En todo aparcamiento robotizado."
        Me.Control_interrogacion_P10_06.Name = "Control_interrogacion_P10_06"
        Me.Control_interrogacion_P10_06.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P10_06.TabIndex = 167
        '
        'Control_interrogacion_P10_05
        '
        Me.Control_interrogacion_P10_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P10_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P10_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P10_05.Location = New System.Drawing.Point(194, 186)
        Me.Control_interrogacion_P10_05.mensaxe = "Uno si la superficie construida está comprendida entre 1.000 y 10.000 m² y uno más" & _
            " cada 10.000 m² más o fracción."
        Me.Control_interrogacion_P10_05.Name = "Control_interrogacion_P10_05"
        Me.Control_interrogacion_P10_05.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P10_05.TabIndex = 165
        '
        'Control_advertencia_P10_02
        '
        Me.Control_advertencia_P10_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P10_02.Location = New System.Drawing.Point(146, 188)
        Me.Control_advertencia_P10_02.mensaxe = "ADVERTENCIA: ""Son necesarios hidrantes exteriores si la superficie construida exc" & _
            "ede de 1.000 m²"""
        Me.Control_advertencia_P10_02.Name = "Control_advertencia_P10_02"
        Me.Control_advertencia_P10_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P10_02.TabIndex = 164
        Me.Control_advertencia_P10_02.Visible = False
        '
        'Control_interrogacion_P10_04
        '
        Me.Control_interrogacion_P10_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P10_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P10_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P10_04.Location = New System.Drawing.Point(194, 136)
        Me.Control_interrogacion_P10_04.mensaxe = "En aparcamientos convencionales cuya superficie construida exceda de 500 m².(El si" & _
            "stema dispondrá al menos de detectores de incendio.)Los aparcamientos robotizados" & _
            " dispondrán de pulsadores de alarma en todo caso."
        Me.Control_interrogacion_P10_04.Name = "Control_interrogacion_P10_04"
        Me.Control_interrogacion_P10_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P10_04.TabIndex = 163
        '
        'Control_interrogacion_P10_02
        '
        Me.Control_interrogacion_P10_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P10_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P10_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P10_02.Location = New System.Drawing.Point(194, 76)
        Me.Control_interrogacion_P10_02.mensaxe = "Si, si la altura de evacuación excede de 15 m."
        Me.Control_interrogacion_P10_02.Name = "Control_interrogacion_P10_02"
        Me.Control_interrogacion_P10_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P10_02.TabIndex = 159
        '
        'Control_interrogacion_P10_01
        '
        Me.Control_interrogacion_P10_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P10_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P10_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P10_01.Location = New System.Drawing.Point(194, 26)
        Me.Control_interrogacion_P10_01.mensaxe = "Si, si la superficie construida excede de 500 m². Se excluyen los aparcamientos ro" & _
            "botizados."
        Me.Control_interrogacion_P10_01.Name = "Control_interrogacion_P10_01"
        Me.Control_interrogacion_P10_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P10_01.TabIndex = 158
        '
        'Ccf_P10_05
        '
        Me.Ccf_P10_05.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P10_05.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P10_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P10_05.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P10_05.Location = New System.Drawing.Point(32, 248)
        Me.Ccf_P10_05.Name = "Ccf_P10_05"
        Me.Ccf_P10_05.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P10_05.TabIndex = 127
        '
        'LinkLabel34
        '
        Me.LinkLabel34.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel34.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel34.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel34.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel34.Location = New System.Drawing.Point(32, 216)
        Me.LinkLabel34.Name = "LinkLabel34"
        Me.LinkLabel34.Size = New System.Drawing.Size(188, 30)
        Me.LinkLabel34.TabIndex = 125
        Me.LinkLabel34.Text = "Instalación automática de extinción"
        Me.LinkLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P10_04
        '
        Me.Ccf_P10_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P10_04.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P10_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P10_04.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P10_04.Location = New System.Drawing.Point(32, 188)
        Me.Ccf_P10_04.Name = "Ccf_P10_04"
        Me.Ccf_P10_04.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P10_04.TabIndex = 122
        '
        'LinkLabel29
        '
        Me.LinkLabel29.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel29.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel29.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel29.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel29.Location = New System.Drawing.Point(32, 166)
        Me.LinkLabel29.Name = "LinkLabel29"
        Me.LinkLabel29.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel29.TabIndex = 121
        Me.LinkLabel29.Text = "Hidrantes exteriores"
        Me.LinkLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P10_03
        '
        Me.Control_informacion_P10_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P10_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P10_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P10_03.Location = New System.Drawing.Point(4, 162)
        Me.Control_informacion_P10_03.Name = "Control_informacion_P10_03"
        Me.Control_informacion_P10_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P10_03.TabIndex = 120
        '
        'Ccf_P10_03
        '
        Me.Ccf_P10_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P10_03.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P10_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P10_03.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P10_03.Location = New System.Drawing.Point(32, 138)
        Me.Ccf_P10_03.Name = "Ccf_P10_03"
        Me.Ccf_P10_03.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P10_03.TabIndex = 118
        '
        'LinkLabel30
        '
        Me.LinkLabel30.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel30.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel30.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel30.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel30.Location = New System.Drawing.Point(32, 106)
        Me.LinkLabel30.Name = "LinkLabel30"
        Me.LinkLabel30.Size = New System.Drawing.Size(188, 30)
        Me.LinkLabel30.TabIndex = 117
        Me.LinkLabel30.Text = "Sistema de detección de incendio"
        Me.LinkLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P10_02
        '
        Me.Ccf_P10_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P10_02.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P10_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P10_02.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P10_02.Location = New System.Drawing.Point(32, 78)
        Me.Ccf_P10_02.Name = "Ccf_P10_02"
        Me.Ccf_P10_02.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P10_02.TabIndex = 110
        '
        'LinkLabel32
        '
        Me.LinkLabel32.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel32.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel32.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel32.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel32.Location = New System.Drawing.Point(32, 56)
        Me.LinkLabel32.Name = "LinkLabel32"
        Me.LinkLabel32.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel32.TabIndex = 109
        Me.LinkLabel32.Text = "Columna seca"
        Me.LinkLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P10_02
        '
        Me.Control_informacion_P10_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P10_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P10_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P10_02.Location = New System.Drawing.Point(4, 52)
        Me.Control_informacion_P10_02.Name = "Control_informacion_P10_02"
        Me.Control_informacion_P10_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P10_02.TabIndex = 108
        '
        'Ccf_P10_01
        '
        Me.Ccf_P10_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P10_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P10_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P10_01.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P10_01.Location = New System.Drawing.Point(32, 26)
        Me.Ccf_P10_01.Name = "Ccf_P10_01"
        Me.Ccf_P10_01.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P10_01.TabIndex = 106
        '
        'LinkLabel33
        '
        Me.LinkLabel33.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel33.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel33.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel33.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel33.Location = New System.Drawing.Point(32, 5)
        Me.LinkLabel33.Name = "LinkLabel33"
        Me.LinkLabel33.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel33.TabIndex = 105
        Me.LinkLabel33.Text = "Bocas de incendio"
        Me.LinkLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P10_01
        '
        Me.Control_informacion_P10_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P10_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P10_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P10_01.Location = New System.Drawing.Point(4, 2)
        Me.Control_informacion_P10_01.Name = "Control_informacion_P10_01"
        Me.Control_informacion_P10_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P10_01.TabIndex = 104
        '
        'Control_dotacions
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel_01)
        Me.Controls.Add(Me.TransPanel_02)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_dotacions"
        Me.Size = New System.Drawing.Size(793, 422)
        Me.Panel_01.ResumeLayout(False)
        Me.TransPanel_02.ResumeLayout(False)
        Me.Pnl_08_ResidencialPublico.ResumeLayout(False)
        Me.Pnl_07_Hospitalario.ResumeLayout(False)
        Me.Pnl_05_Administrativo_Docente_PublicaConcurrencia.ResumeLayout(False)
        Me.Pnl_04_ResidencialVivenda.ResumeLayout(False)
        Me.Pnl_03_LocaisRiscoAlto.ResumeLayout(False)
        Me.Pnl_09_Comercial.ResumeLayout(False)
        Me.Pnl_02_LocaisRiscoBaixoMedio.ResumeLayout(False)
        Me.Pnl_01_Xeral.ResumeLayout(False)
        Me.Pnl_P10_aparcamiento.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
