Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    'NOTA: se requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Groupb120.Text = Nothing
        Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(8, 12)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(360, 46)
        Label2.TabIndex = 0
        Label2.Text = "¿La anchura de cada tramo será de 800 mm, como mínimo?"
        'Radio_P06_01_Si
        Radio_P06_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_01_Si.Checked = True
        Radio_P06_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P06_01_Si.Location = New System.Drawing.Point(16, 62)
        Radio_P06_01_Si.Name = "Radio_P06_01_Si"
        Radio_P06_01_Si.Size = New System.Drawing.Size(308, 17)
        Radio_P06_01_Si.TabIndex = 3
        Radio_P06_01_Si.TabStop = True
        Radio_P06_01_Si.Tag = "1"
        Radio_P06_01_Si.Text = "Si"
        'Radio_P06_01_No
        Radio_P06_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P06_01_No.Location = New System.Drawing.Point(16, 78)
        Radio_P06_01_No.Name = "Radio_P06_01_No"
        Radio_P06_01_No.Size = New System.Drawing.Size(308, 17)
        Radio_P06_01_No.TabIndex = 2
        Radio_P06_01_No.Tag = "2"
        Radio_P06_01_No.Text = "No"
        'CAdvertencia_P06_01
        CAdvertencia_P06_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CAdvertencia_P06_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CAdvertencia_P06_01.Cursor = System.Windows.Forms.Cursors.Hand
        CAdvertencia_P06_01.Location = New System.Drawing.Point(350, 74)
        CAdvertencia_P06_01.mensaxe = "ADVERTENCIA: ""La anchura del tramo debe ser superior a eso 800 mm.""."
        CAdvertencia_P06_01.Name = "CAdvertencia_P06_01"
        CAdvertencia_P06_01.Size = New System.Drawing.Size(24, 24)
        CAdvertencia_P06_01.TabIndex = 4
        CAdvertencia_P06_01.Visible = False
        'Label8
        Label8.BackColor = System.Drawing.Color.White
        Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.Location = New System.Drawing.Point(5, 8)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(807, 40)
        Label8.TabIndex = 125
        Label8.Text = "Escaleras y rampas (artículo 4). Sección SU 1 Seguridad frente al riesgo de caídas"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel_DB_SU_07
        Panel_DB_SU_07.Controls.Add(Me.Label11)
        Panel_DB_SU_07.Controls.Add(Me.Groupb124)
        Panel_DB_SU_07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_SU_07.Location = New System.Drawing.Point(8, 32)
        Panel_DB_SU_07.Name = "Panel_DB_SU_07"
        Panel_DB_SU_07.Size = New System.Drawing.Size(817, 532)
        Panel_DB_SU_07.TabIndex = 351
        'Label11
        Label11.BackColor = System.Drawing.Color.White
        Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.Black
        Label11.Location = New System.Drawing.Point(5, 8)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(807, 40)
        Label11.TabIndex = 128
        Label11.Text = "Escaleras y rampas (artículo 4). Sección SU 1 Seguridad frente al riesgo de caída" & _
            "s"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Groupb124
        Groupb124.BackColor = System.Drawing.Color.White
        Groupb124.BorderColor = System.Drawing.Color.Black
        Groupb124.Controls.Add(Me.TPanel_P07_pedanhos)
        Groupb124.Controls.Add(Me.TPanel_P07_tramos)
        Groupb124.Controls.Add(Me.CInformacion_P07_01)
        Groupb124.Controls.Add(Me.Ckb_P07_01)
        Groupb124.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb124.Location = New System.Drawing.Point(4, 60)
        Groupb124.Name = "Groupb124"
        Groupb124.Size = New System.Drawing.Size(809, 456)
        Groupb124.TabIndex = 144
        Groupb124.TabStop = False
        Groupb124.Text = "Escaleras de uso general (artículo 4.2)"
        'TPanel_P07_pedanhos
        TPanel_P07_pedanhos.Alto_fijo = 402
        TPanel_P07_pedanhos.Ancho_fijo = 387
        TPanel_P07_pedanhos.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P07_pedanhos.Controls.Add(Me.Groupb157)
        TPanel_P07_pedanhos.DATO10 = Nothing
        TPanel_P07_pedanhos.DATO11 = Nothing
        TPanel_P07_pedanhos.DATO11a = Nothing
        TPanel_P07_pedanhos.DATO12 = Nothing
        TPanel_P07_pedanhos.DATO3 = Nothing
        TPanel_P07_pedanhos.DATO8 = Nothing
        TPanel_P07_pedanhos.DATO9 = Nothing
        TPanel_P07_pedanhos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P07_pedanhos.Location = New System.Drawing.Point(5, 50)
        TPanel_P07_pedanhos.Name = "TPanel_P07_pedanhos"
        TPanel_P07_pedanhos.Size = New System.Drawing.Size(387, 402)
        TPanel_P07_pedanhos.TabIndex = 137
        TPanel_P07_pedanhos.Visible = False
        'Groupb157
        Groupb157.BackColor = System.Drawing.Color.White
        Groupb157.BorderColor = System.Drawing.Color.Black
        Groupb157.Controls.Add(Me.TPanel_P07_04)
        Groupb157.Controls.Add(Me.TPanel_P07_02)
        Groupb157.Controls.Add(Me.TPanel_P07_01_A)
        Groupb157.Controls.Add(Me.TPanel_P07_01_B)
        Groupb157.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb157.Location = New System.Drawing.Point(-1, 0)
        Groupb157.Name = "Groupb157"
        Groupb157.Size = New System.Drawing.Size(388, 402)
        Groupb157.TabIndex = 142
        Groupb157.TabStop = False
        Groupb157.Text = "Peldaños (artículo 4.2.1)"
        'TPanel_P07_04
        TPanel_P07_04.Alto_fijo = 122
        TPanel_P07_04.Ancho_fijo = 379
        TPanel_P07_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P07_04.Controls.Add(Me.Groupb4)
        TPanel_P07_04.DATO10 = Nothing
        TPanel_P07_04.DATO11 = Nothing
        TPanel_P07_04.DATO11a = Nothing
        TPanel_P07_04.DATO12 = Nothing
        TPanel_P07_04.DATO3 = Nothing
        TPanel_P07_04.DATO8 = Nothing
        TPanel_P07_04.DATO9 = Nothing
        TPanel_P07_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P07_04.Location = New System.Drawing.Point(5, 268)
        TPanel_P07_04.Name = "TPanel_P07_04"
        TPanel_P07_04.Size = New System.Drawing.Size(379, 122)
        TPanel_P07_04.TabIndex = 133
        TPanel_P07_04.Visible = False
        'Groupb4
        Groupb4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb4.Controls.Add(Me.CInformacion_P07_04)
        Groupb4.Controls.Add(Me.lb_escaleras_uso_general_escalones)
        Groupb4.Controls.Add(Me.Radio_P07_04_Si)
        Groupb4.Controls.Add(Me.Radio_P07_04_No)
        Groupb4.Controls.Add(Me.CAdvertencia_P07_04)
        Groupb4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb4.Location = New System.Drawing.Point(-1, -8)
        Groupb4.Name = "Groupb4"
        Groupb4.Size = New System.Drawing.Size(380, 130)
        Groupb4.TabIndex = 131
        Groupb4.TabStop = False
        Groupb4.Text = Nothing
        'CInformacion_P07_04
        CInformacion_P07_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CInformacion_P07_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CInformacion_P07_04.Cursor = System.Windows.Forms.Cursors.Hand
        CInformacion_P07_04.Location = New System.Drawing.Point(348, 12)
        CInformacion_P07_04.Name = "CInformacion_P07_04"
        CInformacion_P07_04.Size = New System.Drawing.Size(26, 26)
        CInformacion_P07_04.TabIndex = 129
        'lb_escaleras_uso_general_escalones
        lb_escaleras_uso_general_escalones.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb_escaleras_uso_general_escalones.Location = New System.Drawing.Point(8, 12)
        lb_escaleras_uso_general_escalones.Name = "lb_escaleras_uso_general_escalones"
        lb_escaleras_uso_general_escalones.Size = New System.Drawing.Size(335, 76)
        lb_escaleras_uso_general_escalones.TabIndex = 55
        lb_escaleras_uso_general_escalones.Text = "¿En las escaleras previstas para evacuación ascendente y en las utilizadas prefer" & _
            "entemente por niños, ancianos o personas con discapacidad existen escalones sin " & _
            "tabica o con bocel y las tabicas serán verticales o inclinadas formando un ángulo" & _
            " que no exceda de 15º con la vertical?"
        'Radio_P07_04_Si
        Radio_P07_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P07_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P07_04_Si.Checked = True
        Radio_P07_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P07_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P07_04_Si.Location = New System.Drawing.Point(16, 88)
        Radio_P07_04_Si.Name = "Radio_P07_04_Si"
        Radio_P07_04_Si.Size = New System.Drawing.Size(308, 19)
        Radio_P07_04_Si.TabIndex = 59
        Radio_P07_04_Si.TabStop = True
        Radio_P07_04_Si.Tag = "1"
        Radio_P07_04_Si.Text = "Si"
        'Radio_P07_04_No
        Radio_P07_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P07_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P07_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P07_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P07_04_No.Location = New System.Drawing.Point(16, 105)
        Radio_P07_04_No.Name = "Radio_P07_04_No"
        Radio_P07_04_No.Size = New System.Drawing.Size(308, 19)
        Radio_P07_04_No.TabIndex = 58
        Radio_P07_04_No.Tag = "2"
        Radio_P07_04_No.Text = "No"
        'CAdvertencia_P07_04
        CAdvertencia_P07_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CAdvertencia_P07_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CAdvertencia_P07_04.Cursor = System.Windows.Forms.Cursors.Hand
        CAdvertencia_P07_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        CAdvertencia_P07_04.Location = New System.Drawing.Point(350, 101)
        CAdvertencia_P07_04.mensaxe = "ADVERTENCIA: ""En esa situaciçon no se admiten escalones sin tabica o con bocel""."
        CAdvertencia_P07_04.Name = "CAdvertencia_P07_04"
        CAdvertencia_P07_04.Size = New System.Drawing.Size(24, 24)
        CAdvertencia_P07_04.TabIndex = 4
        CAdvertencia_P07_04.Visible = False
        'TPanel_P07_02
        TPanel_P07_02.Alto_fijo = 78
        TPanel_P07_02.Ancho_fijo = 379
        TPanel_P07_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P07_02.Controls.Add(Me.Groupb9)
        TPanel_P07_02.DATO10 = Nothing
        TPanel_P07_02.DATO11 = Nothing
        TPanel_P07_02.DATO11a = Nothing
        TPanel_P07_02.DATO12 = Nothing
        TPanel_P07_02.DATO3 = Nothing
        TPanel_P07_02.DATO8 = Nothing
        TPanel_P07_02.DATO9 = Nothing
        TPanel_P07_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P07_02.Location = New System.Drawing.Point(5, 186)
        TPanel_P07_02.Name = "TPanel_P07_02"
        TPanel_P07_02.Size = New System.Drawing.Size(379, 78)
        TPanel_P07_02.TabIndex = 134
        TPanel_P07_02.Visible = False
        'Groupb9
        Groupb9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb9.Controls.Add(Me.lb_escaleras_uso_general_huella)
        Groupb9.Controls.Add(Me.CAdvertencia_P07_02)
        Groupb9.Controls.Add(Me.Radio_P07_02_Si)
        Groupb9.Controls.Add(Me.Radio_P07_02_No)
        Groupb9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb9.Location = New System.Drawing.Point(-1, -8)
        Groupb9.Name = "Groupb9"
        Groupb9.Size = New System.Drawing.Size(380, 86)
        Groupb9.TabIndex = 132
        Groupb9.TabStop = False
        Groupb9.Text = Nothing
        'lb_escaleras_uso_general_huella
        lb_escaleras_uso_general_huella.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb_escaleras_uso_general_huella.Location = New System.Drawing.Point(8, 12)
        lb_escaleras_uso_general_huella.Name = "lb_escaleras_uso_general_huella"
        lb_escaleras_uso_general_huella.Size = New System.Drawing.Size(360, 30)
        lb_escaleras_uso_general_huella.TabIndex = 62
        lb_escaleras_uso_general_huella.Text = "¿La medida de la huella no incluirá la proyección vertical de la huella del peld" & _
            "año superior?"
        'CAdvertencia_P07_02
        CAdvertencia_P07_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CAdvertencia_P07_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CAdvertencia_P07_02.Cursor = System.Windows.Forms.Cursors.Hand
        CAdvertencia_P07_02.Location = New System.Drawing.Point(350, 57)
        CAdvertencia_P07_02.mensaxe = "ADVERTENCIA: ""No se puede incluir la proyección (superposición) vertical de la h" & _
            "uella superior""."
        CAdvertencia_P07_02.Name = "CAdvertencia_P07_02"
        CAdvertencia_P07_02.Size = New System.Drawing.Size(24, 24)
        CAdvertencia_P07_02.TabIndex = 4
        CAdvertencia_P07_02.Visible = False
        'Radio_P07_02_Si
        Radio_P07_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P07_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P07_02_Si.Checked = True
        Radio_P07_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P07_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P07_02_Si.Location = New System.Drawing.Point(16, 44)
        Radio_P07_02_Si.Name = "Radio_P07_02_Si"
        Radio_P07_02_Si.Size = New System.Drawing.Size(302, 19)
        Radio_P07_02_Si.TabIndex = 65
        Radio_P07_02_Si.TabStop = True
        Radio_P07_02_Si.Tag = "1"
        Radio_P07_02_Si.Text = "Si"
        'Radio_P07_02_No
        Radio_P07_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P07_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P07_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P07_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P07_02_No.Location = New System.Drawing.Point(16, 61)
        Radio_P07_02_No.Name = "Radio_P07_02_No"
        Radio_P07_02_No.Size = New System.Drawing.Size(302, 19)
        Radio_P07_02_No.TabIndex = 64
        Radio_P07_02_No.Tag = "2"
        Radio_P07_02_No.Text = "No"
        'TPanel_P07_01_A
        TPanel_P07_01_A.Alto_fijo = 162
        TPanel_P07_01_A.Ancho_fijo = 379
        TPanel_P07_01_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P07_01_A.Controls.Add(Me.Groupb3)
        TPanel_P07_01_A.DATO10 = Nothing
        TPanel_P07_01_A.DATO11 = Nothing
        TPanel_P07_01_A.DATO11a = Nothing
        TPanel_P07_01_A.DATO12 = Nothing
        TPanel_P07_01_A.DATO3 = Nothing
        TPanel_P07_01_A.DATO8 = Nothing
        TPanel_P07_01_A.DATO9 = Nothing
        TPanel_P07_01_A.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P07_01_A.Location = New System.Drawing.Point(5, 20)
        TPanel_P07_01_A.Name = "TPanel_P07_01_A"
        TPanel_P07_01_A.Size = New System.Drawing.Size(379, 162)
        TPanel_P07_01_A.TabIndex = 135
        TPanel_P07_01_A.Visible = False
        'Groupb3
        Groupb3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb3.Controls.Add(Me.Label230)
        Groupb3.Controls.Add(Me.Label231)
        Groupb3.Controls.Add(Me.CInformacion_P07_02_B)
        Groupb3.Controls.Add(Me.Label232)
        Groupb3.Controls.Add(Me.Label233)
        Groupb3.Controls.Add(Me.Label234)
        Groupb3.Controls.Add(Me.Label235)
        Groupb3.Controls.Add(Me.CAdvertencia_P07_01_B)
        Groupb3.Controls.Add(Me.Label237)
        Groupb3.Controls.Add(Me.Radio_P07_01_B_No)
        Groupb3.Controls.Add(Me.Radio_P07_01_B_Si)
        Groupb3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb3.Location = New System.Drawing.Point(-1, -8)
        Groupb3.Name = "Groupb3"
        Groupb3.Size = New System.Drawing.Size(380, 170)
        Groupb3.TabIndex = 60
        Groupb3.TabStop = False
        Groupb3.Text = Nothing
        'Label230
        Label230.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label230.Location = New System.Drawing.Point(30, 82)
        Label230.Name = "Label230"
        Label230.Size = New System.Drawing.Size(330, 44)
        Label230.TabIndex = 135
        Label230.Text = "La huella H y la contrahuella C cumplirán a lo largo de una misma escalera la rel" & _
            "ación siguiente: 540 mm = 2C + H = 700 mm."
        'Label231
        Label231.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label231.Location = New System.Drawing.Point(30, 50)
        Label231.Name = "Label231"
        Label231.Size = New System.Drawing.Size(330, 30)
        Label231.TabIndex = 134
        Label231.Text = "En tramos rectos o curvos la contrahuella  medirá 130 mm como mínimo y 185 mm co" & _
            "mo máximo."
        'CInformacion_P07_02_B
        CInformacion_P07_02_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CInformacion_P07_02_B.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CInformacion_P07_02_B.Cursor = System.Windows.Forms.Cursors.Hand
        CInformacion_P07_02_B.Location = New System.Drawing.Point(348, 12)
        CInformacion_P07_02_B.Name = "CInformacion_P07_02_B"
        CInformacion_P07_02_B.Size = New System.Drawing.Size(26, 26)
        CInformacion_P07_02_B.TabIndex = 129
        'Label232
        Label232.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label232.Location = New System.Drawing.Point(30, 32)
        Label232.Name = "Label232"
        Label232.Size = New System.Drawing.Size(330, 16)
        Label232.TabIndex = 133
        Label232.Text = "En tramos rectos, la huella medirá 280 mm como mínimo."
        'Label233
        Label233.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label233.Location = New System.Drawing.Point(16, 82)
        Label233.Name = "Label233"
        Label233.Size = New System.Drawing.Size(16, 16)
        Label233.TabIndex = 132
        Label233.Text = "-"
        'Label234
        Label234.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label234.Location = New System.Drawing.Point(16, 50)
        Label234.Name = "Label234"
        Label234.Size = New System.Drawing.Size(16, 16)
        Label234.TabIndex = 131
        Label234.Text = "-"
        'Label235
        Label235.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label235.Location = New System.Drawing.Point(16, 32)
        Label235.Name = "Label235"
        Label235.Size = New System.Drawing.Size(16, 16)
        Label235.TabIndex = 130
        Label235.Text = "-"
        'CAdvertencia_P07_01_B
        CAdvertencia_P07_01_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CAdvertencia_P07_01_B.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CAdvertencia_P07_01_B.Cursor = System.Windows.Forms.Cursors.Hand
        CAdvertencia_P07_01_B.Location = New System.Drawing.Point(350, 141)
        CAdvertencia_P07_01_B.mensaxe = "ADVERTENCIA: ""Se deben cumplir todas las condiciones""."
        CAdvertencia_P07_01_B.Name = "CAdvertencia_P07_01_B"
        CAdvertencia_P07_01_B.Size = New System.Drawing.Size(24, 24)
        CAdvertencia_P07_01_B.TabIndex = 124
        CAdvertencia_P07_01_B.Visible = False
        'Label237
        Label237.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label237.Location = New System.Drawing.Point(8, 12)
        Label237.Name = "Label237"
        Label237.Size = New System.Drawing.Size(330, 16)
        Label237.TabIndex = 0
        Label237.Text = "¿Se cumplen estas condiciones en los peldaños?"
        'Radio_P07_01_B_No
        Radio_P07_01_B_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P07_01_B_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P07_01_B_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P07_01_B_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P07_01_B_No.Location = New System.Drawing.Point(16, 145)
        Radio_P07_01_B_No.Name = "Radio_P07_01_B_No"
        Radio_P07_01_B_No.Size = New System.Drawing.Size(328, 19)
        Radio_P07_01_B_No.TabIndex = 2
        Radio_P07_01_B_No.Tag = "2"
        Radio_P07_01_B_No.Text = "No"
        'Radio_P07_01_B_Si
        Radio_P07_01_B_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P07_01_B_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P07_01_B_Si.Checked = True
        Radio_P07_01_B_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P07_01_B_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P07_01_B_Si.Location = New System.Drawing.Point(16, 128)
        Radio_P07_01_B_Si.Name = "Radio_P07_01_B_Si"
        Radio_P07_01_B_Si.Size = New System.Drawing.Size(328, 19)
        Radio_P07_01_B_Si.TabIndex = 3
        Radio_P07_01_B_Si.TabStop = True
        Radio_P07_01_B_Si.Tag = "1"
        Radio_P07_01_B_Si.Text = "Si"
        'TPanel_P07_01_B
        TPanel_P07_01_B.Alto_fijo = 162
        TPanel_P07_01_B.Ancho_fijo = 379
        TPanel_P07_01_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P07_01_B.Controls.Add(Me.Gb_escaleras_uso_general_escuelas_si_peldaños)
        TPanel_P07_01_B.DATO10 = Nothing
        TPanel_P07_01_B.DATO11 = Nothing
        TPanel_P07_01_B.DATO11a = Nothing
        TPanel_P07_01_B.DATO12 = Nothing
        TPanel_P07_01_B.DATO3 = Nothing
        TPanel_P07_01_B.DATO8 = Nothing
        TPanel_P07_01_B.DATO9 = Nothing
        TPanel_P07_01_B.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P07_01_B.Location = New System.Drawing.Point(5, 20)
        TPanel_P07_01_B.Name = "TPanel_P07_01_B"
        TPanel_P07_01_B.Size = New System.Drawing.Size(379, 162)
        TPanel_P07_01_B.TabIndex = 52
        TPanel_P07_01_B.Visible = False
        'Gb_escaleras_uso_general_escuelas_si_peldaños
        Gb_escaleras_uso_general_escuelas_si_peldaños.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Gb_escaleras_uso_general_escuelas_si_peldaños.Controls.Add(Me.Label229)
        Gb_escaleras_uso_general_escuelas_si_peldaños.Controls.Add(Me.Label228)
        Gb_escaleras_uso_general_escuelas_si_peldaños.Controls.Add(Me.CInformacion_P07_02_A)
        Gb_escaleras_uso_general_escuelas_si_peldaños.Controls.Add(Me.Label227)
        Gb_escaleras_uso_general_escuelas_si_peldaños.Controls.Add(Me.Label226)
        Gb_escaleras_uso_general_escuelas_si_peldaños.Controls.Add(Me.Label223)
        Gb_escaleras_uso_general_escuelas_si_peldaños.Controls.Add(Me.Label10)
        Gb_escaleras_uso_general_escuelas_si_peldaños.Controls.Add(Me.CAdvertencia_P07_01_A)
        Gb_escaleras_uso_general_escuelas_si_peldaños.Controls.Add(Me.lb_escaleras_uso_general_escuelas_si_peldaños)
        Gb_escaleras_uso_general_escuelas_si_peldaños.Controls.Add(Me.Radio_P07_01_A_No)
        Gb_escaleras_uso_general_escuelas_si_peldaños.Controls.Add(Me.Radio_P07_01_A_Si)
        Gb_escaleras_uso_general_escuelas_si_peldaños.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Gb_escaleras_uso_general_escuelas_si_peldaños.Location = New System.Drawing.Point(-1, -8)
        Gb_escaleras_uso_general_escuelas_si_peldaños.Name = "Gb_escaleras_uso_general_escuelas_si_peldaños"
        Gb_escaleras_uso_general_escuelas_si_peldaños.Size = New System.Drawing.Size(380, 170)
        Gb_escaleras_uso_general_escuelas_si_peldaños.TabIndex = 60
        Gb_escaleras_uso_general_escuelas_si_peldaños.TabStop = False
        Gb_escaleras_uso_general_escuelas_si_peldaños.Text = Nothing
        'Label229
        Label229.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label229.Location = New System.Drawing.Point(30, 82)
        Label229.Name = "Label229"
        Label229.Size = New System.Drawing.Size(330, 44)
        Label229.TabIndex = 135
        Label229.Text = "La huella H y la contrahuella C cumplirán a lo largo de una misma escalera la rel" & _
            "ación siguiente: 540 mm = 2C + H = 700 mm."
        'Label228
        Label228.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label228.Location = New System.Drawing.Point(30, 50)
        Label228.Name = "Label228"
        Label228.Size = New System.Drawing.Size(330, 30)
        Label228.TabIndex = 134
        Label228.Text = "En tramos rectos o curvos la contrahuella medirá 130 mm como mínimo y 170 mm com" & _
            "o máximo."
        'CInformacion_P07_02_A
        CInformacion_P07_02_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CInformacion_P07_02_A.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CInformacion_P07_02_A.Cursor = System.Windows.Forms.Cursors.Hand
        CInformacion_P07_02_A.Location = New System.Drawing.Point(348, 12)
        CInformacion_P07_02_A.Name = "CInformacion_P07_02_A"
        CInformacion_P07_02_A.Size = New System.Drawing.Size(26, 26)
        CInformacion_P07_02_A.TabIndex = 129
        'Label227
        Label227.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label227.Location = New System.Drawing.Point(30, 32)
        Label227.Name = "Label227"
        Label227.Size = New System.Drawing.Size(330, 16)
        Label227.TabIndex = 133
        Label227.Text = "En tramos rectos, la huella medirá 280 mm como mínimo."
        'Label226
        Label226.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label226.Location = New System.Drawing.Point(16, 82)
        Label226.Name = "Label226"
        Label226.Size = New System.Drawing.Size(16, 16)
        Label226.TabIndex = 132
        Label226.Text = "-"
        'Label223
        Label223.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label223.Location = New System.Drawing.Point(16, 50)
        Label223.Name = "Label223"
        Label223.Size = New System.Drawing.Size(16, 16)
        Label223.TabIndex = 131
        Label223.Text = "-"
        'Label10
        Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(16, 32)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(16, 16)
        Label10.TabIndex = 130
        Label10.Text = "-"
        'CAdvertencia_P07_01_A
        CAdvertencia_P07_01_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CAdvertencia_P07_01_A.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        CAdvertencia_P07_01_A.Cursor = System.Windows.Forms.Cursors.Hand
        CAdvertencia_P07_01_A.Location = New System.Drawing.Point(350, 141)
        CAdvertencia_P07_01_A.mensaxe = "ADVERTENCIA: ""Se deben cumplir todas las condiciones""."
        CAdvertencia_P07_01_A.Name = "CAdvertencia_P07_01_A"
        CAdvertencia_P07_01_A.Size = New System.Drawing.Size(24, 24)
        CAdvertencia_P07_01_A.TabIndex = 124
        CAdvertencia_P07_01_A.Visible = False
        'lb_escaleras_uso_general_escuelas_si_peldaños
        lb_escaleras_uso_general_escuelas_si_peldaños.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb_escaleras_uso_general_escuelas_si_peldaños.Location = New System.Drawing.Point(8, 12)
        lb_escaleras_uso_general_escuelas_si_peldaños.Name = "lb_escaleras_uso_general_escuelas_si_peldaños"
        lb_escaleras_uso_general_escuelas_si_peldaños.Size = New System.Drawing.Size(330, 16)
        lb_escaleras_uso_general_escuelas_si_peldaños.TabIndex = 0
        lb_escaleras_uso_general_escuelas_si_peldaños.Text = "¿Se cumplen estas condiciones en los peldaños?"
        'Radio_P07_01_A_No
        Radio_P07_01_A_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P07_01_A_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P07_01_A_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P07_01_A_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P07_01_A_No.Location = New System.Drawing.Point(16, 145)
        Radio_P07_01_A_No.Name = "Radio_P07_01_A_No"
        Radio_P07_01_A_No.Size = New System.Drawing.Size(328, 19)
        Radio_P07_01_A_No.TabIndex = 2
        Radio_P07_01_A_No.Tag = "2"
        Radio_P07_01_A_No.Text = "No"
        'Radio_P07_01_A_Si
        Radio_P07_01_A_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P07_01_A_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P07_01_A_Si.Checked = True
        Radio_P07_01_A_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P07_01_A_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P07_01_A_Si.Location = New System.Drawing.Point(16, 128)
        Radio_P07_01_A_Si.Name = "Radio_P07_01_A_Si"
        Radio_P07_01_A_Si.Size = New System.Drawing.Size(328, 19)
        Radio_P07_01_A_Si.TabIndex = 3
        Radio_P07_01_A_Si.TabStop = True
        Radio_P07_01_A_Si.Tag = "1"
        Radio_P07_01_A_Si.Text = "Si"
        'TPanel_P07_tramos
        TPanel_P07_tramos.Alto_fijo = 402
        TPanel_P07_tramos.Ancho_fijo = 387
        TPanel_P07_tramos.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P07_tramos.Controls.Add(Me.Groupb156)
        TPanel_P07_tramos.DATO10 = Nothing
        TPanel_P07_tramos.DATO11 = Nothing
        TPanel_P07_tramos.DATO11a = Nothing
        TPanel_P07_tramos.DATO12 = Nothing
        TPanel_P07_tramos.DATO3 = Nothing
        TPanel_P07_tramos.DATO8 = Nothing
        TPanel_P07_tramos.DATO9 = Nothing
        TPanel_P07_tramos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P07_tramos.Location = New System.Drawing.Point(418, 50)
        TPanel_P07_tramos.Name = "TPanel_P07_tramos"
        TPanel_P07_tramos.Size = New System.Drawing.Size(387, 402)
        TPanel_P07_tramos.TabIndex = 136
        TPanel_P07_tramos.Visible = False
        'Groupb156
        Groupb156.BackColor = System.Drawing.Color.White
        Groupb156.BorderColor = System.Drawing.Color.Black
        Groupb156.Controls.Add(Me.TPanel_P07_03)
        Groupb156.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb156.Location = New System.Drawing.Point(-1, 0)
        Groupb156.Name = "Groupb156"
        Groupb156.Size = New System.Drawing.Size(388, 402)
        Groupb156.TabIndex = 142
        Groupb156.TabStop = False
        Groupb156.Text = "Tramos (artículo 4.2.2)"
        'TPanel_P07_03
        TPanel_P07_03.Alto_fijo = 244
        TPanel_P07_03.Ancho_fijo = 379
        TPanel_P07_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P07_03.Controls.Add(Me.Groupb11)
        TPanel_P07_03.DATO10 = Nothing
        TPanel_P07_03.DATO11 = Nothing
        TPanel_P07_03.DATO11a = Nothing
        TPanel_P07_03.DATO12 = Nothing
        TPanel_P07_03.DATO3 = Nothing
        TPanel_P07_03.DATO8 = Nothing
        TPanel_P07_03.DATO9 = Nothing
        TPanel_P07_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P07_03.Location = New System.Drawing.Point(5, 20)
        TPanel_P07_03.Name = "TPanel_P07_03"
        TPanel_P07_03.Size = New System.Drawing.Size(379, 244)
        TPanel_P07_03.TabIndex = 54
        TPanel_P07_03.Visible = False
        'Groupb11
        Groupb11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb11.Controls.Add(Me.Radio_P07_03_Si)
        Groupb11.Controls.Add(Me.Radio_P07_03_No)
        Groupb11.Controls.Add(Me.Label20)
        Groupb11.Controls.Add(Me.TPanel_P07_03_01)
        Groupb11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb11.Location = New System.Drawing.Point(-1, -8)
        Groupb11.Name = "Groupb11"
        Groupb11.Size = New System.Drawing.Size(380, 252)
        Groupb11.TabIndex = 137
        Groupb11.TabStop = False
        Groupb11.Text = Nothing
        'Radio_P07_03_Si
        Radio_P07_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P07_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P07_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P07_03_Si.Location = New System.Drawing.Point(16, 30)
        Radio_P07_03_Si.Name = "Radio_P07_03_Si"
        Radio_P07_03_Si.Size = New System.Drawing.Size(328, 17)
        Radio_P07_03_Si.TabIndex = 65
        Radio_P07_03_Si.Tag = "1"
        Radio_P07_03_Si.Text = "Si"
        'Radio_P07_03_No
        Radio_P07_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P07_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P07_03_No.Checked = True
        Radio_P07_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P07_03_No.Location = New System.Drawing.Point(16, 225)
        Radio_P07_03_No.Name = "Radio_P07_03_No"
        Radio_P07_03_No.Size = New System.Drawing.Size(328, 17)
        Radio_P07_03_No.TabIndex = 64
    End Sub
End Class
