Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx


    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Label220.Size = New System.Drawing.Size(16, 16)
        Label220.TabIndex = 114
        Label220.Text = "b)"
        Label221.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Label221.Location = New System.Drawing.Point(48, 84)
        Label221.Name = "Label221"
        Label221.Size = New System.Drawing.Size(732, 16)
        Label221.TabIndex = 113
        Label221.Text = "Corresponden a los especificados en el pliego de condiciones del proyecto."
        Label222.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Label222.Location = New System.Drawing.Point(32, 84)
        Label222.Name = "Label222"
        Label222.Size = New System.Drawing.Size(16, 16)
        Label222.TabIndex = 112
        Label222.Text = "a)"
        Label210.BackColor = System.Drawing.Color.White
        Label210.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Label210.Location = New System.Drawing.Point(30, 172)
        Label210.Name = "Label210"
        Label210.Size = New System.Drawing.Size(738, 16)
        Label210.TabIndex = 111
        Label210.Text = "En el control deben seguirse los criterios indicados en el artículo 7.2 de la par" & _
            "te I del CTE."
        Label211.BackColor = System.Drawing.Color.White
        Label211.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Label211.Location = New System.Drawing.Point(14, 172)
        Label211.Name = "Label211"
        Label211.Size = New System.Drawing.Size(16, 16)
        Label211.TabIndex = 110
        Label211.Text = "3."
        Label212.BackColor = System.Drawing.Color.White
        Label212.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Label212.Location = New System.Drawing.Point(30, 66)
        Label212.Name = "Label212"
        Label212.Size = New System.Drawing.Size(738, 16)
        Label212.TabIndex = 109
        Label212.Text = "Debe comprobarse que los productos recibidos:"
        Label213.BackColor = System.Drawing.Color.White
        Label213.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Label213.Location = New System.Drawing.Point(14, 66)
        Label213.Name = "Label213"
        Label213.Size = New System.Drawing.Size(16, 16)
        Label213.TabIndex = 108
        Label213.Text = "2."
        Label214.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Label214.Location = New System.Drawing.Point(30, 32)
        Label214.Name = "Label214"
        Label214.Size = New System.Drawing.Size(738, 30)
        Label214.TabIndex = 107
        Label214.Text = "En el pliego de condiciones del proyecto deben indicarse las condiciones particul" & _
            "ares de control para la recepción de los productos, incluyendo los ensayos neces" & _
            "arios para comprobar que los mismos reúnen las características exigidas en los a" & _
            "partados anteriores."
        Label215.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Label215.Location = New System.Drawing.Point(14, 32)
        Label215.Name = "Label215"
        Label215.Size = New System.Drawing.Size(16, 16)
        Label215.TabIndex = 106
        Label215.Text = "1."
        Label216.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label216.Location = New System.Drawing.Point(8, 12)
        Label216.Name = "Label216"
        Label216.Size = New System.Drawing.Size(342, 16)
        Label216.TabIndex = 73
        Label216.Text = "Advertencias:"
        Panel_DB_HS3_43.BackColor = System.Drawing.Color.White
        Panel_DB_HS3_43.Controls.Add(Groupb200)
        Panel_DB_HS3_43.Controls.Add(Label225)
        Panel_DB_HS3_43.Controls.Add(Groupb197)
        Panel_DB_HS3_43.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_HS3_43.Location = New System.Drawing.Point(8, 32)
        Panel_DB_HS3_43.Name = "Panel_DB_HS3_43"
        Panel_DB_HS3_43.Size = New System.Drawing.Size(817, 520)
        Panel_DB_HS3_43.TabIndex = 552
        Groupb200.BackColor = System.Drawing.Color.White
        Groupb200.BorderColor = System.Drawing.Color.Black
        Groupb200.Controls.Add(Groupb201)
        Groupb200.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb200.Location = New System.Drawing.Point(4, 148)
        Groupb200.Name = "Groupb200"
        Groupb200.Size = New System.Drawing.Size(809, 368)
        Groupb200.TabIndex = 140
        Groupb200.TabStop = False
        Groupb200.Text = "Ejecución (artículo 6.1)"
        Groupb201.BackColor = System.Drawing.Color.White
        Groupb201.BorderColor = System.Drawing.Color.Black
        Groupb201.Controls.Add(Label254)
        Groupb201.Controls.Add(Label255)
        Groupb201.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb201.Location = New System.Drawing.Point(8, 20)
        Groupb201.Name = "Groupb201"
        Groupb201.Size = New System.Drawing.Size(793, 84)
        Groupb201.TabIndex = 194
        Groupb201.TabStop = False
        Groupb201.Text = Nothing
        Label254.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Label254.Location = New System.Drawing.Point(26, 20)
        Label254.Name = "Label254"
        Label254.Size = New System.Drawing.Size(738, 60)
        Label254.TabIndex = 107
        Label254.Text = "Las obras de construcción del edificio, en relación con esta Sección, deben ejecu" & _
            "tarse con sujeción al proyecto, a la legislación aplicable, a las normas de la b" & _
            "uena práctica constructiva y a las instrucciones del director de obra y del dire" & _
            "ctor de la ejecución de la obra, conforme a lo indicado en el artículo 7 de la p" & _
            "arte I del CTE. En el pliego de condiciones deben indicarse las condiciones part" & _
            "iculares de ejecución de los sistemas de ventilación."
        Label255.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Label255.Location = New System.Drawing.Point(10, 20)
        Label255.Name = "Label255"
        Label255.Size = New System.Drawing.Size(16, 16)
        Label255.TabIndex = 106
        Label255.Text = "1."
        Label225.BackColor = System.Drawing.Color.White
        Label225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label225.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label225.ForeColor = System.Drawing.Color.Black
        Label225.Location = New System.Drawing.Point(5, 8)
        Label225.Name = "Label225"
        Label225.Size = New System.Drawing.Size(807, 40)
        Label225.TabIndex = 128
        Label225.Text = "Construcción (artículo 6). Sección HS 3 Calidad del aire interior"
        Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Groupb197.BackColor = System.Drawing.Color.White
        Groupb197.BorderColor = System.Drawing.Color.Black
        Groupb197.Controls.Add(Groupb199)
        Groupb197.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb197.Location = New System.Drawing.Point(4, 60)
        Groupb197.Name = "Groupb197"
        Groupb197.Size = New System.Drawing.Size(809, 84)
        Groupb197.TabIndex = 139
        Groupb197.TabStop = False
        Groupb197.Text = Nothing
        Groupb199.BackColor = System.Drawing.Color.White
        Groupb199.BorderColor = System.Drawing.Color.Black
        Groupb199.Controls.Add(Label226)
        Groupb199.Controls.Add(Label241)
        Groupb199.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb199.Location = New System.Drawing.Point(8, 12)
        Groupb199.Name = "Groupb199"
        Groupb199.Size = New System.Drawing.Size(793, 62)
        Groupb199.TabIndex = 194
        Groupb199.TabStop = False
        Groupb199.Text = Nothing
        Label226.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Label226.Location = New System.Drawing.Point(10, 12)
        Label226.Name = "Label226"
        Label226.Size = New System.Drawing.Size(16, 16)
        Label226.TabIndex = 107
        Label226.Text = "1."
        Label241.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label241.Location = New System.Drawing.Point(26, 12)
        Label241.Name = "Label241"
        Label241.Size = New System.Drawing.Size(752, 46)
        Label241.TabIndex = 73
        Label241.Text = "En el proyecto deben definirse y justificarse las características técnicas m" & _
            "ínimas que deben reunir los productos, así como las condiciones de ejecución de " & _
            "cada unidad de obra, con las verificaciones y controles especificados para compr" & _
            "obar su conformidad con lo indicado en dicho proyecto, según lo indicado en el a" & _
            "rtículo 6 de la parte I del CTE."
        Panel_Db_HS3_44.BackColor = System.Drawing.Color.White
        Panel_Db_HS3_44.Controls.Add(Groupb203)
        Panel_Db_HS3_44.Controls.Add(Label236)
        Panel_Db_HS3_44.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_Db_HS3_44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Panel_Db_HS3_44.Location = New System.Drawing.Point(8, 32)
        Panel_Db_HS3_44.Name = "Panel_Db_HS3_44"
        Panel_Db_HS3_44.Size = New System.Drawing.Size(817, 520)
        Panel_Db_HS3_44.TabIndex = 553
        Groupb203.BackColor = System.Drawing.Color.White
        Groupb203.BorderColor = System.Drawing.Color.Black
        Groupb203.Controls.Add(Groupb207)
        Groupb203.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb203.Location = New System.Drawing.Point(4, 60)
        Groupb203.Name = "Groupb203"
        Groupb203.Size = New System.Drawing.Size(809, 456)
        Groupb203.TabIndex = 140
        Groupb203.TabStop = False
        Groupb203.Text = "Ejecución (artículo 6.1)"
        Groupb207.BackColor = System.Drawing.Color.White
        Groupb207.BorderColor = System.Drawing.Color.Black
        Groupb207.Controls.Add(TPanel_P44_01)
        Groupb207.Controls.Add(Groupb213)
        Groupb207.Controls.Add(Groupb210)
        Groupb207.Controls.Add(Groupb211)
        Groupb207.Controls.Add(Groupb212)
        Groupb207.Controls.Add(Groupb216)
        Groupb207.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb207.Location = New System.Drawing.Point(4, 22)
        Groupb207.Name = "Groupb207"
        Groupb207.Size = New System.Drawing.Size(801, 430)
        Groupb207.TabIndex = 195
        Groupb207.TabStop = False
        Groupb207.Text = "Conductos de extracción (6.1.2)"
        TPanel_P44_01.Alto_fijo = 121
        TPanel_P44_01.Ancho_fijo = 378
        TPanel_P44_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P44_01.Controls.Add(Groupb217)
        TPanel_P44_01.DATO10 = Nothing
        TPanel_P44_01.DATO11 = Nothing
        TPanel_P44_01.DATO11a = Nothing
        TPanel_P44_01.DATO12 = Nothing
        TPanel_P44_01.DATO3 = Nothing
        TPanel_P44_01.DATO8 = Nothing
        TPanel_P44_01.DATO9 = Nothing
        TPanel_P44_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P44_01.Location = New System.Drawing.Point(418, 236)
        TPanel_P44_01.Name = "TPanel_P44_01"
        TPanel_P44_01.Size = New System.Drawing.Size(378, 121)
        TPanel_P44_01.TabIndex = 196
        TPanel_P44_01.Visible = False
        Groupb217.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb217.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb217.Controls.Add(Control_advertencia_P44_05)
        Groupb217.Controls.Add(Radio_P44_05_Si_01_Si)
        Groupb217.Controls.Add(Radio_P44_05_Si_01_No)
        Groupb217.Controls.Add(Label242)
        Groupb217.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb217.Location = New System.Drawing.Point(-1, -8)
        Groupb217.Name = "Groupb217"
        Groupb217.Size = New System.Drawing.Size(380, 130)
        Groupb217.TabIndex = 186
        Groupb217.TabStop = False
        Groupb217.Text = Nothing
        Control_advertencia_P44_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P44_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P44_05.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P44_05.Location = New System.Drawing.Point(352, 102)
        Control_advertencia_P44_05.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Control_advertencia_P44_05.Name = "Control_advertencia_P44_05"
        Control_advertencia_P44_05.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P44_05.TabIndex = 76
        Control_advertencia_P44_05.Visible = False
        Radio_P44_05_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P44_05_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P44_05_Si_01_Si.Checked = True
        Radio_P44_05_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P44_05_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P44_05_Si_01_Si.Location = New System.Drawing.Point(16, 90)
        Radio_P44_05_Si_01_Si.Name = "Radio_P44_05_Si_01_Si"
        Radio_P44_05_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P44_05_Si_01_Si.TabIndex = 74
        Radio_P44_05_Si_01_Si.TabStop = True
        Radio_P44_05_Si_01_Si.Tag = "1"
        Radio_P44_05_Si_01_Si.Text = "Si"
        Radio_P44_05_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P44_05_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P44_05_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P44_05_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P44_05_Si_01_No.Location = New System.Drawing.Point(16, 106)
        Radio_P44_05_Si_01_No.Name = "Radio_P44_05_Si_01_No"
        Radio_P44_05_Si_01_No.sAdvertencia = "Control_advertencia_P44_05"
        Radio_P44_05_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P44_05_Si_01_No.TabIndex = 75
        Radio_P44_05_Si_01_No.Tag = "2"
        Radio_P44_05_Si_01_No.Text = "No"
        Label242.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label242.Location = New System.Drawing.Point(8, 12)
        Label242.Name = "Label242"
        Label242.Size = New System.Drawing.Size(342, 74)
        Label242.TabIndex = 73
        Label242.Text = "¿Las aberturas de extracción conectadas a conductos de extracción se taparán ade" & _
            "cuadamente para evitar la entrada de escombros u otros objetos en los conductos " & _
            "hasta que se coloquen los elementos de protección correspondientes?(apartado 6.1" & _
            ".2.5 del HS3)"
        Groupb213.BackColor = System.Drawing.Color.White
        Groupb213.BorderColor = System.Drawing.Color.Black
        Groupb213.Controls.Add(Radio_P44_04_Si)
        Groupb213.Controls.Add(Radio_P44_04_No)
        Groupb213.Controls.Add(Label237)
        Groupb213.Controls.Add(Control_advertencia_P44_04)
        Groupb213.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb213.ForeColor = System.Drawing.Color.Black
        Groupb213.Location = New System.Drawing.Point(417, 20)
        Groupb213.Name = "Groupb213"
        Groupb213.Size = New System.Drawing.Size(380, 116)
        Groupb213.TabIndex = 194
        Groupb213.TabStop = False
        Groupb213.Text = Nothing
        Radio_P44_04_Si.BorderColor = System.Drawing.Color.Black
        Radio_P44_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P44_04_Si.Checked = True
        Radio_P44_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P44_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P44_04_Si.Location = New System.Drawing.Point(16, 76)
        Radio_P44_04_Si.Name = "Radio_P44_04_Si"
        Radio_P44_04_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P44_04_Si.TabIndex = 74
        Radio_P44_04_Si.TabStop = True
        Radio_P44_04_Si.Tag = "1"
        Radio_P44_04_Si.Text = "Si"
        Radio_P44_04_No.BorderColor = System.Drawing.Color.Black
        Radio_P44_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P44_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P44_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P44_04_No.Location = New System.Drawing.Point(16, 92)
        Radio_P44_04_No.Name = "Radio_P44_04_No"
        Radio_P44_04_No.sAdvertencia = "Control_advertencia_P44_04"
        Radio_P44_04_No.Size = New System.Drawing.Size(305, 19)
        Radio_P44_04_No.TabIndex = 75
        Radio_P44_04_No.Tag = "2"
        Radio_P44_04_No.Text = "No"
        Label237.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label237.Location = New System.Drawing.Point(8, 12)
        Label237.Name = "Label237"
        Label237.Size = New System.Drawing.Size(342, 60)
        Label237.TabIndex = 73
        Label237.Text = "¿Para conductos de extracción para ventilación híbrida, las piezas se colocarán c" & _
            "uidando el aplomado, admitiéndose para ello una desviación máxima de la vertical" & _
            " de hasta 15º con transiciones suaves? (apartado 6.1.2.3 del HS3)"
        Control_advertencia_P44_04.BackColor = System.Drawing.Color.White
        Control_advertencia_P44_04.CorDeFondo = System.Drawing.Color.White
        Control_advertencia_P44_04.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P44_04.Location = New System.Drawing.Point(352, 88)
        Control_advertencia_P44_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Control_advertencia_P44_04.Name = "Control_advertencia_P44_04"
        Control_advertencia_P44_04.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P44_04.TabIndex = 77
        Control_advertencia_P44_04.Visible = False
        Groupb210.BackColor = System.Drawing.Color.White
        Groupb210.BorderColor = System.Drawing.Color.Black
        Groupb210.Controls.Add(Radio_P44_01_Si)
        Groupb210.Controls.Add(Radio_P44_01_No)
        Groupb210.Controls.Add(Label232)
        Groupb210.Controls.Add(Control_advertencia_P44_01)
        Groupb210.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb210.ForeColor = System.Drawing.Color.Black
        Groupb210.Location = New System.Drawing.Point(4, 20)
        Groupb210.Name = "Groupb210"
        Groupb210.Size = New System.Drawing.Size(380, 116)
        Groupb210.TabIndex = 187
        Groupb210.TabStop = False
        Groupb210.Text = Nothing
        Radio_P44_01_Si.BorderColor = System.Drawing.Color.Black
        Radio_P44_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P44_01_Si.Checked = True
        Radio_P44_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P44_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P44_01_Si.Location = New System.Drawing.Point(16, 76)
        Radio_P44_01_Si.Name = "Radio_P44_01_Si"
        Radio_P44_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P44_01_Si.TabIndex = 74
        Radio_P44_01_Si.TabStop = True
        Radio_P44_01_Si.Tag = "1"
        Radio_P44_01_Si.Text = "Si"
        Radio_P44_01_No.BorderColor = System.Drawing.Color.Black
        Radio_P44_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P44_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P44_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P44_01_No.Location = New System.Drawing.Point(16, 92)
        Radio_P44_01_No.Name = "Radio_P44_01_No"
        Radio_P44_01_No.sAdvertencia = "Control_advertencia_P44_01"
        Radio_P44_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P44_01_No.TabIndex = 75
        Radio_P44_01_No.Tag = "2"
        Radio_P44_01_No.Text = "No"
        Label232.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label232.Location = New System.Drawing.Point(8, 12)
        Label232.Name = "Label232"
        Label232.Size = New System.Drawing.Size(342, 60)
        Label232.TabIndex = 73
        Label232.Text = "¿Se preverá el paso de los conductos a través de los forjados y otros elementos d" & _
            "e partición horizontal de tal forma que se ejecutarán aquellos elementos necesar" & _
            "ios para ello tales como brochales y zunchos?(apartado 6.1.2.1 del HS3)"
        Control_advertencia_P44_01.BackColor = System.Drawing.Color.White
        Control_advertencia_P44_01.CorDeFondo = System.Drawing.Color.White
        Control_advertencia_P44_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P44_01.Location = New System.Drawing.Point(352, 88)
        Control_advertencia_P44_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Control_advertencia_P44_01.Name = "Control_advertencia_P44_01"
        Control_advertencia_P44_01.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P44_01.TabIndex = 77
        Control_advertencia_P44_01.Visible = False
        Groupb211.BackColor = System.Drawing.Color.White
        Groupb211.BorderColor = System.Drawing.Color.Black
        Groupb211.Controls.Add(Radio_P44_02_Si)
        Groupb211.Controls.Add(Radio_P44_02_No)
        Groupb211.Controls.Add(Label233)
        Groupb211.Controls.Add(Control_advertencia_P44_02)
        Groupb211.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb211.ForeColor = System.Drawing.Color.Black
        Groupb211.Location = New System.Drawing.Point(4, 132)
        Groupb211.Name = "Groupb211"
        Groupb211.Size = New System.Drawing.Size(380, 100)
        Groupb211.TabIndex = 192
        Groupb211.TabStop = False
        Groupb211.Text = Nothing
        Radio_P44_02_Si.BorderColor = System.Drawing.Color.Black
        Radio_P44_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P44_02_Si.Checked = True
        Radio_P44_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P44_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P44_02_Si.Location = New System.Drawing.Point(16, 60)
        Radio_P44_02_Si.Name = "Radio_P44_02_Si"
        Radio_P44_02_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P44_02_Si.TabIndex = 74
        Radio_P44_02_Si.TabStop = True
        Radio_P44_02_Si.Tag = "1"
        Radio_P44_02_Si.Text = "Si"
        Radio_P44_02_No.BorderColor = System.Drawing.Color.Black
        Radio_P44_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P44_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P44_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P44_02_No.Location = New System.Drawing.Point(16, 76)
        Radio_P44_02_No.Name = "Radio_P44_02_No"
        Radio_P44_02_No.sAdvertencia = "Control_advertencia_P44_02"
        Radio_P44_02_No.Size = New System.Drawing.Size(305, 19)
        Radio_P44_02_No.TabIndex = 75
        Radio_P44_02_No.Tag = "2"
        Radio_P44_02_No.Text = "No"
        Label233.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label233.Location = New System.Drawing.Point(8, 12)
        Label233.Name = "Label233"
        Label233.Size = New System.Drawing.Size(342, 44)
        Label233.TabIndex = 73
        Label233.Text = "¿Los huecos de paso de los forjados proporcionarán una holgura perimétrica de 20 " & _
            "mm y se rellenará dicha holgura con aislante térmico? (apartado 6.1.2.1 del HS3)"
        Control_advertencia_P44_02.BackColor = System.Drawing.Color.White
        Control_advertencia_P44_02.CorDeFondo = System.Drawing.Color.White
        Control_advertencia_P44_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P44_02.Location = New System.Drawing.Point(352, 72)
        Control_advertencia_P44_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Control_advertencia_P44_02.Name = "Control_advertencia_P44_02"
        Control_advertencia_P44_02.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P44_02.TabIndex = 77
        Control_advertencia_P44_02.Visible = False
        Groupb212.BackColor = System.Drawing.Color.White
        Groupb212.BorderColor = System.Drawing.Color.Black
        Groupb212.Controls.Add(Radio_P44_03_Si)
        Groupb212.Controls.Add(Radio_P44_03_No)
        Groupb212.Controls.Add(Label234)
        Groupb212.Controls.Add(Control_advertencia_P44_03)
        Groupb212.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb212.ForeColor = System.Drawing.Color.Black
        Groupb212.Location = New System.Drawing.Point(417, 132)
        Groupb212.Name = "Groupb212"
        Groupb212.Size = New System.Drawing.Size(380, 100)
        Groupb212.TabIndex = 193
        Groupb212.TabStop = False
        Groupb212.Text = Nothing
        Radio_P44_03_Si.BorderColor = System.Drawing.Color.Black
        Radio_P44_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P44_03_Si.Checked = True
        Radio_P44_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P44_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P44_03_Si.Location = New System.Drawing.Point(16, 60)
        Radio_P44_03_Si.Name = "Radio_P44_03_Si"
        Radio_P44_03_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P44_03_Si.TabIndex = 74
        Radio_P44_03_Si.TabStop = True
        Radio_P44_03_Si.Tag = "1"
        Radio_P44_03_Si.Text = "Si"
        Radio_P44_03_No.BorderColor = System.Drawing.Color.Black
        Radio_P44_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P44_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P44_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P44_03_No.Location = New System.Drawing.Point(16, 76)
        Radio_P44_03_No.Name = "Radio_P44_03_No"
        Radio_P44_03_No.sAdvertencia = "Control_advertencia_P44_03"
        Radio_P44_03_No.Size = New System.Drawing.Size(305, 19)
        Radio_P44_03_No.TabIndex = 75
        Radio_P44_03_No.Tag = "2"
        Radio_P44_03_No.Text = "No"
        Label234.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label234.Location = New System.Drawing.Point(8, 12)
        Label234.Name = "Label234"
        Label234.Size = New System.Drawing.Size(342, 44)
        Label234.TabIndex = 73
        Label234.Text = "¿El tramo de conducto correspondiente a cada planta se apoyará sobre el forjado i" & _
            "nferior de la misma? (apartado 6.1.2.2 del HS3)"
        Control_advertencia_P44_03.BackColor = System.Drawing.Color.White
        Control_advertencia_P44_03.CorDeFondo = System.Drawing.Color.White
        Control_advertencia_P44_03.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P44_03.Location = New System.Drawing.Point(352, 72)
        Control_advertencia_P44_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Control_advertencia_P44_03.Name = "Control_advertencia_P44_03"
        Control_advertencia_P44_03.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P44_03.TabIndex = 77
        Control_advertencia_P44_03.Visible = False
        Groupb216.BackColor = System.Drawing.Color.White
        Groupb216.BorderColor = System.Drawing.Color.Black
        Groupb216.Controls.Add(Control_informacion_P44_01)
        Groupb216.Controls.Add(Radio_P44_05_Si)
        Groupb216.Controls.Add(Radio_P44_05_No)
        Groupb216.Controls.Add(Label231)
        Groupb216.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb216.ForeColor = System.Drawing.Color.Black
        Groupb216.Location = New System.Drawing.Point(4, 228)
        Groupb216.Name = "Groupb216"
        Groupb216.Size = New System.Drawing.Size(380, 130)
        Groupb216.TabIndex = 195
        Groupb216.TabStop = False
        Groupb216.Text = Nothing
        Control_informacion_P44_01.BackColor = System.Drawing.Color.White
        Control_informacion_P44_01.CorDeFondo = System.Drawing.Color.White
        Control_informacion_P44_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P44_01.Location = New System.Drawing.Point(350, 12)
        Control_informacion_P44_01.Name = "Control_informacion_P44_01"
        Control_informacion_P44_01.Size = New System.Drawing.Size(26, 26)
        Control_informacion_P44_01.TabIndex = 76
        Radio_P44_05_Si.BorderColor = System.Drawing.Color.Black
        Radio_P44_05_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P44_05_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P44_05_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P44_05_Si.Location = New System.Drawing.Point(16, 90)
        Radio_P44_05_Si.Name = "Radio_P44_05_Si"
        Radio_P44_05_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P44_05_Si.sPanel = "TPanel_P44_01"
        Radio_P44_05_Si.TabIndex = 74
        Radio_P44_05_Si.Tag = "1"
        Radio_P44_05_Si.Text = "Si"
        Radio_P44_05_No.BorderColor = System.Drawing.Color.Black
        Radio_P44_05_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P44_05_No.Checked = True
        Radio_P44_05_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P44_05_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P44_05_No.Location = New System.Drawing.Point(16, 106)
        Radio_P44_05_No.Name = "Radio_P44_05_No"
        Radio_P44_05_No.Size = New System.Drawing.Size(305, 19)
        Radio_P44_05_No.TabIndex = 75
        Radio_P44_05_No.TabStop = True
        Radio_P44_05_No.Tag = "2"
        Radio_P44_05_No.Text = "No"
        Label231.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label231.Location = New System.Drawing.Point(8, 12)
        Label231.Name = "Label231"
        Label231.Size = New System.Drawing.Size(342, 44)
        Label231.TabIndex = 73
        Label231.Text = "¿Existen aberturas de extracción conectadas a conductos de extracción?"
        Label236.BackColor = System.Drawing.Color.White
        Label236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label236.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label236.ForeColor = System.Drawing.Color.Black
        Label236.Location = New System.Drawing.Point(5, 8)
        Label236.Name = "Label236"
        Label236.Size = New System.Drawing.Size(807, 40)
        Label236.TabIndex = 128
        Label236.Text = "Construcción (artículo 6). Sección HS 3 Calidad del aire interior"
        Label236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel_DB_HS3_45.BackColor = System.Drawing.Color.White
        Panel_DB_HS3_45.Controls.Add(Groupb208)
        Panel_DB_HS3_45.Controls.Add(Label240)
        Panel_DB_HS3_45.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_HS3_45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Panel_DB_HS3_45.Location = New System.Drawing.Point(8, 32)
        Panel_DB_HS3_45.Name = "Panel_DB_HS3_45"
        Panel_DB_HS3_45.Size = New System.Drawing.Size(817, 520)
        Panel_DB_HS3_45.TabIndex = 554
        Groupb208.BackColor = System.Drawing.Color.White
        Groupb208.BorderColor = System.Drawing.Color.Black
        Groupb208.Controls.Add(Groupb209)
        Groupb208.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb208.Location = New System.Drawing.Point(4, 60)
        Groupb208.Name = "Groupb208"
        Groupb208.Size = New System.Drawing.Size(809, 456)
        Groupb208.TabIndex = 140
        Groupb208.TabStop = False
        Groupb208.Text = "Ejecución (artículo 6.1)"
        Groupb209.BackColor = System.Drawing.Color.White
        Groupb209.BorderColor = System.Drawing.Color.Black
        Groupb209.Controls.Add(TPanel_P45_03)
        Groupb209.Controls.Add(Groupb214)
        Groupb209.Controls.Add(Groupb220)
        Groupb209.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb209.Location = New System.Drawing.Point(4, 22)
        Groupb209.Name = "Groupb209"
        Groupb209.Size = New System.Drawing.Size(801, 430)
        Groupb209.TabIndex = 195
        Groupb209.TabStop = False
        Groupb209.Text = "Conductos de extracción (6.1.2)"
        TPanel_P45_03.Alto_fijo = 77
        TPanel_P45_03.Ancho_fijo = 378
        TPanel_P45_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

End Class
