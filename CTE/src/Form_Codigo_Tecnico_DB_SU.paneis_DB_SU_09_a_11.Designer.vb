Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        
        'Radio_P08_01_No
        '
        Me.Radio_P08_01_No.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P08_01_No.TabIndex = 64
        Me.Radio_P08_01_No.Tag = "2"
        Me.Radio_P08_01_No.Text = "No"
        '
        'CAdvertencia_P08_01
        '
        Me.CAdvertencia_P08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P08_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P08_01.Location = New System.Drawing.Point(350, 181)
        Me.CAdvertencia_P08_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P08_01.Name = "CAdvertencia_P08_01"
        Me.CAdvertencia_P08_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P08_01.TabIndex = 4
        Me.CAdvertencia_P08_01.Visible = False
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(16, 34)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 16)
        Me.Label22.TabIndex = 136
        Me.Label22.Text = "a)"
        '
        'Panel_DB_SU_09
        '
        Me.Panel_DB_SU_09.BackColor = System.Drawing.Color.White
        Me.Panel_DB_SU_09.Controls.Add(Me.Label35)
        Me.Panel_DB_SU_09.Controls.Add(Me.Groupb125)
        Me.Panel_DB_SU_09.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_09.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_09.Name = "Panel_DB_SU_09"
        Me.Panel_DB_SU_09.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_09.TabIndex = 353
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(5, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(807, 40)
        Me.Label35.TabIndex = 128
        Me.Label35.Text = "Escaleras y rampas (artículo 4). Sección SU 1 Seguridad frente al riesgo de caída" & _
            "s"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb125
        '
        Me.Groupb125.BackColor = System.Drawing.Color.White
        Me.Groupb125.BorderColor = System.Drawing.Color.Black
        Me.Groupb125.Controls.Add(Me.Groupb6)
        Me.Groupb125.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb125.Location = New System.Drawing.Point(4, 60)
        Me.Groupb125.Name = "Groupb125"
        Me.Groupb125.Size = New System.Drawing.Size(809, 456)
        Me.Groupb125.TabIndex = 146
        Me.Groupb125.TabStop = False
        Me.Groupb125.Text = "Escaleras de uso general (artículo 4.2)(Continuación)"
        '
        'Groupb6
        '
        Me.Groupb6.BorderColor = System.Drawing.Color.Black
        Me.Groupb6.Controls.Add(Me.TPanel_P09_02_01)
        Me.Groupb6.Controls.Add(Me.TPanel_P09_01_01)
        Me.Groupb6.Controls.Add(Me.TPanel_P09_02)
        Me.Groupb6.Controls.Add(Me.TPanel_P09_01)
        Me.Groupb6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb6.Location = New System.Drawing.Point(4, 25)
        Me.Groupb6.Name = "Groupb6"
        Me.Groupb6.Size = New System.Drawing.Size(801, 426)
        Me.Groupb6.TabIndex = 136
        Me.Groupb6.TabStop = False
        Me.Groupb6.Text = "Mesetas (artículo 4.2.3)"
        '
        'TPanel_P09_02_01
        '
        Me.TPanel_P09_02_01.Alto_fijo = 167
        Me.TPanel_P09_02_01.Ancho_fijo = 379
        Me.TPanel_P09_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P09_02_01.Controls.Add(Me.Groupb14)
        Me.TPanel_P09_02_01.DATO10 = Nothing
        Me.TPanel_P09_02_01.DATO11 = Nothing
        Me.TPanel_P09_02_01.DATO11a = Nothing
        Me.TPanel_P09_02_01.DATO12 = Nothing
        Me.TPanel_P09_02_01.DATO3 = Nothing
        Me.TPanel_P09_02_01.DATO8 = Nothing
        Me.TPanel_P09_02_01.DATO9 = Nothing
        Me.TPanel_P09_02_01.Location = New System.Drawing.Point(419, 251)
        Me.TPanel_P09_02_01.Name = "TPanel_P09_02_01"
        Me.TPanel_P09_02_01.Size = New System.Drawing.Size(379, 167)
        Me.TPanel_P09_02_01.TabIndex = 134
        '
        'Groupb14
        '
        Me.Groupb14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb14.Controls.Add(Me.CInformacion_P09_01)
        Me.Groupb14.Controls.Add(Me.Label41)
        Me.Groupb14.Controls.Add(Me.Label42)
        Me.Groupb14.Controls.Add(Me.LinkLabel10)
        Me.Groupb14.Controls.Add(Me.LinkLabel13)
        Me.Groupb14.Controls.Add(Me.Label45)
        Me.Groupb14.Controls.Add(Me.CAdvertencia_P09_02)
        Me.Groupb14.Controls.Add(Me.Radio_P09_02_Si_Si)
        Me.Groupb14.Controls.Add(Me.Radio_P09_02_Si_No)
        Me.Groupb14.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb14.Name = "Groupb14"
        Me.Groupb14.Size = New System.Drawing.Size(380, 175)
        Me.Groupb14.TabIndex = 136
        Me.Groupb14.TabStop = False
        Me.Groupb14.Text = Nothing
        '
        'CInformacion_P09_01
        '
        Me.CInformacion_P09_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P09_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P09_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P09_01.Location = New System.Drawing.Point(348, 12)
        Me.CInformacion_P09_01.Name = "CInformacion_P09_01"
        Me.CInformacion_P09_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P09_01.TabIndex = 147
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(16, 74)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(16, 16)
        Me.Label41.TabIndex = 146
        Me.Label41.Text = "-"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(16, 32)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(16, 16)
        Me.Label42.TabIndex = 145
        Me.Label42.Text = "-"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel10.LinkArea = New System.Windows.Forms.LinkArea(51, 0)
        Me.LinkLabel10.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel10.Location = New System.Drawing.Point(30, 74)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(340, 56)
        Me.LinkLabel10.TabIndex = 142
        Me.LinkLabel10.Text = "La zona delimitada por dicha anchura estará libre de obstáculos y sobre ella no ba" & _
            "rrerá el giro de apertura de ninguna puerta, excepto las de zonas de ocupación nu" & _
            "la definidas en el anejo SI A del DB SI."
        '
        'LinkLabel13
        '
        Me.LinkLabel13.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel13.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel13.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel13.Location = New System.Drawing.Point(30, 30)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(340, 44)
        Me.LinkLabel13.TabIndex = 141
        Me.LinkLabel13.Text = "Cuando exista un cambio de dirección entre dos tramos, la anchura de la escalera " & _
            "no se reducirá a lo largo de la meseta (véase figura 4.4). "
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(8, 12)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(360, 16)
        Me.Label45.TabIndex = 140
        Me.Label45.Text = "¿Se cumplen estas condiciones en el cambio de dirección?:"
        '
        'CAdvertencia_P09_02
        '
        Me.CAdvertencia_P09_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P09_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P09_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P09_02.Location = New System.Drawing.Point(350, 146)
        Me.CAdvertencia_P09_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir todas las condiciones""."
        Me.CAdvertencia_P09_02.Name = "CAdvertencia_P09_02"
        Me.CAdvertencia_P09_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P09_02.TabIndex = 4
        Me.CAdvertencia_P09_02.Visible = False
        '
        'Radio_P09_02_Si_Si
        '
        Me.Radio_P09_02_Si_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_02_Si_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_02_Si_Si.Checked = True
        Me.Radio_P09_02_Si_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_02_Si_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_02_Si_Si.Location = New System.Drawing.Point(16, 133)
        Me.Radio_P09_02_Si_Si.Name = "Radio_P09_02_Si_Si"
        Me.Radio_P09_02_Si_Si.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P09_02_Si_Si.TabIndex = 3
        Me.Radio_P09_02_Si_Si.TabStop = True
        Me.Radio_P09_02_Si_Si.Tag = "1"
        Me.Radio_P09_02_Si_Si.Text = "Si"
        '
        'Radio_P09_02_Si_No
        '
        Me.Radio_P09_02_Si_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_02_Si_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_02_Si_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_02_Si_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_02_Si_No.Location = New System.Drawing.Point(16, 150)
        Me.Radio_P09_02_Si_No.Name = "Radio_P09_02_Si_No"
        Me.Radio_P09_02_Si_No.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P09_02_Si_No.TabIndex = 2
        Me.Radio_P09_02_Si_No.Tag = "2"
        Me.Radio_P09_02_Si_No.Text = "No"
        '
        'TPanel_P09_01_01
        '
        Me.TPanel_P09_01_01.Alto_fijo = 210
        Me.TPanel_P09_01_01.Ancho_fijo = 379
        Me.TPanel_P09_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P09_01_01.Controls.Add(Me.Groupb16)
        Me.TPanel_P09_01_01.DATO10 = Nothing
        Me.TPanel_P09_01_01.DATO11 = Nothing
        Me.TPanel_P09_01_01.DATO11a = Nothing
        Me.TPanel_P09_01_01.DATO12 = Nothing
        Me.TPanel_P09_01_01.DATO3 = Nothing
        Me.TPanel_P09_01_01.DATO8 = Nothing
        Me.TPanel_P09_01_01.DATO9 = Nothing
        Me.TPanel_P09_01_01.Location = New System.Drawing.Point(419, 33)
        Me.TPanel_P09_01_01.Name = "TPanel_P09_01_01"
        Me.TPanel_P09_01_01.Size = New System.Drawing.Size(379, 210)
        Me.TPanel_P09_01_01.TabIndex = 133
        '
        'Groupb16
        '
        Me.Groupb16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb16.Controls.Add(Me.Label39)
        Me.Groupb16.Controls.Add(Me.Label40)
        Me.Groupb16.Controls.Add(Me.LinkLabel11)
        Me.Groupb16.Controls.Add(Me.LinkLabel12)
        Me.Groupb16.Controls.Add(Me.Label44)
        Me.Groupb16.Controls.Add(Me.CAdvertencia_P09_01)
        Me.Groupb16.Controls.Add(Me.Radio_P09_01_Si_Si)
        Me.Groupb16.Controls.Add(Me.Radio_P09_01_Si_No)
        Me.Groupb16.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb16.Name = "Groupb16"
        Me.Groupb16.Size = New System.Drawing.Size(380, 218)
        Me.Groupb16.TabIndex = 136
        Me.Groupb16.TabStop = False
        Me.Groupb16.Text = Nothing
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(16, 74)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(16, 16)
        Me.Label39.TabIndex = 146
        Me.Label39.Text = "-"
        Me.Label39.Visible = False
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(16, 30)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(16, 16)
        Me.Label40.TabIndex = 145
        Me.Label40.Text = "-"
        Me.Label40.Visible = False
        '
        'LinkLabel11
        '
        Me.LinkLabel11.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.LinkLabel11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel11.LinkArea = New System.Windows.Forms.LinkArea(51, 0)
        Me.LinkLabel11.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel11.Location = New System.Drawing.Point(30, 74)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(340, 98)
        Me.LinkLabel11.TabIndex = 142
        Me.LinkLabel11.Text = "En las mesetas de planta de las escaleras de zonas de público (personas no famili" & _
            "arizadas con el edificio) se dispondrá una franja de pavimento táctil en el arran" & _
            "que de los tramos descendentes, con la misma anchura que el tramo y una profundi" & _
            "dad de 80 mm, como mínimo. En dichas mesetas no habrá puertas ni pasillos de anch" & _
            "ura inferior a 1.200 mm situados a menos de 400 mm de distancia del primer pelda" & _
            "ño de un tramo."
        '
        'LinkLabel12
        '
        Me.LinkLabel12.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.LinkLabel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel12.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel12.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel12.Location = New System.Drawing.Point(30, 30)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(340, 42)
        Me.LinkLabel12.TabIndex = 141
        Me.LinkLabel12.Text = "Las mesetas dispuestas entre tramos de una escalera con la misma dirección tendrá" & _
            "n al menos la anchura de la escalera y una longitud medida en su eje de 1000 mm," & _
            " como mínimo."
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(8, 12)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(360, 16)
        Me.Label44.TabIndex = 140
        Me.Label44.Text = "¿Se cumplen estas condiciones de las mesetas?:"
        '
        'CAdvertencia_P09_01
        '
        Me.CAdvertencia_P09_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P09_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P09_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P09_01.Location = New System.Drawing.Point(350, 189)
        Me.CAdvertencia_P09_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir todas las condiciones""."
        Me.CAdvertencia_P09_01.Name = "CAdvertencia_P09_01"
        Me.CAdvertencia_P09_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P09_01.TabIndex = 4
        Me.CAdvertencia_P09_01.Visible = False
        '
        'Radio_P09_01_Si_Si
        '
        Me.Radio_P09_01_Si_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_01_Si_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_01_Si_Si.Checked = True
        Me.Radio_P09_01_Si_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_01_Si_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_01_Si_Si.Location = New System.Drawing.Point(16, 176)
        Me.Radio_P09_01_Si_Si.Name = "Radio_P09_01_Si_Si"
        Me.Radio_P09_01_Si_Si.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P09_01_Si_Si.TabIndex = 3
        Me.Radio_P09_01_Si_Si.TabStop = True
        Me.Radio_P09_01_Si_Si.Tag = "1"
        Me.Radio_P09_01_Si_Si.Text = "Si"
        '
        'Radio_P09_01_Si_No
        '
        Me.Radio_P09_01_Si_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_01_Si_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_01_Si_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_01_Si_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_01_Si_No.Location = New System.Drawing.Point(16, 193)
        Me.Radio_P09_01_Si_No.Name = "Radio_P09_01_Si_No"
        Me.Radio_P09_01_Si_No.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P09_01_Si_No.TabIndex = 2
        Me.Radio_P09_01_Si_No.Tag = "2"
        Me.Radio_P09_01_Si_No.Text = "No"
        '
        'TPanel_P09_02
        '
        Me.TPanel_P09_02.Alto_fijo = 167
        Me.TPanel_P09_02.Ancho_fijo = 379
        Me.TPanel_P09_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P09_02.Controls.Add(Me.Groupb7)
        Me.TPanel_P09_02.DATO10 = Nothing
        Me.TPanel_P09_02.DATO11 = Nothing
        Me.TPanel_P09_02.DATO11a = Nothing
        Me.TPanel_P09_02.DATO12 = Nothing
        Me.TPanel_P09_02.DATO3 = Nothing
        Me.TPanel_P09_02.DATO8 = Nothing
        Me.TPanel_P09_02.DATO9 = Nothing
        Me.TPanel_P09_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P09_02.Location = New System.Drawing.Point(4, 251)
        Me.TPanel_P09_02.Name = "TPanel_P09_02"
        Me.TPanel_P09_02.Size = New System.Drawing.Size(379, 167)
        Me.TPanel_P09_02.TabIndex = 134
        '
        'Groupb7
        '
        Me.Groupb7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb7.Controls.Add(Me.Label37)
        Me.Groupb7.Controls.Add(Me.Radio_P09_02_Si)
        Me.Groupb7.Controls.Add(Me.Radio_P09_02_No)
        Me.Groupb7.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb7.Name = "Groupb7"
        Me.Groupb7.Size = New System.Drawing.Size(380, 175)
        Me.Groupb7.TabIndex = 131
        Me.Groupb7.TabStop = False
        Me.Groupb7.Text = Nothing
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(8, 12)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(328, 68)
        Me.Label37.TabIndex = 55
        Me.Label37.Text = "¿Existe cambio de dirección entre dos tramos en alguna escalera?"
        '
        'Radio_P09_02_Si
        '
        Me.Radio_P09_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_02_Si.Checked = True
        Me.Radio_P09_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_02_Si.Location = New System.Drawing.Point(16, 133)
        Me.Radio_P09_02_Si.Name = "Radio_P09_02_Si"
        Me.Radio_P09_02_Si.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P09_02_Si.TabIndex = 59
        Me.Radio_P09_02_Si.TabStop = True
        Me.Radio_P09_02_Si.Tag = "1"
        Me.Radio_P09_02_Si.Text = "Si"
        '
        'Radio_P09_02_No
        '
        Me.Radio_P09_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_02_No.Location = New System.Drawing.Point(16, 150)
        Me.Radio_P09_02_No.Name = "Radio_P09_02_No"
        Me.Radio_P09_02_No.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P09_02_No.TabIndex = 58
        Me.Radio_P09_02_No.Tag = "2"
        Me.Radio_P09_02_No.Text = "No"
        '
        'TPanel_P09_01
        '
        Me.TPanel_P09_01.Alto_fijo = 210
        Me.TPanel_P09_01.Ancho_fijo = 379
        Me.TPanel_P09_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P09_01.Controls.Add(Me.Groupb8)
        Me.TPanel_P09_01.DATO10 = Nothing
        Me.TPanel_P09_01.DATO11 = Nothing
        Me.TPanel_P09_01.DATO11a = Nothing
        Me.TPanel_P09_01.DATO12 = Nothing
        Me.TPanel_P09_01.DATO3 = Nothing
        Me.TPanel_P09_01.DATO8 = Nothing
        Me.TPanel_P09_01.DATO9 = Nothing
        Me.TPanel_P09_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P09_01.Location = New System.Drawing.Point(4, 33)
        Me.TPanel_P09_01.Name = "TPanel_P09_01"
        Me.TPanel_P09_01.Size = New System.Drawing.Size(379, 210)
        Me.TPanel_P09_01.TabIndex = 52
        '
        'Groupb8
        '
        Me.Groupb8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb8.Controls.Add(Me.Label38)
        Me.Groupb8.Controls.Add(Me.Radio_P09_01_Si)
        Me.Groupb8.Controls.Add(Me.Radio_P09_01_No)
        Me.Groupb8.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb8.Name = "Groupb8"
        Me.Groupb8.Size = New System.Drawing.Size(380, 218)
        Me.Groupb8.TabIndex = 130
        Me.Groupb8.TabStop = False
        Me.Groupb8.Text = Nothing
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(8, 12)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(332, 92)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "¿Existen mesetas en tramos de escalera?"
        '
        'Radio_P09_01_Si
        '
        Me.Radio_P09_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_01_Si.Checked = True
        Me.Radio_P09_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_01_Si.Location = New System.Drawing.Point(16, 176)
        Me.Radio_P09_01_Si.Name = "Radio_P09_01_Si"
        Me.Radio_P09_01_Si.Size = New System.Drawing.Size(328, 19)
        Me.Radio_P09_01_Si.TabIndex = 3
        Me.Radio_P09_01_Si.TabStop = True
        Me.Radio_P09_01_Si.Tag = "1"
        Me.Radio_P09_01_Si.Text = "Si"
        '
        'Radio_P09_01_No
        '
        Me.Radio_P09_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_01_No.Location = New System.Drawing.Point(16, 193)
        Me.Radio_P09_01_No.Name = "Radio_P09_01_No"
        Me.Radio_P09_01_No.Size = New System.Drawing.Size(328, 19)
        Me.Radio_P09_01_No.TabIndex = 2
        Me.Radio_P09_01_No.Tag = "2"
        Me.Radio_P09_01_No.Text = "No"
        '
        'Panel_DB_SU_10
        '
        Me.Panel_DB_SU_10.Controls.Add(Me.Groupb126)
        Me.Panel_DB_SU_10.Controls.Add(Me.Label46)
        Me.Panel_DB_SU_10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_10.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_10.Name = "Panel_DB_SU_10"
        Me.Panel_DB_SU_10.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_10.TabIndex = 354
        '
        'Groupb126
        '
        Me.Groupb126.BackColor = System.Drawing.Color.White
        Me.Groupb126.BorderColor = System.Drawing.Color.Black
        Me.Groupb126.Controls.Add(Me.Groupb17)
        Me.Groupb126.Controls.Add(Me.TPanel_P10_01)
        Me.Groupb126.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb126.Location = New System.Drawing.Point(4, 60)
        Me.Groupb126.Name = "Groupb126"
        Me.Groupb126.Size = New System.Drawing.Size(809, 456)
        Me.Groupb126.TabIndex = 147
        Me.Groupb126.TabStop = False
        Me.Groupb126.Text = "Rampas (artículo 4.3)"
        '
        'Groupb17
        '
        Me.Groupb17.BorderColor = System.Drawing.Color.Black
        Me.Groupb17.Controls.Add(Me.Label49)
        Me.Groupb17.Controls.Add(Me.Radio_P10_01_Si)
        Me.Groupb17.Controls.Add(Me.Radio_P10_01_No)
        Me.Groupb17.Location = New System.Drawing.Point(8, 50)
        Me.Groupb17.Name = "Groupb17"
        Me.Groupb17.Size = New System.Drawing.Size(380, 124)
        Me.Groupb17.TabIndex = 130
        Me.Groupb17.TabStop = False
        Me.Groupb17.Text = Nothing
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(8, 12)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(332, 60)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "¿Existen rampas cuya pendiente excede el 6%?"
        '
        'Radio_P10_01_Si
        '
        Me.Radio_P10_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_01_Si.Location = New System.Drawing.Point(16, 78)
        Me.Radio_P10_01_Si.Name = "Radio_P10_01_Si"
        Me.Radio_P10_01_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P10_01_Si.TabIndex = 3
        Me.Radio_P10_01_Si.Tag = "1"
        Me.Radio_P10_01_Si.Text = "Si"
        '
        'Radio_P10_01_No
        '
        Me.Radio_P10_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_01_No.Checked = True
        Me.Radio_P10_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_01_No.Location = New System.Drawing.Point(16, 95)
        Me.Radio_P10_01_No.Name = "Radio_P10_01_No"
        Me.Radio_P10_01_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P10_01_No.TabIndex = 2
        Me.Radio_P10_01_No.TabStop = True
        Me.Radio_P10_01_No.Tag = "2"
        Me.Radio_P10_01_No.Text = "No"
        '
        'TPanel_P10_01
        '
        Me.TPanel_P10_01.Alto_fijo = 116
        Me.TPanel_P10_01.Ancho_fijo = 379
        Me.TPanel_P10_01.BackColor = System.Drawing.Color.White
        Me.TPanel_P10_01.Controls.Add(Me.Groupb20)
        Me.TPanel_P10_01.DATO10 = Nothing
        Me.TPanel_P10_01.DATO11 = Nothing
        Me.TPanel_P10_01.DATO11a = Nothing
        Me.TPanel_P10_01.DATO12 = Nothing
        Me.TPanel_P10_01.DATO3 = Nothing
        Me.TPanel_P10_01.DATO8 = Nothing
        Me.TPanel_P10_01.DATO9 = Nothing
        Me.TPanel_P10_01.Location = New System.Drawing.Point(421, 60)
        Me.TPanel_P10_01.Name = "TPanel_P10_01"
        Me.TPanel_P10_01.Size = New System.Drawing.Size(379, 116)
        Me.TPanel_P10_01.TabIndex = 54
        '
        'Groupb20
        '
        Me.Groupb20.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb20.Controls.Add(Me.Lkl_P10_02)
        Me.Groupb20.Controls.Add(Me.Ckb_P10_02)
        Me.Groupb20.Controls.Add(Me.Lkl_P10_03)
        Me.Groupb20.Controls.Add(Me.Ckb_P10_03)
        Me.Groupb20.Controls.Add(Me.Lkl_P10_01)
        Me.Groupb20.Controls.Add(Me.Ckb_P10_01)
        Me.Groupb20.Controls.Add(Me.Label52)
        Me.Groupb20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb20.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb20.Name = "Groupb20"
        Me.Groupb20.Size = New System.Drawing.Size(380, 124)
        Me.Groupb20.TabIndex = 136
        Me.Groupb20.TabStop = False
        Me.Groupb20.Text = Nothing
        '
        'Lkl_P10_02
        '
        Me.Lkl_P10_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P10_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P10_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P10_02.Location = New System.Drawing.Point(32, 54)
        Me.Lkl_P10_02.Name = "Lkl_P10_02"
        Me.Lkl_P10_02.Size = New System.Drawing.Size(320, 20)
        Me.Lkl_P10_02.TabIndex = 10
        Me.Lkl_P10_02.TabStop = True
        Me.Lkl_P10_02.Text = "Rampas de uso restringido."
        '
        'Ckb_P10_02
        '
        Me.Ckb_P10_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P10_02.Location = New System.Drawing.Point(16, 52)
        Me.Ckb_P10_02.Name = "Ckb_P10_02"
        Me.Ckb_P10_02.Size = New System.Drawing.Size(16, 20)
        Me.Ckb_P10_02.TabIndex = 9
        Me.Ckb_P10_02.Tag = "2"
        Me.Ckb_P10_02.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Lkl_P10_03
        '
        Me.Lkl_P10_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P10_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P10_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P10_03.Location = New System.Drawing.Point(32, 74)
        Me.Lkl_P10_03.Name = "Lkl_P10_03"
        Me.Lkl_P10_03.Size = New System.Drawing.Size(320, 46)
        Me.Lkl_P10_03.TabIndex = 8
        Me.Lkl_P10_03.TabStop = True
        Me.Lkl_P10_03.Text = "Rampas de circulación de vehículos en aparcamientos que también estén previstas p" & _
            "ara la circulación de personas."
        '
        'Ckb_P10_03
        '
        Me.Ckb_P10_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P10_03.Location = New System.Drawing.Point(16, 72)
        Me.Ckb_P10_03.Name = "Ckb_P10_03"
        Me.Ckb_P10_03.Size = New System.Drawing.Size(16, 20)
        Me.Ckb_P10_03.TabIndex = 7
        Me.Ckb_P10_03.Tag = "3"
        Me.Ckb_P10_03.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Lkl_P10_01
        '
        Me.Lkl_P10_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P10_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P10_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P10_01.Location = New System.Drawing.Point(32, 34)
        Me.Lkl_P10_01.Name = "Lkl_P10_01"
        Me.Lkl_P10_01.Size = New System.Drawing.Size(320, 20)
        Me.Lkl_P10_01.TabIndex = 6
        Me.Lkl_P10_01.TabStop = True
        Me.Lkl_P10_01.Text = "Rampas de uso general."
        '
        'Ckb_P10_01
        '
        Me.Ckb_P10_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P10_01.Location = New System.Drawing.Point(16, 32)
        Me.Ckb_P10_01.Name = "Ckb_P10_01"
        Me.Ckb_P10_01.Size = New System.Drawing.Size(16, 20)
        Me.Ckb_P10_01.TabIndex = 5
        Me.Ckb_P10_01.Tag = "1"
        Me.Ckb_P10_01.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(8, 12)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(352, 16)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "¿Que uso tienen las rampas?"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(5, 8)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(807, 40)
        Me.Label46.TabIndex = 128
        Me.Label46.Text = "Escaleras y rampas (artículo 4). Sección SU 1 Seguridad frente al riesgo de caída" & _
            "s"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_SU_11
        '
        Me.Panel_DB_SU_11.BackColor = System.Drawing.Color.White
        Me.Panel_DB_SU_11.Controls.Add(Me.Groupb127)
        Me.Panel_DB_SU_11.Controls.Add(Me.Label58)
        Me.Panel_DB_SU_11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_11.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_11.Name = "Panel_DB_SU_11"
        Me.Panel_DB_SU_11.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_11.TabIndex = 355
        '
        'Groupb127
        '
        Me.Groupb127.BackColor = System.Drawing.Color.White
        Me.Groupb127.BorderColor = System.Drawing.Color.Black
        Me.Groupb127.Controls.Add(Me.Groupb15)
        Me.Groupb127.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb127.Location = New System.Drawing.Point(4, 60)
        Me.Groupb127.Name = "Groupb127"
        Me.Groupb127.Size = New System.Drawing.Size(809, 456)
        Me.Groupb127.TabIndex = 148
        Me.Groupb127.TabStop = False
        Me.Groupb127.Text = "Rampas (artículo 4.3)"
        '
        'Groupb15
        '
        Me.Groupb15.BorderColor = System.Drawing.Color.Black
        Me.Groupb15.Controls.Add(Me.TPanel_P11_01)
        Me.Groupb15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb15.Location = New System.Drawing.Point(4, 25)
        Me.Groupb15.Name = "Groupb15"
        Me.Groupb15.Size = New System.Drawing.Size(801, 427)
        Me.Groupb15.TabIndex = 135
        Me.Groupb15.TabStop = False
        Me.Groupb15.Text = "Rampas de uso general. Pendiente de las rampas"
        '
        'TPanel_P11_01
        '
        Me.TPanel_P11_01.Alto_fijo = 191
        Me.TPanel_P11_01.Ancho_fijo = 379
        Me.TPanel_P11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P11_01.Controls.Add(Me.Groupb18)
        Me.TPanel_P11_01.DATO10 = Nothing
        Me.TPanel_P11_01.DATO11 = Nothing
        Me.TPanel_P11_01.DATO11a = Nothing
        Me.TPanel_P11_01.DATO12 = Nothing
        Me.TPanel_P11_01.DATO3 = Nothing
        Me.TPanel_P11_01.DATO8 = Nothing
        Me.TPanel_P11_01.DATO9 = Nothing
        Me.TPanel_P11_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P11_01.Location = New System.Drawing.Point(4, 33)
        Me.TPanel_P11_01.Name = "TPanel_P11_01"
        Me.TPanel_P11_01.Size = New System.Drawing.Size(379, 191)

    End Sub


End Class
