Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Groupb478 As controles.Groupb
    Friend WithEvents Groupb479 As controles.Groupb
    Friend WithEvents TPanel_P49_01_01 As controles.TransPanel
    Friend WithEvents Groupb480 As controles.Groupb
    Friend WithEvents Control_advertencia_P49_01 As controles.control_advertencia
    Friend WithEvents Label450 As System.Windows.Forms.Label
    Friend WithEvents Radio_P49_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P49_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents TPanel_P49_01 As controles.TransPanel
    Friend WithEvents Groupb482 As controles.Groupb
    Friend WithEvents Label452 As System.Windows.Forms.Label
    Friend WithEvents Radio_P49_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P49_01_No As controles.control_radio_flat
    Private Sub inicio_Panel_DB_HS_49()
        Me.Panel_DB_HS_49 = New System.Windows.Forms.Panel()
        Me.Label449 = New System.Windows.Forms.Label()
        Me.Groupb477 = New controles.Groupb()
        Me.Groupb478 = New controles.Groupb()
        Me.Groupb479 = New controles.Groupb()
        Me.TPanel_P49_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb480 = New controles.Groupb()
        Me.Control_advertencia_P49_01 = New controles.control_advertencia()
        Me.Label450 = New System.Windows.Forms.Label()
        Me.Radio_P49_01_Si_01_Si = New controles.control_radio_flat()
        Me.Radio_P49_01_Si_01_No = New controles.control_radio_flat()
        Me.TPanel_P49_01 = New controles.TransPanel(Me.components)
        Me.Groupb482 = New controles.Groupb()
        Me.Label452 = New System.Windows.Forms.Label()
        Me.Radio_P49_01_Si = New controles.control_radio_flat()
        Me.Radio_P49_01_No = New controles.control_radio_flat()
        Me.Panel_DB_HS_49.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_49.Controls.Add(Me.Label449)
        Me.Panel_DB_HS_49.Controls.Add(Me.Groupb477)
        Me.Panel_DB_HS_49.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_49.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_49.Name = "Panel_DB_HS_49"
        Me.Panel_DB_HS_49.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_49.TabIndex = 479
        '
        'Label449
        '
        Me.Label449.BackColor = System.Drawing.Color.White
        Me.Label449.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label449.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label449.ForeColor = System.Drawing.Color.Black
        Me.Label449.Location = New System.Drawing.Point(5, 8)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(807, 40)
        Me.Label449.TabIndex = 128
        Me.Label449.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb477
        '
        Me.Groupb477.BackColor = System.Drawing.Color.White
        Me.Groupb477.BorderColor = System.Drawing.Color.Black
        Me.Groupb477.Controls.Add(Me.Groupb478)
        Me.Groupb477.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb477.Location = New System.Drawing.Point(4, 60)
        Me.Groupb477.Name = "Groupb477"
        Me.Groupb477.Size = New System.Drawing.Size(809, 456)
        Me.Groupb477.TabIndex = 139
        Me.Groupb477.TabStop = False
        Me.Groupb477.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb478
        '
        Me.Groupb478.BackColor = System.Drawing.Color.White
        Me.Groupb478.BorderColor = System.Drawing.Color.Black
        Me.Groupb478.Controls.Add(Me.Groupb479)
        Me.Groupb478.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb478.Location = New System.Drawing.Point(4, 22)
        Me.Groupb478.Name = "Groupb478"
        Me.Groupb478.Size = New System.Drawing.Size(801, 430)
        Me.Groupb478.TabIndex = 142
        Me.Groupb478.TabStop = False
        Me.Groupb478.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb479
        '
        Me.Groupb479.BorderColor = System.Drawing.Color.Black
        Me.Groupb479.Controls.Add(Me.TPanel_P49_01_01)
        Me.Groupb479.Controls.Add(Me.TPanel_P49_01)
        Me.Groupb479.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb479.Location = New System.Drawing.Point(4, 22)
        Me.Groupb479.Name = "Groupb479"
        Me.Groupb479.Size = New System.Drawing.Size(792, 404)
        Me.Groupb479.TabIndex = 143
        Me.Groupb479.TabStop = False
        Me.Groupb479.Text = "Cubiertas inclinadas (artículo 2.4.4.2)"
        '
        'TPanel_P49_01_01
        '
        Me.TPanel_P49_01_01.Alto_fijo = 135
        Me.TPanel_P49_01_01.Ancho_fijo = 379
        Me.TPanel_P49_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P49_01_01.Controls.Add(Me.Groupb480)
        Me.TPanel_P49_01_01.DATO10 = Nothing
        Me.TPanel_P49_01_01.DATO11 = Nothing
        Me.TPanel_P49_01_01.DATO11a = Nothing
        Me.TPanel_P49_01_01.DATO12 = Nothing
        Me.TPanel_P49_01_01.DATO3 = Nothing
        Me.TPanel_P49_01_01.DATO8 = Nothing
        Me.TPanel_P49_01_01.DATO9 = Nothing
        Me.TPanel_P49_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P49_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P49_01_01.Name = "TPanel_P49_01_01"
        Me.TPanel_P49_01_01.Size = New System.Drawing.Size(379, 135)
        Me.TPanel_P49_01_01.TabIndex = 152
        Me.TPanel_P49_01_01.Visible = False
        '
        'Groupb480
        '
        Me.Groupb480.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb480.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb480.Controls.Add(Me.Control_advertencia_P49_01)
        Me.Groupb480.Controls.Add(Me.Label450)
        Me.Groupb480.Controls.Add(Me.Radio_P49_01_Si_01_Si)
        Me.Groupb480.Controls.Add(Me.Radio_P49_01_Si_01_No)
        Me.Groupb480.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb480.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb480.Name = "Groupb480"
        Me.Groupb480.Size = New System.Drawing.Size(380, 144)
        Me.Groupb480.TabIndex = 136
        Me.Groupb480.TabStop = False
        Me.Groupb480.Text = Nothing
        '
        'Control_advertencia_P49_01
        '
        Me.Control_advertencia_P49_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P49_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P49_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P49_01.Location = New System.Drawing.Point(352, 116)
        Me.Control_advertencia_P49_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P49_01.Name = "Control_advertencia_P49_01"
        Me.Control_advertencia_P49_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P49_01.TabIndex = 5
        Me.Control_advertencia_P49_01.Visible = False
        '
        'Label450
        '
        Me.Label450.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label450.Location = New System.Drawing.Point(8, 12)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(342, 90)
        Me.Label450.TabIndex = 0
        Me.Label450.Text = "¿Cuando el canalón esté situado en una zona intermedia del faldón se dispone de t" & _
            "al forma que el ala del canalón se extienda por debajo de las piezas del tejado " & _
            "10 cm como mínimo; la separación entre las piezas del tejado a ambos lados del c" & _
            "analón sea de 20 cm como mínimo y el ala inferior del canalón irá por encima de " & _
            "las piezas del tejado?"
        '
        'Radio_P49_01_Si_01_Si
        '
        Me.Radio_P49_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P49_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P49_01_Si_01_Si.Checked = True
        Me.Radio_P49_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P49_01_Si_01_Si.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P49_01_Si_01_Si.Name = "Radio_P49_01_Si_01_Si"
        Me.Radio_P49_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P49_01_Si_01_Si.TabIndex = 3
        Me.Radio_P49_01_Si_01_Si.TabStop = True
        Me.Radio_P49_01_Si_01_Si.Tag = "1"
        Me.Radio_P49_01_Si_01_Si.Text = "Si"
        '
        'Radio_P49_01_Si_01_No
        '
        Me.Radio_P49_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P49_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P49_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P49_01_Si_01_No.Location = New System.Drawing.Point(16, 122)
        Me.Radio_P49_01_Si_01_No.Name = "Radio_P49_01_Si_01_No"
        Me.Radio_P49_01_Si_01_No.sAdvertencia = "Control_advertencia_P49_01"
        Me.Radio_P49_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P49_01_Si_01_No.TabIndex = 2
        Me.Radio_P49_01_Si_01_No.Tag = "2"
        Me.Radio_P49_01_Si_01_No.Text = "No"
        '
        'TPanel_P49_01
        '
        Me.TPanel_P49_01.Alto_fijo = 135
        Me.TPanel_P49_01.Ancho_fijo = 379
        Me.TPanel_P49_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P49_01.Controls.Add(Me.Groupb482)
        Me.TPanel_P49_01.DATO10 = Nothing
        Me.TPanel_P49_01.DATO11 = Nothing
        Me.TPanel_P49_01.DATO11a = Nothing
        Me.TPanel_P49_01.DATO12 = Nothing
        Me.TPanel_P49_01.DATO3 = Nothing
        Me.TPanel_P49_01.DATO8 = Nothing
        Me.TPanel_P49_01.DATO9 = Nothing
        Me.TPanel_P49_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P49_01.Name = "TPanel_P49_01"
        Me.TPanel_P49_01.Size = New System.Drawing.Size(379, 135)
        Me.TPanel_P49_01.TabIndex = 151
        '
        'Groupb482
        '
        Me.Groupb482.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb482.Controls.Add(Me.Label452)
        Me.Groupb482.Controls.Add(Me.Radio_P49_01_Si)
        Me.Groupb482.Controls.Add(Me.Radio_P49_01_No)
        Me.Groupb482.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb482.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb482.Name = "Groupb482"
        Me.Groupb482.Size = New System.Drawing.Size(380, 144)
        Me.Groupb482.TabIndex = 136
        Me.Groupb482.TabStop = False
        Me.Groupb482.Text = Nothing
        '
        'Label452
        '
        Me.Label452.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label452.Location = New System.Drawing.Point(8, 12)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(340, 30)
        Me.Label452.TabIndex = 0
        Me.Label452.Text = "¿Existen canalones situados en una zona intermedia del faldón?"
        '
        'Radio_P49_01_Si
        '
        Me.Radio_P49_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P49_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P49_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P49_01_Si.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P49_01_Si.Name = "Radio_P49_01_Si"
        Me.Radio_P49_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P49_01_Si.TabIndex = 3
        Me.Radio_P49_01_Si.sPanel = "TPanel_P49_01_01"
        Me.Radio_P49_01_Si.Tag = "1"
        Me.Radio_P49_01_Si.Text = "Si"
        '
        'Radio_P49_01_No
        '
        Me.Radio_P49_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P49_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P49_01_No.Checked = True
        Me.Radio_P49_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P49_01_No.Location = New System.Drawing.Point(16, 122)
        Me.Radio_P49_01_No.Name = "Radio_P49_01_No"
        Me.Radio_P49_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P49_01_No.TabIndex = 2
        Me.Radio_P49_01_No.TabStop = True
        Me.Radio_P49_01_No.Tag = "2"
        Me.Radio_P49_01_No.Text = "No"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_49)

    End Sub
End Class
