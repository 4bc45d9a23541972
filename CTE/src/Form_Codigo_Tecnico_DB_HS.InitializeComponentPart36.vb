Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart36()
        '
        'TPanel_P40_01_02
        '
        Me.TPanel_P40_01_02.DATO10 = Nothing
        Me.TPanel_P40_01_02.DATO11 = Nothing
        Me.TPanel_P40_01_02.DATO11a = Nothing
        Me.TPanel_P40_01_02.DATO12 = Nothing
        Me.TPanel_P40_01_02.DATO3 = Nothing
        Me.TPanel_P40_01_02.DATO8 = Nothing
        Me.TPanel_P40_01_02.DATO9 = Nothing
        Me.TPanel_P40_01_02.Location = New System.Drawing.Point(409, 122)
        Me.TPanel_P40_01_02.Name = "TPanel_P40_01_02"
        Me.TPanel_P40_01_02.Size = New System.Drawing.Size(379, 243)
        Me.TPanel_P40_01_02.TabIndex = 177
        Me.TPanel_P40_01_02.Visible = False
        '
        'Groupb419
        '
        Me.Groupb419.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb419.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb419.Controls.Add(Me.TPanel_P40_01_02_01)
        Me.Groupb419.Controls.Add(Me.Radio_P40_01_Si_02_Si)
        Me.Groupb419.Controls.Add(Me.Radio_P40_01_Si_02_No)
        Me.Groupb419.Controls.Add(Me.Label407)
        Me.Groupb419.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb419.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb419.Name = "Groupb419"
        Me.Groupb419.Size = New System.Drawing.Size(380, 252)
        Me.Groupb419.TabIndex = 166
        Me.Groupb419.TabStop = False
        Me.Groupb419.Text = Nothing
        '
        'TPanel_P40_01_02_01
        '
        Me.TPanel_P40_01_02_01.Alto_fijo = 169
        Me.TPanel_P40_01_02_01.Ancho_fijo = 358
        Me.TPanel_P40_01_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P40_01_02_01.Controls.Add(Me.Groupb420)
        Me.TPanel_P40_01_02_01.DATO10 = Nothing
        Me.TPanel_P40_01_02_01.DATO11 = Nothing
        Me.TPanel_P40_01_02_01.DATO11a = Nothing
        Me.TPanel_P40_01_02_01.DATO12 = Nothing
        Me.TPanel_P40_01_02_01.DATO3 = Nothing
        Me.TPanel_P40_01_02_01.DATO8 = Nothing
        Me.TPanel_P40_01_02_01.DATO9 = Nothing
        Me.TPanel_P40_01_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P40_01_02_01.Location = New System.Drawing.Point(18, 52)
        Me.TPanel_P40_01_02_01.Name = "TPanel_P40_01_02_01"
        Me.TPanel_P40_01_02_01.Size = New System.Drawing.Size(358, 169)
        Me.TPanel_P40_01_02_01.TabIndex = 171
        Me.TPanel_P40_01_02_01.Visible = False
        '
        'Groupb420
        '
        Me.Groupb420.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb420.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb420.Controls.Add(Me.Control_advertencia_P40_02)
        Me.Groupb420.Controls.Add(Me.Label406)
        Me.Groupb420.Controls.Add(Me.Radio_P40_01_Si_02_Si_01_Si)
        Me.Groupb420.Controls.Add(Me.Radio_P40_01_Si_02_Si_01_No)
        Me.Groupb420.Controls.Add(Me.Label409)
        Me.Groupb420.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb420.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb420.Name = "Groupb420"
        Me.Groupb420.Size = New System.Drawing.Size(360, 178)
        Me.Groupb420.TabIndex = 166
        Me.Groupb420.TabStop = False
        Me.Groupb420.Text = Nothing
        '
        'Control_advertencia_P40_02
        '
        Me.Control_advertencia_P40_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P40_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P40_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P40_02.Location = New System.Drawing.Point(332, 150)
        Me.Control_advertencia_P40_02.mensaxe = "ADVERTENCIA: ""Deben disponerse estos elementos""."
        Me.Control_advertencia_P40_02.Name = "Control_advertencia_P40_02"
        Me.Control_advertencia_P40_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P40_02.TabIndex = 179
        Me.Control_advertencia_P40_02.Visible = False
        '
        'Label406
        '
        Me.Label406.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.Location = New System.Drawing.Point(8, 12)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(326, 44)
        Me.Label406.TabIndex = 73
        Me.Label406.Text = "Cuando el tejado sea de pizarra o de teja, para evitar la filtración de agua a tr" & _
        "avés de la unión de la primera hilada del tejado y el alero."
        '
        'Radio_P40_01_Si_02_Si_01_Si
        '
        Me.Radio_P40_01_Si_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P40_01_Si_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P40_01_Si_02_Si_01_Si.Checked = True
        Me.Radio_P40_01_Si_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P40_01_Si_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P40_01_Si_02_Si_01_Si.Location = New System.Drawing.Point(16, 138)
        Me.Radio_P40_01_Si_02_Si_01_Si.Name = "Radio_P40_01_Si_02_Si_01_Si"
        Me.Radio_P40_01_Si_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P40_01_Si_02_Si_01_Si.TabIndex = 0
        Me.Radio_P40_01_Si_02_Si_01_Si.TabStop = True
        Me.Radio_P40_01_Si_02_Si_01_Si.Tag = "1"
        Me.Radio_P40_01_Si_02_Si_01_Si.Text = "Si"
        '
        'Radio_P40_01_Si_02_Si_01_No
        '
        Me.Radio_P40_01_Si_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P40_01_Si_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P40_01_Si_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P40_01_Si_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P40_01_Si_02_Si_01_No.Location = New System.Drawing.Point(16, 154)
        Me.Radio_P40_01_Si_02_Si_01_No.Name = "Radio_P40_01_Si_02_Si_01_No"
        Me.Radio_P40_01_Si_02_Si_01_No.sAdvertencia = "Control_advertencia_P40_02"
        Me.Radio_P40_01_Si_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P40_01_Si_02_Si_01_No.TabIndex = 1
        Me.Radio_P40_01_Si_02_Si_01_No.Tag = "2"
        Me.Radio_P40_01_Si_02_Si_01_No.Text = "No"
        '
        'Label409
        '
        Me.Label409.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.Location = New System.Drawing.Point(10, 60)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(326, 74)
        Me.Label409.TabIndex = 180
        Me.Label409.Text = "¿Se realizará en el borde un recalce de asiento de las piezas de la primera hila" & _
        "da de tal manera que tengan la misma pendiente que las de las siguientes, o bien" & _
        " se adoptará cualquier otra solución que produzca el mismo efecto?"
        '
        'Radio_P40_01_Si_02_Si
        '
        Me.Radio_P40_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P40_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P40_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P40_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P40_01_Si_02_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P40_01_Si_02_Si.Name = "Radio_P40_01_Si_02_Si"
        Me.Radio_P40_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P40_01_Si_02_Si.TabIndex = 0
        Me.Radio_P40_01_Si_02_Si.Tag = "1"
        Me.Radio_P40_01_Si_02_Si.Text = "Si"
        '
        'Radio_P40_01_Si_02_No
        '
        Me.Radio_P40_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P40_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P40_01_Si_02_No.Checked = True
        Me.Radio_P40_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P40_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P40_01_Si_02_No.Location = New System.Drawing.Point(16, 228)
        Me.Radio_P40_01_Si_02_No.Name = "Radio_P40_01_Si_02_No"
        Me.Radio_P40_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P40_01_Si_02_No.TabIndex = 1
        Me.Radio_P40_01_Si_02_No.TabStop = True
        Me.Radio_P40_01_Si_02_No.Tag = "2"
        Me.Radio_P40_01_Si_02_No.Text = "No"
        '
        'Label407
        '
        Me.Label407.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label407.Location = New System.Drawing.Point(8, 12)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(342, 16)
        Me.Label407.TabIndex = 73
        Me.Label407.Text = "¿Existe algún tejado de pizarra o teja?"
        '
        'TPanel_P40_01_01
        '
        Me.TPanel_P40_01_01.Alto_fijo = 89
        Me.TPanel_P40_01_01.Ancho_fijo = 378
        Me.TPanel_P40_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P40_01_01.Controls.Add(Me.Groupb421)
        Me.TPanel_P40_01_01.DATO10 = Nothing
        Me.TPanel_P40_01_01.DATO11 = Nothing
        Me.TPanel_P40_01_01.DATO11a = Nothing
        Me.TPanel_P40_01_01.DATO12 = Nothing
        Me.TPanel_P40_01_01.DATO3 = Nothing
        Me.TPanel_P40_01_01.DATO8 = Nothing
        Me.TPanel_P40_01_01.DATO9 = Nothing
        Me.TPanel_P40_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P40_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P40_01_01.Name = "TPanel_P40_01_01"
        Me.TPanel_P40_01_01.Size = New System.Drawing.Size(379, 89)
        Me.TPanel_P40_01_01.TabIndex = 150
        Me.TPanel_P40_01_01.Visible = False
        '
        'Groupb421
        '
        Me.Groupb421.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb421.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb421.Controls.Add(Me.Control_advertencia_P40_01)
        Me.Groupb421.Controls.Add(Me.Label408)
        Me.Groupb421.Controls.Add(Me.Radio_P40_01_Si_01_Si)
        Me.Groupb421.Controls.Add(Me.Radio_P40_01_Si_01_No)
        Me.Groupb421.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb421.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb421.Name = "Groupb421"
        Me.Groupb421.Size = New System.Drawing.Size(380, 98)
        Me.Groupb421.TabIndex = 136
        Me.Groupb421.TabStop = False
        Me.Groupb421.Text = Nothing
        '
        'Control_advertencia_P40_01
        '
        Me.Control_advertencia_P40_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P40_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P40_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P40_01.Location = New System.Drawing.Point(352, 70)
        Me.Control_advertencia_P40_01.mensaxe = "ADVERTENCIA: ""Deben disponerse estos elementos""."
        Me.Control_advertencia_P40_01.Name = "Control_advertencia_P40_01"
        Me.Control_advertencia_P40_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P40_01.TabIndex = 5
        Me.Control_advertencia_P40_01.Visible = False
        '
        'Label408
        '
        Me.Label408.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label408.Location = New System.Drawing.Point(8, 12)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(342, 44)
        Me.Label408.TabIndex = 0
        Me.Label408.Text = "¿Las piezas del tejado sobresalen 5 cm como mínimo y media pieza como máximo del " & _
        "soporte que conforma el alero?"
        '
        'Radio_P40_01_Si_01_Si
        '
        Me.Radio_P40_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P40_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P40_01_Si_01_Si.Checked = True
        Me.Radio_P40_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P40_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P40_01_Si_01_Si.Name = "Radio_P40_01_Si_01_Si"
        Me.Radio_P40_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P40_01_Si_01_Si.TabIndex = 3
        Me.Radio_P40_01_Si_01_Si.TabStop = True
        Me.Radio_P40_01_Si_01_Si.Tag = "1"
        Me.Radio_P40_01_Si_01_Si.Text = "Si"
        '
        'Radio_P40_01_Si_01_No
        '
        Me.Radio_P40_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P40_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P40_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P40_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P40_01_Si_01_No.Name = "Radio_P40_01_Si_01_No"
        Me.Radio_P40_01_Si_01_No.sAdvertencia = "Control_advertencia_P40_01"
        Me.Radio_P40_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P40_01_Si_01_No.TabIndex = 2
        Me.Radio_P40_01_Si_01_No.Tag = "2"
        Me.Radio_P40_01_Si_01_No.Text = "No"
        '
        'TPanel_P40_01
        '
        Me.TPanel_P40_01.Alto_fijo = 89
        Me.TPanel_P40_01.Ancho_fijo = 378
        Me.TPanel_P40_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P40_01.Controls.Add(Me.Groupb423)
        Me.TPanel_P40_01.DATO10 = Nothing
        Me.TPanel_P40_01.DATO11 = Nothing
        Me.TPanel_P40_01.DATO11a = Nothing
        Me.TPanel_P40_01.DATO12 = Nothing
        Me.TPanel_P40_01.DATO3 = Nothing
        Me.TPanel_P40_01.DATO8 = Nothing
        Me.TPanel_P40_01.DATO9 = Nothing
        Me.TPanel_P40_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P40_01.Name = "TPanel_P40_01"
        Me.TPanel_P40_01.Size = New System.Drawing.Size(379, 89)
        Me.TPanel_P40_01.TabIndex = 151
        '
        'Groupb423
        '
        Me.Groupb423.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb423.Controls.Add(Me.Label410)
        Me.Groupb423.Controls.Add(Me.Radio_P40_01_Si)
        Me.Groupb423.Controls.Add(Me.Radio_P40_01_No)
        Me.Groupb423.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb423.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb423.Name = "Groupb423"
        Me.Groupb423.Size = New System.Drawing.Size(380, 98)
        Me.Groupb423.TabIndex = 136
        Me.Groupb423.TabStop = False
        Me.Groupb423.Text = Nothing
        '
        'Label410
        '
        Me.Label410.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label410.Location = New System.Drawing.Point(8, 12)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(340, 30)
        Me.Label410.TabIndex = 0
        Me.Label410.Text = "¿En la cubierta inclinada del proyecto existen aleros? (apartado 2.4.4.2.2)"
        '
        'Radio_P40_01_Si
        '
        Me.Radio_P40_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P40_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P40_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P40_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P40_01_Si.Name = "Radio_P40_01_Si"
        Me.Radio_P40_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P40_01_Si.TabIndex = 3
        Me.Radio_P40_01_Si.Tag = "1"
        Me.Radio_P40_01_Si.Text = "Si"
        '
        'Radio_P40_01_No
        '
        Me.Radio_P40_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P40_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P40_01_No.Checked = True
        Me.Radio_P40_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P40_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P40_01_No.Name = "Radio_P40_01_No"
        Me.Radio_P40_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P40_01_No.TabIndex = 2
        Me.Radio_P40_01_No.TabStop = True
        Me.Radio_P40_01_No.Tag = "2"
        Me.Radio_P40_01_No.Text = "No"
        '
        'Panel_DB_HS_41
        '
        Me.Panel_DB_HS_41.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_41.Controls.Add(Me.Label411)
        Me.Panel_DB_HS_41.Controls.Add(Me.Groupb422)
        Me.Panel_DB_HS_41.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_41.ImeMode = System.Windows.Forms.ImeMode.[NoControl]
        Me.Panel_DB_HS_41.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_41.Name = "Panel_DB_HS_41"
        Me.Panel_DB_HS_41.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_41.TabIndex = 470
        '
        'Label411
        '
        Me.Label411.BackColor = System.Drawing.Color.White
        Me.Label411.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label411.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label411.ForeColor = System.Drawing.Color.Black
        Me.Label411.Location = New System.Drawing.Point(5, 8)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(807, 40)
        Me.Label411.TabIndex = 128
        Me.Label411.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb422
        '
        Me.Groupb422.BackColor = System.Drawing.Color.White
        Me.Groupb422.BorderColor = System.Drawing.Color.Black
        Me.Groupb422.Controls.Add(Me.Groupb424)
        Me.Groupb422.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb422.Location = New System.Drawing.Point(4, 60)
        Me.Groupb422.Name = "Groupb422"
        Me.Groupb422.Size = New System.Drawing.Size(809, 456)
        Me.Groupb422.TabIndex = 139
        Me.Groupb422.TabStop = False
        Me.Groupb422.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb424
        '
        Me.Groupb424.BackColor = System.Drawing.Color.White
        Me.Groupb424.BorderColor = System.Drawing.Color.Black
        Me.Groupb424.Controls.Add(Me.Groupb425)
        Me.Groupb424.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb424.Location = New System.Drawing.Point(4, 22)
        Me.Groupb424.Name = "Groupb424"
        Me.Groupb424.Size = New System.Drawing.Size(801, 430)
        Me.Groupb424.TabIndex = 142
        Me.Groupb424.TabStop = False
        Me.Groupb424.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb425
        '
        Me.Groupb425.BorderColor = System.Drawing.Color.Black
        Me.Groupb425.Controls.Add(Me.TPanel_P41_01_01)
        Me.Groupb425.Controls.Add(Me.TPanel_P41_01)
        Me.Groupb425.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb425.Location = New System.Drawing.Point(4, 22)
        Me.Groupb425.Name = "Groupb425"
        Me.Groupb425.Size = New System.Drawing.Size(792, 404)
        Me.Groupb425.TabIndex = 143
        Me.Groupb425.TabStop = False
        Me.Groupb425.Text = "Cubiertas inclinadas (artículo 2.4.4.2)"
        '
        'TPanel_P41_01_01
        '
        Me.TPanel_P41_01_01.Alto_fijo = 133
        Me.TPanel_P41_01_01.Ancho_fijo = 378
        Me.TPanel_P41_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P41_01_01.Controls.Add(Me.Groupb430)
        Me.TPanel_P41_01_01.DATO10 = Nothing
        Me.TPanel_P41_01_01.DATO11 = Nothing
        Me.TPanel_P41_01_01.DATO11a = Nothing
        Me.TPanel_P41_01_01.DATO12 = Nothing
        Me.TPanel_P41_01_01.DATO3 = Nothing
        Me.TPanel_P41_01_01.DATO8 = Nothing
        Me.TPanel_P41_01_01.DATO9 = Nothing
        Me.TPanel_P41_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P41_01_01.Name = "TPanel_P41_01_01"
        Me.TPanel_P41_01_01.Size = New System.Drawing.Size(378, 133)
        Me.TPanel_P41_01_01.TabIndex = 178
        Me.TPanel_P41_01_01.Visible = False
        '
        'Groupb430
        '
        Me.Groupb430.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb430.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb430.Controls.Add(Me.Ckb_P41_02)
        Me.Groupb430.Controls.Add(Me.Ckb_P41_01)
        Me.Groupb430.Controls.Add(Me.Control_advertencia_P41_01)
        Me.Groupb430.Controls.Add(Me.Label419)
        Me.Groupb430.Controls.Add(Me.TPanel_P41_01_02_01)
        Me.Groupb430.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb430.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb430.Name = "Groupb430"
        Me.Groupb430.Size = New System.Drawing.Size(380, 142)
        Me.Groupb430.TabIndex = 166
        Me.Groupb430.TabStop = False
        Me.Groupb430.Text = Nothing
        '
        'Ckb_P41_02
        '
        Me.Ckb_P41_02.Location = New System.Drawing.Point(18, 54)
        Me.Ckb_P41_02.Name = "Ckb_P41_02"
        Me.Ckb_P41_02.Size = New System.Drawing.Size(328, 16)
        Me.Ckb_P41_02.TabIndex = 89
        Me.Ckb_P41_02.Tag = "2"
        Me.Ckb_P41_02.Text = "Baberos protectores realizados in situ"
        '
        'Ckb_P41_01
        '
        Me.Ckb_P41_01.Location = New System.Drawing.Point(18, 34)
        Me.Ckb_P41_01.Name = "Ckb_P41_01"
        Me.Ckb_P41_01.Size = New System.Drawing.Size(328, 16)
        Me.Ckb_P41_01.TabIndex = 88
        Me.Ckb_P41_01.Tag = "1"
        Me.Ckb_P41_01.Text = "Piezas especiales que vuelan lateralmente más de 5 cm"
        '
        'Control_advertencia_P41_01
        '
        Me.Control_advertencia_P41_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P41_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P41_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P41_01.Location = New System.Drawing.Point(350, 14)
        Me.Control_advertencia_P41_01.mensaxe = "ADVERTENCIA: ""Se debe escoger al menos una opción""."
        Me.Control_advertencia_P41_01.Name = "Control_advertencia_P41_01"
        Me.Control_advertencia_P41_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P41_01.TabIndex = 87
        '
        'Label419
        '
        Me.Label419.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label419.Location = New System.Drawing.Point(8, 12)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(340, 16)
        Me.Label419.TabIndex = 73
        Me.Label419.Text = "¿Cómo se rematarán los bordes ecistentes?"
        '
        'TPanel_P41_01_02_01
        '
        Me.TPanel_P41_01_02_01.Alto_fijo = 63
        Me.TPanel_P41_01_02_01.Ancho_fijo = 358
        Me.TPanel_P41_01_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P41_01_02_01.Controls.Add(Me.Groupb427)
        Me.TPanel_P41_01_02_01.DATO10 = Nothing
        Me.TPanel_P41_01_02_01.DATO11 = Nothing
        Me.TPanel_P41_01_02_01.DATO11a = Nothing
        Me.TPanel_P41_01_02_01.DATO12 = Nothing
        Me.TPanel_P41_01_02_01.DATO3 = Nothing
        Me.TPanel_P41_01_02_01.DATO8 = Nothing
        Me.TPanel_P41_01_02_01.DATO9 = Nothing
        Me.TPanel_P41_01_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P41_01_02_01.Location = New System.Drawing.Point(18, 74)
        Me.TPanel_P41_01_02_01.Name = "TPanel_P41_01_02_01"
        Me.TPanel_P41_01_02_01.Size = New System.Drawing.Size(358, 63)
        Me.TPanel_P41_01_02_01.TabIndex = 171
        Me.TPanel_P41_01_02_01.Visible = False
        '
        'Groupb427
        '
        Me.Groupb427.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb427.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb427.Controls.Add(Me.Control_advertencia_P41_02)
        Me.Groupb427.Controls.Add(Me.Ckb_P41_02_02)
        Me.Groupb427.Controls.Add(Me.Ckb_P41_02_01)
        Me.Groupb427.Controls.Add(Me.Label412)
        Me.Groupb427.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb427.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb427.Name = "Groupb427"
        Me.Groupb427.Size = New System.Drawing.Size(360, 72)
        Me.Groupb427.TabIndex = 166
        Me.Groupb427.TabStop = False
        Me.Groupb427.Text = Nothing
        '
        'Control_advertencia_P41_02
        '
        Me.Control_advertencia_P41_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P41_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P41_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P41_02.Location = New System.Drawing.Point(330, 14)
        Me.Control_advertencia_P41_02.mensaxe = "ADVERTENCIA: ""Se debe escoger al menos una opción""."
        Me.Control_advertencia_P41_02.Name = "Control_advertencia_P41_02"
        Me.Control_advertencia_P41_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P41_02.TabIndex = 92
        '
        'Ckb_P41_02_02
        '
        Me.Ckb_P41_02_02.Location = New System.Drawing.Point(18, 52)
        Me.Ckb_P41_02_02.Name = "Ckb_P41_02_02"
        Me.Ckb_P41_02_02.Size = New System.Drawing.Size(320, 16)
        Me.Ckb_P41_02_02.TabIndex = 91
        Me.Ckb_P41_02_02.Tag = "4"
        Me.Ckb_P41_02_02.Text = "Piezas normales que vuelen 5 cm"
        '
        'Ckb_P41_02_01
        '
        Me.Ckb_P41_02_01.Location = New System.Drawing.Point(18, 32)
        Me.Ckb_P41_02_01.Name = "Ckb_P41_02_01"
        Me.Ckb_P41_02_01.Size = New System.Drawing.Size(320, 16)
        Me.Ckb_P41_02_01.TabIndex = 90
        Me.Ckb_P41_02_01.Tag = "3"
        Me.Ckb_P41_02_01.Text = "Piezas especiales"
        '
        'Label412
        '
        Me.Label412.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label412.Location = New System.Drawing.Point(8, 12)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(326, 16)
        Me.Label412.TabIndex = 73
        Me.Label412.Text = "¿Cómo se rematará el babero?"
        '
        'TPanel_P41_01
        '
        Me.TPanel_P41_01.Alto_fijo = 133
        Me.TPanel_P41_01.Ancho_fijo = 378
        Me.TPanel_P41_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P41_01.Controls.Add(Me.Groupb429)
        Me.TPanel_P41_01.DATO10 = Nothing
        Me.TPanel_P41_01.DATO11 = Nothing
        Me.TPanel_P41_01.DATO11a = Nothing
        Me.TPanel_P41_01.DATO12 = Nothing
        Me.TPanel_P41_01.DATO3 = Nothing
        Me.TPanel_P41_01.DATO8 = Nothing
        Me.TPanel_P41_01.DATO9 = Nothing
        Me.TPanel_P41_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P41_01.Name = "TPanel_P41_01"
        Me.TPanel_P41_01.Size = New System.Drawing.Size(378, 133)
        Me.TPanel_P41_01.TabIndex = 151
        '
        'Groupb429
        '
        Me.Groupb429.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb429.Controls.Add(Me.Label418)
        Me.Groupb429.Controls.Add(Me.Radio_P41_01_Si)
        Me.Groupb429.Controls.Add(Me.Radio_P41_01_No)
        Me.Groupb429.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb429.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb429.Name = "Groupb429"
        Me.Groupb429.Size = New System.Drawing.Size(380, 142)
        Me.Groupb429.TabIndex = 136
        Me.Groupb429.TabStop = False
        Me.Groupb429.Text = Nothing
        '
        'Label418
        '
        Me.Label418.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label418.Location = New System.Drawing.Point(8, 12)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(340, 84)
        Me.Label418.TabIndex = 0
        Me.Label418.Text = "¿En la cubierta inclinada del proyecto existe algún borde lateral? (apartado 2.4." & _
        "4.2.3)"
        '
        'Radio_P41_01_Si
        '
        Me.Radio_P41_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P41_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P41_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P41_01_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P41_01_Si.Name = "Radio_P41_01_Si"
        Me.Radio_P41_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P41_01_Si.TabIndex = 3
        Me.Radio_P41_01_Si.Tag = "1"
        Me.Radio_P41_01_Si.Text = "Si"
        '
        'Radio_P41_01_No
        '
        Me.Radio_P41_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P41_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P41_01_No.Checked = True
        Me.Radio_P41_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P41_01_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P41_01_No.Name = "Radio_P41_01_No"
        Me.Radio_P41_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P41_01_No.TabIndex = 2
        Me.Radio_P41_01_No.TabStop = True
        Me.Radio_P41_01_No.Tag = "2"
        Me.Radio_P41_01_No.Text = "No"
        '
        'Panel_DB_HS_42
        '
        Me.Panel_DB_HS_42.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_42.Controls.Add(Me.Label415)
        Me.Panel_DB_HS_42.Controls.Add(Me.Groupb426)
        Me.Panel_DB_HS_42.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_42.ImeMode = System.Windows.Forms.ImeMode.[NoControl]
        Me.Panel_DB_HS_42.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_42.Name = "Panel_DB_HS_42"
        Me.Panel_DB_HS_42.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_42.TabIndex = 471
        '
        'Label415
        '
        Me.Label415.BackColor = System.Drawing.Color.White
        Me.Label415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label415.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label415.ForeColor = System.Drawing.Color.Black
        Me.Label415.Location = New System.Drawing.Point(5, 8)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(807, 40)
        Me.Label415.TabIndex = 128
        Me.Label415.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb426
        '
        Me.Groupb426.BackColor = System.Drawing.Color.White
        Me.Groupb426.BorderColor = System.Drawing.Color.Black
        Me.Groupb426.Controls.Add(Me.Groupb428)
        Me.Groupb426.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb426.Location = New System.Drawing.Point(4, 60)
        Me.Groupb426.Name = "Groupb426"
        Me.Groupb426.Size = New System.Drawing.Size(809, 456)
        Me.Groupb426.TabIndex = 139
        Me.Groupb426.TabStop = False
        Me.Groupb426.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb428
        '
        Me.Groupb428.BackColor = System.Drawing.Color.White
        Me.Groupb428.BorderColor = System.Drawing.Color.Black
        Me.Groupb428.Controls.Add(Me.Groupb431)
        Me.Groupb428.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb428.Location = New System.Drawing.Point(4, 22)
        Me.Groupb428.Name = "Groupb428"
        Me.Groupb428.Size = New System.Drawing.Size(801, 430)
        Me.Groupb428.TabIndex = 142
        Me.Groupb428.TabStop = False
        Me.Groupb428.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb431
        '
        Me.Groupb431.BorderColor = System.Drawing.Color.Black
        Me.Groupb431.Controls.Add(Me.TPanel_P42_01_03)
        Me.Groupb431.Controls.Add(Me.TPanel_P42_01_02)
        Me.Groupb431.Controls.Add(Me.TPanel_P42_01_01)
        Me.Groupb431.Controls.Add(Me.TPanel_P42_01)
        Me.Groupb431.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb431.Location = New System.Drawing.Point(4, 22)
        Me.Groupb431.Name = "Groupb431"
        Me.Groupb431.Size = New System.Drawing.Size(792, 404)
        Me.Groupb431.TabIndex = 143
        Me.Groupb431.TabStop = False
        Me.Groupb431.Text = "Cubiertas inclinadas (artículo 2.4.4.2)"
        '
        'TPanel_P42_01_03
        '
        Me.TPanel_P42_01_03.Alto_fijo = 75
        Me.TPanel_P42_01_03.Ancho_fijo = 378
        Me.TPanel_P42_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P42_01_03.Controls.Add(Me.Groupb433)
        Me.TPanel_P42_01_03.DATO10 = Nothing
        Me.TPanel_P42_01_03.DATO11 = Nothing
        Me.TPanel_P42_01_03.DATO11a = Nothing
        Me.TPanel_P42_01_03.DATO12 = Nothing
        Me.TPanel_P42_01_03.DATO3 = Nothing
        Me.TPanel_P42_01_03.DATO8 = Nothing
        Me.TPanel_P42_01_03.DATO9 = Nothing
        Me.TPanel_P42_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P42_01_03.Location = New System.Drawing.Point(409, 188)
        Me.TPanel_P42_01_03.Name = "TPanel_P42_01_03"
        Me.TPanel_P42_01_03.Size = New System.Drawing.Size(378, 75)
        Me.TPanel_P42_01_03.TabIndex = 153
        Me.TPanel_P42_01_03.Visible = False
        '
        'Groupb433
        '
        Me.Groupb433.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb433.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb433.Controls.Add(Me.Control_advertencia_P42_03)
        Me.Groupb433.Controls.Add(Me.Label417)
        Me.Groupb433.Controls.Add(Me.Radio_P42_01_Si_03_Si)
        Me.Groupb433.Controls.Add(Me.Radio_P42_01_Si_03_No)
        Me.Groupb433.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb433.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb433.Name = "Groupb433"
        Me.Groupb433.Size = New System.Drawing.Size(380, 84)
        Me.Groupb433.TabIndex = 136
        Me.Groupb433.TabStop = False
        Me.Groupb433.Text = Nothing
        '
        'Control_advertencia_P42_03
        '
        Me.Control_advertencia_P42_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P42_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P42_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P42_03.Location = New System.Drawing.Point(352, 56)
        Me.Control_advertencia_P42_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P42_03.Name = "Control_advertencia_P42_03"
        Me.Control_advertencia_P42_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P42_03.TabIndex = 5
        Me.Control_advertencia_P42_03.Visible = False
        '
        'Label417
        '
        Me.Label417.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label417.Location = New System.Drawing.Point(8, 12)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(342, 30)
        Me.Label417.TabIndex = 0
        Me.Label417.Text = "¿La separación entre las piezas del tejado de los dos faldones será 20 cm como mí" & _
        "nimo?"
        '
        'Radio_P42_01_Si_03_Si
        '
        Me.Radio_P42_01_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P42_01_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P42_01_Si_03_Si.Checked = True
        Me.Radio_P42_01_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P42_01_Si_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P42_01_Si_03_Si.Name = "Radio_P42_01_Si_03_Si"
        Me.Radio_P42_01_Si_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P42_01_Si_03_Si.TabIndex = 3
        Me.Radio_P42_01_Si_03_Si.TabStop = True
        Me.Radio_P42_01_Si_03_Si.Tag = "1"
        Me.Radio_P42_01_Si_03_Si.Text = "Si"
        '
        'Radio_P42_01_Si_03_No
        '
        Me.Radio_P42_01_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P42_01_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
    End Sub
End Class
