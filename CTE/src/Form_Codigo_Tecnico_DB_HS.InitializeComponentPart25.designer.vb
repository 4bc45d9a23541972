Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart25()
        '
        'Groupb265
        '
        Me.Groupb265.Name = "Groupb265"
        Me.Groupb265.Size = New System.Drawing.Size(361, 146)
        Me.Groupb265.TabIndex = 166
        Me.Groupb265.TabStop = False
        Me.Groupb265.Text = Nothing
        '
        'Control_advertencia_P20_03
        '
        Me.Control_advertencia_P20_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P20_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P20_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P20_03.Location = New System.Drawing.Point(330, 116)
        Me.Control_advertencia_P20_03.mensaxe = "ADVERTENCIA: ""La grava debe cumplir las condiciones""."
        Me.Control_advertencia_P20_03.Name = "Control_advertencia_P20_03"
        Me.Control_advertencia_P20_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P20_03.TabIndex = 87
        Me.Control_advertencia_P20_03.Visible = False
        '
        'Label237
        '
        Me.Label237.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(8, 12)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(326, 92)
        Me.Label237.TabIndex = 73
        Me.Label237.Text = "¿Se dispondrán pasillos y zonas de trabajo con una capa de protección de un mater" & _
            "ial apto para cubiertas transitables con el fin de facilitar el tránsito en la c" & _
            "ubierta para realizar las operaciones de mantenimiento y evitar el deterioro del" & _
            " sistema? (apartado 2.4.3.5.4)"
        '
        'Radio_P20_01_03_Si
        '
        Me.Radio_P20_01_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_03_Si.Checked = True
        Me.Radio_P20_01_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_03_Si.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P20_01_03_Si.Name = "Radio_P20_01_03_Si"
        Me.Radio_P20_01_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P20_01_03_Si.TabIndex = 0
        Me.Radio_P20_01_03_Si.TabStop = True
        Me.Radio_P20_01_03_Si.Tag = "1"
        Me.Radio_P20_01_03_Si.Text = "Si"
        '
        'Radio_P20_01_03_No
        '
        Me.Radio_P20_01_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_03_No.Location = New System.Drawing.Point(16, 122)
        Me.Radio_P20_01_03_No.Name = "Radio_P20_01_03_No"
        Me.Radio_P20_01_03_No.sAdvertencia = "Control_advertencia_P20_03"
        Me.Radio_P20_01_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P20_01_03_No.TabIndex = 1
        Me.Radio_P20_01_03_No.Tag = "2"
        Me.Radio_P20_01_03_No.Text = "No"
        '
        'TPanel_P20_01_01_02
        '
        Me.TPanel_P20_01_01_02.Alto_fijo = 137
        Me.TPanel_P20_01_01_02.Ancho_fijo = 359
        Me.TPanel_P20_01_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P20_01_01_02.Controls.Add(Me.Groupb263)
        Me.TPanel_P20_01_01_02.DATO10 = Nothing
        Me.TPanel_P20_01_01_02.DATO11 = Nothing
        Me.TPanel_P20_01_01_02.DATO11a = Nothing
        Me.TPanel_P20_01_01_02.DATO12 = Nothing
        Me.TPanel_P20_01_01_02.DATO3 = Nothing
        Me.TPanel_P20_01_01_02.DATO8 = Nothing
        Me.TPanel_P20_01_01_02.DATO9 = Nothing
        Me.TPanel_P20_01_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P20_01_01_02.Location = New System.Drawing.Point(20, 154)
        Me.TPanel_P20_01_01_02.Name = "TPanel_P20_01_01_02"
        Me.TPanel_P20_01_01_02.Size = New System.Drawing.Size(359, 137)
        Me.TPanel_P20_01_01_02.TabIndex = 178
        Me.TPanel_P20_01_01_02.Visible = False
        '
        'Groupb263
        '
        Me.Groupb263.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb263.BorderColor = System.Drawing.Color.Black
        Me.Groupb263.Controls.Add(Me.Control_advertencia_P20_02)
        Me.Groupb263.Controls.Add(Me.Label236)
        Me.Groupb263.Controls.Add(Me.Radio_P20_01_02_Si)
        Me.Groupb263.Controls.Add(Me.Radio_P20_01_02_No)
        Me.Groupb263.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb263.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb263.Name = "Groupb263"
        Me.Groupb263.Size = New System.Drawing.Size(361, 146)
        Me.Groupb263.TabIndex = 166
        Me.Groupb263.TabStop = False
        Me.Groupb263.Text = Nothing
        '
        'Control_advertencia_P20_02
        '
        Me.Control_advertencia_P20_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P20_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P20_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P20_02.Location = New System.Drawing.Point(330, 116)
        Me.Control_advertencia_P20_02.mensaxe = "ADVERTENCIA: ""La grava debe cumplir las condiciones""."
        Me.Control_advertencia_P20_02.Name = "Control_advertencia_P20_02"
        Me.Control_advertencia_P20_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P20_02.TabIndex = 87
        Me.Control_advertencia_P20_02.Visible = False
        '
        'Label236
        '
        Me.Label236.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(8, 12)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(342, 90)
        Me.Label236.TabIndex = 73
        Me.Label236.Text = "¿La grava estará limpia y carecerá de sustancias extrañas. Su tamaño estará compr" & _
            "endido entre 16 y 32 mm y formará una capa cuyo espesor es igual a 5 cm como míni" & _
            "mo. Además se establecerá el lastre de grava adecuado en cada parte de la cubiert" & _
            "a en función de las diferentes zonas de exposición en la misma? (apartado 2.4.3.5" & _
            ".3)"
        '
        'Radio_P20_01_02_Si
        '
        Me.Radio_P20_01_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_02_Si.Checked = True
        Me.Radio_P20_01_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_02_Si.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P20_01_02_Si.Name = "Radio_P20_01_02_Si"
        Me.Radio_P20_01_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P20_01_02_Si.TabIndex = 0
        Me.Radio_P20_01_02_Si.TabStop = True
        Me.Radio_P20_01_02_Si.Tag = "1"
        Me.Radio_P20_01_02_Si.Text = "Si"
        '
        'Radio_P20_01_02_No
        '
        Me.Radio_P20_01_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_02_No.Location = New System.Drawing.Point(16, 122)
        Me.Radio_P20_01_02_No.Name = "Radio_P20_01_02_No"
        Me.Radio_P20_01_02_No.sAdvertencia = "Control_advertencia_P20_02"
        Me.Radio_P20_01_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P20_01_02_No.TabIndex = 1
        Me.Radio_P20_01_02_No.Tag = "2"
        Me.Radio_P20_01_02_No.Text = "No"
        '
        'TPanel_P20_01_01_01
        '
        Me.TPanel_P20_01_01_01.Alto_fijo = 77
        Me.TPanel_P20_01_01_01.Ancho_fijo = 359
        Me.TPanel_P20_01_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P20_01_01_01.Controls.Add(Me.Groupb253)
        Me.TPanel_P20_01_01_01.DATO10 = Nothing
        Me.TPanel_P20_01_01_01.DATO11 = Nothing
        Me.TPanel_P20_01_01_01.DATO11a = Nothing
        Me.TPanel_P20_01_01_01.DATO12 = Nothing
        Me.TPanel_P20_01_01_01.DATO3 = Nothing
        Me.TPanel_P20_01_01_01.DATO8 = Nothing
        Me.TPanel_P20_01_01_01.DATO9 = Nothing
        Me.TPanel_P20_01_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P20_01_01_01.Location = New System.Drawing.Point(20, 52)
        Me.TPanel_P20_01_01_01.Name = "TPanel_P20_01_01_01"
        Me.TPanel_P20_01_01_01.Size = New System.Drawing.Size(359, 77)
        Me.TPanel_P20_01_01_01.TabIndex = 177
        Me.TPanel_P20_01_01_01.Visible = False
        '
        'Groupb253
        '
        Me.Groupb253.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb253.BorderColor = System.Drawing.Color.Black
        Me.Groupb253.Controls.Add(Me.Control_advertencia_P20_01)
        Me.Groupb253.Controls.Add(Me.Label235)
        Me.Groupb253.Controls.Add(Me.Radio_P20_01_01_Si)
        Me.Groupb253.Controls.Add(Me.Radio_P20_01_01_No)
        Me.Groupb253.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb253.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb253.Name = "Groupb253"
        Me.Groupb253.Size = New System.Drawing.Size(361, 86)
        Me.Groupb253.TabIndex = 166
        Me.Groupb253.TabStop = False
        Me.Groupb253.Text = Nothing
        '
        'Control_advertencia_P20_01
        '
        Me.Control_advertencia_P20_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P20_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P20_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P20_01.Location = New System.Drawing.Point(330, 56)
        Me.Control_advertencia_P20_01.mensaxe = "ADVERTENCIA: ""La grava suelta sólo puede emplearse en cubiertas cuya pendiente s" & _
            "ea menor que el 5 %""."
        Me.Control_advertencia_P20_01.Name = "Control_advertencia_P20_01"
        Me.Control_advertencia_P20_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P20_01.TabIndex = 87
        Me.Control_advertencia_P20_01.Visible = False
        '
        'Label235
        '
        Me.Label235.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(8, 12)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(332, 30)
        Me.Label235.TabIndex = 73
        Me.Label235.Text = "¿Se utiliza en una cubierta con pendiente menor del 5%? (apartado 2.4.3.5.2)"
        '
        'Radio_P20_01_01_Si
        '
        Me.Radio_P20_01_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_01_Si.Checked = True
        Me.Radio_P20_01_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P20_01_01_Si.Name = "Radio_P20_01_01_Si"
        Me.Radio_P20_01_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P20_01_01_Si.TabIndex = 0
        Me.Radio_P20_01_01_Si.TabStop = True
        Me.Radio_P20_01_01_Si.Tag = "1"
        Me.Radio_P20_01_01_Si.Text = "Si"
        '
        'Radio_P20_01_01_No
        '
        Me.Radio_P20_01_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P20_01_01_No.Name = "Radio_P20_01_01_No"
        Me.Radio_P20_01_01_No.sAdvertencia = "Control_advertencia_P20_01"
        Me.Radio_P20_01_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P20_01_01_No.TabIndex = 1
        Me.Radio_P20_01_01_No.Tag = "2"
        Me.Radio_P20_01_01_No.Text = "No"
        '
        'Ckb_P20_02
        '
        Me.Ckb_P20_02.Location = New System.Drawing.Point(16, 134)
        Me.Ckb_P20_02.Name = "Ckb_P20_02"
        Me.Ckb_P20_02.Size = New System.Drawing.Size(320, 20)
        Me.Ckb_P20_02.TabIndex = 176
        Me.Ckb_P20_02.Tag = "1"
        Me.Ckb_P20_02.Text = "Aglomerada con mortero"
        '
        'Ckb_P20_01
        '
        Me.Ckb_P20_01.Location = New System.Drawing.Point(16, 32)
        Me.Ckb_P20_01.Name = "Ckb_P20_01"
        Me.Ckb_P20_01.Size = New System.Drawing.Size(330, 20)
        Me.Ckb_P20_01.TabIndex = 175
        Me.Ckb_P20_01.Tag = "1"
        Me.Ckb_P20_01.Text = "Suelta"
        '
        'Label233
        '
        Me.Label233.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(8, 12)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(342, 16)
        Me.Label233.TabIndex = 73
        Me.Label233.Text = "¿Qué tipos de grava se utilizan? (apartado 2.4.3.5.1)"
        '
        'Label220
        '
        Me.Label220.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(8, 12)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(342, 20)
        Me.Label220.TabIndex = 73
        Me.Label220.Text = "¿Existen capas de grava? (apartado 2.4.3.5.1)"
        '
        'Radio_P20_01_Si
        '
        Me.Radio_P20_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_Si.Checked = True
        Me.Radio_P20_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_Si.Location = New System.Drawing.Point(16, 36)
        Me.Radio_P20_01_Si.Name = "Radio_P20_01_Si"
        Me.Radio_P20_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P20_01_Si.sPanel = "TPanel_P20_01_01"
        Me.Radio_P20_01_Si.TabIndex = 0
        Me.Radio_P20_01_Si.TabStop = True
        Me.Radio_P20_01_Si.Tag = "1"
        Me.Radio_P20_01_Si.Text = "Si"
        '
        'Radio_P20_01_No
        '
        Me.Radio_P20_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_No.Location = New System.Drawing.Point(16, 348)
        Me.Radio_P20_01_No.Name = "Radio_P20_01_No"
        Me.Radio_P20_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P20_01_No.TabIndex = 1
        Me.Radio_P20_01_No.Tag = "2"
        Me.Radio_P20_01_No.Text = "No"
        '
        'Panel_DB_HS_21
        '
        Me.Panel_DB_HS_21.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_21.Controls.Add(Me.Label212)
        Me.Panel_DB_HS_21.Controls.Add(Me.Groupb252)
        Me.Panel_DB_HS_21.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_21.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_21.Name = "Panel_DB_HS_21"
        Me.Panel_DB_HS_21.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_21.TabIndex = 447
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.Color.White
        Me.Label212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label212.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.Black
        Me.Label212.Location = New System.Drawing.Point(5, 8)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(807, 40)
        Me.Label212.TabIndex = 128
        Me.Label212.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb252
        '
        Me.Groupb252.BackColor = System.Drawing.Color.White
        Me.Groupb252.BorderColor = System.Drawing.Color.Black
        Me.Groupb252.Controls.Add(Me.Groupb269)
        Me.Groupb252.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb252.Location = New System.Drawing.Point(4, 60)
        Me.Groupb252.Name = "Groupb252"
        Me.Groupb252.Size = New System.Drawing.Size(809, 456)
        Me.Groupb252.TabIndex = 139
        Me.Groupb252.TabStop = False
        Me.Groupb252.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb269
        '
        Me.Groupb269.BorderColor = System.Drawing.Color.Black
        Me.Groupb269.Controls.Add(Me.Groupb270)
        Me.Groupb269.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb269.Location = New System.Drawing.Point(4, 22)
        Me.Groupb269.Name = "Groupb269"
        Me.Groupb269.Size = New System.Drawing.Size(801, 430)
        Me.Groupb269.TabIndex = 147
        Me.Groupb269.TabStop = False
        Me.Groupb269.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb270
        '
        Me.Groupb270.BorderColor = System.Drawing.Color.Black
        Me.Groupb270.Controls.Add(Me.TPanel_P21_01_01)
        Me.Groupb270.Controls.Add(Me.TPanel_P21_01)
        Me.Groupb270.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb270.Location = New System.Drawing.Point(4, 22)
        Me.Groupb270.Name = "Groupb270"
        Me.Groupb270.Size = New System.Drawing.Size(792, 404)
        Me.Groupb270.TabIndex = 145
        Me.Groupb270.TabStop = False
        Me.Groupb270.Text = "Capa de protección (artículo 2.4.3.5)"
        '
        'TPanel_P21_01_01
        '
        Me.TPanel_P21_01_01.Alto_fijo = 239
        Me.TPanel_P21_01_01.Ancho_fijo = 378
        Me.TPanel_P21_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_01_01.Controls.Add(Me.Groupb271)
        Me.TPanel_P21_01_01.DATO10 = Nothing
        Me.TPanel_P21_01_01.DATO11 = Nothing
        Me.TPanel_P21_01_01.DATO11a = Nothing
        Me.TPanel_P21_01_01.DATO12 = Nothing
        Me.TPanel_P21_01_01.DATO3 = Nothing
        Me.TPanel_P21_01_01.DATO8 = Nothing
        Me.TPanel_P21_01_01.DATO9 = Nothing
        Me.TPanel_P21_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P21_01_01.Name = "TPanel_P21_01_01"
        Me.TPanel_P21_01_01.Size = New System.Drawing.Size(378, 239)
        Me.TPanel_P21_01_01.TabIndex = 182
        Me.TPanel_P21_01_01.Visible = False
        '
        'Groupb271
        '
        Me.Groupb271.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb271.BorderColor = System.Drawing.Color.Black
        Me.Groupb271.Controls.Add(Me.Label255)
        Me.Groupb271.Controls.Add(Me.Label256)
        Me.Groupb271.Controls.Add(Me.Label250)
        Me.Groupb271.Controls.Add(Me.Label252)
        Me.Groupb271.Controls.Add(Me.Label253)
        Me.Groupb271.Controls.Add(Me.Label254)
        Me.Groupb271.Controls.Add(Me.Label245)
        Me.Groupb271.Controls.Add(Me.Label247)
        Me.Groupb271.Controls.Add(Me.Label248)
        Me.Groupb271.Controls.Add(Me.Label249)
        Me.Groupb271.Controls.Add(Me.Label242)
        Me.Groupb271.Controls.Add(Me.Label243)
        Me.Groupb271.Controls.Add(Me.Control_advertencia_P21_01)
        Me.Groupb271.Controls.Add(Me.Label218)
        Me.Groupb271.Controls.Add(Me.Label219)
        Me.Groupb271.Controls.Add(Me.Label221)
        Me.Groupb271.Controls.Add(Me.Label231)
        Me.Groupb271.Controls.Add(Me.Label232)
        Me.Groupb271.Controls.Add(Me.Label234)
        Me.Groupb271.Controls.Add(Me.Label238)
        Me.Groupb271.Controls.Add(Me.Radio_P21_01_Si_01_Si)
        Me.Groupb271.Controls.Add(Me.Radio_P21_01_Si_01_No)
        Me.Groupb271.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb271.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb271.Name = "Groupb271"
        Me.Groupb271.Size = New System.Drawing.Size(380, 248)
        Me.Groupb271.TabIndex = 166
        Me.Groupb271.TabStop = False
        Me.Groupb271.Text = Nothing
        '
        'Label255
        '
        Me.Label255.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(30, 188)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(288, 16)
        Me.Label255.TabIndex = 99
        Me.Label255.Text = "Las piezas no deben colocarse a hueso."
        '
        'Label256
        '
        Me.Label256.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(12, 188)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(18, 16)
        Me.Label256.TabIndex = 98
        Me.Label256.Text = "c)"
        '
        'Label250
        '
        Me.Label250.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(42, 134)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(288, 16)
        Me.Label250.TabIndex = 97
        Me.Label250.Text = "otros materiales de características análogas"
        '
        'Label252
        '
        Me.Label252.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(30, 134)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(12, 16)
        Me.Label252.TabIndex = 96
        Me.Label252.Text = "-"
        '
        'Label253
        '
        Me.Label253.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(42, 118)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(288, 16)
        Me.Label253.TabIndex = 95
        Me.Label253.Text = "mortero filtrante, aglomerado asfáltico"
        '
        'Label254
        '
        Me.Label254.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(30, 118)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(12, 16)
        Me.Label254.TabIndex = 94
        Me.Label254.Text = "-"
        '
        'Label245
        '
        Me.Label245.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(42, 102)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(288, 16)
        Me.Label245.TabIndex = 93
        Me.Label245.Text = "hormigón, adoquín sobre lecho de arena"
        '
        'Label247
        '
        Me.Label247.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(30, 102)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(12, 16)
        Me.Label247.TabIndex = 92
        Me.Label247.Text = "-"
        '
        'Label248
        '
        Me.Label248.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(42, 86)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(288, 16)
        Me.Label248.TabIndex = 91
        Me.Label248.Text = "piedra natural recibida con mortero"
        '
        'Label249
        '
        Me.Label249.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(30, 86)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(12, 16)
        Me.Label249.TabIndex = 90
        Me.Label249.Text = "-"
        '
        'Label242
        '
        Me.Label242.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(42, 70)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(288, 16)
        Me.Label242.TabIndex = 89
        Me.Label242.Text = "capa de mortero"
        '
        'Label243
        '
        Me.Label243.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(30, 70)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(12, 16)
        Me.Label243.TabIndex = 88
        Me.Label243.Text = "-"
        '
        'Control_advertencia_P21_01
        '
        Me.Control_advertencia_P21_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P21_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P21_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P21_01.Location = New System.Drawing.Point(350, 218)
        Me.Control_advertencia_P21_01.mensaxe = "ADVERTENCIA: ""El solado debe cumplir las condiciones""."
        Me.Control_advertencia_P21_01.Name = "Control_advertencia_P21_01"
        Me.Control_advertencia_P21_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P21_01.TabIndex = 87
        Me.Control_advertencia_P21_01.Visible = False
        '
        'Label218
        '
        Me.Label218.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(30, 154)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(288, 30)
        Me.Label218.TabIndex = 79
        Me.Label218.Text = "El material que se utilice debe tener una forma y unas dimensiones compatibles co" & _
            "n la pendiente."
        '
        'Label219
        '
        Me.Label219.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(12, 154)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(18, 16)
        Me.Label219.TabIndex = 78
        Me.Label219.Text = "b)"
        '
        'Label221
        '
        Me.Label221.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(42, 54)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(288, 16)
        Me.Label221.TabIndex = 77
        Me.Label221.Text = "baldosas recibidas con mortero"
        '
        'Label231
        '
        Me.Label231.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(30, 54)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(12, 16)
        Me.Label231.TabIndex = 76
        Me.Label231.Text = "-"
        '
        'Label232
        '
        Me.Label232.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(30, 34)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(330, 16)
        Me.Label232.TabIndex = 75
        Me.Label232.Text = "El solado fijo puede ser de los materiales siguientes:"
        '
        'Label234
        '
        Me.Label234.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(12, 34)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(18, 16)
        Me.Label234.TabIndex = 74
        Me.Label234.Text = "a)"
        '
        'Label238
        '
        Me.Label238.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(8, 12)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(352, 18)
        Me.Label238.TabIndex = 73
        Me.Label238.Text = "¿El solado fijo tiene estas características?"
        '
        'Radio_P21_01_Si_01_Si
        '
        Me.Radio_P21_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_01_Si_01_Si.Checked = True
        Me.Radio_P21_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_01_Si_01_Si.Location = New System.Drawing.Point(16, 208)
        Me.Radio_P21_01_Si_01_Si.Name = "Radio_P21_01_Si_01_Si"
        Me.Radio_P21_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_01_Si_01_Si.TabIndex = 0
        Me.Radio_P21_01_Si_01_Si.TabStop = True
        Me.Radio_P21_01_Si_01_Si.Tag = "1"
        Me.Radio_P21_01_Si_01_Si.Text = "Si"
        '
        'Radio_P21_01_Si_01_No
        '
        Me.Radio_P21_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_01_Si_01_No.Location = New System.Drawing.Point(16, 224)
        Me.Radio_P21_01_Si_01_No.Name = "Radio_P21_01_Si_01_No"
        Me.Radio_P21_01_Si_01_No.sAdvertencia = "Control_advertencia_P21_01"
        Me.Radio_P21_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_01_Si_01_No.TabIndex = 1
        Me.Radio_P21_01_Si_01_No.Tag = "2"
        Me.Radio_P21_01_Si_01_No.Text = "No"
        '
        'TPanel_P21_01
        '
        Me.TPanel_P21_01.Alto_fijo = 63
        Me.TPanel_P21_01.Ancho_fijo = 378
        Me.TPanel_P21_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_01.Controls.Add(Me.Groupb275)
        Me.TPanel_P21_01.DATO10 = Nothing
        Me.TPanel_P21_01.DATO11 = Nothing
        Me.TPanel_P21_01.DATO11a = Nothing
        Me.TPanel_P21_01.DATO12 = Nothing
        Me.TPanel_P21_01.DATO3 = Nothing
        Me.TPanel_P21_01.DATO8 = Nothing
        Me.TPanel_P21_01.DATO9 = Nothing
        Me.TPanel_P21_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P21_01.Name = "TPanel_P21_01"
        Me.TPanel_P21_01.Size = New System.Drawing.Size(378, 63)
        Me.TPanel_P21_01.TabIndex = 181
        '
        'Groupb275
        '
        Me.Groupb275.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb275.BorderColor = System.Drawing.Color.Black
        Me.Groupb275.Controls.Add(Me.Radio_P21_01_Si)
        Me.Groupb275.Controls.Add(Me.Radio_P21_01_No)
        Me.Groupb275.Controls.Add(Me.Label239)
        Me.Groupb275.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb275.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb275.Name = "Groupb275"
        Me.Groupb275.Size = New System.Drawing.Size(380, 72)
        Me.Groupb275.TabIndex = 166
        Me.Groupb275.TabStop = False
        Me.Groupb275.Text = Nothing
        '
        'Radio_P21_01_Si
        '
        Me.Radio_P21_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P21_01_Si.Name = "Radio_P21_01_Si"
        Me.Radio_P21_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_01_Si.sPanel = "TPanel_P21_01_01"
        Me.Radio_P21_01_Si.TabIndex = 0
        Me.Radio_P21_01_Si.Tag = "1"
        Me.Radio_P21_01_Si.Text = "Si"
        '
        'Radio_P21_01_No
        '
        Me.Radio_P21_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_01_No.Checked = True
        Me.Radio_P21_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P21_01_No.Name = "Radio_P21_01_No"
        Me.Radio_P21_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_01_No.TabIndex = 1
        Me.Radio_P21_01_No.TabStop = True
        Me.Radio_P21_01_No.Tag = "2"
        Me.Radio_P21_01_No.Text = "No"
        '
        'Label239
        '
        Me.Label239.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(8, 12)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(342, 16)
        Me.Label239.TabIndex = 73
        Me.Label239.Text = "¿Existen solados fijos? (apartado 2.4.3.5.2)"
        '
        'Panel_DB_HS_22
        '
        Me.Panel_DB_HS_22.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_22.Controls.Add(Me.Label269)
        Me.Panel_DB_HS_22.Controls.Add(Me.Groupb276)
        Me.Panel_DB_HS_22.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_22.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_22.Name = "Panel_DB_HS_22"
        Me.Panel_DB_HS_22.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_22.TabIndex = 448
        '
        'Label269
        '
        Me.Label269.BackColor = System.Drawing.Color.White
        Me.Label269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label269.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.Black
        Me.Label269.Location = New System.Drawing.Point(5, 8)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(807, 40)
        Me.Label269.TabIndex = 128
        Me.Label269.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb276
        '
        Me.Groupb276.BackColor = System.Drawing.Color.White
        Me.Groupb276.BorderColor = System.Drawing.Color.Black
        Me.Groupb276.Controls.Add(Me.Groupb277)
        Me.Groupb276.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb276.Location = New System.Drawing.Point(4, 60)
        Me.Groupb276.Name = "Groupb276"
    End Sub

End Class
