Partial Class Control_dotacions
    Inherits System.Windows.Forms.UserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Control_interrogacion_P04_03
        '
        Me.Control_interrogacion_P04_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P04_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P04_03.Location = New System.Drawing.Point(194, 134)
        Me.Control_interrogacion_P04_03.mensaxe = "Si, si la altura de evacuación de las plantas  excede de 35 m."
        Me.Control_interrogacion_P04_03.Name = "Control_interrogacion_P04_03"
        Me.Control_interrogacion_P04_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P04_03.TabIndex = 130
        '
        'Control_interrogacion_P04_02
        '
        Me.Control_interrogacion_P04_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P04_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P04_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P04_02.Location = New System.Drawing.Point(194, 84)
        Me.Control_interrogacion_P04_02.mensaxe = "Si, si la altura de evacuación excede de 50 m.El sistema dispondrá al menos de de" & _
            "tectores y de dispositivos de alarma de incendio en las zonas comunes."
        Me.Control_interrogacion_P04_02.Name = "Control_interrogacion_P04_02"
        Me.Control_interrogacion_P04_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P04_02.TabIndex = 129
        '
        'Control_interrogacion_P04_01
        '
        Me.Control_interrogacion_P04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P04_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P04_01.Location = New System.Drawing.Point(194, 24)
        Me.Control_interrogacion_P04_01.mensaxe = "Si,  si la altura de evacuación excede de 50 m."
        Me.Control_interrogacion_P04_01.Name = "Control_interrogacion_P04_01"
        Me.Control_interrogacion_P04_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P04_01.TabIndex = 128
        '
        'Control_advertencia_P04_02
        '
        Me.Control_advertencia_P04_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_02.Location = New System.Drawing.Point(146, 86)
        Me.Control_advertencia_P04_02.mensaxe = "ADVERTENCIA: ""El sistema de detección y de alarma de incendio es necesario pues l" & _
            "a altura de evacuación excede de 50 m."""
        Me.Control_advertencia_P04_02.Name = "Control_advertencia_P04_02"
        Me.Control_advertencia_P04_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P04_02.TabIndex = 127
        Me.Control_advertencia_P04_02.Visible = False
        '
        'Ccf_P04_04
        '
        Me.Ccf_P04_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P04_04.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P04_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P04_04.ItemHeight = 14
        Me.Ccf_P04_04.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P04_04.Location = New System.Drawing.Point(32, 188)
        Me.Ccf_P04_04.Name = "Ccf_P04_04"
        Me.Ccf_P04_04.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P04_04.TabIndex = 118
        '
        'LinkLabel13
        '
        Me.LinkLabel13.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.LinkLabel13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel13.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel13.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel13.Location = New System.Drawing.Point(32, 166)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel13.TabIndex = 117
        Me.LinkLabel13.Text = "Hidrantes exteriores"
        Me.LinkLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P04_03
        '
        Me.Control_informacion_P04_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P04_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P04_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P04_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_informacion_P04_03.Location = New System.Drawing.Point(4, 164)
        Me.Control_informacion_P04_03.Name = "Control_informacion_P04_03"
        Me.Control_informacion_P04_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P04_03.TabIndex = 116
        '
        'Ccf_P04_03
        '
        Me.Ccf_P04_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P04_03.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P04_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P04_03.ItemHeight = 14
        Me.Ccf_P04_03.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P04_03.Location = New System.Drawing.Point(32, 136)
        Me.Ccf_P04_03.Name = "Ccf_P04_03"
        Me.Ccf_P04_03.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P04_03.TabIndex = 114
        '
        'LinkLabel14
        '
        Me.LinkLabel14.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.LinkLabel14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel14.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel14.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel14.Location = New System.Drawing.Point(32, 114)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel14.TabIndex = 113
        Me.LinkLabel14.Text = "Ascensor de emergencia"
        Me.LinkLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P04_02
        '
        Me.Control_informacion_P04_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P04_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P04_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P04_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_informacion_P04_02.Location = New System.Drawing.Point(4, 110)
        Me.Control_informacion_P04_02.Name = "Control_informacion_P04_02"
        Me.Control_informacion_P04_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P04_02.TabIndex = 112
        '
        'Ccf_P04_02
        '
        Me.Ccf_P04_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P04_02.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P04_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P04_02.ItemHeight = 14
        Me.Ccf_P04_02.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P04_02.Location = New System.Drawing.Point(32, 86)
        Me.Ccf_P04_02.Name = "Ccf_P04_02"
        Me.Ccf_P04_02.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P04_02.TabIndex = 110
        '
        'LinkLabel15
        '
        Me.LinkLabel15.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.LinkLabel15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel15.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel15.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel15.Location = New System.Drawing.Point(32, 54)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(188, 30)
        Me.LinkLabel15.TabIndex = 109
        Me.LinkLabel15.Text = "Sistema de detección y de alarma de incendio"
        Me.LinkLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P04_01
        '
        Me.Ccf_P04_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P04_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P04_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P04_01.ItemHeight = 14
        Me.Ccf_P04_01.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P04_01.Location = New System.Drawing.Point(32, 26)
        Me.Ccf_P04_01.Name = "Ccf_P04_01"
        Me.Ccf_P04_01.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P04_01.TabIndex = 106
        '
        'LinkLabel16
        '
        Me.LinkLabel16.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.LinkLabel16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel16.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel16.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel16.Location = New System.Drawing.Point(32, 5)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel16.TabIndex = 105
        Me.LinkLabel16.Text = "Columna seca"
        Me.LinkLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P04_01
        '
        Me.Control_informacion_P04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P04_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P04_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_informacion_P04_01.Location = New System.Drawing.Point(4, 2)
        Me.Control_informacion_P04_01.Name = "Control_informacion_P04_01"
        Me.Control_informacion_P04_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P04_01.TabIndex = 104
        '
        'Pnl_03_LocaisRiscoAlto
        '
        Me.Pnl_03_LocaisRiscoAlto.Controls.Add(Me.Control_advertencia_P03_01)
        Me.Pnl_03_LocaisRiscoAlto.Controls.Add(Me.Ccf_P03_01)
        Me.Pnl_03_LocaisRiscoAlto.Controls.Add(Me.LinkLabel12)
        Me.Pnl_03_LocaisRiscoAlto.Location = New System.Drawing.Point(-1, 40)
        Me.Pnl_03_LocaisRiscoAlto.Name = "Pnl_03_LocaisRiscoAlto"
        Me.Pnl_03_LocaisRiscoAlto.Size = New System.Drawing.Size(225, 376)
        Me.Pnl_03_LocaisRiscoAlto.TabIndex = 114
        Me.Pnl_03_LocaisRiscoAlto.Visible = False
        '
        'Control_advertencia_P03_01
        '
        Me.Control_advertencia_P03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P03_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P03_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P03_01.Location = New System.Drawing.Point(146, 28)
        Me.Control_advertencia_P03_01.mensaxe = "ADVERTENCIA: ""Es necesaria una boca de incendio."""
        Me.Control_advertencia_P03_01.Name = "Control_advertencia_P03_01"
        Me.Control_advertencia_P03_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P03_01.TabIndex = 129
        Me.Control_advertencia_P03_01.Visible = False
        '
        'Ccf_P03_01
        '
        Me.Ccf_P03_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P03_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P03_01.Enabled = False
        Me.Ccf_P03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P03_01.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P03_01.Location = New System.Drawing.Point(32, 29)
        Me.Ccf_P03_01.Name = "Ccf_P03_01"
        Me.Ccf_P03_01.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P03_01.TabIndex = 106
        Me.Ccf_P03_01.Text = "Si"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel12.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel12.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel12.Location = New System.Drawing.Point(32, 5)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel12.TabIndex = 105
        Me.LinkLabel12.Text = "Bocas de incendio"
        Me.LinkLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pnl_09_Comercial
        '
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_interrogacion17)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_advertencia_P09_06)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_advertencia_P09_04)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_interrogacion11)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_advertencia_P09_05)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_interrogacion12)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_advertencia_P09_03)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_interrogacion13)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_advertencia_P09_02)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_advertencia_P09_01)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_interrogacion14)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_interrogacion15)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_interrogacion16)
        Me.Pnl_09_Comercial.Controls.Add(Me.Ccf_P09_07)
        Me.Pnl_09_Comercial.Controls.Add(Me.LinkLabel42)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_informacion_P09_04)
        Me.Pnl_09_Comercial.Controls.Add(Me.Ccf_P09_06)
        Me.Pnl_09_Comercial.Controls.Add(Me.LinkLabel28)
        Me.Pnl_09_Comercial.Controls.Add(Me.Ccf_P09_05)
        Me.Pnl_09_Comercial.Controls.Add(Me.LinkLabel37)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_informacion_P09_03)
        Me.Pnl_09_Comercial.Controls.Add(Me.Ccf_P09_04)
        Me.Pnl_09_Comercial.Controls.Add(Me.LinkLabel38)
        Me.Pnl_09_Comercial.Controls.Add(Me.Ccf_P09_03)
        Me.Pnl_09_Comercial.Controls.Add(Me.LinkLabel39)
        Me.Pnl_09_Comercial.Controls.Add(Me.Ccf_P09_02)
        Me.Pnl_09_Comercial.Controls.Add(Me.LinkLabel40)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_informacion_P09_01)
        Me.Pnl_09_Comercial.Controls.Add(Me.Ccf_P09_01)
        Me.Pnl_09_Comercial.Controls.Add(Me.LinkLabel41)
        Me.Pnl_09_Comercial.Controls.Add(Me.Control_informacion_P09_02)
        Me.Pnl_09_Comercial.Location = New System.Drawing.Point(-1, 40)
        Me.Pnl_09_Comercial.Name = "Pnl_09_Comercial"
        Me.Pnl_09_Comercial.Size = New System.Drawing.Size(225, 376)
        Me.Pnl_09_Comercial.TabIndex = 120
        Me.Pnl_09_Comercial.Visible = False
        '
        'Control_interrogacion17
        '
        Me.Control_interrogacion17.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion17.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion17.Location = New System.Drawing.Point(194, 344)
        Me.Control_interrogacion17.mensaxe = "Uno si la superficie total construida está comprendida entre 1 000 y 10 000 m².Un" & _
            "o más por cada 10 000 m² adicionales o fracción."
        Me.Control_interrogacion17.Name = "Control_interrogacion17"
        Me.Control_interrogacion17.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion17.TabIndex = 170
        '
        'Control_advertencia_P09_06
        '
        Me.Control_advertencia_P09_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P09_06.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P09_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P09_06.Location = New System.Drawing.Point(146, 348)
        Me.Control_advertencia_P09_06.mensaxe = "ADVERTENCIA: ""Son necesarios hidrantes exteriores si la superficie construida ex" & _
            "cede de 1.000 m²"""
        Me.Control_advertencia_P09_06.Name = "Control_advertencia_P09_06"
        Me.Control_advertencia_P09_06.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P09_06.TabIndex = 169
        Me.Control_advertencia_P09_06.Visible = False
        '
        'Control_advertencia_P09_04
        '
        Me.Control_advertencia_P09_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P09_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P09_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P09_04.Location = New System.Drawing.Point(146, 238)
        Me.Control_advertencia_P09_04.mensaxe = "ADVERTENCIA: ""Es necesario un sistema de detección de incendio si la superficie " & _
            "construida excede de 2.000 m²"""
        Me.Control_advertencia_P09_04.Name = "Control_advertencia_P09_04"
        Me.Control_advertencia_P09_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P09_04.TabIndex = 168
        Me.Control_advertencia_P09_04.Visible = False
        '
        'Control_interrogacion11
        '
        Me.Control_interrogacion11.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion11.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion11.Location = New System.Drawing.Point(194, 296)
        Me.Control_interrogacion11.mensaxe = "Si la superficie total construida excede de 1.500 m², en las áreas públicas de ve" & _
            "ntasen las que la densidad de carga de fuego ponderada y corregida aportada por" & _
            "los productos comercializados sea mayor que 500 MJ/m² (aproximadamente 120Mcal/" & _
            "m²) y en los recintos de riesgo especial medio y alto conforme al capítulo 2 dela" & _
            " Sección 1 de este DB."
        Me.Control_interrogacion11.Name = "Control_interrogacion11"
        Me.Control_interrogacion11.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion11.TabIndex = 167
        '
        'Control_advertencia_P09_05
        '
        Me.Control_advertencia_P09_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P09_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P09_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P09_05.Location = New System.Drawing.Point(146, 298)
        Me.Control_advertencia_P09_05.mensaxe = "ADVERTENCIA: ""Es necesaria una instalación automática de extinción si la superfi" & _
            "cie construida excede de 1.500 m²"""
        Me.Control_advertencia_P09_05.Name = "Control_advertencia_P09_05"
        Me.Control_advertencia_P09_05.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P09_05.TabIndex = 166
        Me.Control_advertencia_P09_05.Visible = False
        '
        'Control_interrogacion12
        '
        Me.Control_interrogacion12.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion12.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion12.Location = New System.Drawing.Point(194, 236)
        Me.Control_interrogacion12.mensaxe = "Si, si la superficie construida excede de 2.000 m².(El sistema dispondrá al menos" & _
            " de detectores de incendio)."
        Me.Control_interrogacion12.Name = "Control_interrogacion12"
        Me.Control_interrogacion12.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion12.TabIndex = 165
        '
        'Control_advertencia_P09_03
        '
        Me.Control_advertencia_P09_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P09_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P09_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P09_03.Location = New System.Drawing.Point(146, 178)
        Me.Control_advertencia_P09_03.mensaxe = "ADVERTENCIA: ""Es necesario un sistema de alarma si la superficie construida excede" & _
            " de 1.000 m²"""
        Me.Control_advertencia_P09_03.Name = "Control_advertencia_P09_03"
        Me.Control_advertencia_P09_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P09_03.TabIndex = 164
        Me.Control_advertencia_P09_03.Visible = False
        '
        'Control_interrogacion13
        '
        Me.Control_interrogacion13.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion13.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion13.Location = New System.Drawing.Point(194, 176)
        Me.Control_interrogacion13.mensaxe = "Si, si la superficie construida excede de 1.000 m²."
        Me.Control_interrogacion13.Name = "Control_interrogacion13"
        Me.Control_interrogacion13.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion13.TabIndex = 163
        '
        'Control_advertencia_P09_02
        '
        Me.Control_advertencia_P09_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P09_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P09_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P09_02.Location = New System.Drawing.Point(146, 128)
        Me.Control_advertencia_P09_02.mensaxe = "ADVERTENCIA: ""Es necesaria al menos una columna seca si la altura de evacuación " & _
            "excede de 24 m"""
        Me.Control_advertencia_P09_02.Name = "Control_advertencia_P09_02"
        Me.Control_advertencia_P09_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P09_02.TabIndex = 162
        Me.Control_advertencia_P09_02.Visible = False
        '
        'Control_advertencia_P09_01
        '
        Me.Control_advertencia_P09_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P09_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P09_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P09_01.Location = New System.Drawing.Point(146, 77)
        Me.Control_advertencia_P09_01.mensaxe = "ADVERTENCIA: ""Es necesaria al menos una boca de incendio si la superficie excede " & _
            "de 500 m²"""
        Me.Control_advertencia_P09_01.Name = "Control_advertencia_P09_01"
        Me.Control_advertencia_P09_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P09_01.TabIndex = 161
        Me.Control_advertencia_P09_01.Visible = False
        '
        'Control_interrogacion14
        '
        Me.Control_interrogacion14.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion14.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion14.Location = New System.Drawing.Point(194, 126)
        Me.Control_interrogacion14.mensaxe = "Si, si la altura de evacuación excede de 24 m."
        Me.Control_interrogacion14.Name = "Control_interrogacion14"
        Me.Control_interrogacion14.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion14.TabIndex = 160
        '
        'Control_interrogacion15
        '
        Me.Control_interrogacion15.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion15.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion15.Location = New System.Drawing.Point(194, 76)
        Me.Control_interrogacion15.mensaxe = "Si, si la superficie construida excede de 500 m²."
        Me.Control_interrogacion15.Name = "Control_interrogacion15"
        Me.Control_interrogacion15.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion15.TabIndex = 159
        '
        'Control_interrogacion16
        '
        Me.Control_interrogacion16.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion16.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion16.Location = New System.Drawing.Point(194, 25)
        Me.Control_interrogacion16.mensaxe = "En toda agrupación de locales de riesgo especial medio y alto cuya superficie cons" & _
            "truida total excede de 1.000 m², extintores móviles de 50 kg de polvo, distribui" & _
            "dos a razón de un extintor por cada 1 000 m² de superficie que supere dicho lími" & _
            "te o fracción."
        Me.Control_interrogacion16.Name = "Control_interrogacion16"
        Me.Control_interrogacion16.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion16.TabIndex = 158
        '
        'Ccf_P09_07
        '
        Me.Ccf_P09_07.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P09_07.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P09_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P09_07.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P09_07.Location = New System.Drawing.Point(32, 346)
        Me.Ccf_P09_07.Name = "Ccf_P09_07"
        Me.Ccf_P09_07.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P09_07.TabIndex = 130
        '
        'LinkLabel42
        '
        Me.LinkLabel42.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel42.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel42.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel42.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel42.Location = New System.Drawing.Point(32, 326)
        Me.LinkLabel42.Name = "LinkLabel42"
        Me.LinkLabel42.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel42.TabIndex = 129
        Me.LinkLabel42.Text = "Hidrantes exteriores"
        Me.LinkLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P09_04
        '
        Me.Control_informacion_P09_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P09_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P09_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P09_04.Location = New System.Drawing.Point(4, 322)
        Me.Control_informacion_P09_04.Name = "Control_informacion_P09_04"
        Me.Control_informacion_P09_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P09_04.TabIndex = 128
        '
        'Ccf_P09_06
        '
        Me.Ccf_P09_06.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P09_06.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P09_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P09_06.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P09_06.Location = New System.Drawing.Point(32, 298)
        Me.Ccf_P09_06.Name = "Ccf_P09_06"
        Me.Ccf_P09_06.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P09_06.TabIndex = 126
        '
        'LinkLabel28
        '
        Me.LinkLabel28.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel28.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel28.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel28.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel28.Location = New System.Drawing.Point(32, 266)
        Me.LinkLabel28.Name = "LinkLabel28"
        Me.LinkLabel28.Size = New System.Drawing.Size(188, 30)
        Me.LinkLabel28.TabIndex = 125
        Me.LinkLabel28.Text = "Instalación automática de extinción"
        Me.LinkLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P09_05
        '
        Me.Ccf_P09_05.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P09_05.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P09_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P09_05.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P09_05.Location = New System.Drawing.Point(32, 238)
        Me.Ccf_P09_05.Name = "Ccf_P09_05"
        Me.Ccf_P09_05.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P09_05.TabIndex = 122
        '
        'LinkLabel37
        '
        Me.LinkLabel37.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel37.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel37.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel37.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel37.Location = New System.Drawing.Point(32, 206)
        Me.LinkLabel37.Name = "LinkLabel37"
        Me.LinkLabel37.Size = New System.Drawing.Size(188, 30)
        Me.LinkLabel37.TabIndex = 121
        Me.LinkLabel37.Text = "Sistema de detección de incendio"
        Me.LinkLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P09_03
        '
        Me.Control_informacion_P09_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P09_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P09_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P09_03.Location = New System.Drawing.Point(4, 202)
        Me.Control_informacion_P09_03.Name = "Control_informacion_P09_03"
        Me.Control_informacion_P09_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P09_03.TabIndex = 120
        '
        'Ccf_P09_04
        '
        Me.Ccf_P09_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P09_04.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P09_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P09_04.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P09_04.Location = New System.Drawing.Point(32, 178)
        Me.Ccf_P09_04.Name = "Ccf_P09_04"
        Me.Ccf_P09_04.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P09_04.TabIndex = 118
        '
        'LinkLabel38
        '
        Me.LinkLabel38.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel38.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel38.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel38.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel38.Location = New System.Drawing.Point(32, 156)
        Me.LinkLabel38.Name = "LinkLabel38"
        Me.LinkLabel38.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel38.TabIndex = 117
        Me.LinkLabel38.Text = "Sistema de alarma"
        Me.LinkLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P09_03
        '
        Me.Ccf_P09_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P09_03.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P09_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P09_03.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P09_03.Location = New System.Drawing.Point(32, 128)
        Me.Ccf_P09_03.Name = "Ccf_P09_03"
        Me.Ccf_P09_03.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P09_03.TabIndex = 114
        '
        'LinkLabel39
        '
        Me.LinkLabel39.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel39.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel39.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel39.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel39.Location = New System.Drawing.Point(32, 106)
        Me.LinkLabel39.Name = "LinkLabel39"
        Me.LinkLabel39.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel39.TabIndex = 113
        Me.LinkLabel39.Text = "Columna seca"
        Me.LinkLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P09_02
        '
        Me.Ccf_P09_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P09_02.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P09_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P09_02.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P09_02.Location = New System.Drawing.Point(32, 78)
        Me.Ccf_P09_02.Name = "Ccf_P09_02"
        Me.Ccf_P09_02.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P09_02.TabIndex = 110
        '
        'LinkLabel40
        '
        Me.LinkLabel40.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel40.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel40.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel40.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel40.Location = New System.Drawing.Point(32, 56)
        Me.LinkLabel40.Name = "LinkLabel40"
        Me.LinkLabel40.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel40.TabIndex = 109
        Me.LinkLabel40.Text = "Bocas de incendio"
        Me.LinkLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P09_01
        '
        Me.Control_informacion_P09_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P09_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P09_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P09_01.Location = New System.Drawing.Point(4, 53)
        Me.Control_informacion_P09_01.Name = "Control_informacion_P09_01"
        Me.Control_informacion_P09_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P09_01.TabIndex = 108
        '
        'Ccf_P09_01
        '
        Me.Ccf_P09_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P09_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P09_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P09_01.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P09_01.Location = New System.Drawing.Point(32, 27)
        Me.Ccf_P09_01.Name = "Ccf_P09_01"
        Me.Ccf_P09_01.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P09_01.TabIndex = 106
        '
        'LinkLabel41
        '
        Me.LinkLabel41.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel41.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel41.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel41.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel41.Location = New System.Drawing.Point(32, 5)
        Me.LinkLabel41.Name = "LinkLabel41"
        Me.LinkLabel41.Size = New System.Drawing.Size(188, 20)
        Me.LinkLabel41.TabIndex = 105
        Me.LinkLabel41.Text = "Extintor portátil"
        Me.LinkLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_informacion_P09_02
        '
        Me.Control_informacion_P09_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P09_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P09_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P09_02.Location = New System.Drawing.Point(4, 102)
        Me.Control_informacion_P09_02.Name = "Control_informacion_P09_02"
        Me.Control_informacion_P09_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P09_02.TabIndex = 104
        '
        'Pnl_02_LocaisRiscoBaixoMedio
        '
        Me.Pnl_02_LocaisRiscoBaixoMedio.Controls.Add(Me.Control_advertencia_P02_01)
        Me.Pnl_02_LocaisRiscoBaixoMedio.Controls.Add(Me.Ccf_P02_01)
        Me.Pnl_02_LocaisRiscoBaixoMedio.Controls.Add(Me.LinkLabel8)
        Me.Pnl_02_LocaisRiscoBaixoMedio.Location = New System.Drawing.Point(-1, 40)
        Me.Pnl_02_LocaisRiscoBaixoMedio.Name = "Pnl_02_LocaisRiscoBaixoMedio"
        Me.Pnl_02_LocaisRiscoBaixoMedio.Size = New System.Drawing.Size(225, 376)
        Me.Pnl_02_LocaisRiscoBaixoMedio.TabIndex = 113
        Me.Pnl_02_LocaisRiscoBaixoMedio.Visible = False
        '
        'Control_advertencia_P02_01
        '
        Me.Control_advertencia_P02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P02_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P02_01.Location = New System.Drawing.Point(146, 28)
        Me.Control_advertencia_P02_01.mensaxe = "ADVERTENCIA: ""Es necesario un extintor portátil."""
        Me.Control_advertencia_P02_01.Name = "Control_advertencia_P02_01"
        Me.Control_advertencia_P02_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P02_01.TabIndex = 128
        Me.Control_advertencia_P02_01.Visible = False
        '
        'Ccf_P02_01
        '
        Me.Ccf_P02_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P02_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P02_01.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_P02_01.Location = New System.Drawing.Point(32, 28)
        Me.Ccf_P02_01.Name = "Ccf_P02_01"
        Me.Ccf_P02_01.Size = New System.Drawing.Size(110, 22)
        Me.Ccf_P02_01.TabIndex = 106
        Me.Ccf_P02_01.Text = "Si"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel8.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

End Class
