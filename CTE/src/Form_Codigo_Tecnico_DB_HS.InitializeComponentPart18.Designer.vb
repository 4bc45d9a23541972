Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        '
        'Control_informacion_P09_01
        '
        Control_informacion_P09_01.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_informacion_P09_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_informacion_P09_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P09_01.Location = New System.Drawing.Point(330, 14)
        Control_informacion_P09_01.Name = "Control_informacion_P09_01"
        Control_informacion_P09_01.Size = New System.Drawing.Size(26, 26)
        Control_informacion_P09_01.TabIndex = 175
        '
        'Control_advertencia_P09_01
        '
        Control_advertencia_P09_01.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_advertencia_P09_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_advertencia_P09_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P09_01.Location = New System.Drawing.Point(330, 56)
        Control_advertencia_P09_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Control_advertencia_P09_01.Name = "Control_advertencia_P09_01"
        Control_advertencia_P09_01.Size = New System.Drawing.Size(25, 25)
        Control_advertencia_P09_01.TabIndex = 87
        Control_advertencia_P09_01.Visible = False
        '
        'Label27
        '
        Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.Location = New System.Drawing.Point(8, 12)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(322, 30)
        Label27.TabIndex = 73
        Label27.Text = "¿La cubierta dispondrá de una capa de impermeabilización? (apartado 2.4.2.1.f)"
        '
        'Radio_P09_01_Si_01_Si
        '
        Radio_P09_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P09_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P09_01_Si_01_Si.Checked = True
        Radio_P09_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P09_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P09_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Radio_P09_01_Si_01_Si.Name = "Radio_P09_01_Si_01_Si"
        Radio_P09_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P09_01_Si_01_Si.TabIndex = 0
        Radio_P09_01_Si_01_Si.TabStop = True
        Radio_P09_01_Si_01_Si.Tag = "1"
        Radio_P09_01_Si_01_Si.Text = "Si"
        '
        'Radio_P09_01_Si_01_No
        '
        Radio_P09_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P09_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P09_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P09_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P09_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Radio_P09_01_Si_01_No.Name = "Radio_P09_01_Si_01_No"
        Radio_P09_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P09_01_Si_01_No.TabIndex = 1
        Radio_P09_01_Si_01_No.Tag = "2"
        Radio_P09_01_Si_01_No.Text = "No"
        '
        'Radio_P09_01_Si
        '
        Radio_P09_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P09_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P09_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P09_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P09_01_Si.Location = New System.Drawing.Point(16, 62)
        Radio_P09_01_Si.Name = "Radio_P09_01_Si"
        Radio_P09_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P09_01_Si.TabIndex = 0
        Radio_P09_01_Si.Tag = "1"
        Radio_P09_01_Si.Text = "Si"
        '
        'Radio_P09_01_No
        '
        Radio_P09_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P09_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P09_01_No.Checked = True
        Radio_P09_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P09_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P09_01_No.Location = New System.Drawing.Point(16, 164)
        Radio_P09_01_No.Name = "Radio_P09_01_No"
        Radio_P09_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P09_01_No.TabIndex = 1
        Radio_P09_01_No.TabStop = True
        Radio_P09_01_No.Tag = "2"
        Radio_P09_01_No.Text = "No"
        '
        'Label175
        '
        Label175.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label175.Location = New System.Drawing.Point(8, 12)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(342, 45)
        Label175.TabIndex = 73
        Label175.Text = "¿Existen cubiertas planas o con pendiente inferior a la que aparece en la tabla o" & _
            " cuyo solapo de las piezas de la protección sea insuficiente?"
        '
        'Panel_DB_HS_10
        '
        Panel_DB_HS_10.BackColor = System.Drawing.Color.White
        Panel_DB_HS_10.Controls.Add(Label171)
        Panel_DB_HS_10.Controls.Add(Groupb189)
        Panel_DB_HS_10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_HS_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Panel_DB_HS_10.Location = New System.Drawing.Point(8, 32)
        Panel_DB_HS_10.Name = "Panel_DB_HS_10"
        Panel_DB_HS_10.Size = New System.Drawing.Size(817, 520)
        Panel_DB_HS_10.TabIndex = 427
        '
        'Label171
        '
        Label171.BackColor = System.Drawing.Color.White
        Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label171.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label171.ForeColor = System.Drawing.Color.Black
        Label171.Location = New System.Drawing.Point(5, 8)
        Label171.Name = "Label171"
        Label171.Size = New System.Drawing.Size(807, 40)
        Label171.TabIndex = 128
        Label171.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb189
        '
        Groupb189.BackColor = System.Drawing.Color.White
        Groupb189.BorderColor = System.Drawing.Color.Black
        Groupb189.Controls.Add(Groupb190)
        Groupb189.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb189.Location = New System.Drawing.Point(4, 60)
        Groupb189.Name = "Groupb189"
        Groupb189.Size = New System.Drawing.Size(809, 456)
        Groupb189.TabIndex = 139
        Groupb189.TabStop = False
        Groupb189.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb190
        '
        Groupb190.BorderColor = System.Drawing.Color.Black
        Groupb190.Controls.Add(Me.TPanel_P10_03)
        Groupb190.Controls.Add(Me.TPanel_P10_03_01)
        Groupb190.Controls.Add(Me.TPanel_P10_02)
        Groupb190.Controls.Add(Me.TPanel_P10_02_01)
        Groupb190.Controls.Add(Me.TPanel_P10_01)
        Groupb190.Controls.Add(Me.TPanel_P10_01_01)
        Groupb190.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb190.Location = New System.Drawing.Point(4, 22)
        Groupb190.Name = "Groupb190"
        Groupb190.Size = New System.Drawing.Size(801, 430)
        Groupb190.TabIndex = 144
        Groupb190.TabStop = False
        Groupb190.Text = "Condiciones de las soluciones constructivas (artículo 2.4.2)"
        '
        'TPanel_P10_03
        '
        Me.TPanel_P10_03.Alto_fijo = 121
        Me.TPanel_P10_03.Ancho_fijo = 379
        Me.TPanel_P10_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_03.Controls.Add(Groupb191)
        Me.TPanel_P10_03.DATO10 = Nothing
        Me.TPanel_P10_03.DATO11 = Nothing
        Me.TPanel_P10_03.DATO11a = Nothing
        Me.TPanel_P10_03.DATO12 = Nothing
        Me.TPanel_P10_03.DATO3 = Nothing
        Me.TPanel_P10_03.DATO8 = Nothing
        Me.TPanel_P10_03.DATO9 = Nothing
        Me.TPanel_P10_03.Location = New System.Drawing.Point(4, 224)
        Me.TPanel_P10_03.Name = "TPanel_P10_03"
        Me.TPanel_P10_03.Size = New System.Drawing.Size(379, 121)
        Me.TPanel_P10_03.TabIndex = 181
        '
        'Groupb191
        '
        Groupb191.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb191.BorderColor = System.Drawing.Color.Black
        Groupb191.Controls.Add(Radio_P10_03_Si)
        Groupb191.Controls.Add(Radio_P10_03_No)
        Groupb191.Controls.Add(Label172)
        Groupb191.Controls.Add(Control_informacion_P10_05)
        Groupb191.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb191.Location = New System.Drawing.Point(-1, -8)
        Groupb191.Name = "Groupb191"
        Groupb191.Size = New System.Drawing.Size(380, 130)
        Groupb191.TabIndex = 166
        Groupb191.TabStop = False
        Groupb191.Text = Nothing
        '
        'Radio_P10_03_Si
        '
        Radio_P10_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P10_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P10_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P10_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P10_03_Si.Location = New System.Drawing.Point(16, 90)
        Radio_P10_03_Si.Name = "Radio_P10_03_Si"
        Radio_P10_03_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P10_03_Si.TabIndex = 0
        Radio_P10_03_Si.Tag = "1"
        Radio_P10_03_Si.Text = "Si"
        '
        'Radio_P10_03_No
        '
        Radio_P10_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P10_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P10_03_No.Checked = True
        Radio_P10_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P10_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P10_03_No.Location = New System.Drawing.Point(16, 106)
        Radio_P10_03_No.Name = "Radio_P10_03_No"
        Radio_P10_03_No.Size = New System.Drawing.Size(305, 19)
        Radio_P10_03_No.TabIndex = 1
        Radio_P10_03_No.TabStop = True
        Radio_P10_03_No.Tag = "2"
        Radio_P10_03_No.Text = "No"
        '
        'Label172
        '
        Label172.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label172.Location = New System.Drawing.Point(8, 12)
        Label172.Name = "Label172"
        Label172.Size = New System.Drawing.Size(342, 74)
        Label172.TabIndex = 73
        Label172.Text = "¿En alguna cubierta del proyecto se utiliza como capa de protección solado flota" & _
            "nte colocado sobre soportes, grava, una capa de rodadura de hormigón, una capa d" & _
            "e rodadura de aglomerado asfáltico dispuesta sobre una capa de mortero o tierra " & _
            "vegetal? (Apartado 2.4.2.1.g.iii.)"
        '
        'Control_informacion_P10_05
        '
        Control_informacion_P10_05.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_informacion_P10_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_informacion_P10_05.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P10_05.Location = New System.Drawing.Point(350, 12)
        Control_informacion_P10_05.Name = "Control_informacion_P10_05"
        Control_informacion_P10_05.Size = New System.Drawing.Size(26, 26)
        Control_informacion_P10_05.TabIndex = 174
        '
        'TPanel_P10_03_01
        '
        Me.TPanel_P10_03_01.Alto_fijo = 121
        Me.TPanel_P10_03_01.Ancho_fijo = 379
        Me.TPanel_P10_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_03_01.Controls.Add(Groupb196)
        Me.TPanel_P10_03_01.DATO10 = Nothing
        Me.TPanel_P10_03_01.DATO11 = Nothing
        Me.TPanel_P10_03_01.DATO11a = Nothing
        Me.TPanel_P10_03_01.DATO12 = Nothing
        Me.TPanel_P10_03_01.DATO3 = Nothing
        Me.TPanel_P10_03_01.DATO8 = Nothing
        Me.TPanel_P10_03_01.DATO9 = Nothing
        Me.TPanel_P10_03_01.Location = New System.Drawing.Point(417, 224)
        Me.TPanel_P10_03_01.Name = "TPanel_P10_03_01"
        Me.TPanel_P10_03_01.Size = New System.Drawing.Size(379, 121)
        Me.TPanel_P10_03_01.TabIndex = 180
        Me.TPanel_P10_03_01.Visible = False
        '
        'Groupb196
        '
        Groupb196.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb196.BorderColor = System.Drawing.Color.Black
        Groupb196.Controls.Add(Control_advertencia_P10_03)
        Groupb196.Controls.Add(Radio_P10_03_Si_01_Si)
        Groupb196.Controls.Add(Radio_P10_03_Si_01_No)
        Groupb196.Controls.Add(Label180)
        Groupb196.Controls.Add(Control_informacion_P10_06)
        Groupb196.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb196.Location = New System.Drawing.Point(-1, -8)
        Groupb196.Name = "Groupb196"
        Groupb196.Size = New System.Drawing.Size(380, 130)
        Groupb196.TabIndex = 166
        Groupb196.TabStop = False
        Groupb196.Text = Nothing
        '
        'Control_advertencia_P10_03
        '
        Control_advertencia_P10_03.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_advertencia_P10_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_advertencia_P10_03.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P10_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Control_advertencia_P10_03.Location = New System.Drawing.Point(350, 100)
        Control_advertencia_P10_03.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Control_advertencia_P10_03.Name = "Control_advertencia_P10_03"
        Control_advertencia_P10_03.Size = New System.Drawing.Size(25, 25)
        Control_advertencia_P10_03.TabIndex = 87
        Control_advertencia_P10_03.Visible = False
        '
        'Radio_P10_03_Si_01_Si
        '
        Radio_P10_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P10_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P10_03_Si_01_Si.Checked = True
        Radio_P10_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P10_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P10_03_Si_01_Si.Location = New System.Drawing.Point(16, 90)
        Radio_P10_03_Si_01_Si.Name = "Radio_P10_03_Si_01_Si"
        Radio_P10_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P10_03_Si_01_Si.TabIndex = 0
        Radio_P10_03_Si_01_Si.TabStop = True
        Radio_P10_03_Si_01_Si.Tag = "1"
        Radio_P10_03_Si_01_Si.Text = "Si"
        '
        'Radio_P10_03_Si_01_No
        '
        Radio_P10_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P10_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P10_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P10_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P10_03_Si_01_No.Location = New System.Drawing.Point(16, 106)
        Radio_P10_03_Si_01_No.Name = "Radio_P10_03_Si_01_No"
        Radio_P10_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P10_03_Si_01_No.TabIndex = 1
        Radio_P10_03_Si_01_No.Tag = "2"
        Radio_P10_03_Si_01_No.Text = "No"
        '
        'Label180
        '
        Label180.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label180.Location = New System.Drawing.Point(8, 12)
        Label180.Name = "Label180"
        Label180.Size = New System.Drawing.Size(342, 74)
        Label180.TabIndex = 73
        Label180.Text = "¿Existirá una capa separadora entre la capa de protección y la capa de impermeabi" & _
            "lización,  se dispondrá inmediatamente por encima de la capa separadora, una cap" & _
            "a drenante y sobre ésta una capa filtrante y en el caso de utilizarse grava la c" & _
            "apa separadora será antipunzonante?"
        '
        'Control_informacion_P10_06
        '
        Control_informacion_P10_06.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_informacion_P10_06.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_informacion_P10_06.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P10_06.Location = New System.Drawing.Point(350, 12)
        Control_informacion_P10_06.Name = "Control_informacion_P10_06"
        Control_informacion_P10_06.Size = New System.Drawing.Size(26, 26)
        Control_informacion_P10_06.TabIndex = 174
        '
        'TPanel_P10_02
        '
        Me.TPanel_P10_02.Alto_fijo = 93
        Me.TPanel_P10_02.Ancho_fijo = 379
        Me.TPanel_P10_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_02.Controls.Add(Groupb193)
        Me.TPanel_P10_02.DATO10 = Nothing
        Me.TPanel_P10_02.DATO11 = Nothing
        Me.TPanel_P10_02.DATO11a = Nothing
        Me.TPanel_P10_02.DATO12 = Nothing
        Me.TPanel_P10_02.DATO3 = Nothing
        Me.TPanel_P10_02.DATO8 = Nothing
        Me.TPanel_P10_02.DATO9 = Nothing
        Me.TPanel_P10_02.Location = New System.Drawing.Point(5, 126)
        Me.TPanel_P10_02.Name = "TPanel_P10_02"
        Me.TPanel_P10_02.Size = New System.Drawing.Size(379, 93)
        Me.TPanel_P10_02.TabIndex = 179
        '
        'Groupb193
        '
        Groupb193.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb193.BorderColor = System.Drawing.Color.Black
        Groupb193.Controls.Add(Radio_P10_02_Si)
        Groupb193.Controls.Add(Radio_P10_02_No)
        Groupb193.Controls.Add(Label173)
        Groupb193.Controls.Add(Control_informacion_P10_03)
        Groupb193.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb193.Location = New System.Drawing.Point(-1, -8)
        Groupb193.Name = "Groupb193"
        Groupb193.Size = New System.Drawing.Size(380, 102)
        Groupb193.TabIndex = 166
        Groupb193.TabStop = False
        Groupb193.Text = Nothing
        '
        'Radio_P10_02_Si
        '
        Radio_P10_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P10_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P10_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P10_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P10_02_Si.Location = New System.Drawing.Point(16, 62)
        Radio_P10_02_Si.Name = "Radio_P10_02_Si"
        Radio_P10_02_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P10_02_Si.TabIndex = 0
        Radio_P10_02_Si.Tag = "1"
        Radio_P10_02_Si.Text = "Si"
        '
        'Radio_P10_02_No
        '
        Radio_P10_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P10_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P10_02_No.Checked = True
        Radio_P10_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P10_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P10_02_No.Location = New System.Drawing.Point(16, 78)
        Radio_P10_02_No.Name = "Radio_P10_02_No"
        Radio_P10_02_No.Size = New System.Drawing.Size(305, 19)
        Radio_P10_02_No.TabIndex = 1
        Radio_P10_02_No.TabStop = True
        Radio_P10_02_No.Tag = "2"
        Radio_P10_02_No.Text = "No"
        '
        'Label173
        '
        Label173.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label173.Location = New System.Drawing.Point(8, 12)
        Label173.Name = "Label173"
        Label173.Size = New System.Drawing.Size(342, 45)
        Label173.TabIndex = 73
        Label173.Text = "¿En alguna cubierta del proyecto la impermeabilización tendrá una resistencia peq" & _
            "ueña al punzonamiento estático? (Apartado 2.4.2.1.g.ii.)"
        '
        'Control_informacion_P10_03
        '
        Control_informacion_P10_03.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_informacion_P10_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_informacion_P10_03.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P10_03.Location = New System.Drawing.Point(350, 12)
        Control_informacion_P10_03.Name = "Control_informacion_P10_03"
        Control_informacion_P10_03.Size = New System.Drawing.Size(26, 26)
        Control_informacion_P10_03.TabIndex = 174
        '
        'TPanel_P10_02_01
        '
        Me.TPanel_P10_02_01.Alto_fijo = 93
        Me.TPanel_P10_02_01.Ancho_fijo = 379
        Me.TPanel_P10_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_02_01.Controls.Add(Groupb194)
        Me.TPanel_P10_02_01.DATO10 = Nothing
        Me.TPanel_P10_02_01.DATO11 = Nothing
        Me.TPanel_P10_02_01.DATO11a = Nothing
        Me.TPanel_P10_02_01.DATO12 = Nothing
        Me.TPanel_P10_02_01.DATO3 = Nothing
        Me.TPanel_P10_02_01.DATO8 = Nothing
        Me.TPanel_P10_02_01.DATO9 = Nothing
        Me.TPanel_P10_02_01.Location = New System.Drawing.Point(418, 126)
        Me.TPanel_P10_02_01.Name = "TPanel_P10_02_01"
        Me.TPanel_P10_02_01.Size = New System.Drawing.Size(379, 93)
        Me.TPanel_P10_02_01.TabIndex = 178
        Me.TPanel_P10_02_01.Visible = False
        '
        'Groupb194
        '
        Groupb194.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb194.BorderColor = System.Drawing.Color.Black
        Groupb194.Controls.Add(Control_advertencia_P10_02)
        Groupb194.Controls.Add(Radio_P10_02_Si_01_Si)
        Groupb194.Controls.Add(Radio_P10_02_Si_01_No)
        Groupb194.Controls.Add(Label178)
        Groupb194.Controls.Add(Control_informacion_P10_04)
        Groupb194.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb194.Location = New System.Drawing.Point(-1, -8)
        Groupb194.Name = "Groupb194"
        Groupb194.Size = New System.Drawing.Size(380, 102)
        Groupb194.TabIndex = 166
        Groupb194.TabStop = False
        Groupb194.Text = Nothing
        '
        'Control_advertencia_P10_02
        '
        Control_advertencia_P10_02.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_advertencia_P10_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_advertencia_P10_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P10_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Control_advertencia_P10_02.Location = New System.Drawing.Point(350, 72)
        Control_advertencia_P10_02.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Control_advertencia_P10_02.Name = "Control_advertencia_P10_02"
        Control_advertencia_P10_02.Size = New System.Drawing.Size(25, 25)
        Control_advertencia_P10_02.TabIndex = 87
        Control_advertencia_P10_02.Visible = False
        '
        'Radio_P10_02_Si_01_Si
        '
        Radio_P10_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P10_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P10_02_Si_01_Si.Checked = True
        Radio_P10_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P10_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P10_02_Si_01_Si.Location = New System.Drawing.Point(16, 62)
        Radio_P10_02_Si_01_Si.Name = "Radio_P10_02_Si_01_Si"
        Radio_P10_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P10_02_Si_01_Si.TabIndex = 0
        Radio_P10_02_Si_01_Si.TabStop = True
        Radio_P10_02_Si_01_Si.Tag = "1"
        Radio_P10_02_Si_01_Si.Text = "Si"
        '
        'Radio_P10_02_Si_01_No
        '
        Radio_P10_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P10_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P10_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P10_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P10_02_Si_01_No.Location = New System.Drawing.Point(16, 78)
        Radio_P10_02_Si_01_No.Name = "Radio_P10_02_Si_01_No"
        Radio_P10_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P10_02_Si_01_No.TabIndex = 1
        Radio_P10_02_Si_01_No.Tag = "2"
        Radio_P10_02_Si_01_No.Text = "No"
        '
        'Label178
        '
        Label178.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label178.Location = New System.Drawing.Point(8, 12)
        Label178.Name = "Label178"
        Label178.Size = New System.Drawing.Size(342, 30)
        Label178.TabIndex = 73
        Label178.Text = "¿Existirá una capa separadora entre la capa de protección y la capa de impermeabi" & _
            "lización?"
        '
        'Control_informacion_P10_04
        '
        Control_informacion_P10_04.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_informacion_P10_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_informacion_P10_04.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P10_04.Location = New System.Drawing.Point(350, 12)
        Control_informacion_P10_04.Name = "Control_informacion_P10_04"
        Control_informacion_P10_04.Size = New System.Drawing.Size(26, 26)
        Control_informacion_P10_04.TabIndex = 174
        '
        'TPanel_P10_01
        '
        Me.TPanel_P10_01.Alto_fijo = 93
        Me.TPanel_P10_01.Ancho_fijo = 379
        Me.TPanel_P10_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_01.Controls.Add(Groupb195)
        Me.TPanel_P10_01.DATO10 = Nothing
        Me.TPanel_P10_01.DATO11 = Nothing
        Me.TPanel_P10_01.DATO11a = Nothing
        Me.TPanel_P10_01.DATO12 = Nothing
        Me.TPanel_P10_01.DATO3 = Nothing
        Me.TPanel_P10_01.DATO8 = Nothing
        Me.TPanel_P10_01.DATO9 = Nothing
        Me.TPanel_P10_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P10_01.Name = "TPanel_P10_01"
        Me.TPanel_P10_01.Size = New System.Drawing.Size(379, 93)
        Me.TPanel_P10_01.TabIndex = 174
        '
        'Groupb195
        '
        Groupb195.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb195.BorderColor = System.Drawing.Color.Black
        Groupb195.Controls.Add(Radio_P10_01_Si)
        Groupb195.Controls.Add(Radio_P10_01_No)
        Groupb195.Controls.Add(Label179)
        Groupb195.Controls.Add(Control_informacion_P10_01)
        Groupb195.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb195.Location = New System.Drawing.Point(-1, -8)
        Groupb195.Name = "Groupb195"
        Groupb195.Size = New System.Drawing.Size(380, 102)
        Groupb195.TabIndex = 166
        Groupb195.TabStop = False
        Groupb195.Text = Nothing
        '
        'Radio_P10_01_Si
        '
        Radio_P10_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P10_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P10_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P10_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P10_01_Si.Location = New System.Drawing.Point(16, 62)
        Radio_P10_01_Si.Name = "Radio_P10_01_Si"
        Radio_P10_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P10_01_Si.TabIndex = 0
        Radio_P10_01_Si.Tag = "1"
        Radio_P10_01_Si.Text = "Si"
        '
        'Radio_P10_01_No
        '
        Radio_P10_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P10_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P10_01_No.Checked = True
        Radio_P10_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P10_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P10_01_No.Location = New System.Drawing.Point(16, 78)
        Radio_P10_01_No.Name = "Radio_P10_01_No"
        Radio_P10_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P10_01_No.TabIndex = 1
        Radio_P10_01_No.TabStop = True
        Radio_P10_01_No.Tag = "2"
        Radio_P10_01_No.Text = "No"
        '
        'Label179
        '
        Label179.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label179.Location = New System.Drawing.Point(8, 12)
        Label179.Name = "Label179"
        Label179.Size = New System.Drawing.Size(342, 45)
        Label179.TabIndex = 73
        Label179.Text = "¿En alguna cubierta del proyecto debe  evitarse la adherencia entre la capa de pr" & _
            "otección y la capa de impermeabilización? (Apartado 2.4.2.1.g.i.)"
        '
        'Control_informacion_P10_01
        '
        Control_informacion_P10_01.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_informacion_P10_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_informacion_P10_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P10_01.Location = New System.Drawing.Point(350, 12)
        Control_informacion_P10_01.Name = "Control_informacion_P10_01"
        Control_informacion_P10_01.Size = New System.Drawing.Size(26, 26)
        Control_informacion_P10_01.TabIndex = 174
        '
        'TPanel_P10_01_01
        '
        Me.TPanel_P10_01_01.Alto_fijo = 93
        Me.TPanel_P10_01_01.Ancho_fijo = 379
        Me.TPanel_P10_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_01_01.Controls.Add(Groupb197)
        Me.TPanel_P10_01_01.DATO10 = Nothing
        Me.TPanel_P10_01_01.DATO11 = Nothing
        Me.TPanel_P10_01_01.DATO11a = Nothing
        Me.TPanel_P10_01_01.DATO12 = Nothing
        Me.TPanel_P10_01_01.DATO3 = Nothing
        Me.TPanel_P10_01_01.DATO8 = Nothing
        Me.TPanel_P10_01_01.DATO9 = Nothing
        Me.TPanel_P10_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P10_01_01.Name = "TPanel_P10_01_01"
        Me.TPanel_P10_01_01.Size = New System.Drawing.Size(379, 93)
        Me.TPanel_P10_01_01.TabIndex = 173
        Me.TPanel_P10_01_01.Visible = False
        '
        'Groupb197
        '
        Groupb197.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb197.BorderColor = System.Drawing.Color.Black
        Groupb197.Controls.Add(Control_advertencia_P10_01)
        Groupb197.Controls.Add(Radio_P10_01_Si_01_Si)
        Groupb197.Controls.Add(Radio_P10_01_Si_01_No)
        Groupb197.Controls.Add(Label181)
        Groupb197.Controls.Add(Control_informacion_P10_02)
        Groupb197.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb197.Location = New System.Drawing.Point(-1, -8)
        Groupb197.Name = "Groupb197"
        Groupb197.Size = New System.Drawing.Size(380, 102)
        Groupb197.TabIndex = 166
        Groupb197.TabStop = False
        Groupb197.Text = Nothing
        '
        'Control_advertencia_P10_01
        '
        Control_advertencia_P10_01.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_advertencia_P10_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_advertencia_P10_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P10_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Control_advertencia_P10_01.Location = New System.Drawing.Point(350, 72)
        Control_advertencia_P10_01.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Control_advertencia_P10_01.Name = "Control_advertencia_P10_01"
        Control_advertencia_P10_01.Size = New System.Drawing.Size(25, 25)
        Control_advertencia_P10_01.TabIndex = 87
        Control_advertencia_P10_01.Visible = False
        '
        'Radio_P10_01_Si_01_Si
        '
        Radio_P10_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P10_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P10_01_Si_01_Si.Checked = True
        Radio_P10_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P10_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P10_01_Si_01_Si.Location = New System.Drawing.Point(16, 62)
        Radio_P10_01_Si_01_Si.Name = "Radio_P10_01_Si_01_Si"
        Radio_P10_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P10_01_Si_01_Si.TabIndex = 0
        Radio_P10_01_Si_01_Si.TabStop = True
        Radio_P10_01_Si_01_Si.Tag = "1"
        Radio_P10_01_Si_01_Si.Text = "Si"
        '
        'Radio_P10_01_Si_01_No
        '
        Radio_P10_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P10_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P10_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P10_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P10_01_Si_01_No.Location = New System.Drawing.Point(16, 78)
        Radio_P10_01_Si_01_No.Name = "Radio_P10_01_Si_01_No"
        Radio_P10_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P10_01_Si_01_No.TabIndex = 1
        Radio_P10_01_Si_01_No.Tag = "2"
        Radio_P10_01_Si_01_No.Text = "No"
        '
        'Label181
        '
        Label181.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label181.Location = New System.Drawing.Point(8, 12)
        Label181.Name = "Label181"
        Label181.Size = New System.Drawing.Size(342, 30)
        Label181.TabIndex = 73
        Label181.Text = "¿Existirá una capa separadora entre la capa de protección y la capa de impermeabi" & _
            "lización?"
        '
        'Control_informacion_P10_02
        '
        Control_informacion_P10_02.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_informacion_P10_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Control_informacion_P10_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P10_02.Location = New System.Drawing.Point(350, 12)
        Control_informacion_P10_02.Name = "Control_informacion_P10_02"
        Control_informacion_P10_02.Size = New System.Drawing.Size(26, 26)
        Control_informacion_P10_02.TabIndex = 174
        '
        'Panel_DB_HS_11
        '
        Panel_DB_HS_11.BackColor = System.Drawing.Color.White
        Panel_DB_HS_11.Controls.Add(Label182)
        Panel_DB_HS_11.Controls.Add(Groupb198)
        Panel_DB_HS_11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_HS_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Panel_DB_HS_11.Location = New System.Drawing.Point(8, 32)
        Panel_DB_HS_11.Name = "Panel_DB_HS_11"
        Panel_DB_HS_11.Size = New System.Drawing.Size(817, 520)
        Panel_DB_HS_11.TabIndex = 428
        '
        'Label182
        '
        Label182.BackColor = System.Drawing.Color.White
        Label182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label182.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label182.ForeColor = System.Drawing.Color.Black
        Label182.Location = New System.Drawing.Point(5, 8)
        Label182.Name = "Label182"
        Label182.Size = New System.Drawing.Size(807, 40)
        Label182.TabIndex = 128
        Label182.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb198
        '
        Groupb198.BackColor = System.Drawing.Color.White
        Groupb198.BorderColor = System.Drawing.Color.Black
    End Sub

End Class
