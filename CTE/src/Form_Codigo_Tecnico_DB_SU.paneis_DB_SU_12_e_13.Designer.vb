Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.TPanel_P11_01.TabIndex = 131
        '
        'Groupb18
        '
        Me.Groupb18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb18.Controls.Add(Me.Label339)
        Me.Groupb18.Controls.Add(Me.LinkLabel2)
        Me.Groupb18.Controls.Add(Me.Label36)
        Me.Groupb18.Controls.Add(Me.LinkLabel1)
        Me.Groupb18.Controls.Add(Me.CAdvertencia_P11_01)
        Me.Groupb18.Controls.Add(Me.Label47)
        Me.Groupb18.Controls.Add(Me.Radio_P11_01_Si)
        Me.Groupb18.Controls.Add(Me.Radio_P11_01_No)
        Me.Groupb18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb18.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb18.Name = "Groupb18"
        Me.Groupb18.Size = New System.Drawing.Size(380, 200)
        Me.Groupb18.TabIndex = 130
        Me.Groupb18.TabStop = False
        Me.Groupb18.Text = Nothing
        '
        'Label339
        '
        Me.Label339.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label339.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(13, 110)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(16, 16)
        Me.Label339.TabIndex = 149
        Me.Label339.Text = "b)"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(27, 110)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(347, 44)
        Me.LinkLabel2.TabIndex = 148
        Me.LinkLabel2.Text = "Las de circulación de vehículos en aparcamientos que también estén previstas para " & _
            "la circulación de personas, exceptuadas las discapacitadas, cuya pendiente será, " & _
            "como máximo, del 16%."
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(13, 52)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 16)
        Me.Label36.TabIndex = 147
        Me.Label36.Text = "a)"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(27, 52)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(349, 56)
        Me.LinkLabel1.TabIndex = 146
        Me.LinkLabel1.Text = "Las previstas para usuarios en sillas de ruedas, cuya pendiente será, como máximo" & _
            ", del 10% cuando su longitud sea menor que 3 m, del 8% cuando la longitud  sea " & _
            "menor que 6 m y del 6% en el resto de los casos."
        '
        'CAdvertencia_P11_01
        '
        Me.CAdvertencia_P11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P11_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P11_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P11_01.Location = New System.Drawing.Point(350, 170)
        Me.CAdvertencia_P11_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P11_01.Name = "CAdvertencia_P11_01"
        Me.CAdvertencia_P11_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P11_01.TabIndex = 6
        Me.CAdvertencia_P11_01.Visible = False
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(8, 16)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(360, 32)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "¿Las rampas tendrán una pendiente del 12%, como máximo, excepto:?"
        '
        'Radio_P11_01_Si
        '
        Me.Radio_P11_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_01_Si.Checked = True
        Me.Radio_P11_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_01_Si.Location = New System.Drawing.Point(16, 158)
        Me.Radio_P11_01_Si.Name = "Radio_P11_01_Si"
        Me.Radio_P11_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P11_01_Si.TabIndex = 3
        Me.Radio_P11_01_Si.TabStop = True
        Me.Radio_P11_01_Si.Tag = "1"
        Me.Radio_P11_01_Si.Text = "Si"
        '
        'Radio_P11_01_No
        '
        Me.Radio_P11_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_01_No.Location = New System.Drawing.Point(16, 174)
        Me.Radio_P11_01_No.Name = "Radio_P11_01_No"
        Me.Radio_P11_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P11_01_No.TabIndex = 2
        Me.Radio_P11_01_No.Tag = "2"
        Me.Radio_P11_01_No.Text = "No"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(5, 8)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(807, 40)
        Me.Label58.TabIndex = 128
        Me.Label58.Text = "Escaleras y rampas (artículo 4). Sección SU 1 Seguridad frente al riesgo de caída" & _
            "s"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_SU_12
        '
        Me.Panel_DB_SU_12.BackColor = System.Drawing.Color.White
        Me.Panel_DB_SU_12.Controls.Add(Me.Groupb128)
        Me.Panel_DB_SU_12.Controls.Add(Me.Label56)
        Me.Panel_DB_SU_12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_12.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_12.Name = "Panel_DB_SU_12"
        Me.Panel_DB_SU_12.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_12.TabIndex = 356
        '
        'Groupb128
        '
        Me.Groupb128.BackColor = System.Drawing.Color.White
        Me.Groupb128.BorderColor = System.Drawing.Color.Black
        Me.Groupb128.Controls.Add(Me.Groupb129)
        Me.Groupb128.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb128.Location = New System.Drawing.Point(4, 60)
        Me.Groupb128.Name = "Groupb128"
        Me.Groupb128.Size = New System.Drawing.Size(809, 456)
        Me.Groupb128.TabIndex = 149
        Me.Groupb128.TabStop = False
        Me.Groupb128.Text = "Rampas (artículo 4.3)"
        '
        'Groupb129
        '
        Me.Groupb129.BorderColor = System.Drawing.Color.Black
        Me.Groupb129.Controls.Add(Me.TransPanel4)
        Me.Groupb129.Controls.Add(Me.TransPanel3)
        Me.Groupb129.Controls.Add(Me.TransPanel2)
        Me.Groupb129.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb129.Location = New System.Drawing.Point(4, 25)
        Me.Groupb129.Name = "Groupb129"
        Me.Groupb129.Size = New System.Drawing.Size(801, 427)
        Me.Groupb129.TabIndex = 135
        Me.Groupb129.TabStop = False
        Me.Groupb129.Text = "Rampas de uso general. Tramos de las rampas"
        '
        'TransPanel4
        '
        Me.TransPanel4.Alto_fijo = 187
        Me.TransPanel4.Ancho_fijo = 379
        Me.TransPanel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel4.Controls.Add(Me.Groupb22)
        Me.TransPanel4.DATO10 = Nothing
        Me.TransPanel4.DATO11 = Nothing
        Me.TransPanel4.DATO11a = Nothing
        Me.TransPanel4.DATO12 = Nothing
        Me.TransPanel4.DATO3 = Nothing
        Me.TransPanel4.DATO8 = Nothing
        Me.TransPanel4.DATO9 = Nothing
        Me.TransPanel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel4.Location = New System.Drawing.Point(418, 33)
        Me.TransPanel4.Name = "TransPanel4"
        Me.TransPanel4.Size = New System.Drawing.Size(379, 187)
        Me.TransPanel4.TabIndex = 134
        '
        'Groupb22
        '
        Me.Groupb22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb22.Controls.Add(Me.CAdvertencia_P12_03)
        Me.Groupb22.Controls.Add(Me.Label50)
        Me.Groupb22.Controls.Add(Me.Radio_P12_03_Si)
        Me.Groupb22.Controls.Add(Me.Radio_P12_03_No)
        Me.Groupb22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb22.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb22.Name = "Groupb22"
        Me.Groupb22.Size = New System.Drawing.Size(380, 196)
        Me.Groupb22.TabIndex = 131
        Me.Groupb22.TabStop = False
        Me.Groupb22.Text = Nothing
        '
        'CAdvertencia_P12_03
        '
        Me.CAdvertencia_P12_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P12_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P12_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P12_03.Location = New System.Drawing.Point(350, 166)
        Me.CAdvertencia_P12_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P12_03.Name = "CAdvertencia_P12_03"
        Me.CAdvertencia_P12_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P12_03.TabIndex = 6
        Me.CAdvertencia_P12_03.Visible = False
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(8, 12)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(368, 76)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "¿Si la rampa está prevista para usuarios en sillas de ruedas los tramos serán rec" & _
            "tos y de una anchura constante de 1.200 mm, como mínimo. Si además tiene bordes " & _
            "libres, éstos contarán con un zócalo o elemento de protección lateral de 100 mm " & _
            "de altura, como mínimo?"
        '
        'Radio_P12_03_Si
        '
        Me.Radio_P12_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_03_Si.Checked = True
        Me.Radio_P12_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_03_Si.Location = New System.Drawing.Point(16, 154)
        Me.Radio_P12_03_Si.Name = "Radio_P12_03_Si"
        Me.Radio_P12_03_Si.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P12_03_Si.TabIndex = 3
        Me.Radio_P12_03_Si.TabStop = True
        Me.Radio_P12_03_Si.Tag = "1"
        Me.Radio_P12_03_Si.Text = "Si"
        '
        'Radio_P12_03_No
        '
        Me.Radio_P12_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_03_No.Location = New System.Drawing.Point(16, 170)
        Me.Radio_P12_03_No.Name = "Radio_P12_03_No"
        Me.Radio_P12_03_No.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P12_03_No.TabIndex = 2
        Me.Radio_P12_03_No.Tag = "2"
        Me.Radio_P12_03_No.Text = "No"
        '
        'TransPanel3
        '
        Me.TransPanel3.Alto_fijo = 124
        Me.TransPanel3.Ancho_fijo = 379
        Me.TransPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel3.Controls.Add(Me.Groupb23)
        Me.TransPanel3.DATO10 = Nothing
        Me.TransPanel3.DATO11 = Nothing
        Me.TransPanel3.DATO11a = Nothing
        Me.TransPanel3.DATO12 = Nothing
        Me.TransPanel3.DATO3 = Nothing
        Me.TransPanel3.DATO8 = Nothing
        Me.TransPanel3.DATO9 = Nothing
        Me.TransPanel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel3.Location = New System.Drawing.Point(4, 244)
        Me.TransPanel3.Name = "TransPanel3"
        Me.TransPanel3.Size = New System.Drawing.Size(379, 124)
        Me.TransPanel3.TabIndex = 133
        '
        'Groupb23
        '
        Me.Groupb23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb23.Controls.Add(Me.CAdvertencia_P12_02)
        Me.Groupb23.Controls.Add(Me.Label51)
        Me.Groupb23.Controls.Add(Me.Radio_P12_02_Si)
        Me.Groupb23.Controls.Add(Me.Radio_P12_02_No)
        Me.Groupb23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb23.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb23.Name = "Groupb23"
        Me.Groupb23.Size = New System.Drawing.Size(380, 132)
        Me.Groupb23.TabIndex = 132
        Me.Groupb23.TabStop = False
        Me.Groupb23.Text = Nothing
        '
        'CAdvertencia_P12_02
        '
        Me.CAdvertencia_P12_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P12_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P12_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P12_02.Location = New System.Drawing.Point(350, 103)
        Me.CAdvertencia_P12_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P12_02.Name = "CAdvertencia_P12_02"
        Me.CAdvertencia_P12_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P12_02.TabIndex = 6
        Me.CAdvertencia_P12_02.Visible = False
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(8, 12)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(368, 76)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "¿La anchura de la rampa estará libre de obstáculos. La anchura mínima útil se mid" & _
            "irá entre paredes o barreras de protección, sin descontar el espacio ocupado por" & _
            " los pasamanos, siempre que estos no sobresalgan más de 120 mm de la pared o bar" & _
            "rera de protección?"
        '
        'Radio_P12_02_Si
        '
        Me.Radio_P12_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_02_Si.Checked = True
        Me.Radio_P12_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_02_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P12_02_Si.Name = "Radio_P12_02_Si"
        Me.Radio_P12_02_Si.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P12_02_Si.TabIndex = 3
        Me.Radio_P12_02_Si.TabStop = True
        Me.Radio_P12_02_Si.Tag = "1"
        Me.Radio_P12_02_Si.Text = "Si"
        '
        'Radio_P12_02_No
        '
        Me.Radio_P12_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_02_No.Location = New System.Drawing.Point(16, 107)
        Me.Radio_P12_02_No.Name = "Radio_P12_02_No"
        Me.Radio_P12_02_No.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P12_02_No.TabIndex = 2
        Me.Radio_P12_02_No.Tag = "2"
        Me.Radio_P12_02_No.Text = "No"
        '
        'TransPanel2
        '
        Me.TransPanel2.Alto_fijo = 187
        Me.TransPanel2.Ancho_fijo = 379
        Me.TransPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel2.Controls.Add(Me.Groupb21)
        Me.TransPanel2.DATO10 = Nothing
        Me.TransPanel2.DATO11 = Nothing
        Me.TransPanel2.DATO11a = Nothing
        Me.TransPanel2.DATO12 = Nothing
        Me.TransPanel2.DATO3 = Nothing
        Me.TransPanel2.DATO8 = Nothing
        Me.TransPanel2.DATO9 = Nothing
        Me.TransPanel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel2.Location = New System.Drawing.Point(4, 33)
        Me.TransPanel2.Name = "TransPanel2"
        Me.TransPanel2.Size = New System.Drawing.Size(379, 187)
        Me.TransPanel2.TabIndex = 131
        '
        'Groupb21
        '
        Me.Groupb21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb21.Controls.Add(Me.CAdvertencia_P12_01)
        Me.Groupb21.Controls.Add(Me.Label48)
        Me.Groupb21.Controls.Add(Me.Radio_P12_01_Si)
        Me.Groupb21.Controls.Add(Me.Radio_P12_01_No)
        Me.Groupb21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb21.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb21.Name = "Groupb21"
        Me.Groupb21.Size = New System.Drawing.Size(380, 196)
        Me.Groupb21.TabIndex = 130
        Me.Groupb21.TabStop = False
        Me.Groupb21.Text = Nothing
        '
        'CAdvertencia_P12_01
        '
        Me.CAdvertencia_P12_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P12_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P12_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P12_01.Location = New System.Drawing.Point(350, 166)
        Me.CAdvertencia_P12_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P12_01.Name = "CAdvertencia_P12_01"
        Me.CAdvertencia_P12_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P12_01.TabIndex = 5
        Me.CAdvertencia_P12_01.Visible = False
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(8, 16)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(352, 134)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "¿Los tramos de las rampas tendrán una longitud de 15 m como máximo, excepto si la" & _
            " rampa está destinada a usuarios en sillas de ruedas, en cuyo caso la longitud del" & _
            " tramo será de 9 m, como máximo, así como en las de aparcamientos previstas para" & _
            " circulación de vehículos y de personas, en las cuales no se limita la longitud " & _
            "de los tramos? La anchura útil se determinará de acuerdo con las exigencias de e" & _
            "vacuación establecidas en el apartado 4 de la Sección SI 3 del DB-SI y será, com" & _
            "o mínimo, la indicada para escaleras en la tabla 4.1."
        '
        'Radio_P12_01_Si
        '
        Me.Radio_P12_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_01_Si.Checked = True
        Me.Radio_P12_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_01_Si.Location = New System.Drawing.Point(16, 154)
        Me.Radio_P12_01_Si.Name = "Radio_P12_01_Si"
        Me.Radio_P12_01_Si.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P12_01_Si.TabIndex = 3
        Me.Radio_P12_01_Si.TabStop = True
        Me.Radio_P12_01_Si.Tag = "1"
        Me.Radio_P12_01_Si.Text = "Si"
        '
        'Radio_P12_01_No
        '
        Me.Radio_P12_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_01_No.Location = New System.Drawing.Point(16, 170)
        Me.Radio_P12_01_No.Name = "Radio_P12_01_No"
        Me.Radio_P12_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P12_01_No.TabIndex = 2
        Me.Radio_P12_01_No.Tag = "2"
        Me.Radio_P12_01_No.Text = "No"
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(5, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(807, 40)
        Me.Label56.TabIndex = 128
        Me.Label56.Text = "Escaleras y rampas (artículo 4). Sección SU 1 Seguridad frente al riesgo de caída" & _
            "s"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_SU_13
        '
        Me.Panel_DB_SU_13.BackColor = System.Drawing.Color.White
        Me.Panel_DB_SU_13.Controls.Add(Me.Groupb19)
        Me.Panel_DB_SU_13.Controls.Add(Me.Label61)
        Me.Panel_DB_SU_13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_13.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_13.Name = "Panel_DB_SU_13"
        Me.Panel_DB_SU_13.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_13.TabIndex = 357
        '
        'Groupb19
        '
        Me.Groupb19.BackColor = System.Drawing.Color.White
        Me.Groupb19.BorderColor = System.Drawing.Color.Black
        Me.Groupb19.Controls.Add(Me.Groupb130)
        Me.Groupb19.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb19.Location = New System.Drawing.Point(4, 60)
        Me.Groupb19.Name = "Groupb19"
        Me.Groupb19.Size = New System.Drawing.Size(809, 456)
        Me.Groupb19.TabIndex = 150
        Me.Groupb19.TabStop = False
        Me.Groupb19.Text = "Rampas (artículo 4.3)"
        '
        'Groupb130
        '
        Me.Groupb130.BorderColor = System.Drawing.Color.Black
        Me.Groupb130.Controls.Add(Me.TPanel_P13_01_02)
        Me.Groupb130.Controls.Add(Me.TPanel_P13_01_03)
        Me.Groupb130.Controls.Add(Me.TPanel_P13_01_01)
        Me.Groupb130.Controls.Add(Me.TPanel_P13_01)
        Me.Groupb130.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb130.Location = New System.Drawing.Point(4, 25)
        Me.Groupb130.Name = "Groupb130"
        Me.Groupb130.Size = New System.Drawing.Size(801, 427)
        Me.Groupb130.TabIndex = 135
        Me.Groupb130.TabStop = False
        Me.Groupb130.Text = "Rampas de uso general. Mesetas"
        '
        'TPanel_P13_01_02
        '
        Me.TPanel_P13_01_02.Alto_fijo = 132
        Me.TPanel_P13_01_02.Ancho_fijo = 379
        Me.TPanel_P13_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_01_02.Controls.Add(Me.Groupb26)
        Me.TPanel_P13_01_02.DATO10 = Nothing
        Me.TPanel_P13_01_02.DATO11 = Nothing
        Me.TPanel_P13_01_02.DATO11a = Nothing
        Me.TPanel_P13_01_02.DATO12 = Nothing
        Me.TPanel_P13_01_02.DATO3 = Nothing
        Me.TPanel_P13_01_02.DATO8 = Nothing
        Me.TPanel_P13_01_02.DATO9 = Nothing
        Me.TPanel_P13_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P13_01_02.Location = New System.Drawing.Point(418, 135)
        Me.TPanel_P13_01_02.Name = "TPanel_P13_01_02"
        Me.TPanel_P13_01_02.Size = New System.Drawing.Size(379, 132)
        Me.TPanel_P13_01_02.TabIndex = 136
        Me.TPanel_P13_01_02.Visible = False
        '
        'Groupb26
        '
        Me.Groupb26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb26.Controls.Add(Me.CAdvertencia_P13_02)
        Me.Groupb26.Controls.Add(Me.Label54)
        Me.Groupb26.Controls.Add(Me.Radio_P13_01_Si_02_Si)
        Me.Groupb26.Controls.Add(Me.Radio_P13_01_Si_02_No)
        Me.Groupb26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb26.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb26.Name = "Groupb26"
        Me.Groupb26.Size = New System.Drawing.Size(380, 140)
        Me.Groupb26.TabIndex = 131
        Me.Groupb26.TabStop = False
        Me.Groupb26.Text = Nothing
        '
        'CAdvertencia_P13_02
        '
        Me.CAdvertencia_P13_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P13_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P13_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P13_02.Location = New System.Drawing.Point(350, 111)
        Me.CAdvertencia_P13_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P13_02.Name = "CAdvertencia_P13_02"
        Me.CAdvertencia_P13_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P13_02.TabIndex = 6
        Me.CAdvertencia_P13_02.Visible = False
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(8, 12)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(360, 86)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "¿Cuando exista un cambio de dirección entre dos tramos, la anchura de la rampa no" & _
            " se reducirá a lo largo de la meseta. La zona delimitada por dicha anchura estar" & _
            "á libre de obstáculos y sobre ella no barrerá el giro de apertura de ninguna puer" & _
            "ta, excepto las de zonas de ocupación nula definidas en el anejo SI A del DB SI?"
        '
        'Radio_P13_01_Si_02_Si
        '
        Me.Radio_P13_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Si_02_Si.Checked = True
        Me.Radio_P13_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Si_02_Si.Location = New System.Drawing.Point(16, 98)
        Me.Radio_P13_01_Si_02_Si.Name = "Radio_P13_01_Si_02_Si"
        Me.Radio_P13_01_Si_02_Si.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P13_01_Si_02_Si.TabIndex = 3
        Me.Radio_P13_01_Si_02_Si.TabStop = True
        Me.Radio_P13_01_Si_02_Si.Tag = "1"
        Me.Radio_P13_01_Si_02_Si.Text = "Si"
        '
        'Radio_P13_01_Si_02_No
        '
        Me.Radio_P13_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Si_02_No.Location = New System.Drawing.Point(16, 115)
        Me.Radio_P13_01_Si_02_No.Name = "Radio_P13_01_Si_02_No"
        Me.Radio_P13_01_Si_02_No.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P13_01_Si_02_No.TabIndex = 2
        Me.Radio_P13_01_Si_02_No.Tag = "2"
        Me.Radio_P13_01_Si_02_No.Text = "No"
        '
        'TPanel_P13_01_03
        '
        Me.TPanel_P13_01_03.Alto_fijo = 107
        Me.TPanel_P13_01_03.Ancho_fijo = 379
        Me.TPanel_P13_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_01_03.Controls.Add(Me.Groupb25)
        Me.TPanel_P13_01_03.DATO10 = Nothing
        Me.TPanel_P13_01_03.DATO11 = Nothing
        Me.TPanel_P13_01_03.DATO11a = Nothing
        Me.TPanel_P13_01_03.DATO12 = Nothing
        Me.TPanel_P13_01_03.DATO3 = Nothing
        Me.TPanel_P13_01_03.DATO8 = Nothing
        Me.TPanel_P13_01_03.DATO9 = Nothing
        Me.TPanel_P13_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P13_01_03.Location = New System.Drawing.Point(418, 275)
        Me.TPanel_P13_01_03.Name = "TPanel_P13_01_03"
        Me.TPanel_P13_01_03.Size = New System.Drawing.Size(379, 107)
        Me.TPanel_P13_01_03.TabIndex = 135
        Me.TPanel_P13_01_03.Visible = False
        '
        'Groupb25
        '
        Me.Groupb25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb25.Controls.Add(Me.CAdvertencia_P13_03)
        Me.Groupb25.Controls.Add(Me.Label53)
        Me.Groupb25.Controls.Add(Me.Radio_P13_01_Si_03_Si)
        Me.Groupb25.Controls.Add(Me.Radio_P13_01_Si_03_No)
        Me.Groupb25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb25.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb25.Name = "Groupb25"
        Me.Groupb25.Size = New System.Drawing.Size(380, 115)
        Me.Groupb25.TabIndex = 132
        Me.Groupb25.TabStop = False
        Me.Groupb25.Text = Nothing
        '
        'CAdvertencia_P13_03
        '
        Me.CAdvertencia_P13_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P13_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P13_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P13_03.Location = New System.Drawing.Point(350, 85)
        Me.CAdvertencia_P13_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P13_03.Name = "CAdvertencia_P13_03"
        Me.CAdvertencia_P13_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P13_03.TabIndex = 6
        Me.CAdvertencia_P13_03.Visible = False
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(8, 12)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(368, 60)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "¿No habrá puertas ni pasillos de anchura inferior a 1.200 mm situados a menos de " & _
            "400 mm de distancia del arranque de un tramo. Si la rampa está prevista para usu" & _
            "arios en sillas de ruedas, dicha distancia será de 1.500 mm como mínimo?"
        '
        'Radio_P13_01_Si_03_Si
        '
        Me.Radio_P13_01_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Si_03_Si.Checked = True
        Me.Radio_P13_01_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Si_03_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P13_01_Si_03_Si.Name = "Radio_P13_01_Si_03_Si"
        Me.Radio_P13_01_Si_03_Si.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P13_01_Si_03_Si.TabIndex = 3
        Me.Radio_P13_01_Si_03_Si.TabStop = True
        Me.Radio_P13_01_Si_03_Si.Tag = "1"
        Me.Radio_P13_01_Si_03_Si.Text = "Si"
        '
        'Radio_P13_01_Si_03_No
        '
        Me.Radio_P13_01_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Si_03_No.Location = New System.Drawing.Point(16, 89)
        Me.Radio_P13_01_Si_03_No.Name = "Radio_P13_01_Si_03_No"
        Me.Radio_P13_01_Si_03_No.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P13_01_Si_03_No.TabIndex = 2
        Me.Radio_P13_01_Si_03_No.Tag = "2"
        Me.Radio_P13_01_Si_03_No.Text = "No"
        '
        'TPanel_P13_01_01
        '
        Me.TPanel_P13_01_01.Alto_fijo = 94
        Me.TPanel_P13_01_01.Ancho_fijo = 379
        Me.TPanel_P13_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_01_01.Controls.Add(Me.Groupb27)
        Me.TPanel_P13_01_01.DATO10 = Nothing
        Me.TPanel_P13_01_01.DATO11 = Nothing
        Me.TPanel_P13_01_01.DATO11a = Nothing
        Me.TPanel_P13_01_01.DATO12 = Nothing
        Me.TPanel_P13_01_01.DATO3 = Nothing
        Me.TPanel_P13_01_01.DATO8 = Nothing
        Me.TPanel_P13_01_01.DATO9 = Nothing
        Me.TPanel_P13_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P13_01_01.Location = New System.Drawing.Point(418, 33)
        Me.TPanel_P13_01_01.Name = "TPanel_P13_01_01"
        Me.TPanel_P13_01_01.Size = New System.Drawing.Size(379, 94)
        Me.TPanel_P13_01_01.TabIndex = 134
        Me.TPanel_P13_01_01.Visible = False
        '
        'Groupb27
        '
        Me.Groupb27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb27.Controls.Add(Me.CAdvertencia_P13_01)
        Me.Groupb27.Controls.Add(Me.Label59)
        Me.Groupb27.Controls.Add(Me.Radio_P13_01_Si_01_Si)
        Me.Groupb27.Controls.Add(Me.Radio_P13_01_Si_01_No)
        Me.Groupb27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb27.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb27.Name = "Groupb27"
        Me.Groupb27.Size = New System.Drawing.Size(380, 102)
        Me.Groupb27.TabIndex = 130
        Me.Groupb27.TabStop = False
        Me.Groupb27.Text = Nothing
        '
        'CAdvertencia_P13_01
        '
        Me.CAdvertencia_P13_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P13_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P13_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P13_01.Location = New System.Drawing.Point(350, 73)
        Me.CAdvertencia_P13_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P13_01.Name = "CAdvertencia_P13_01"
        Me.CAdvertencia_P13_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P13_01.TabIndex = 5
        Me.CAdvertencia_P13_01.Visible = False
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(8, 16)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(352, 44)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "¿Las mesetas dispuestas entre los tramos de una rampa con la misma dirección tendr" & _
            "án al menos la anchura de la rampa y una longitud, medida en su eje, de 1.500 mm" & _
            " como mínimo?"
        '
        'Radio_P13_01_Si_01_Si
        '
        Me.Radio_P13_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Si_01_Si.Checked = True
        Me.Radio_P13_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P13_01_Si_01_Si.Name = "Radio_P13_01_Si_01_Si"
        Me.Radio_P13_01_Si_01_Si.Size = New System.Drawing.Size(296, 17)
        Me.Radio_P13_01_Si_01_Si.TabIndex = 3
        Me.Radio_P13_01_Si_01_Si.TabStop = True
        Me.Radio_P13_01_Si_01_Si.Tag = "1"
        Me.Radio_P13_01_Si_01_Si.Text = "Si"
        '
        'Radio_P13_01_Si_01_No
        '
        Me.Radio_P13_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Si_01_No.Location = New System.Drawing.Point(16, 77)
        Me.Radio_P13_01_Si_01_No.Name = "Radio_P13_01_Si_01_No"
        Me.Radio_P13_01_Si_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P13_01_Si_01_No.TabIndex = 2
        Me.Radio_P13_01_Si_01_No.Tag = "2"
        Me.Radio_P13_01_Si_01_No.Text = "No"
        '
        'TPanel_P13_01
        '
        Me.TPanel_P13_01.Alto_fijo = 94
        Me.TPanel_P13_01.Ancho_fijo = 379
        Me.TPanel_P13_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_01.Controls.Add(Me.Groupb28)
        Me.TPanel_P13_01.DATO10 = Nothing
        Me.TPanel_P13_01.DATO11 = Nothing
        Me.TPanel_P13_01.DATO11a = Nothing
        Me.TPanel_P13_01.DATO12 = Nothing
        Me.TPanel_P13_01.DATO3 = Nothing
        Me.TPanel_P13_01.DATO8 = Nothing
        Me.TPanel_P13_01.DATO9 = Nothing
        Me.TPanel_P13_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P13_01.Location = New System.Drawing.Point(4, 33)
        Me.TPanel_P13_01.Name = "TPanel_P13_01"
    End Sub

End Class
