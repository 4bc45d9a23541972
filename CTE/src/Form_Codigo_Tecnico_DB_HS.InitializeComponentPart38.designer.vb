Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart38()
        '
        'Groupb444
        '
        Me.Groupb444.Controls.Add(Me.Groupb445)
        Me.Groupb444.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb444.Location = New System.Drawing.Point(4, 60)
        Me.Groupb444.Name = "Groupb444"
        Me.Groupb444.Size = New System.Drawing.Size(809, 456)
        Me.Groupb444.TabIndex = 139
        Me.Groupb444.TabStop = False
        Me.Groupb444.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb445
        '
        Me.Groupb445.BackColor = System.Drawing.Color.White
        Me.Groupb445.BorderColor = System.Drawing.Color.Black
        Me.Groupb445.Controls.Add(Me.Groupb446)
        Me.Groupb445.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb445.Location = New System.Drawing.Point(4, 22)
        Me.Groupb445.Name = "Groupb445"
        Me.Groupb445.Size = New System.Drawing.Size(801, 430)
        Me.Groupb445.TabIndex = 142
        Me.Groupb445.TabStop = False
        Me.Groupb445.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb446
        '
        Me.Groupb446.BorderColor = System.Drawing.Color.Black
        Me.Groupb446.Controls.Add(Me.TPanel_P44_01_03)
        Me.Groupb446.Controls.Add(Me.TPanel_P44_01_02)
        Me.Groupb446.Controls.Add(Me.TPanel_P44_01_01)
        Me.Groupb446.Controls.Add(Me.TPanel_P44_01)
        Me.Groupb446.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb446.Location = New System.Drawing.Point(4, 22)
        Me.Groupb446.Name = "Groupb446"
        Me.Groupb446.Size = New System.Drawing.Size(792, 404)
        Me.Groupb446.TabIndex = 143
        Me.Groupb446.TabStop = False
        Me.Groupb446.Text = "Cubiertas inclinadas (artículo 2.4.4.2)"
        '
        'TPanel_P44_01_03
        '
        Me.TPanel_P44_01_03.Alto_fijo = 105
        Me.TPanel_P44_01_03.Ancho_fijo = 378
        Me.TPanel_P44_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P44_01_03.Controls.Add(Me.Groupb447)
        Me.TPanel_P44_01_03.DATO10 = Nothing
        Me.TPanel_P44_01_03.DATO11 = Nothing
        Me.TPanel_P44_01_03.DATO11a = Nothing
        Me.TPanel_P44_01_03.DATO12 = Nothing
        Me.TPanel_P44_01_03.DATO3 = Nothing
        Me.TPanel_P44_01_03.DATO8 = Nothing
        Me.TPanel_P44_01_03.DATO9 = Nothing
        Me.TPanel_P44_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P44_01_03.Location = New System.Drawing.Point(409, 202)
        Me.TPanel_P44_01_03.Name = "TPanel_P44_01_03"
        Me.TPanel_P44_01_03.Size = New System.Drawing.Size(379, 105)
        Me.TPanel_P44_01_03.TabIndex = 153
        Me.TPanel_P44_01_03.Visible = False
        '
        'Groupb447
        '
        Me.Groupb447.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb447.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb447.Controls.Add(Me.Control_advertencia_P44_03)
        Me.Groupb447.Controls.Add(Me.Label429)
        Me.Groupb447.Controls.Add(Me.Radio_P44_01_Si_03_Si)
        Me.Groupb447.Controls.Add(Me.Radio_P44_01_Si_03_NO)
        Me.Groupb447.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb447.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb447.Name = "Groupb447"
        Me.Groupb447.Size = New System.Drawing.Size(380, 114)
        Me.Groupb447.TabIndex = 136
        Me.Groupb447.TabStop = False
        Me.Groupb447.Text = Nothing
        '
        'Control_advertencia_P44_03
        '
        Me.Control_advertencia_P44_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P44_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P44_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P44_03.Location = New System.Drawing.Point(352, 86)
        Me.Control_advertencia_P44_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P44_03.Name = "Control_advertencia_P44_03"
        Me.Control_advertencia_P44_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P44_03.TabIndex = 5
        Me.Control_advertencia_P44_03.Visible = False
        '
        'Label429
        '
        Me.Label429.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label429.Location = New System.Drawing.Point(8, 12)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(342, 60)
        Me.Label429.TabIndex = 0
        Me.Label429.Text = "¿En el perímetro del encuentro se dispondrán elementos de protección prefabricado" & _
            "s o realizados in situ, que deben cubrir una banda del elemento pasante por encim" & _
            "a del tejado de 20 cm de altura como mínimo?"
        '
        'Radio_P44_01_Si_03_Si
        '
        Me.Radio_P44_01_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_01_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_01_Si_03_Si.Checked = True
        Me.Radio_P44_01_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_01_Si_03_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P44_01_Si_03_Si.Name = "Radio_P44_01_Si_03_Si"
        Me.Radio_P44_01_Si_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P44_01_Si_03_Si.TabIndex = 3
        Me.Radio_P44_01_Si_03_Si.TabStop = True
        Me.Radio_P44_01_Si_03_Si.Tag = "1"
        Me.Radio_P44_01_Si_03_Si.Text = "Si"
        '
        'Radio_P44_01_Si_03_NO
        '
        Me.Radio_P44_01_Si_03_NO.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_01_Si_03_NO.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_01_Si_03_NO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_01_Si_03_NO.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P44_01_Si_03_NO.Name = "Radio_P44_01_Si_03_NO"
        Me.Radio_P44_01_Si_03_NO.sAdvertencia = "Control_advertencia_P44_03"
        Me.Radio_P44_01_Si_03_NO.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P44_01_Si_03_NO.TabIndex = 2
        Me.Radio_P44_01_Si_03_NO.Tag = "2"
        Me.Radio_P44_01_Si_03_NO.Text = "No"
        '
        'TPanel_P44_01_02
        '
        Me.TPanel_P44_01_02.Alto_fijo = 89
        Me.TPanel_P44_01_02.Ancho_fijo = 378
        Me.TPanel_P44_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P44_01_02.Controls.Add(Me.Groupb448)
        Me.TPanel_P44_01_02.DATO10 = Nothing
        Me.TPanel_P44_01_02.DATO11 = Nothing
        Me.TPanel_P44_01_02.DATO11a = Nothing
        Me.TPanel_P44_01_02.DATO12 = Nothing
        Me.TPanel_P44_01_02.DATO3 = Nothing
        Me.TPanel_P44_01_02.DATO8 = Nothing
        Me.TPanel_P44_01_02.DATO9 = Nothing
        Me.TPanel_P44_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P44_01_02.Location = New System.Drawing.Point(409, 108)
        Me.TPanel_P44_01_02.Name = "TPanel_P44_01_02"
        Me.TPanel_P44_01_02.Size = New System.Drawing.Size(379, 89)
        Me.TPanel_P44_01_02.TabIndex = 152
        Me.TPanel_P44_01_02.Visible = False
        '
        'Groupb448
        '
        Me.Groupb448.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb448.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb448.Controls.Add(Me.Control_advertencia_P44_02)
        Me.Groupb448.Controls.Add(Me.Label430)
        Me.Groupb448.Controls.Add(Me.Radio_P44_01_Si_02_Si)
        Me.Groupb448.Controls.Add(Me.Radio_P44_01_Si_02_No)
        Me.Groupb448.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb448.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb448.Name = "Groupb448"
        Me.Groupb448.Size = New System.Drawing.Size(380, 98)
        Me.Groupb448.TabIndex = 136
        Me.Groupb448.TabStop = False
        Me.Groupb448.Text = Nothing
        '
        'Control_advertencia_P44_02
        '
        Me.Control_advertencia_P44_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P44_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P44_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P44_02.Location = New System.Drawing.Point(352, 70)
        Me.Control_advertencia_P44_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P44_02.Name = "Control_advertencia_P44_02"
        Me.Control_advertencia_P44_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P44_02.TabIndex = 5
        Me.Control_advertencia_P44_02.Visible = False
        '
        'Label430
        '
        Me.Label430.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label430.Location = New System.Drawing.Point(8, 12)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(342, 44)
        Me.Label430.TabIndex = 0
        Me.Label430.Text = "¿La parte superior del encuentro del faldón con el elemento pasante se resolverá " & _
            "de tal manera que se desvíe el agua hacia los lados del mismo?"
        '
        'Radio_P44_01_Si_02_Si
        '
        Me.Radio_P44_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_01_Si_02_Si.Checked = True
        Me.Radio_P44_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_01_Si_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P44_01_Si_02_Si.Name = "Radio_P44_01_Si_02_Si"
        Me.Radio_P44_01_Si_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P44_01_Si_02_Si.TabIndex = 3
        Me.Radio_P44_01_Si_02_Si.TabStop = True
        Me.Radio_P44_01_Si_02_Si.Tag = "1"
        Me.Radio_P44_01_Si_02_Si.Text = "Si"
        '
        'Radio_P44_01_Si_02_No
        '
        Me.Radio_P44_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_01_Si_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P44_01_Si_02_No.Name = "Radio_P44_01_Si_02_No"
        Me.Radio_P44_01_Si_02_No.sAdvertencia = "Control_advertencia_P44_02"
        Me.Radio_P44_01_Si_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P44_01_Si_02_No.TabIndex = 2
        Me.Radio_P44_01_Si_02_No.Tag = "2"
        Me.Radio_P44_01_Si_02_No.Text = "No"
        '
        'TPanel_P44_01_01
        '
        Me.TPanel_P44_01_01.Alto_fijo = 75
        Me.TPanel_P44_01_01.Ancho_fijo = 378
        Me.TPanel_P44_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P44_01_01.Controls.Add(Me.Groupb449)
        Me.TPanel_P44_01_01.DATO10 = Nothing
        Me.TPanel_P44_01_01.DATO11 = Nothing
        Me.TPanel_P44_01_01.DATO11a = Nothing
        Me.TPanel_P44_01_01.DATO12 = Nothing
        Me.TPanel_P44_01_01.DATO3 = Nothing
        Me.TPanel_P44_01_01.DATO8 = Nothing
        Me.TPanel_P44_01_01.DATO9 = Nothing
        Me.TPanel_P44_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P44_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P44_01_01.Name = "TPanel_P44_01_01"
        Me.TPanel_P44_01_01.Size = New System.Drawing.Size(379, 75)
        Me.TPanel_P44_01_01.TabIndex = 150
        Me.TPanel_P44_01_01.Visible = False
        '
        'Groupb449
        '
        Me.Groupb449.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb449.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb449.Controls.Add(Me.Control_advertencia_P44_01)
        Me.Groupb449.Controls.Add(Me.Label431)
        Me.Groupb449.Controls.Add(Me.Radio_P44_01_Si_01_Si)
        Me.Groupb449.Controls.Add(Me.Radio_P44_01_Si_01_No)
        Me.Groupb449.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb449.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb449.Name = "Groupb449"
        Me.Groupb449.Size = New System.Drawing.Size(380, 84)
        Me.Groupb449.TabIndex = 136
        Me.Groupb449.TabStop = False
        Me.Groupb449.Text = Nothing
        '
        'Control_advertencia_P44_01
        '
        Me.Control_advertencia_P44_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P44_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P44_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P44_01.Location = New System.Drawing.Point(352, 56)
        Me.Control_advertencia_P44_01.mensaxe = "ADVERTENCIA: ""Los elementos pasantes no deben disponerse en las limahoyas""."
        Me.Control_advertencia_P44_01.Name = "Control_advertencia_P44_01"
        Me.Control_advertencia_P44_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P44_01.TabIndex = 5
        Me.Control_advertencia_P44_01.Visible = False
        '
        'Label431
        '
        Me.Label431.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label431.Location = New System.Drawing.Point(8, 12)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(342, 30)
        Me.Label431.TabIndex = 0
        Me.Label431.Text = "¿Algún elemento pasante se ubica en la limahoya?"
        '
        'Radio_P44_01_Si_01_Si
        '
        Me.Radio_P44_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P44_01_Si_01_Si.Name = "Radio_P44_01_Si_01_Si"
        Me.Radio_P44_01_Si_01_Si.sAdvertencia = "Control_advertencia_P44_01"
        Me.Radio_P44_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P44_01_Si_01_Si.TabIndex = 3
        Me.Radio_P44_01_Si_01_Si.Tag = "1"
        Me.Radio_P44_01_Si_01_Si.Text = "Si"
        '
        'Radio_P44_01_Si_01_No
        '
        Me.Radio_P44_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_01_Si_01_No.Checked = True
        Me.Radio_P44_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P44_01_Si_01_No.Name = "Radio_P44_01_Si_01_No"
        Me.Radio_P44_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P44_01_Si_01_No.TabIndex = 2
        Me.Radio_P44_01_Si_01_No.TabStop = True
        Me.Radio_P44_01_Si_01_No.Tag = "2"
        Me.Radio_P44_01_Si_01_No.Text = "No"
        '
        'TPanel_P44_01
        '
        Me.TPanel_P44_01.Alto_fijo = 75
        Me.TPanel_P44_01.Ancho_fijo = 378
        Me.TPanel_P44_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P44_01.Controls.Add(Me.Groupb450)
        Me.TPanel_P44_01.DATO10 = Nothing
        Me.TPanel_P44_01.DATO11 = Nothing
        Me.TPanel_P44_01.DATO11a = Nothing
        Me.TPanel_P44_01.DATO12 = Nothing
        Me.TPanel_P44_01.DATO3 = Nothing
        Me.TPanel_P44_01.DATO8 = Nothing
        Me.TPanel_P44_01.DATO9 = Nothing
        Me.TPanel_P44_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P44_01.Name = "TPanel_P44_01"
        Me.TPanel_P44_01.Size = New System.Drawing.Size(379, 75)
        Me.TPanel_P44_01.TabIndex = 151
        '
        'Groupb450
        '
        Me.Groupb450.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb450.Controls.Add(Me.Label432)
        Me.Groupb450.Controls.Add(Me.Radio_P44_01_Si)
        Me.Groupb450.Controls.Add(Me.Radio_P44_01_No)
        Me.Groupb450.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb450.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb450.Name = "Groupb450"
        Me.Groupb450.Size = New System.Drawing.Size(380, 84)
        Me.Groupb450.TabIndex = 136
        Me.Groupb450.TabStop = False
        Me.Groupb450.Text = Nothing
        '
        'Label432
        '
        Me.Label432.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label432.Location = New System.Drawing.Point(8, 12)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(340, 30)
        Me.Label432.TabIndex = 0
        Me.Label432.Text = "¿Existe algún encuentro de la cubierta con elementos pasantes? (apartado 2.4.4.2." & _
            "6)"
        '
        'Radio_P44_01_Si
        '
        Me.Radio_P44_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P44_01_Si.Name = "Radio_P44_01_Si"
        Me.Radio_P44_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P44_01_Si.TabIndex = 3
        Me.Radio_P44_01_Si.Tag = "1"
        Me.Radio_P44_01_Si.Text = "Si"
        '
        'Radio_P44_01_No
        '
        Me.Radio_P44_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_01_No.Checked = True
        Me.Radio_P44_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P44_01_No.Name = "Radio_P44_01_No"
        Me.Radio_P44_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P44_01_No.TabIndex = 2
        Me.Radio_P44_01_No.TabStop = True
        Me.Radio_P44_01_No.Tag = "2"
        Me.Radio_P44_01_No.Text = "No"
        '
        'Panel_DB_HS_45
        '
        Me.Panel_DB_HS_45.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_45.Controls.Add(Me.Label433)
        Me.Panel_DB_HS_45.Controls.Add(Me.Groupb451)
        Me.Panel_DB_HS_45.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_45.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_45.Name = "Panel_DB_HS_45"
        Me.Panel_DB_HS_45.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_45.TabIndex = 474
        '
        'Label433
        '
        Me.Label433.BackColor = System.Drawing.Color.White
        Me.Label433.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label433.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label433.ForeColor = System.Drawing.Color.Black
        Me.Label433.Location = New System.Drawing.Point(5, 8)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(807, 40)
        Me.Label433.TabIndex = 128
        Me.Label433.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb451
        '
        Me.Groupb451.BackColor = System.Drawing.Color.White
        Me.Groupb451.BorderColor = System.Drawing.Color.Black
        Me.Groupb451.Controls.Add(Me.Groupb452)
        Me.Groupb451.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb451.Location = New System.Drawing.Point(4, 60)
        Me.Groupb451.Name = "Groupb451"
        Me.Groupb451.Size = New System.Drawing.Size(809, 456)
        Me.Groupb451.TabIndex = 139
        Me.Groupb451.TabStop = False
        Me.Groupb451.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb452
        '
        Me.Groupb452.BackColor = System.Drawing.Color.White
        Me.Groupb452.BorderColor = System.Drawing.Color.Black
        Me.Groupb452.Controls.Add(Me.Groupb453)
        Me.Groupb452.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb452.Location = New System.Drawing.Point(4, 22)
        Me.Groupb452.Name = "Groupb452"
        Me.Groupb452.Size = New System.Drawing.Size(801, 430)
        Me.Groupb452.TabIndex = 142
        Me.Groupb452.TabStop = False
        Me.Groupb452.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb453
        '
        Me.Groupb453.BorderColor = System.Drawing.Color.Black
        Me.Groupb453.Controls.Add(Me.TPanel_P45_01_02)
        Me.Groupb453.Controls.Add(Me.TPanel_P45_01_01)
        Me.Groupb453.Controls.Add(Me.TPanel_P45_01)
        Me.Groupb453.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb453.Location = New System.Drawing.Point(4, 22)
        Me.Groupb453.Name = "Groupb453"
        Me.Groupb453.Size = New System.Drawing.Size(792, 404)
        Me.Groupb453.TabIndex = 143
        Me.Groupb453.TabStop = False
        Me.Groupb453.Text = "Cubiertas inclinadas (artículo 2.4.4.2)"
        '
        'TPanel_P45_01_02
        '
        Me.TPanel_P45_01_02.Alto_fijo = 119
        Me.TPanel_P45_01_02.Ancho_fijo = 378
        Me.TPanel_P45_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P45_01_02.Controls.Add(Me.Groupb455)
        Me.TPanel_P45_01_02.DATO10 = Nothing
        Me.TPanel_P45_01_02.DATO11 = Nothing
        Me.TPanel_P45_01_02.DATO11a = Nothing
        Me.TPanel_P45_01_02.DATO12 = Nothing
        Me.TPanel_P45_01_02.DATO3 = Nothing
        Me.TPanel_P45_01_02.DATO8 = Nothing
        Me.TPanel_P45_01_02.DATO9 = Nothing
        Me.TPanel_P45_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P45_01_02.Location = New System.Drawing.Point(409, 122)
        Me.TPanel_P45_01_02.Name = "TPanel_P45_01_02"
        Me.TPanel_P45_01_02.Size = New System.Drawing.Size(378, 119)
        Me.TPanel_P45_01_02.TabIndex = 152
        Me.TPanel_P45_01_02.Visible = False
        '
        'Groupb455
        '
        Me.Groupb455.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb455.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb455.Controls.Add(Me.Control_advertencia_P45_02)
        Me.Groupb455.Controls.Add(Me.Label435)
        Me.Groupb455.Controls.Add(Me.Radio_P45_01_Si_02_Si)
        Me.Groupb455.Controls.Add(Me.Radio_P45_01_Si_02_No)
        Me.Groupb455.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb455.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb455.Name = "Groupb455"
        Me.Groupb455.Size = New System.Drawing.Size(380, 128)
        Me.Groupb455.TabIndex = 136
        Me.Groupb455.TabStop = False
        Me.Groupb455.Text = Nothing
        '
        'Control_advertencia_P45_02
        '
        Me.Control_advertencia_P45_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P45_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P45_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P45_02.Location = New System.Drawing.Point(352, 100)
        Me.Control_advertencia_P45_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P45_02.Name = "Control_advertencia_P45_02"
        Me.Control_advertencia_P45_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P45_02.TabIndex = 5
        Me.Control_advertencia_P45_02.Visible = False
        '
        'Label435
        '
        Me.Label435.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label435.Location = New System.Drawing.Point(8, 12)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(338, 74)
        Me.Label435.TabIndex = 0
        Me.Label435.Text = "¿En la parte inferior del lucernario, los elementos de protección se colocarán po" & _
            "r encima de las piezas del tejado y se prolongarán 10 cm como mínimo desde el en" & _
            "cuentro y en la superior por debajo y prolongándose 10 cm como mínimo?"
        '
        'Radio_P45_01_Si_02_Si
        '
        Me.Radio_P45_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_01_Si_02_Si.Checked = True
        Me.Radio_P45_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_01_Si_02_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P45_01_Si_02_Si.Name = "Radio_P45_01_Si_02_Si"
        Me.Radio_P45_01_Si_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P45_01_Si_02_Si.TabIndex = 3
        Me.Radio_P45_01_Si_02_Si.TabStop = True
        Me.Radio_P45_01_Si_02_Si.Tag = "1"
        Me.Radio_P45_01_Si_02_Si.Text = "Si"
        '
        'Radio_P45_01_Si_02_No
        '
        Me.Radio_P45_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_01_Si_02_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P45_01_Si_02_No.Name = "Radio_P45_01_Si_02_No"
        Me.Radio_P45_01_Si_02_No.sAdvertencia = "Control_advertencia_P45_02"
        Me.Radio_P45_01_Si_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P45_01_Si_02_No.TabIndex = 2
        Me.Radio_P45_01_Si_02_No.Tag = "2"
        Me.Radio_P45_01_Si_02_No.Text = "No"
        '
        'TPanel_P45_01_01
        '
        Me.TPanel_P45_01_01.Alto_fijo = 89
        Me.TPanel_P45_01_01.Ancho_fijo = 378
        Me.TPanel_P45_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P45_01_01.Controls.Add(Me.Groupb456)
        Me.TPanel_P45_01_01.DATO10 = Nothing
        Me.TPanel_P45_01_01.DATO11 = Nothing
        Me.TPanel_P45_01_01.DATO11a = Nothing
        Me.TPanel_P45_01_01.DATO12 = Nothing
        Me.TPanel_P45_01_01.DATO3 = Nothing
        Me.TPanel_P45_01_01.DATO8 = Nothing
        Me.TPanel_P45_01_01.DATO9 = Nothing
        Me.TPanel_P45_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P45_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P45_01_01.Name = "TPanel_P45_01_01"
        Me.TPanel_P45_01_01.Size = New System.Drawing.Size(378, 89)
        Me.TPanel_P45_01_01.TabIndex = 150
        Me.TPanel_P45_01_01.Visible = False
        '
        'Groupb456
        '
        Me.Groupb456.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb456.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb456.Controls.Add(Me.Control_advertencia_P45_01)
        Me.Groupb456.Controls.Add(Me.Label436)
        Me.Groupb456.Controls.Add(Me.Radio_P45_01_Si_01_Si)
        Me.Groupb456.Controls.Add(Me.Radio_P45_01_Si_01_No)
        Me.Groupb456.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb456.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb456.Name = "Groupb456"
        Me.Groupb456.Size = New System.Drawing.Size(380, 98)
        Me.Groupb456.TabIndex = 136
        Me.Groupb456.TabStop = False
        Me.Groupb456.Text = Nothing
        '
        'Control_advertencia_P45_01
        '
        Me.Control_advertencia_P45_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P45_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P45_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P45_01.Location = New System.Drawing.Point(352, 70)
        Me.Control_advertencia_P45_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P45_01.Name = "Control_advertencia_P45_01"
        Me.Control_advertencia_P45_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P45_01.TabIndex = 5
        Me.Control_advertencia_P45_01.Visible = False
        '
        'Label436
        '
        Me.Label436.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label436.Location = New System.Drawing.Point(8, 12)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(338, 44)
        Me.Label436.TabIndex = 0
        Me.Label436.Text = "¿Se impermeabilizarán las zonas del faldón que estén en contacto con el precerco " & _
            "o el cerco del lucernario mediante elementos de protección prefabricados o reali" & _
            "zados in situ?"
        '
        'Radio_P45_01_Si_01_Si
        '
        Me.Radio_P45_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_01_Si_01_Si.Checked = True
        Me.Radio_P45_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P45_01_Si_01_Si.Name = "Radio_P45_01_Si_01_Si"
        Me.Radio_P45_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P45_01_Si_01_Si.TabIndex = 3
        Me.Radio_P45_01_Si_01_Si.TabStop = True
        Me.Radio_P45_01_Si_01_Si.Tag = "1"
        Me.Radio_P45_01_Si_01_Si.Text = "Si"
        '
        'Radio_P45_01_Si_01_No
        '
        Me.Radio_P45_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P45_01_Si_01_No.Name = "Radio_P45_01_Si_01_No"
        Me.Radio_P45_01_Si_01_No.sAdvertencia = "Control_advertencia_P45_01"
        Me.Radio_P45_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P45_01_Si_01_No.TabIndex = 2
        Me.Radio_P45_01_Si_01_No.Tag = "2"
        Me.Radio_P45_01_Si_01_No.Text = "No"
        '
        'TPanel_P45_01
        '
        Me.TPanel_P45_01.Alto_fijo = 89
        Me.TPanel_P45_01.Ancho_fijo = 378
        Me.TPanel_P45_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P45_01.Controls.Add(Me.Groupb457)
        Me.TPanel_P45_01.DATO10 = Nothing
        Me.TPanel_P45_01.DATO11 = Nothing
        Me.TPanel_P45_01.DATO11a = Nothing
        Me.TPanel_P45_01.DATO12 = Nothing
        Me.TPanel_P45_01.DATO3 = Nothing
        Me.TPanel_P45_01.DATO8 = Nothing
        Me.TPanel_P45_01.DATO9 = Nothing
        Me.TPanel_P45_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P45_01.Name = "TPanel_P45_01"
        Me.TPanel_P45_01.Size = New System.Drawing.Size(378, 89)
        Me.TPanel_P45_01.TabIndex = 151
        '
        'Groupb457
        '
        Me.Groupb457.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb457.Controls.Add(Me.Label437)
        Me.Groupb457.Controls.Add(Me.Radio_P45_01_Si)
        Me.Groupb457.Controls.Add(Me.Radio_P45_01_No)
        Me.Groupb457.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb457.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb457.Name = "Groupb457"
        Me.Groupb457.Size = New System.Drawing.Size(380, 98)
        Me.Groupb457.TabIndex = 136
        Me.Groupb457.TabStop = False
        Me.Groupb457.Text = Nothing
        '
        'Label437
        '
        Me.Label437.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label437.Location = New System.Drawing.Point(8, 12)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(340, 30)
        Me.Label437.TabIndex = 0
        Me.Label437.Text = "¿En el proyecto existen lucernarios? (apartado 2.4.4.2.7)"
        '
        'Radio_P45_01_Si
        '
        Me.Radio_P45_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P45_01_Si.Name = "Radio_P45_01_Si"
        Me.Radio_P45_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P45_01_Si.TabIndex = 3
        Me.Radio_P45_01_Si.Tag = "1"
        Me.Radio_P45_01_Si.Text = "Si"
        '
        'Radio_P45_01_No
        '
        Me.Radio_P45_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_01_No.Checked = True
        Me.Radio_P45_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P45_01_No.Name = "Radio_P45_01_No"
        Me.Radio_P45_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P45_01_No.TabIndex = 2
        Me.Radio_P45_01_No.TabStop = True
        Me.Radio_P45_01_No.Tag = "2"
        Me.Radio_P45_01_No.Text = "No"
        '
        'Panel_DB_HS_46
        '
        Me.Panel_DB_HS_46.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_46.Controls.Add(Me.Label434)
        Me.Panel_DB_HS_46.Controls.Add(Me.Groupb454)
        Me.Panel_DB_HS_46.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_46.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_46.Name = "Panel_DB_HS_46"
        Me.Panel_DB_HS_46.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_46.TabIndex = 475
        '
        'Label434
        '
        Me.Label434.BackColor = System.Drawing.Color.White
        Me.Label434.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label434.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label434.ForeColor = System.Drawing.Color.Black
        Me.Label434.Location = New System.Drawing.Point(5, 8)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(807, 40)
        Me.Label434.TabIndex = 128
        Me.Label434.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb454
        '
        Me.Groupb454.BackColor = System.Drawing.Color.White
        Me.Groupb454.BorderColor = System.Drawing.Color.Black
        Me.Groupb454.Controls.Add(Me.Groupb458)
        Me.Groupb454.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb454.Location = New System.Drawing.Point(4, 60)
        Me.Groupb454.Name = "Groupb454"
        Me.Groupb454.Size = New System.Drawing.Size(809, 456)
        Me.Groupb454.TabIndex = 139
        Me.Groupb454.TabStop = False
        Me.Groupb454.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb458
        '
        Me.Groupb458.BackColor = System.Drawing.Color.White
        Me.Groupb458.BorderColor = System.Drawing.Color.Black
        Me.Groupb458.Controls.Add(Me.Groupb459)
        Me.Groupb458.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb458.Location = New System.Drawing.Point(4, 22)
        Me.Groupb458.Name = "Groupb458"
        Me.Groupb458.Size = New System.Drawing.Size(801, 430)
        Me.Groupb458.TabIndex = 142
        Me.Groupb458.TabStop = False
        Me.Groupb458.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb459
        '
        Me.Groupb459.BorderColor = System.Drawing.Color.Black
        Me.Groupb459.Controls.Add(Me.TPanel_P46_01_02)
        Me.Groupb459.Controls.Add(Me.TPanel_P46_01_01)
        Me.Groupb459.Controls.Add(Me.TPanel_P46_01)
        Me.Groupb459.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb459.Location = New System.Drawing.Point(4, 22)
        Me.Groupb459.Name = "Groupb459"
        Me.Groupb459.Size = New System.Drawing.Size(792, 404)
        Me.Groupb459.TabIndex = 143
        Me.Groupb459.TabStop = False
        Me.Groupb459.Text = "Cubiertas inclinadas (artículo 2.4.4.2)"
        '
        'TPanel_P46_01_02
        '
        Me.TPanel_P46_01_02.Alto_fijo = 105
        Me.TPanel_P46_01_02.Ancho_fijo = 378
        Me.TPanel_P46_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P46_01_02.Controls.Add(Me.Groupb460)
        Me.TPanel_P46_01_02.DATO10 = Nothing
        Me.TPanel_P46_01_02.DATO11 = Nothing
        Me.TPanel_P46_01_02.DATO11a = Nothing
        Me.TPanel_P46_01_02.DATO12 = Nothing
        Me.TPanel_P46_01_02.DATO3 = Nothing
        Me.TPanel_P46_01_02.DATO8 = Nothing
        Me.TPanel_P46_01_02.DATO9 = Nothing
        Me.TPanel_P46_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
