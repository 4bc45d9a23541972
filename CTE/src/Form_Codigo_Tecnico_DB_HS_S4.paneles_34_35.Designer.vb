Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.Groupb140.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb140.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb140.Name = "Groupb140"
        Me.Groupb140.Size = New System.Drawing.Size(380, 100)
        Me.Groupb140.TabIndex = 166
        Me.Groupb140.TabStop = False
        Me.Groupb140.Text = Nothing
        Me.Radio_P33_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P33_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_Si_01_Si.Checked = True
        Me.Radio_P33_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P33_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P33_01_Si_01_Si.Name = "Radio_P33_01_Si_01_Si"
        Me.Radio_P33_01_Si_01_Si.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P33_01_Si_01_Si.TabIndex = 0
        Me.Radio_P33_01_Si_01_Si.TabStop = True
        Me.Radio_P33_01_Si_01_Si.Tag = "1"
        Me.Radio_P33_01_Si_01_Si.Text = "Si"
        Me.Radio_P33_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P33_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P33_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P33_01_Si_01_No.Name = "Radio_P33_01_Si_01_No"
        Me.Radio_P33_01_Si_01_No.sAdvertencia = "Control_advertencia_P33_01"
        Me.Radio_P33_01_Si_01_No.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P33_01_Si_01_No.TabIndex = 1
        Me.Radio_P33_01_Si_01_No.Tag = "2"
        Me.Radio_P33_01_Si_01_No.Text = "No"
        Me.Control_advertencia_P33_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P33_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P33_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P33_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P33_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P33_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.2.1.3 HS4)""."
        Me.Control_advertencia_P33_01.Name = "Control_advertencia_P33_01"
        Me.Control_advertencia_P33_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P33_01.TabIndex = 74
        Me.Control_advertencia_P33_01.Visible = False
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(8, 12)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(342, 44)
        Me.Label65.TabIndex = 73
        Me.Label65.Text = "¿Tanto en instalaciones individuales como en instalaciones de producción centrali" & _
            "zada, la red de distribución estará dotada de una red de retorno? (apartado 3.2." & _
            "2.1.3 HS4)"
        Me.TPanel_P33_01_02.Alto_fijo = 239
        Me.TPanel_P33_01_02.Ancho_fijo = 378
        Me.TPanel_P33_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P33_01_02.Controls.Add(Me.Groupb142)
        Me.TPanel_P33_01_02.DATO10 = Nothing
        Me.TPanel_P33_01_02.DATO11 = Nothing
        Me.TPanel_P33_01_02.DATO11a = Nothing
        Me.TPanel_P33_01_02.DATO12 = Nothing
        Me.TPanel_P33_01_02.DATO3 = Nothing
        Me.TPanel_P33_01_02.DATO8 = Nothing
        Me.TPanel_P33_01_02.DATO9 = Nothing
        Me.TPanel_P33_01_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P33_01_02.Location = New System.Drawing.Point(419, 124)
        Me.TPanel_P33_01_02.Name = "TPanel_P33_01_02"
        Me.TPanel_P33_01_02.Size = New System.Drawing.Size(378, 239)
        Me.TPanel_P33_01_02.TabIndex = 180
        Me.TPanel_P33_01_02.Visible = False
        Me.Groupb142.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb142.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb142.Controls.Add(Me.Label75)
        Me.Groupb142.Controls.Add(Me.Label76)
        Me.Groupb142.Controls.Add(Me.Label73)
        Me.Groupb142.Controls.Add(Me.Label74)
        Me.Groupb142.Controls.Add(Me.Label72)
        Me.Groupb142.Controls.Add(Me.Label71)
        Me.Groupb142.Controls.Add(Me.Radio_P33_01_Si_02_A)
        Me.Groupb142.Controls.Add(Me.Radio_P33_01_Si_02_B)
        Me.Groupb142.Controls.Add(Me.Label69)
        Me.Groupb142.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb142.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb142.Name = "Groupb142"
        Me.Groupb142.Size = New System.Drawing.Size(380, 248)
        Me.Groupb142.TabIndex = 166
        Me.Groupb142.TabStop = False
        Me.Groupb142.Text = Nothing
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(42, 149)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(330, 42)
        Me.Label75.TabIndex = 85
        Me.Label75.Text = "Tanto en instalaciones individuales como en instalaciones de producción centraliz" & _
            "ada, la red de distribución estará dotada de una red de retorno."
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(32, 149)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(10, 16)
        Me.Label76.TabIndex = 84
        Me.Label76.Text = "-"
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(42, 121)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(330, 28)
        Me.Label73.TabIndex = 83
        Me.Label73.Text = "Cada colector puede recoger todas o varias de las columnas de ida, que tengan igu" & _
            "al presión;"
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(32, 121)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(10, 16)
        Me.Label74.TabIndex = 82
        Me.Label74.Text = "-"
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(42, 79)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(330, 42)
        Me.Label72.TabIndex = 81
        Me.Label72.Text = "El colector debe tener canalización con pendiente descendente desde el extremo su" & _
            "perior de las columnas de ida hasta la columna de retorno."
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(32, 79)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(10, 16)
        Me.Label71.TabIndex = 80
        Me.Label71.Text = "-"
        Me.Radio_P33_01_Si_02_A.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P33_01_Si_02_A.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_Si_02_A.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_Si_02_A.Checked = True
        Me.Radio_P33_01_Si_02_A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_Si_02_A.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P33_01_Si_02_A.Location = New System.Drawing.Point(16, 45)
        Me.Radio_P33_01_Si_02_A.Name = "Radio_P33_01_Si_02_A"
        Me.Radio_P33_01_Si_02_A.Size = New System.Drawing.Size(356, 34)
        Me.Radio_P33_01_Si_02_A.TabIndex = 77
        Me.Radio_P33_01_Si_02_A.TabStop = True
        Me.Radio_P33_01_Si_02_A.Tag = "1"
        Me.Radio_P33_01_Si_02_A.Text = "Un colector de retorno en las distribuciones por grupos múltiples de columnas co" & _
            "n estas características:"
        Me.Radio_P33_01_Si_02_B.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P33_01_Si_02_B.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_Si_02_B.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_Si_02_B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_Si_02_B.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P33_01_Si_02_B.Location = New System.Drawing.Point(16, 195)
        Me.Radio_P33_01_Si_02_B.Name = "Radio_P33_01_Si_02_B"
        Me.Radio_P33_01_Si_02_B.Size = New System.Drawing.Size(358, 49)
        Me.Radio_P33_01_Si_02_B.TabIndex = 78
        Me.Radio_P33_01_Si_02_B.Tag = "2"
        Me.Radio_P33_01_Si_02_B.Text = "Columnas de retorno: desde el extremo superior de las columnas de ida, o desde el" & _
            " colector de retorno, hasta el acumulador o calentador centralizado."
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(8, 12)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(342, 30)
        Me.Label69.TabIndex = 73
        Me.Label69.Text = "¿De que se compondrá la red de retorno? (apartado 3.2.2.1.4 HS4)"
        Me.TPanel_P33_01.Alto_fijo = 99
        Me.TPanel_P33_01.Ancho_fijo = 378
        Me.TPanel_P33_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P33_01.Controls.Add(Me.Groupb143)
        Me.TPanel_P33_01.DATO10 = Nothing
        Me.TPanel_P33_01.DATO11 = Nothing
        Me.TPanel_P33_01.DATO11a = Nothing
        Me.TPanel_P33_01.DATO12 = Nothing
        Me.TPanel_P33_01.DATO3 = Nothing
        Me.TPanel_P33_01.DATO8 = Nothing
        Me.TPanel_P33_01.DATO9 = Nothing
        Me.TPanel_P33_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P33_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P33_01.Name = "TPanel_P33_01"
        Me.TPanel_P33_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P33_01.TabIndex = 179
        Me.Groupb143.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb143.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb143.Controls.Add(Me.Radio_P33_01_Si)
        Me.Groupb143.Controls.Add(Me.Radio_P33_01_No)
        Me.Groupb143.Controls.Add(Me.Label70)
        Me.Groupb143.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb143.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb143.Name = "Groupb143"
        Me.Groupb143.Size = New System.Drawing.Size(380, 100)
        Me.Groupb143.TabIndex = 166
        Me.Groupb143.TabStop = False
        Me.Groupb143.Text = Nothing
        Me.Radio_P33_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P33_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P33_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P33_01_Si.Name = "Radio_P33_01_Si"
        Me.Radio_P33_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P33_01_Si.TabIndex = 0
        Me.Radio_P33_01_Si.Tag = "1"
        Me.Radio_P33_01_Si.Text = "Si"
        Me.Radio_P33_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P33_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_No.Checked = True
        Me.Radio_P33_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P33_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P33_01_No.Name = "Radio_P33_01_No"
        Me.Radio_P33_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P33_01_No.TabIndex = 1
        Me.Radio_P33_01_No.TabStop = True
        Me.Radio_P33_01_No.Tag = "2"
        Me.Radio_P33_01_No.Text = "No"
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(8, 12)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(342, 44)
        Me.Label70.TabIndex = 73
        Me.Label70.Text = "¿La longitud de la tubería de ida al punto de consumo más alejado sea igual o may" & _
            "or que 15 m? (apartado 3.2.2.1.3 HS4)"
        Me.Panel_DB_HS4_34.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_34.Controls.Add(Me.Label77)
        Me.Panel_DB_HS4_34.Controls.Add(Me.Groupb144)
        Me.Panel_DB_HS4_34.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_34.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_34.Name = "Panel_DB_HS4_34"
        Me.Panel_DB_HS4_34.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_34.TabIndex = 538
        Me.Label77.BackColor = System.Drawing.Color.White
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(5, 8)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(807, 40)
        Me.Label77.TabIndex = 128
        Me.Label77.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb144.BackColor = System.Drawing.Color.White
        Me.Groupb144.BorderColor = System.Drawing.Color.Black
        Me.Groupb144.Controls.Add(Me.Groupb145)
        Me.Groupb144.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb144.Location = New System.Drawing.Point(4, 60)
        Me.Groupb144.Name = "Groupb144"
        Me.Groupb144.Size = New System.Drawing.Size(809, 456)
        Me.Groupb144.TabIndex = 139
        Me.Groupb144.TabStop = False
        Me.Groupb144.Text = "Elementos que componen la instalación (artículo 3.2)"
        Me.Groupb145.BackColor = System.Drawing.Color.White
        Me.Groupb145.BorderColor = System.Drawing.Color.Black
        Me.Groupb145.Controls.Add(Me.TPanel_P34_02)
        Me.Groupb145.Controls.Add(Me.TPanel_P34_01)
        Me.Groupb145.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb145.Location = New System.Drawing.Point(4, 22)
        Me.Groupb145.Name = "Groupb145"
        Me.Groupb145.Size = New System.Drawing.Size(801, 430)
        Me.Groupb145.TabIndex = 167
        Me.Groupb145.TabStop = False
        Me.Groupb145.Text = "Instalaciones de agua caliente sanitaria (ACS) (artículo 3.2.2)  (3.2.2.1 Distribu" & _
            "ción (impulsión y retorno))"
        Me.TPanel_P34_02.Alto_fijo = 77
        Me.TPanel_P34_02.Ancho_fijo = 791
        Me.TPanel_P34_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P34_02.Controls.Add(Me.Groupb146)
        Me.TPanel_P34_02.DATO10 = Nothing
        Me.TPanel_P34_02.DATO11 = Nothing
        Me.TPanel_P34_02.DATO11a = Nothing
        Me.TPanel_P34_02.DATO12 = Nothing
        Me.TPanel_P34_02.DATO3 = Nothing
        Me.TPanel_P34_02.DATO8 = Nothing
        Me.TPanel_P34_02.DATO9 = Nothing
        Me.TPanel_P34_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P34_02.Location = New System.Drawing.Point(5, 96)
        Me.TPanel_P34_02.Name = "TPanel_P34_02"
        Me.TPanel_P34_02.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P34_02.TabIndex = 180
        Me.Groupb146.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb146.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb146.Controls.Add(Me.Radio_P34_02_Si)
        Me.Groupb146.Controls.Add(Me.Radio_P34_02_No)
        Me.Groupb146.Controls.Add(Me.Label78)
        Me.Groupb146.Controls.Add(Me.Control_advertencia_P34_02)
        Me.Groupb146.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb146.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb146.Name = "Groupb146"
        Me.Groupb146.Size = New System.Drawing.Size(793, 86)
        Me.Groupb146.TabIndex = 166
        Me.Groupb146.TabStop = False
        Me.Groupb146.Text = Nothing
        Me.Radio_P34_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P34_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_02_Si.Checked = True
        Me.Radio_P34_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P34_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P34_02_Si.Name = "Radio_P34_02_Si"
        Me.Radio_P34_02_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P34_02_Si.TabIndex = 0
        Me.Radio_P34_02_Si.TabStop = True
        Me.Radio_P34_02_Si.Tag = "1"
        Me.Radio_P34_02_Si.Text = "Si"
        Me.Radio_P34_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P34_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P34_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P34_02_No.Name = "Radio_P34_02_No"
        Me.Radio_P34_02_No.sAdvertencia = "Control_advertencia_P34_02"
        Me.Radio_P34_02_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P34_02_No.TabIndex = 1
        Me.Radio_P34_02_No.Tag = "2"
        Me.Radio_P34_02_No.Text = "No"
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(8, 12)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(750, 30)
        Me.Label78.TabIndex = 73
        Me.Label78.Text = "¿En los montantes, se realizará el retorno desde su parte superior y por debajo d" & _
            "e la última derivación particular. Disponiendo en la base de dichos montantes vá" & _
            "lvulas de asiento para regular y equilibrar hidráulicamente el retorno? (apartad" & _
            "o 3.2.2.1.6 HS4)"
        Me.Control_advertencia_P34_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P34_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P34_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P34_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P34_02.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P34_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.2.1.6 HS4)""."
        Me.Control_advertencia_P34_02.Name = "Control_advertencia_P34_02"
        Me.Control_advertencia_P34_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P34_02.TabIndex = 74
        Me.Control_advertencia_P34_02.Visible = False
        Me.TPanel_P34_01.Alto_fijo = 63
        Me.TPanel_P34_01.Ancho_fijo = 791
        Me.TPanel_P34_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P34_01.Controls.Add(Me.Groupb149)
        Me.TPanel_P34_01.DATO10 = Nothing
        Me.TPanel_P34_01.DATO11 = Nothing
        Me.TPanel_P34_01.DATO11a = Nothing
        Me.TPanel_P34_01.DATO12 = Nothing
        Me.TPanel_P34_01.DATO3 = Nothing
        Me.TPanel_P34_01.DATO8 = Nothing
        Me.TPanel_P34_01.DATO9 = Nothing
        Me.TPanel_P34_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P34_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P34_01.Name = "TPanel_P34_01"
        Me.TPanel_P34_01.Size = New System.Drawing.Size(791, 63)
        Me.TPanel_P34_01.TabIndex = 179
        Me.Groupb149.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb149.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb149.Controls.Add(Me.Radio_P34_01_Si)
        Me.Groupb149.Controls.Add(Me.Radio_P34_01_No)
        Me.Groupb149.Controls.Add(Me.Label87)
        Me.Groupb149.Controls.Add(Me.Control_advertencia_P34_01)
        Me.Groupb149.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb149.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb149.Name = "Groupb149"
        Me.Groupb149.Size = New System.Drawing.Size(793, 72)
        Me.Groupb149.TabIndex = 166
        Me.Groupb149.TabStop = False
        Me.Groupb149.Text = Nothing
        Me.Radio_P34_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P34_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_01_Si.Checked = True
        Me.Radio_P34_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P34_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P34_01_Si.Name = "Radio_P34_01_Si"
        Me.Radio_P34_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P34_01_Si.TabIndex = 0
        Me.Radio_P34_01_Si.TabStop = True
        Me.Radio_P34_01_Si.Tag = "1"
        Me.Radio_P34_01_Si.Text = "Si"
        Me.Radio_P34_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P34_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P34_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P34_01_No.Name = "Radio_P34_01_No"
        Me.Radio_P34_01_No.sAdvertencia = "Control_advertencia_P34_01"
        Me.Radio_P34_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P34_01_No.TabIndex = 1
        Me.Radio_P34_01_No.Tag = "2"
        Me.Radio_P34_01_No.Text = "No"
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(8, 12)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(750, 16)
        Me.Label87.TabIndex = 73
        Me.Label87.Text = "¿Las redes de retorno discurrirán paralelamente a las de impulsión? (apartado 3.2" & _
            ".2.1.5 HS4)"
        Me.Control_advertencia_P34_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P34_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P34_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P34_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P34_01.Location = New System.Drawing.Point(764, 44)
        Me.Control_advertencia_P34_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.2.1.5 HS4)""."
        Me.Control_advertencia_P34_01.Name = "Control_advertencia_P34_01"
        Me.Control_advertencia_P34_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P34_01.TabIndex = 74
        Me.Control_advertencia_P34_01.Visible = False
        Me.Panel_DB_HS4_35.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_35.Controls.Add(Me.Groupb141)
        Me.Panel_DB_HS4_35.Controls.Add(Me.Label82)
        Me.Panel_DB_HS4_35.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_35.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_35.Name = "Panel_DB_HS4_35"
        Me.Panel_DB_HS4_35.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_35.TabIndex = 539
        Me.Groupb141.BackColor = System.Drawing.Color.White
        Me.Groupb141.BorderColor = System.Drawing.Color.Black
        Me.Groupb141.Controls.Add(Me.Groupb147)
        Me.Groupb141.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb141.Location = New System.Drawing.Point(4, 64)
        Me.Groupb141.Name = "Groupb141"
        Me.Groupb141.Size = New System.Drawing.Size(809, 456)
        Me.Groupb141.TabIndex = 139
        Me.Groupb141.TabStop = False
        Me.Groupb141.Text = "Elementos que componen la instalación (artículo 3.2)"
        Me.Groupb147.BackColor = System.Drawing.Color.White
        Me.Groupb147.BorderColor = System.Drawing.Color.Black
        Me.Groupb147.Controls.Add(Me.Tpanel_P35_01_01)
        Me.Groupb147.Controls.Add(Me.Tpanel_P35_01)
        Me.Groupb147.Controls.Add(Me.Tpanel_P35_01_02)
        Me.Groupb147.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb147.Location = New System.Drawing.Point(4, 22)
        Me.Groupb147.Name = "Groupb147"
        Me.Groupb147.Size = New System.Drawing.Size(801, 430)
        Me.Groupb147.TabIndex = 184
        Me.Groupb147.TabStop = False
        Me.Groupb147.Text = "Instalaciones de agua caliente sanitaria (ACS) (artículo 3.2.2)  (3.2.2.1 Distribu" & _
            "ción (impulsión y retorno))"
        Me.Tpanel_P35_01_01.Alto_fijo = 135
        Me.Tpanel_P35_01_01.Ancho_fijo = 378
        Me.Tpanel_P35_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Tpanel_P35_01_01.Controls.Add(Me.Groupb150)
        Me.Tpanel_P35_01_01.DATO10 = Nothing
        Me.Tpanel_P35_01_01.DATO11 = Nothing
        Me.Tpanel_P35_01_01.DATO11a = Nothing
        Me.Tpanel_P35_01_01.DATO12 = Nothing
        Me.Tpanel_P35_01_01.DATO3 = Nothing
        Me.Tpanel_P35_01_01.DATO8 = Nothing
        Me.Tpanel_P35_01_01.DATO9 = Nothing
        Me.Tpanel_P35_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tpanel_P35_01_01.Location = New System.Drawing.Point(418, 28)
        Me.Tpanel_P35_01_01.Name = "Tpanel_P35_01_01"
        Me.Tpanel_P35_01_01.Size = New System.Drawing.Size(378, 135)
        Me.Tpanel_P35_01_01.TabIndex = 178
        Me.Groupb150.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb150.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb150.Controls.Add(Me.Label67)
        Me.Groupb150.Controls.Add(Me.Radio_P35_01_Si_01_Si)
        Me.Groupb150.Controls.Add(Me.Radio_P35_01_Si_01_No)
        Me.Groupb150.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb150.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb150.Name = "Groupb150"
        Me.Groupb150.Size = New System.Drawing.Size(380, 144)
        Me.Groupb150.TabIndex = 166
        Me.Groupb150.TabStop = False
        Me.Groupb150.Text = Nothing
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(8, 12)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(342, 88)
        Me.Label67.TabIndex = 73
        Me.Label67.Text = "¿Se dispondrá una bomba de recirculación doble, de montaje paralelo o ""gemelas"", " & _
            "funcionando de forma análoga a como se especifica para las del grupo de presión " & _
            "de agua fría Pudiendo estar en el caso de las instalaciones individuales incorpo" & _
            "rada al equipo de producción? (apartado 3.2.2.1.7 HS4)"
        Me.Radio_P35_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P35_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si_01_Si.Checked = True
        Me.Radio_P35_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_01_Si_01_Si.ForeColor = System.Drawing.Color.Black
        Me.Radio_P35_01_Si_01_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P35_01_Si_01_Si.Name = "Radio_P35_01_Si_01_Si"
        Me.Radio_P35_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_01_Si_01_Si.TabIndex = 0
        Me.Radio_P35_01_Si_01_Si.TabStop = True
        Me.Radio_P35_01_Si_01_Si.Tag = "1"
        Me.Radio_P35_01_Si_01_Si.Text = "Si"
        Me.Radio_P35_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P35_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_01_Si_01_No.ForeColor = System.Drawing.Color.Black
        Me.Radio_P35_01_Si_01_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P35_01_Si_01_No.Name = "Radio_P35_01_Si_01_No"
        Me.Radio_P35_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_01_Si_01_No.TabIndex = 1
        Me.Radio_P35_01_Si_01_No.Tag = "2"
        Me.Radio_P35_01_Si_01_No.Text = "No"
        Me.Tpanel_P35_01.Alto_fijo = 135
        Me.Tpanel_P35_01.Ancho_fijo = 378
        Me.Tpanel_P35_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Tpanel_P35_01.Controls.Add(Me.Groupb148)
        Me.Tpanel_P35_01.DATO10 = Nothing
        Me.Tpanel_P35_01.DATO11 = Nothing
        Me.Tpanel_P35_01.DATO11a = Nothing
        Me.Tpanel_P35_01.DATO12 = Nothing
        Me.Tpanel_P35_01.DATO3 = Nothing
        Me.Tpanel_P35_01.DATO8 = Nothing
        Me.Tpanel_P35_01.DATO9 = Nothing
        Me.Tpanel_P35_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tpanel_P35_01.Location = New System.Drawing.Point(4, 28)
        Me.Tpanel_P35_01.Name = "Tpanel_P35_01"
        Me.Tpanel_P35_01.Size = New System.Drawing.Size(378, 135)
        Me.Tpanel_P35_01.TabIndex = 193
        Me.Groupb148.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb148.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb148.Controls.Add(Me.Radio_P35_01_Si)
        Me.Groupb148.Controls.Add(Me.Radio_P35_01_No)
        Me.Groupb148.Controls.Add(Me.Label79)
        Me.Groupb148.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb148.ForeColor = System.Drawing.Color.Black
        Me.Groupb148.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb148.Name = "Groupb148"
        Me.Groupb148.Size = New System.Drawing.Size(380, 144)
        Me.Groupb148.TabIndex = 187
        Me.Groupb148.TabStop = False
        Me.Groupb148.Text = Nothing
        Me.Radio_P35_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P35_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si.Checked = True
        Me.Radio_P35_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_01_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P35_01_Si.Name = "Radio_P35_01_Si"
        Me.Radio_P35_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_01_Si.sPanel = "Tpanel_P35_01_01"
        Me.Radio_P35_01_Si.TabIndex = 74
        Me.Radio_P35_01_Si.TabStop = True
        Me.Radio_P35_01_Si.Tag = "1"
        Me.Radio_P35_01_Si.Text = "Si"
        Me.Radio_P35_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P35_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P35_01_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P35_01_No.Name = "Radio_P35_01_No"
        Me.Radio_P35_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P35_01_No.sPanel = "Tpanel_P35_01_02"
        Me.Radio_P35_01_No.TabIndex = 75
        Me.Radio_P35_01_No.Tag = "2"
        Me.Radio_P35_01_No.Text = "No"
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(8, 12)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(342, 88)
        Me.Label79.TabIndex = 73
        Me.Label79.Text = "¿Se trata de una instalación pequeña? (apartado 3.2.2.1.7 HS4)"
        Me.Tpanel_P35_01_02.Alto_fijo = 135
        Me.Tpanel_P35_01_02.Ancho_fijo = 378
        Me.Tpanel_P35_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Tpanel_P35_01_02.Controls.Add(Me.Groupb151)
        Me.Tpanel_P35_01_02.DATO10 = Nothing
        Me.Tpanel_P35_01_02.DATO11 = Nothing
        Me.Tpanel_P35_01_02.DATO11a = Nothing
        Me.Tpanel_P35_01_02.DATO12 = Nothing
        Me.Tpanel_P35_01_02.DATO3 = Nothing
        Me.Tpanel_P35_01_02.DATO8 = Nothing
        Me.Tpanel_P35_01_02.DATO9 = Nothing
        Me.Tpanel_P35_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tpanel_P35_01_02.Location = New System.Drawing.Point(418, 28)
    End Sub


End Class
