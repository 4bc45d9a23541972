Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    Private Sub Definicion_panel_DB_HS4_88()

        Me.Panel_DB_HS4_88 = New System.Windows.Forms.Panel
        Me.Label356 = New System.Windows.Forms.Label
        Me.Groupb457 = New controles.Groupb
        Me.Groupb464 = New controles.Groupb
        Me.Groupb465 = New controles.Groupb
        Me.Radio_P88_02_Si = New controles.control_radio_flat
        Me.Radio_P88_02_No = New controles.control_radio_flat
        Me.Label362 = New System.Windows.Forms.Label
        Me.Control_advertencia_P88_02 = New controles.control_advertencia
        Me.Groupb462 = New controles.Groupb
        Me.Groupb463 = New controles.Groupb
        Me.Control_advertencia_P88_01 = New controles.control_advertencia
        Me.Radio_P88_01_Si = New controles.control_radio_flat
        Me.Radio_P88_01_No = New controles.control_radio_flat
        Me.Label361 = New System.Windows.Forms.Label
        Me.Control_informacion_P88_01 = New controles.Control_informacion
        Me.Control_informacion_P88_02 = New controles.Control_informacion
        Me.Panel_DB_HS4_88.SuspendLayout()
        Me.Groupb457.SuspendLayout()
        Me.Groupb464.SuspendLayout()
        Me.Groupb465.SuspendLayout()
        Me.Groupb462.SuspendLayout()
        Me.Groupb463.SuspendLayout()
        Me.SuspendLayout()
        'Panel_DB_HS4_88
        Me.Panel_DB_HS4_88.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_88.Controls.Add(Me.Label356)
        Me.Panel_DB_HS4_88.Controls.Add(Me.Groupb457)
        Me.Panel_DB_HS4_88.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_88.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_88.Name = "Panel_DB_HS4_88"
        Me.Panel_DB_HS4_88.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_88.TabIndex = 593
        'Label356
        Me.Label356.BackColor = System.Drawing.Color.White
        Me.Label356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label356.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.ForeColor = System.Drawing.Color.Black
        Me.Label356.Location = New System.Drawing.Point(5, 8)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(807, 40)
        Me.Label356.TabIndex = 128
        Me.Label356.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Groupb457
        Me.Groupb457.BackColor = System.Drawing.Color.White
        Me.Groupb457.BorderColor = System.Drawing.Color.Black
        Me.Groupb457.Controls.Add(Me.Groupb464)
        Me.Groupb457.Controls.Add(Me.Groupb462)
        Me.Groupb457.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb457.Location = New System.Drawing.Point(4, 60)
        Me.Groupb457.Name = "Groupb457"
        Me.Groupb457.Size = New System.Drawing.Size(809, 456)
        Me.Groupb457.TabIndex = 139
        Me.Groupb457.TabStop = False
        Me.Groupb457.Text = "Puesta en servicio (artículo 5.2)"
        'Groupb464
        Me.Groupb464.BackColor = System.Drawing.Color.White
        Me.Groupb464.BorderColor = System.Drawing.Color.Black
        Me.Groupb464.Controls.Add(Me.Groupb465)
        Me.Groupb464.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb464.Location = New System.Drawing.Point(4, 242)
        Me.Groupb464.Name = "Groupb464"
        Me.Groupb464.Size = New System.Drawing.Size(801, 210)
        Me.Groupb464.TabIndex = 168
        Me.Groupb464.TabStop = False
        Me.Groupb464.Text = "Pruebas y ensayos de las instalaciones (artículo 5.2.1) (5.2.1.2 Pruebas particula" & _
            "res de las instalaciones de ACS)"
        'Groupb465
        Me.Groupb465.BackColor = System.Drawing.Color.White
        Me.Groupb465.BorderColor = System.Drawing.Color.Black
        Me.Groupb465.Controls.Add(Me.Control_informacion_P88_02)
        Me.Groupb465.Controls.Add(Me.Radio_P88_02_Si)
        Me.Groupb465.Controls.Add(Me.Radio_P88_02_No)
        Me.Groupb465.Controls.Add(Me.Label362)
        Me.Groupb465.Controls.Add(Me.Control_advertencia_P88_02)
        Me.Groupb465.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb465.Location = New System.Drawing.Point(4, 20)
        Me.Groupb465.Name = "Groupb465"
        Me.Groupb465.Size = New System.Drawing.Size(793, 86)
        Me.Groupb465.TabIndex = 187
        Me.Groupb465.TabStop = False
        Me.Groupb465.Text = Nothing
        'Radio_P88_02_Si
        Me.Radio_P88_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P88_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P88_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P88_02_Si.Checked = True
        Me.Radio_P88_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P88_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P88_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P88_02_Si.Name = "Radio_P88_02_Si"
        Me.Radio_P88_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P88_02_Si.TabIndex = 0
        Me.Radio_P88_02_Si.TabStop = True
        Me.Radio_P88_02_Si.Tag = "1"
        Me.Radio_P88_02_Si.Text = "Si"
        'Radio_P88_02_No
        Me.Radio_P88_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P88_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P88_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P88_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P88_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P88_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P88_02_No.Name = "Radio_P88_02_No"
        Me.Radio_P88_02_No.sAdvertencia = "Control_advertencia_P88_02"
        Me.Radio_P88_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P88_02_No.TabIndex = 1
        Me.Radio_P88_02_No.Tag = "2"
        Me.Radio_P88_02_No.Text = "No"
        'Label362
        Me.Label362.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.Location = New System.Drawing.Point(8, 12)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(736, 30)
        Me.Label362.TabIndex = 73
        Me.Label362.Text = "¿Para la puesta en servicio se realizarán las pruebas y ensayos de las instalacio" & _
            "nes particulares de ACS especificadas en el apartado 5.2.1.2 del HS4? (apartado " & _
            "5.2.1.2  HS4)"
        'Control_advertencia_P88_02
        Me.Control_advertencia_P88_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P88_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P88_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P88_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P88_02.Location = New System.Drawing.Point(762, 56)
        Me.Control_advertencia_P88_02.mensaxe = "ADVERTENCIA: ""Deben realizarse las pruebas y ensayos especificados. (apartado 5" & _
            ".2.1.2  HS4)""."
        Me.Control_advertencia_P88_02.Name = "Control_advertencia_P88_02"
        Me.Control_advertencia_P88_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P88_02.TabIndex = 188
        Me.Control_advertencia_P88_02.Visible = False
        'Groupb462
        Me.Groupb462.BackColor = System.Drawing.Color.White
        Me.Groupb462.BorderColor = System.Drawing.Color.Black
        Me.Groupb462.Controls.Add(Me.Groupb463)
        Me.Groupb462.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb462.Location = New System.Drawing.Point(4, 22)
        Me.Groupb462.Name = "Groupb462"
        Me.Groupb462.Size = New System.Drawing.Size(801, 210)
        Me.Groupb462.TabIndex = 167
        Me.Groupb462.TabStop = False
        Me.Groupb462.Text = "Pruebas y ensayos de las instalaciones (artículo 5.2.1) (5.2.1.1 Pruebas de las in" & _
            "stalaciones interiores)"
        'Groupb463
        Me.Groupb463.BackColor = System.Drawing.Color.White
        Me.Groupb463.BorderColor = System.Drawing.Color.Black
        Me.Groupb463.Controls.Add(Me.Control_informacion_P88_01)
        Me.Groupb463.Controls.Add(Me.Control_advertencia_P88_01)
        Me.Groupb463.Controls.Add(Me.Radio_P88_01_Si)
        Me.Groupb463.Controls.Add(Me.Radio_P88_01_No)
        Me.Groupb463.Controls.Add(Me.Label361)
        Me.Groupb463.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb463.Location = New System.Drawing.Point(4, 20)
        Me.Groupb463.Name = "Groupb463"
        Me.Groupb463.Size = New System.Drawing.Size(793, 86)
        Me.Groupb463.TabIndex = 187
        Me.Groupb463.TabStop = False
        Me.Groupb463.Text = Nothing
        'Control_advertencia_P88_01
        Me.Control_advertencia_P88_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P88_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P88_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P88_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P88_01.Location = New System.Drawing.Point(762, 57)
        Me.Control_advertencia_P88_01.mensaxe = "ADVERTENCIA: ""Deben realizarse las pruebas y ensayos especificados. (apartado 5" & _
            ".2.1.1  HS4)""."
        Me.Control_advertencia_P88_01.Name = "Control_advertencia_P88_01"
        Me.Control_advertencia_P88_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P88_01.TabIndex = 88
        Me.Control_advertencia_P88_01.Visible = False
        'Radio_P88_01_Si
        Me.Radio_P88_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P88_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P88_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P88_01_Si.Checked = True
        Me.Radio_P88_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P88_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P88_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P88_01_Si.Name = "Radio_P88_01_Si"
        Me.Radio_P88_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P88_01_Si.TabIndex = 0
        Me.Radio_P88_01_Si.TabStop = True
        Me.Radio_P88_01_Si.Tag = "1"
        Me.Radio_P88_01_Si.Text = "Si"
        'Radio_P88_01_No
        Me.Radio_P88_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P88_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P88_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P88_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P88_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P88_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P88_01_No.Name = "Radio_P88_01_No"
        Me.Radio_P88_01_No.sAdvertencia = "Control_advertencia_P88_01"
        Me.Radio_P88_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P88_01_No.TabIndex = 1
        Me.Radio_P88_01_No.Tag = "2"
        Me.Radio_P88_01_No.Text = "No"
        'Label361
        Me.Label361.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.Location = New System.Drawing.Point(8, 12)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(736, 30)
        Me.Label361.TabIndex = 73
        Me.Label361.Text = "¿Para la puesta en servicio se realizarán las pruebas y ensayos de las instalacio" & _
            "nes interiores especificadas en el apartado 5.2.1.1 del HS4?"
        'Control_informacion_P88_01
        Me.Control_informacion_P88_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P88_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P88_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P88_01.Location = New System.Drawing.Point(762, 12)
        Me.Control_informacion_P88_01.Name = "Control_informacion_P88_01"
        Me.Control_informacion_P88_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P88_01.TabIndex = 89
        'Control_informacion_P88_02
        Me.Control_informacion_P88_02.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P88_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P88_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P88_02.Location = New System.Drawing.Point(762, 12)
        Me.Control_informacion_P88_02.Name = "Control_informacion_P88_02"
        Me.Control_informacion_P88_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P88_02.TabIndex = 189
        'Form_Codigo_Tecnico_DB_HS_S4
        Me.Controls.Add(Me.Panel_DB_HS4_88)

    End Sub

End Class
