Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart32()
        '
        'Control_advertencia_P59_02
        '
        Me.Control_advertencia_P59_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P59_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P59_02.Location = New System.Drawing.Point(351, 132)
        Me.Control_advertencia_P59_02.mensaxe = "ADVERTENCIA: ""Deben seguirse las indicaciones del apartado 5.1.1.3.2.2 HS4""."
        Me.Control_advertencia_P59_02.Name = "Control_advertencia_P59_02"
        Me.Control_advertencia_P59_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P59_02.TabIndex = 74
        Me.Control_advertencia_P59_02.Visible = False
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.Color.White
        Me.Label215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label215.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label215.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.Black
        Me.Label215.Location = New System.Drawing.Point(5, 8)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(807, 40)
        Me.Label215.TabIndex = 128
        Me.Label215.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_60
        '
        Me.Panel_DB_HS4_60.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_60.Controls.Add(Me.Groupb301)
        Me.Panel_DB_HS4_60.Controls.Add(Me.Label220)
        Me.Panel_DB_HS4_60.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_60.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_60.Name = "Panel_DB_HS4_60"
        Me.Panel_DB_HS4_60.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_60.TabIndex = 564
        '
        'Groupb301
        '
        Me.Groupb301.BackColor = System.Drawing.Color.White
        Me.Groupb301.BorderColor = System.Drawing.Color.Black
        Me.Groupb301.Controls.Add(Me.Groupb302)
        Me.Groupb301.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb301.Location = New System.Drawing.Point(4, 60)
        Me.Groupb301.Name = "Groupb301"
        Me.Groupb301.Size = New System.Drawing.Size(809, 456)
        Me.Groupb301.TabIndex = 139
        Me.Groupb301.TabStop = False
        Me.Groupb301.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb302
        '
        Me.Groupb302.BackColor = System.Drawing.Color.White
        Me.Groupb302.BorderColor = System.Drawing.Color.Black
        Me.Groupb302.Controls.Add(Me.Groupb303)
        Me.Groupb302.Controls.Add(Me.Groupb304)
        Me.Groupb302.Controls.Add(Me.TPanel_P60_01)
        Me.Groupb302.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb302.Location = New System.Drawing.Point(4, 22)
        Me.Groupb302.Name = "Groupb302"
        Me.Groupb302.Size = New System.Drawing.Size(801, 430)
        Me.Groupb302.TabIndex = 184
        Me.Groupb302.TabStop = False
        Me.Groupb302.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.3 Protecciones)"
        '
        'Groupb303
        '
        Me.Groupb303.BackColor = System.Drawing.Color.White
        Me.Groupb303.BorderColor = System.Drawing.Color.Black
        Me.Groupb303.Controls.Add(Me.Control_advertencia_P60_01)
        Me.Groupb303.Controls.Add(Me.Radio_P60_01_Si)
        Me.Groupb303.Controls.Add(Me.Radio_P60_01_No)
        Me.Groupb303.Controls.Add(Me.Label217)
        Me.Groupb303.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb303.Location = New System.Drawing.Point(4, 20)
        Me.Groupb303.Name = "Groupb303"
        Me.Groupb303.Size = New System.Drawing.Size(793, 86)
        Me.Groupb303.TabIndex = 187
        Me.Groupb303.TabStop = False
        Me.Groupb303.Text = Nothing
        '
        'Control_advertencia_P60_01
        '
        Me.Control_advertencia_P60_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P60_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P60_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P60_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P60_01.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P60_01.mensaxe = "ADVERTENCIA: "" Los materiales utilizados como aislante térmico que cumplan la no" & _
            "rma UNE 100 171:1989 se considerarán adecuados para soportar altas temperaturas." & _
            "  (apartado 5.1.1.3.3.1 HS4)""."
        Me.Control_advertencia_P60_01.Name = "Control_advertencia_P60_01"
        Me.Control_advertencia_P60_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P60_01.TabIndex = 75
        Me.Control_advertencia_P60_01.Visible = False
        '
        'Radio_P60_01_Si
        '
        Me.Radio_P60_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P60_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P60_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P60_01_Si.Checked = True
        Me.Radio_P60_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P60_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P60_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P60_01_Si.Name = "Radio_P60_01_Si"
        Me.Radio_P60_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P60_01_Si.TabIndex = 0
        Me.Radio_P60_01_Si.TabStop = True
        Me.Radio_P60_01_Si.Tag = "1"
        Me.Radio_P60_01_Si.Text = "Si"
        '
        'Radio_P60_01_No
        '
        Me.Radio_P60_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P60_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P60_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P60_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P60_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P60_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P60_01_No.Name = "Radio_P60_01_No"
        Me.Radio_P60_01_No.sAdvertencia = "Control_advertencia_P60_01"
        Me.Radio_P60_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P60_01_No.TabIndex = 1
        Me.Radio_P60_01_No.Tag = "2"
        Me.Radio_P60_01_No.Text = "No"
        '
        'Label217
        '
        Me.Label217.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(8, 12)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(748, 30)
        Me.Label217.TabIndex = 73
        Me.Label217.Text = "¿Los materiales utilizados como aislante térmico que cumplan la norma UNE 100 171:" & _
            "1989 se considerarán adecuados para soportar altas temperaturas?  (apartado 5.1." & _
            "1.3.3.1 HS4)"
        '
        'Groupb304
        '
        Me.Groupb304.BackColor = System.Drawing.Color.White
        Me.Groupb304.BorderColor = System.Drawing.Color.Black
        Me.Groupb304.Controls.Add(Me.Radio_P60_02_Si)
        Me.Groupb304.Controls.Add(Me.Radio_P60_02_No)
        Me.Groupb304.Controls.Add(Me.Label218)
        Me.Groupb304.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb304.Location = New System.Drawing.Point(4, 102)
        Me.Groupb304.Name = "Groupb304"
        Me.Groupb304.Size = New System.Drawing.Size(380, 116)
        Me.Groupb304.TabIndex = 185
        Me.Groupb304.TabStop = False
        Me.Groupb304.Text = Nothing
        '
        'Radio_P60_02_Si
        '
        Me.Radio_P60_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P60_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P60_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P60_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P60_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P60_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P60_02_Si.Name = "Radio_P60_02_Si"
        Me.Radio_P60_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P60_02_Si.sPanel = "TPanel_P60_01"
        Me.Radio_P60_02_Si.TabIndex = 0
        Me.Radio_P60_02_Si.Tag = "1"
        Me.Radio_P60_02_Si.Text = "Si"
        '
        'Radio_P60_02_No
        '
        Me.Radio_P60_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P60_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P60_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P60_02_No.Checked = True
        Me.Radio_P60_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P60_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P60_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P60_02_No.Name = "Radio_P60_02_No"
        Me.Radio_P60_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P60_02_No.TabIndex = 1
        Me.Radio_P60_02_No.TabStop = True
        Me.Radio_P60_02_No.Tag = "2"
        Me.Radio_P60_02_No.Text = "No"
        '
        'Label218
        '
        Me.Label218.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(8, 12)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(348, 60)
        Me.Label218.TabIndex = 73
        Me.Label218.Text = "¿La temperatura exterior del espacio por donde discurre la red pueda alcanzar valo" & _
            "res capaces de helar el agua de su interior? (apartado 5.1.1.3.3.2 HS4)"
        '
        'TPanel_P60_01
        '
        Me.TPanel_P60_01.Alto_fijo = 107
        Me.TPanel_P60_01.Ancho_fijo = 378
        Me.TPanel_P60_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P60_01.Controls.Add(Me.Groupb305)
        Me.TPanel_P60_01.DATO10 = Nothing
        Me.TPanel_P60_01.DATO11 = Nothing
        Me.TPanel_P60_01.DATO11a = Nothing
        Me.TPanel_P60_01.DATO12 = Nothing
        Me.TPanel_P60_01.DATO3 = Nothing
        Me.TPanel_P60_01.DATO8 = Nothing
        Me.TPanel_P60_01.DATO9 = Nothing
        Me.TPanel_P60_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P60_01.Location = New System.Drawing.Point(418, 110)
        Me.TPanel_P60_01.Name = "TPanel_P60_01"
        Me.TPanel_P60_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P60_01.TabIndex = 186
        Me.TPanel_P60_01.Visible = False
        '
        'Groupb305
        '
        Me.Groupb305.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb305.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb305.Controls.Add(Me.Label219)
        Me.Groupb305.Controls.Add(Me.Radio_P60_02_Si_01_Si)
        Me.Groupb305.Controls.Add(Me.Radio_P60_02_Si_01_No)
        Me.Groupb305.Controls.Add(Me.Control_advertencia_P60_02)
        Me.Groupb305.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb305.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb305.Name = "Groupb305"
        Me.Groupb305.Size = New System.Drawing.Size(380, 116)
        Me.Groupb305.TabIndex = 166
        Me.Groupb305.TabStop = False
        Me.Groupb305.Text = Nothing
        '
        'Label219
        '
        Me.Label219.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(8, 12)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(348, 60)
        Me.Label219.TabIndex = 73
        Me.Label219.Text = "¿Se aislará térmicamente dicha red con aislamiento adecuado al material de consti" & _
            "tución y al diámetro de cada tramo afectado, considerándose adecuado el que indi" & _
            "ca la norma UNE EN ISO 12 241:1999? (apartado 5.1.1.3.3.2 HS4)"
        '
        'Radio_P60_02_Si_01_Si
        '
        Me.Radio_P60_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P60_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P60_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P60_02_Si_01_Si.Checked = True
        Me.Radio_P60_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P60_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P60_02_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P60_02_Si_01_Si.Name = "Radio_P60_02_Si_01_Si"
        Me.Radio_P60_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P60_02_Si_01_Si.TabIndex = 0
        Me.Radio_P60_02_Si_01_Si.TabStop = True
        Me.Radio_P60_02_Si_01_Si.Tag = "1"
        Me.Radio_P60_02_Si_01_Si.Text = "Si"
        '
        'Radio_P60_02_Si_01_No
        '
        Me.Radio_P60_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P60_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P60_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P60_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P60_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P60_02_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P60_02_Si_01_No.Name = "Radio_P60_02_Si_01_No"
        Me.Radio_P60_02_Si_01_No.sAdvertencia = "Control_advertencia_P60_02"
        Me.Radio_P60_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P60_02_Si_01_No.TabIndex = 1
        Me.Radio_P60_02_Si_01_No.Tag = "2"
        Me.Radio_P60_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P60_02
        '
        Me.Control_advertencia_P60_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P60_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P60_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P60_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P60_02.Location = New System.Drawing.Point(351, 88)
        Me.Control_advertencia_P60_02.mensaxe = "ADVERTENCIA: ""Cuando la temperatura exterior del espacio por donde discurre la re" & _
            "d pueda alcanzar valores capaces de helar el agua de su interior, se aislará tér" & _
            "micamente dicha red con aislamiento adecuado al material de constitución y al diá" & _
            "metro de cada tramo afectado, considerándose adecuado el que indica la norma UNE" & _
            " EN ISO 12 241:1999. (apartado 5.1.1.3.3.2 HS4)""."
        Me.Control_advertencia_P60_02.Name = "Control_advertencia_P60_02"
        Me.Control_advertencia_P60_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P60_02.TabIndex = 74
        Me.Control_advertencia_P60_02.Visible = False
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.White
        Me.Label220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label220.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label220.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.Black
        Me.Label220.Location = New System.Drawing.Point(5, 8)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(807, 40)
        Me.Label220.TabIndex = 128
        Me.Label220.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_61
        '
        Me.Panel_DB_HS4_61.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_61.Controls.Add(Me.Groupb306)
        Me.Panel_DB_HS4_61.Controls.Add(Me.Label224)
        Me.Panel_DB_HS4_61.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_61.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_61.Name = "Panel_DB_HS4_61"
        Me.Panel_DB_HS4_61.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_61.TabIndex = 565
        '
        'Groupb306
        '
        Me.Groupb306.BackColor = System.Drawing.Color.White
        Me.Groupb306.BorderColor = System.Drawing.Color.Black
        Me.Groupb306.Controls.Add(Me.Groupb307)
        Me.Groupb306.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb306.Location = New System.Drawing.Point(4, 60)
        Me.Groupb306.Name = "Groupb306"
        Me.Groupb306.Size = New System.Drawing.Size(809, 456)
        Me.Groupb306.TabIndex = 139
        Me.Groupb306.TabStop = False
        Me.Groupb306.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb307
        '
        Me.Groupb307.BackColor = System.Drawing.Color.White
        Me.Groupb307.BorderColor = System.Drawing.Color.Black
        Me.Groupb307.Controls.Add(Me.Groupb309)
        Me.Groupb307.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb307.Location = New System.Drawing.Point(4, 22)
        Me.Groupb307.Name = "Groupb307"
        Me.Groupb307.Size = New System.Drawing.Size(801, 430)
        Me.Groupb307.TabIndex = 184
        Me.Groupb307.TabStop = False
        Me.Groupb307.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.3 Protecciones)"
        '
        'Groupb309
        '
        Me.Groupb309.BackColor = System.Drawing.Color.White
        Me.Groupb309.BorderColor = System.Drawing.Color.Black
        Me.Groupb309.Controls.Add(Me.Radio_P61_01_Si)
        Me.Groupb309.Controls.Add(Me.Radio_P61_01_No)
        Me.Groupb309.Controls.Add(Me.Label222)
        Me.Groupb309.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb309.Location = New System.Drawing.Point(4, 20)
        Me.Groupb309.Name = "Groupb309"
        Me.Groupb309.Size = New System.Drawing.Size(793, 86)
        Me.Groupb309.TabIndex = 185
        Me.Groupb309.TabStop = False
        Me.Groupb309.Text = Nothing
        '
        'Radio_P61_01_Si
        '
        Me.Radio_P61_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P61_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P61_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P61_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P61_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P61_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P61_01_Si.Name = "Radio_P61_01_Si"
        Me.Radio_P61_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P61_01_Si.sPanel = Nothing
        Me.Radio_P61_01_Si.TabIndex = 0
        Me.Radio_P61_01_Si.Tag = "1"
        Me.Radio_P61_01_Si.Text = "Si"
        '
        'Radio_P61_01_No
        '
        Me.Radio_P61_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P61_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P61_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P61_01_No.Checked = True
        Me.Radio_P61_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P61_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P61_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P61_01_No.Name = "Radio_P61_01_No"
        Me.Radio_P61_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P61_01_No.TabIndex = 1
        Me.Radio_P61_01_No.TabStop = True
        Me.Radio_P61_01_No.Tag = "2"
        Me.Radio_P61_01_No.Text = "No"
        '
        'Label222
        '
        Me.Label222.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(8, 12)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(730, 30)
        Me.Label222.TabIndex = 73
        Me.Label222.Text = "¿Lo hará dentro de una funda, también de sección circular, de mayor diámetro y sufi" & _
            "cientemente resistente? (apartado 5.1.1.3.4.1 HS4)"
        '
        'Label224
        '
        Me.Label224.BackColor = System.Drawing.Color.White
        Me.Label224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label224.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label224.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.Black
        Me.Label224.Location = New System.Drawing.Point(5, 8)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(807, 40)
        Me.Label224.TabIndex = 128
        Me.Label224.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_62
        '
        Me.Panel_DB_HS4_62.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_62.Controls.Add(Me.Groupb308)
        Me.Panel_DB_HS4_62.Controls.Add(Me.Label230)
        Me.Panel_DB_HS4_62.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_62.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_62.Name = "Panel_DB_HS4_62"
        Me.Panel_DB_HS4_62.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_62.TabIndex = 566
        '
        'Groupb308
        '
        Me.Groupb308.BackColor = System.Drawing.Color.White
        Me.Groupb308.BorderColor = System.Drawing.Color.Black
        Me.Groupb308.Controls.Add(Me.Groupb310)
        Me.Groupb308.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb308.Location = New System.Drawing.Point(4, 60)
        Me.Groupb308.Name = "Groupb308"
        Me.Groupb308.Size = New System.Drawing.Size(809, 456)
        Me.Groupb308.TabIndex = 139
        Me.Groupb308.TabStop = False
        Me.Groupb308.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb310
        '
        Me.Groupb310.BackColor = System.Drawing.Color.White
        Me.Groupb310.BorderColor = System.Drawing.Color.Black
        Me.Groupb310.Controls.Add(Me.TPanel_P62_01)
        Me.Groupb310.Controls.Add(Me.TPanel_P62_03)
        Me.Groupb310.Controls.Add(Me.TPanel_P62_02)
        Me.Groupb310.Controls.Add(Me.TPanel_P62_03_01)
        Me.Groupb310.Controls.Add(Me.TPanel_P62_02_01)
        Me.Groupb310.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb310.Location = New System.Drawing.Point(4, 22)
        Me.Groupb310.Name = "Groupb310"
        Me.Groupb310.Size = New System.Drawing.Size(801, 430)
        Me.Groupb310.TabIndex = 184
        Me.Groupb310.TabStop = False
        Me.Groupb310.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.3 Protecciones)"
        '
        'TPanel_P62_01
        '
        Me.TPanel_P62_01.Alto_fijo = 63
        Me.TPanel_P62_01.Ancho_fijo = 791
        Me.TPanel_P62_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P62_01.Controls.Add(Me.Groupb311)
        Me.TPanel_P62_01.DATO10 = Nothing
        Me.TPanel_P62_01.DATO11 = Nothing
        Me.TPanel_P62_01.DATO11a = Nothing
        Me.TPanel_P62_01.DATO12 = Nothing
        Me.TPanel_P62_01.DATO3 = Nothing
        Me.TPanel_P62_01.DATO8 = Nothing
        Me.TPanel_P62_01.DATO9 = Nothing
        Me.TPanel_P62_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P62_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P62_01.Name = "TPanel_P62_01"
        Me.TPanel_P62_01.Size = New System.Drawing.Size(791, 63)
        Me.TPanel_P62_01.TabIndex = 190
        '
        'Groupb311
        '
        Me.Groupb311.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb311.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb311.Controls.Add(Me.Control_advertencia_P62_01)
        Me.Groupb311.Controls.Add(Me.Label221)
        Me.Groupb311.Controls.Add(Me.Radio_P62_01_Si)
        Me.Groupb311.Controls.Add(Me.Radio_P62_01_No)
        Me.Groupb311.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb311.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb311.Name = "Groupb311"
        Me.Groupb311.Size = New System.Drawing.Size(793, 71)
        Me.Groupb311.TabIndex = 166
        Me.Groupb311.TabStop = False
        Me.Groupb311.Text = Nothing
        '
        'Control_advertencia_P62_01
        '
        Me.Control_advertencia_P62_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P62_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P62_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P62_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P62_01.Location = New System.Drawing.Point(764, 44)
        Me.Control_advertencia_P62_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones. (apartado 5.1.1.3.4.1 HS4)""."
        Me.Control_advertencia_P62_01.Name = "Control_advertencia_P62_01"
        Me.Control_advertencia_P62_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P62_01.TabIndex = 75
        Me.Control_advertencia_P62_01.Visible = False
        '
        'Label221
        '
        Me.Label221.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(8, 12)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(748, 16)
        Me.Label221.TabIndex = 73
        Me.Label221.Text = "¿Lo hará dentro de una funda, también de sección circular, de mayor diámetro y sufi" & _
            "cientemente resistente? (apartado 5.1.1.3.4.1 HS4)"
        '
        'Radio_P62_01_Si
        '
        Me.Radio_P62_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P62_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_01_Si.Checked = True
        Me.Radio_P62_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_01_Si.Location = New System.Drawing.Point(16, 31)
        Me.Radio_P62_01_Si.Name = "Radio_P62_01_Si"
        Me.Radio_P62_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_01_Si.TabIndex = 0
        Me.Radio_P62_01_Si.TabStop = True
        Me.Radio_P62_01_Si.Tag = "1"
        Me.Radio_P62_01_Si.Text = "Si"
        '
        'Radio_P62_01_No
        '
        Me.Radio_P62_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P62_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_01_No.Location = New System.Drawing.Point(16, 47)
        Me.Radio_P62_01_No.Name = "Radio_P62_01_No"
        Me.Radio_P62_01_No.sAdvertencia = "Control_advertencia_P62_01"
        Me.Radio_P62_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_01_No.TabIndex = 1
        Me.Radio_P62_01_No.Tag = "2"
        Me.Radio_P62_01_No.Text = "No"
        '
        'TPanel_P62_03
        '
        Me.TPanel_P62_03.Alto_fijo = 91
        Me.TPanel_P62_03.Ancho_fijo = 378
        Me.TPanel_P62_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P62_03.Controls.Add(Me.Groupb314)
        Me.TPanel_P62_03.DATO10 = Nothing
        Me.TPanel_P62_03.DATO11 = Nothing
        Me.TPanel_P62_03.DATO11a = Nothing
        Me.TPanel_P62_03.DATO12 = Nothing
        Me.TPanel_P62_03.DATO3 = Nothing
        Me.TPanel_P62_03.DATO8 = Nothing
        Me.TPanel_P62_03.DATO9 = Nothing
        Me.TPanel_P62_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P62_03.Location = New System.Drawing.Point(5, 192)
        Me.TPanel_P62_03.Name = "TPanel_P62_03"
        Me.TPanel_P62_03.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P62_03.TabIndex = 188
        '
        'Groupb314
        '
        Me.Groupb314.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb314.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb314.Controls.Add(Me.Label226)
        Me.Groupb314.Controls.Add(Me.Radio_P62_03_Si)
        Me.Groupb314.Controls.Add(Me.Radio_P62_03_No)
        Me.Groupb314.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb314.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb314.Name = "Groupb314"
        Me.Groupb314.Size = New System.Drawing.Size(380, 100)
        Me.Groupb314.TabIndex = 166
        Me.Groupb314.TabStop = False
        Me.Groupb314.Text = Nothing
        '
        'Label226
        '
        Me.Label226.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(8, 12)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(342, 44)
        Me.Label226.TabIndex = 73
        Me.Label226.Text = "¿Existen instalaciones vistas en los que se produzca un cambio de sentido? (apartad" & _
            "o 5.1.1.3.4.1 HS4)"
        '
        'Radio_P62_03_Si
        '
        Me.Radio_P62_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P62_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P62_03_Si.Name = "Radio_P62_03_Si"
        Me.Radio_P62_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_03_Si.sPanel = "TPanel_P62_03_01"
        Me.Radio_P62_03_Si.TabIndex = 0
        Me.Radio_P62_03_Si.Tag = "1"
        Me.Radio_P62_03_Si.Text = "Si"
        '
        'Radio_P62_03_No
        '
        Me.Radio_P62_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P62_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_03_No.Checked = True
        Me.Radio_P62_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P62_03_No.Name = "Radio_P62_03_No"
        Me.Radio_P62_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_03_No.TabIndex = 1
        Me.Radio_P62_03_No.TabStop = True
        Me.Radio_P62_03_No.Tag = "2"
        Me.Radio_P62_03_No.Text = "No"
        '
        'TPanel_P62_02
        '
        Me.TPanel_P62_02.Alto_fijo = 91
        Me.TPanel_P62_02.Ancho_fijo = 378
        Me.TPanel_P62_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P62_02.Controls.Add(Me.Groupb315)
        Me.TPanel_P62_02.DATO10 = Nothing
        Me.TPanel_P62_02.DATO11 = Nothing
        Me.TPanel_P62_02.DATO11a = Nothing
        Me.TPanel_P62_02.DATO12 = Nothing
        Me.TPanel_P62_02.DATO3 = Nothing
        Me.TPanel_P62_02.DATO8 = Nothing
        Me.TPanel_P62_02.DATO9 = Nothing
        Me.TPanel_P62_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P62_02.Location = New System.Drawing.Point(5, 96)
        Me.TPanel_P62_02.Name = "TPanel_P62_02"
        Me.TPanel_P62_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P62_02.TabIndex = 187
        '
        'Groupb315
        '
        Me.Groupb315.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb315.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb315.Controls.Add(Me.Label227)
        Me.Groupb315.Controls.Add(Me.Radio_P62_02_Si)
        Me.Groupb315.Controls.Add(Me.Radio_P62_02_No)
        Me.Groupb315.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb315.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb315.Name = "Groupb315"
        Me.Groupb315.Size = New System.Drawing.Size(380, 100)
        Me.Groupb315.TabIndex = 166
        Me.Groupb315.TabStop = False
        Me.Groupb315.Text = Nothing
        '
        'Label227
        '
        Me.Label227.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(8, 12)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(342, 44)
        Me.Label227.TabIndex = 73
        Me.Label227.Text = "¿Existen instalaciones vistas con paso que se produzca en sentido vertical? (apart" & _
            "ado 5.1.1.3.4.1 HS4)"
        '
        'Radio_P62_02_Si
        '
        Me.Radio_P62_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P62_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P62_02_Si.Name = "Radio_P62_02_Si"
        Me.Radio_P62_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_02_Si.sPanel = "TPanel_P62_02_01"
        Me.Radio_P62_02_Si.TabIndex = 0
        Me.Radio_P62_02_Si.Tag = "1"
        Me.Radio_P62_02_Si.Text = "Si"
        '
        'Radio_P62_02_No
        '
        Me.Radio_P62_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P62_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_02_No.Checked = True
        Me.Radio_P62_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P62_02_No.Name = "Radio_P62_02_No"
        Me.Radio_P62_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_02_No.TabIndex = 1
        Me.Radio_P62_02_No.TabStop = True
        Me.Radio_P62_02_No.Tag = "2"
        Me.Radio_P62_02_No.Text = "No"
        '
        'TPanel_P62_03_01
        '
        Me.TPanel_P62_03_01.Alto_fijo = 91
        Me.TPanel_P62_03_01.Ancho_fijo = 378
        Me.TPanel_P62_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P62_03_01.Controls.Add(Me.Groupb316)
        Me.TPanel_P62_03_01.DATO10 = Nothing
        Me.TPanel_P62_03_01.DATO11 = Nothing
        Me.TPanel_P62_03_01.DATO11a = Nothing
        Me.TPanel_P62_03_01.DATO12 = Nothing
        Me.TPanel_P62_03_01.DATO3 = Nothing
        Me.TPanel_P62_03_01.DATO8 = Nothing
        Me.TPanel_P62_03_01.DATO9 = Nothing
        Me.TPanel_P62_03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P62_03_01.Location = New System.Drawing.Point(418, 192)
        Me.TPanel_P62_03_01.Name = "TPanel_P62_03_01"
        Me.TPanel_P62_03_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P62_03_01.TabIndex = 185
        Me.TPanel_P62_03_01.Visible = False
        '
        'Groupb316
        '
        Me.Groupb316.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb316.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb316.Controls.Add(Me.Control_advertencia_P62_03)
        Me.Groupb316.Controls.Add(Me.Label228)
        Me.Groupb316.Controls.Add(Me.Radio_P62_03_Si_01_Si)
        Me.Groupb316.Controls.Add(Me.Radio_P62_03_Si_01_No)
        Me.Groupb316.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
