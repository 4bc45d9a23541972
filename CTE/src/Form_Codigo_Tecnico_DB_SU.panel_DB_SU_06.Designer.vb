Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.GBox_P05_01_01_02_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GBox_P05_01_01_02_01.Controls.Add(Me.CInformacion_P05_04)
        Me.GBox_P05_01_01_02_01.Controls.Add(Me.CAdvertencia_P05_03)
        Me.GBox_P05_01_01_02_01.Controls.Add(Me.Label1)
        Me.GBox_P05_01_01_02_01.Controls.Add(Me.Radio_P05_02_Si_Si)
        Me.GBox_P05_01_01_02_01.Controls.Add(Me.Radio_P05_02_Si_No)
        Me.GBox_P05_01_01_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P05_01_01_02_01.Location = New System.Drawing.Point(-1, -8)
        Me.GBox_P05_01_01_02_01.Name = "GBox_P05_01_01_02_01"
        Me.GBox_P05_01_01_02_01.Size = New System.Drawing.Size(380, 100)
        Me.GBox_P05_01_01_02_01.TabIndex = 136
        Me.GBox_P05_01_01_02_01.TabStop = False
        Me.GBox_P05_01_01_02_01.Text = Nothing
        '
        'CInformacion_P05_04
        '
        Me.CInformacion_P05_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P05_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P05_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P05_04.Location = New System.Drawing.Point(348, 12)
        Me.CInformacion_P05_04.Name = "CInformacion_P05_04"
        Me.CInformacion_P05_04.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P05_04.TabIndex = 127
        '
        'CAdvertencia_P05_03
        '
        Me.CAdvertencia_P05_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P05_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P05_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P05_03.Location = New System.Drawing.Point(350, 71)
        Me.CAdvertencia_P05_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las características constructivas""."
        Me.CAdvertencia_P05_03.Name = "CAdvertencia_P05_03"
        Me.CAdvertencia_P05_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P05_03.TabIndex = 126
        Me.CAdvertencia_P05_03.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(330, 44)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "¿Se cumplen las condiciones de las barreras de protección situadas delante de una" & _
            " fila de asientos fijos que se exponen en el DB-SU?:"
        '
        'Radio_P05_02_Si_Si
        '
        Me.Radio_P05_02_Si_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_Si_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_Si_Si.Checked = True
        Me.Radio_P05_02_Si_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_Si_Si.Location = New System.Drawing.Point(16, 58)
        Me.Radio_P05_02_Si_Si.Name = "Radio_P05_02_Si_Si"
        Me.Radio_P05_02_Si_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_02_Si_Si.TabIndex = 3
        Me.Radio_P05_02_Si_Si.TabStop = True
        Me.Radio_P05_02_Si_Si.Tag = "1"
        Me.Radio_P05_02_Si_Si.Text = "Si"
        '
        'Radio_P05_02_Si_No
        '
        Me.Radio_P05_02_Si_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_Si_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_Si_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_Si_No.Location = New System.Drawing.Point(16, 75)
        Me.Radio_P05_02_Si_No.Name = "Radio_P05_02_Si_No"
        Me.Radio_P05_02_Si_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_02_Si_No.TabIndex = 2
        Me.Radio_P05_02_Si_No.Tag = "2"
        Me.Radio_P05_02_Si_No.Text = "No"
        '
        'GBox_P05_01_01
        '
        Me.GBox_P05_01_01.BackColor = System.Drawing.Color.White
        Me.GBox_P05_01_01.BorderColor = System.Drawing.Color.Black
        Me.GBox_P05_01_01.Controls.Add(Me.GBox_P05_01_01_01)
        Me.GBox_P05_01_01.Controls.Add(Me.TPanel_P05_01)
        Me.GBox_P05_01_01.Controls.Add(Me.TPanel_P05_02)
        Me.GBox_P05_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P05_01_01.Location = New System.Drawing.Point(4, 25)
        Me.GBox_P05_01_01.Name = "GBox_P05_01_01"
        Me.GBox_P05_01_01.Size = New System.Drawing.Size(801, 267)
        Me.GBox_P05_01_01.TabIndex = 138
        Me.GBox_P05_01_01.TabStop = False
        Me.GBox_P05_01_01.Text = "Características constructivas (artículo 3.2.3)"
        '
        'GBox_P05_01_01_01
        '
        Me.GBox_P05_01_01_01.BackColor = System.Drawing.Color.White
        Me.GBox_P05_01_01_01.BorderColor = System.Drawing.Color.Black
        Me.GBox_P05_01_01_01.Controls.Add(Me.CInformacion_P05_01)
        Me.GBox_P05_01_01_01.Controls.Add(Me.Label3)
        Me.GBox_P05_01_01_01.Controls.Add(Me.Radio_P05_01_Si)
        Me.GBox_P05_01_01_01.Controls.Add(Me.Radio_P05_01_No)
        Me.GBox_P05_01_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P05_01_01_01.Location = New System.Drawing.Point(4, 25)
        Me.GBox_P05_01_01_01.Name = "GBox_P05_01_01_01"
        Me.GBox_P05_01_01_01.Size = New System.Drawing.Size(380, 238)
        Me.GBox_P05_01_01_01.TabIndex = 136
        Me.GBox_P05_01_01_01.TabStop = False
        Me.GBox_P05_01_01_01.Text = Nothing
        '
        'CInformacion_P05_01
        '
        Me.CInformacion_P05_01.BackColor = System.Drawing.Color.White
        Me.CInformacion_P05_01.CorDeFondo = System.Drawing.Color.White
        Me.CInformacion_P05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P05_01.Location = New System.Drawing.Point(348, 12)
        Me.CInformacion_P05_01.Name = "CInformacion_P05_01"
        Me.CInformacion_P05_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P05_01.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(330, 110)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "¿Existen zonas situadas en zonas destinadas al público en establecimientos de us" & _
            "o Comercial o de uso Pública Concurrencia, en zonas comunes de edificios de uso " & _
            "Residencial Vivienda o en escuelas infantiles?"
        '
        'Radio_P05_01_Si
        '
        Me.Radio_P05_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_Si.Checked = True
        Me.Radio_P05_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_Si.Location = New System.Drawing.Point(16, 196)
        Me.Radio_P05_01_Si.Name = "Radio_P05_01_Si"
        Me.Radio_P05_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_01_Si.TabIndex = 3
        Me.Radio_P05_01_Si.TabStop = True
        Me.Radio_P05_01_Si.Tag = "1"
        Me.Radio_P05_01_Si.Text = "Si"
        '
        'Radio_P05_01_No
        '
        Me.Radio_P05_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_No.Location = New System.Drawing.Point(16, 213)
        Me.Radio_P05_01_No.Name = "Radio_P05_01_No"
        Me.Radio_P05_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_01_No.TabIndex = 2
        Me.Radio_P05_01_No.Tag = "2"
        Me.Radio_P05_01_No.Text = "No"
        '
        'TPanel_P05_01
        '
        Me.TPanel_P05_01.Alto_fijo = 230
        Me.TPanel_P05_01.Ancho_fijo = 379
        Me.TPanel_P05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P05_01.Controls.Add(Me.GBox_P05_01_01_01_01)
        Me.TPanel_P05_01.DATO10 = Nothing
        Me.TPanel_P05_01.DATO11 = Nothing
        Me.TPanel_P05_01.DATO11a = Nothing
        Me.TPanel_P05_01.DATO12 = Nothing
        Me.TPanel_P05_01.DATO3 = Nothing
        Me.TPanel_P05_01.DATO8 = Nothing
        Me.TPanel_P05_01.DATO9 = Nothing
        Me.TPanel_P05_01.Location = New System.Drawing.Point(418, 33)
        Me.TPanel_P05_01.Name = "TPanel_P05_01"
        Me.TPanel_P05_01.Size = New System.Drawing.Size(379, 230)
        Me.TPanel_P05_01.TabIndex = 140
        '
        'GBox_P05_01_01_01_01
        '
        Me.GBox_P05_01_01_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GBox_P05_01_01_01_01.Controls.Add(Me.Cinformacion_P05_02)
        Me.GBox_P05_01_01_01_01.Controls.Add(Me.CAdvertencia_P05_01)
        Me.GBox_P05_01_01_01_01.Controls.Add(Me.Label220)
        Me.GBox_P05_01_01_01_01.Controls.Add(Me.Label221)
        Me.GBox_P05_01_01_01_01.Controls.Add(Me.Label222)
        Me.GBox_P05_01_01_01_01.Controls.Add(Me.Radio_P05_01_Si_Si)
        Me.GBox_P05_01_01_01_01.Controls.Add(Me.Radio_P05_01_Si_No)
        Me.GBox_P05_01_01_01_01.Controls.Add(Me.LinkLabel30)
        Me.GBox_P05_01_01_01_01.Controls.Add(Me.LinkLabel34)
        Me.GBox_P05_01_01_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P05_01_01_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.GBox_P05_01_01_01_01.Name = "GBox_P05_01_01_01_01"
        Me.GBox_P05_01_01_01_01.Size = New System.Drawing.Size(380, 238)
        Me.GBox_P05_01_01_01_01.TabIndex = 136
        Me.GBox_P05_01_01_01_01.TabStop = False
        Me.GBox_P05_01_01_01_01.Text = Nothing
        '
        'Cinformacion_P05_02
        '
        Me.Cinformacion_P05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Cinformacion_P05_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Cinformacion_P05_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cinformacion_P05_02.Location = New System.Drawing.Point(348, 12)
        Me.Cinformacion_P05_02.Name = "Cinformacion_P05_02"
        Me.Cinformacion_P05_02.Size = New System.Drawing.Size(26, 26)
        Me.Cinformacion_P05_02.TabIndex = 127
        '
        'CAdvertencia_P05_01
        '
        Me.CAdvertencia_P05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P05_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P05_01.Location = New System.Drawing.Point(350, 209)
        Me.CAdvertencia_P05_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las características constructivas""."
        Me.CAdvertencia_P05_01.Name = "CAdvertencia_P05_01"
        Me.CAdvertencia_P05_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P05_01.TabIndex = 126
        Me.CAdvertencia_P05_01.Visible = False
        '
        'Label220
        '
        Me.Label220.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(16, 106)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(16, 16)
        Me.Label220.TabIndex = 67
        Me.Label220.Text = "b)"
        '
        'Label221
        '
        Me.Label221.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(16, 46)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(16, 16)
        Me.Label221.TabIndex = 66
        Me.Label221.Text = "a)"
        '
        'Label222
        '
        Me.Label222.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(8, 12)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(330, 30)
        Me.Label222.TabIndex = 0
        Me.Label222.Text = "¿Las barreras de protección están diseñadas de forma que cumplan las siguientes c" & _
            "ondiciones?"
        '
        'Radio_P05_01_Si_Si
        '
        Me.Radio_P05_01_Si_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_Si_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_Si_Si.Checked = True
        Me.Radio_P05_01_Si_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_Si_Si.Location = New System.Drawing.Point(16, 196)
        Me.Radio_P05_01_Si_Si.Name = "Radio_P05_01_Si_Si"
        Me.Radio_P05_01_Si_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_01_Si_Si.TabIndex = 3
        Me.Radio_P05_01_Si_Si.TabStop = True
        Me.Radio_P05_01_Si_Si.Tag = "1"
        Me.Radio_P05_01_Si_Si.Text = "Si"
        '
        'Radio_P05_01_Si_No
        '
        Me.Radio_P05_01_Si_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_Si_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_Si_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_Si_No.Location = New System.Drawing.Point(16, 213)
        Me.Radio_P05_01_Si_No.Name = "Radio_P05_01_Si_No"
        Me.Radio_P05_01_Si_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_01_Si_No.TabIndex = 2
        Me.Radio_P05_01_Si_No.Tag = "2"
        Me.Radio_P05_01_Si_No.Text = "No"
        '
        'LinkLabel30
        '
        Me.LinkLabel30.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel30.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel30.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel30.Location = New System.Drawing.Point(30, 106)
        Me.LinkLabel30.Name = "LinkLabel30"
        Me.LinkLabel30.Size = New System.Drawing.Size(335, 88)
        Me.LinkLabel30.TabIndex = 124
        Me.LinkLabel30.Text = "No tengan aberturas que puedan ser atravesadas por una esfera de 100 mm de diámet" & _
            "ro, exceptuándose las aberturas triangulares que forman la huella y la contrahue" & _
            "lla de los peldaños con el límite inferior de la barandilla, siempre que la dist" & _
            "ancia entre este límite y la línea de inclinación de la escalera no exceda de 50" & _
            " mm."
        '
        'LinkLabel34
        '
        Me.LinkLabel34.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel34.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel34.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel34.Location = New System.Drawing.Point(30, 46)
        Me.LinkLabel34.Name = "LinkLabel34"
        Me.LinkLabel34.Size = New System.Drawing.Size(335, 58)
        Me.LinkLabel34.TabIndex = 123
        Me.LinkLabel34.Text = "No puedan ser fácilmente escaladas por los niños, para lo cual no existirán puntos" & _
            " de apoyo en la altura comprendida entre 200 mm y 700 mm sobre el nivel del sue" & _
            "lo o sobre la línea de inclinación de una escalera."
        '
        'TPanel_P05_02
        '
        Me.TPanel_P05_02.Alto_fijo = 230
        Me.TPanel_P05_02.Ancho_fijo = 379
        Me.TPanel_P05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P05_02.Controls.Add(Me.GBox_P05_01_01_01_02)
        Me.TPanel_P05_02.DATO10 = Nothing
        Me.TPanel_P05_02.DATO11 = Nothing
        Me.TPanel_P05_02.DATO11a = Nothing
        Me.TPanel_P05_02.DATO12 = Nothing
        Me.TPanel_P05_02.DATO3 = Nothing
        Me.TPanel_P05_02.DATO8 = Nothing
        Me.TPanel_P05_02.DATO9 = Nothing
        Me.TPanel_P05_02.Location = New System.Drawing.Point(418, 33)
        Me.TPanel_P05_02.Name = "TPanel_P05_02"
        Me.TPanel_P05_02.Size = New System.Drawing.Size(379, 230)
        Me.TPanel_P05_02.TabIndex = 141
        Me.TPanel_P05_02.Visible = False
        '
        'GBox_P05_01_01_01_02
        '
        Me.GBox_P05_01_01_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GBox_P05_01_01_01_02.Controls.Add(Me.CInformacion_P05_03)
        Me.GBox_P05_01_01_01_02.Controls.Add(Me.CAdvertencia_P05_02)
        Me.GBox_P05_01_01_01_02.Controls.Add(Me.Label4)
        Me.GBox_P05_01_01_01_02.Controls.Add(Me.Radio_P05_01_No_Si)
        Me.GBox_P05_01_01_01_02.Controls.Add(Me.Radio_P05_01_No_No)
        Me.GBox_P05_01_01_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P05_01_01_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.GBox_P05_01_01_01_02.Name = "GBox_P05_01_01_01_02"
        Me.GBox_P05_01_01_01_02.Size = New System.Drawing.Size(380, 238)
        Me.GBox_P05_01_01_01_02.TabIndex = 136
        Me.GBox_P05_01_01_01_02.TabStop = False
        Me.GBox_P05_01_01_01_02.Text = Nothing
        '
        'CInformacion_P05_03
        '
        Me.CInformacion_P05_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P05_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P05_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P05_03.Location = New System.Drawing.Point(348, 12)
        Me.CInformacion_P05_03.Name = "CInformacion_P05_03"
        Me.CInformacion_P05_03.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P05_03.TabIndex = 127
        '
        'CAdvertencia_P05_02
        '
        Me.CAdvertencia_P05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P05_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P05_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P05_02.Location = New System.Drawing.Point(350, 209)
        Me.CAdvertencia_P05_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las características constructivas""."
        Me.CAdvertencia_P05_02.Name = "CAdvertencia_P05_02"
        Me.CAdvertencia_P05_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P05_02.TabIndex = 126
        Me.CAdvertencia_P05_02.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(330, 102)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "¿Las barreras de protección están diseñadas de forma que no tienen aberturas que " & _
            "puedan ser atravesadas por una esfera de 150 mm de diámetro, exceptuándose las a" & _
            "berturas triangulares que forman la huella y la contrahuella de los peldaños con" & _
            " el límite inferior de la barandilla, siempre que la distancia entre este límite" & _
            " y la línea de inclinación de la escalera no exceda de 50 mm?"
        '
        'Radio_P05_01_No_Si
        '
        Me.Radio_P05_01_No_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_No_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_No_Si.Checked = True
        Me.Radio_P05_01_No_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_No_Si.Location = New System.Drawing.Point(16, 196)
        Me.Radio_P05_01_No_Si.Name = "Radio_P05_01_No_Si"
        Me.Radio_P05_01_No_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_01_No_Si.TabIndex = 3
        Me.Radio_P05_01_No_Si.TabStop = True
        Me.Radio_P05_01_No_Si.Tag = "1"
        Me.Radio_P05_01_No_Si.Text = "Si"
        '
        'Radio_P05_01_No_No
        '
        Me.Radio_P05_01_No_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_No_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_No_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_No_No.Location = New System.Drawing.Point(16, 213)
        Me.Radio_P05_01_No_No.Name = "Radio_P05_01_No_No"
        Me.Radio_P05_01_No_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_01_No_No.TabIndex = 2
        Me.Radio_P05_01_No_No.Tag = "2"
        Me.Radio_P05_01_No_No.Text = "No"
        '
        'Panel_DB_SU_06
        '
        Me.Panel_DB_SU_06.Controls.Add(Me.Groupb119)
        Me.Panel_DB_SU_06.Controls.Add(Me.Label8)
        Me.Panel_DB_SU_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_06.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_06.Name = "Panel_DB_SU_06"
        Me.Panel_DB_SU_06.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_06.TabIndex = 350
        '
        'Groupb119
        '
        Me.Groupb119.BackColor = System.Drawing.Color.White
        Me.Groupb119.BorderColor = System.Drawing.Color.Black
        Me.Groupb119.Controls.Add(Me.TPanel_P06_04)
        Me.Groupb119.Controls.Add(Me.TPanel_P06_03)
        Me.Groupb119.Controls.Add(Me.TPanel_P06_02)
        Me.Groupb119.Controls.Add(Me.CInformacion_P06_01)
        Me.Groupb119.Controls.Add(Me.Ckb_P06_01)
        Me.Groupb119.Controls.Add(Me.TPanel_P06_01)
        Me.Groupb119.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb119.Location = New System.Drawing.Point(4, 60)
        Me.Groupb119.Name = "Groupb119"
        Me.Groupb119.Size = New System.Drawing.Size(809, 456)
        Me.Groupb119.TabIndex = 143
        Me.Groupb119.TabStop = False
        Me.Groupb119.Text = "Escaleras de uso restringido (artículo 4.1)"
        '
        'TPanel_P06_04
        '
        Me.TPanel_P06_04.Alto_fijo = 96
        Me.TPanel_P06_04.Ancho_fijo = 379
        Me.TPanel_P06_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_04.Controls.Add(Me.Groupb166)
        Me.TPanel_P06_04.DATO10 = Nothing
        Me.TPanel_P06_04.DATO11 = Nothing
        Me.TPanel_P06_04.DATO11a = Nothing
        Me.TPanel_P06_04.DATO12 = Nothing
        Me.TPanel_P06_04.DATO3 = Nothing
        Me.TPanel_P06_04.DATO8 = Nothing
        Me.TPanel_P06_04.DATO9 = Nothing
        Me.TPanel_P06_04.Location = New System.Drawing.Point(422, 58)
        Me.TPanel_P06_04.Name = "TPanel_P06_04"
        Me.TPanel_P06_04.Size = New System.Drawing.Size(379, 96)
        Me.TPanel_P06_04.TabIndex = 149
        Me.TPanel_P06_04.Visible = False
        '
        'Groupb166
        '
        Me.Groupb166.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb166.BorderColor = System.Drawing.Color.Black
        Me.Groupb166.Controls.Add(Me.Label338)
        Me.Groupb166.Controls.Add(Me.Radio_P06_04_Si)
        Me.Groupb166.Controls.Add(Me.Radio_P06_04_No)
        Me.Groupb166.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb166.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb166.Name = "Groupb166"
        Me.Groupb166.Size = New System.Drawing.Size(380, 104)
        Me.Groupb166.TabIndex = 143
        Me.Groupb166.TabStop = False
        Me.Groupb166.Text = Nothing
        '
        'Label338
        '
        Me.Label338.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(8, 12)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(360, 46)
        Me.Label338.TabIndex = 0
        Me.Label338.Text = "¿Dispondrá de barnadilla en sus lados abiertos?"
        '
        'Radio_P06_04_Si
        '
        Me.Radio_P06_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_04_Si.Checked = True
        Me.Radio_P06_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_04_Si.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P06_04_Si.Name = "Radio_P06_04_Si"
        Me.Radio_P06_04_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_04_Si.TabIndex = 3
        Me.Radio_P06_04_Si.TabStop = True
        Me.Radio_P06_04_Si.Tag = "1"
        Me.Radio_P06_04_Si.Text = "Si"
        '
        'Radio_P06_04_No
        '
        Me.Radio_P06_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_04_No.Location = New System.Drawing.Point(16, 78)
        Me.Radio_P06_04_No.Name = "Radio_P06_04_No"
        Me.Radio_P06_04_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_04_No.TabIndex = 2
        Me.Radio_P06_04_No.Tag = "2"
        Me.Radio_P06_04_No.Text = "No"
        '
        'TPanel_P06_03
        '
        Me.TPanel_P06_03.Alto_fijo = 174
        Me.TPanel_P06_03.Ancho_fijo = 379
        Me.TPanel_P06_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_03.Controls.Add(Me.Groupb123)
        Me.TPanel_P06_03.DATO10 = Nothing
        Me.TPanel_P06_03.DATO11 = Nothing
        Me.TPanel_P06_03.DATO11a = Nothing
        Me.TPanel_P06_03.DATO12 = Nothing
        Me.TPanel_P06_03.DATO3 = Nothing
        Me.TPanel_P06_03.DATO8 = Nothing
        Me.TPanel_P06_03.DATO9 = Nothing
        Me.TPanel_P06_03.Location = New System.Drawing.Point(422, 160)
        Me.TPanel_P06_03.Name = "TPanel_P06_03"
        Me.TPanel_P06_03.Size = New System.Drawing.Size(379, 174)
        Me.TPanel_P06_03.TabIndex = 148
        Me.TPanel_P06_03.Visible = False
        '
        'Groupb123
        '
        Me.Groupb123.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb123.BorderColor = System.Drawing.Color.Black
        Me.Groupb123.Controls.Add(Me.CInformacion_P06_02)
        Me.Groupb123.Controls.Add(Me.Label224)
        Me.Groupb123.Controls.Add(Me.Label225)
        Me.Groupb123.Controls.Add(Me.Radio_P06_03_Si)
        Me.Groupb123.Controls.Add(Me.Radio_P06_03_No)
        Me.Groupb123.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb123.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb123.Name = "Groupb123"
        Me.Groupb123.Size = New System.Drawing.Size(380, 182)
        Me.Groupb123.TabIndex = 146
        Me.Groupb123.TabStop = False
        Me.Groupb123.Text = Nothing
        '
        'CInformacion_P06_02
        '
        Me.CInformacion_P06_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P06_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P06_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P06_02.Location = New System.Drawing.Point(348, 12)
        Me.CInformacion_P06_02.Name = "CInformacion_P06_02"
        Me.CInformacion_P06_02.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P06_02.TabIndex = 7
        '
        'Label224
        '
        Me.Label224.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(8, 32)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(360, 56)
        Me.Label224.TabIndex = 5
        Me.Label224.Text = "Podrán disponerse mesetas partidas con peldaños a 45º y escalones sin tabica. En " & _
            "este último caso la proyección de las huellas se superpondrá al menos 25 mm (vé" & _
            "ase figura). La medida de la huella no incluirá la proyección vertical de la hue" & _
            "lla del peldaño superior."
        '
        'Label225
        '
        Me.Label225.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(8, 12)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(330, 16)
        Me.Label225.TabIndex = 0
        Me.Label225.Text = "¿Desea incluir la siguiente aclaración?:"
        '
        'Radio_P06_03_Si
        '
        Me.Radio_P06_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_03_Si.Checked = True
        Me.Radio_P06_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_03_Si.Location = New System.Drawing.Point(16, 140)
        Me.Radio_P06_03_Si.Name = "Radio_P06_03_Si"
        Me.Radio_P06_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_03_Si.TabIndex = 3
        Me.Radio_P06_03_Si.TabStop = True
        Me.Radio_P06_03_Si.Tag = "1"
        Me.Radio_P06_03_Si.Text = "Si"
        '
        'Radio_P06_03_No
        '
        Me.Radio_P06_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_03_No.Location = New System.Drawing.Point(16, 158)
        Me.Radio_P06_03_No.Name = "Radio_P06_03_No"
        Me.Radio_P06_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_03_No.TabIndex = 2
        Me.Radio_P06_03_No.Tag = "2"
        Me.Radio_P06_03_No.Text = "No"
        '
        'TPanel_P06_02
        '
        Me.TPanel_P06_02.Alto_fijo = 174
        Me.TPanel_P06_02.Ancho_fijo = 379
        Me.TPanel_P06_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_02.Controls.Add(Me.Groupb122)
        Me.TPanel_P06_02.DATO10 = Nothing
        Me.TPanel_P06_02.DATO11 = Nothing
        Me.TPanel_P06_02.DATO11a = Nothing
        Me.TPanel_P06_02.DATO12 = Nothing
        Me.TPanel_P06_02.DATO3 = Nothing
        Me.TPanel_P06_02.DATO8 = Nothing
        Me.TPanel_P06_02.DATO9 = Nothing
        Me.TPanel_P06_02.Location = New System.Drawing.Point(8, 160)
        Me.TPanel_P06_02.Name = "TPanel_P06_02"
        Me.TPanel_P06_02.Size = New System.Drawing.Size(379, 174)
        Me.TPanel_P06_02.TabIndex = 147
        Me.TPanel_P06_02.Visible = False
        '
        'Groupb122
        '
        Me.Groupb122.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb122.BorderColor = System.Drawing.Color.Black
        Me.Groupb122.Controls.Add(Me.CInformacion_P06_03)
        Me.Groupb122.Controls.Add(Me.Label9)
        Me.Groupb122.Controls.Add(Me.Label7)
        Me.Groupb122.Controls.Add(Me.Label5)
        Me.Groupb122.Controls.Add(Me.Radio_P06_02_Si)
        Me.Groupb122.Controls.Add(Me.Radio_P06_02_No)
        Me.Groupb122.Controls.Add(Me.CAdvertencia_P06_02)
        Me.Groupb122.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb122.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb122.Name = "Groupb122"
        Me.Groupb122.Size = New System.Drawing.Size(380, 182)
        Me.Groupb122.TabIndex = 144
        Me.Groupb122.TabStop = False
        Me.Groupb122.Text = Nothing
        '
        'CInformacion_P06_03
        '
        Me.CInformacion_P06_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P06_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P06_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P06_03.Location = New System.Drawing.Point(348, 12)
        Me.CInformacion_P06_03.Name = "CInformacion_P06_03"
        Me.CInformacion_P06_03.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P06_03.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(360, 66)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Nota: En escaleras de trazado curvo, la huella se medirá en el eje de la escalera" & _
            ", cuando la anchura de esta sea menor que 1.000 mm y a 500 mm del lado más estre" & _
            "cho cuando sea mayor. Además la huella medirá 50 mm, como mínimo, en el lado más" & _
            " estrecho y 440 mm, como máximo, en el lado más ancho."
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(360, 26)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "La dimensión de toda huella se medirá, en cada peldaño, según la dirección de la " & _
            "marcha."
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(330, 30)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "¿Se cumple que la contrahuella será de 200 mm, como máximo, y la huella de 220 mm" & _
            ", como mínimo?"
        '
        'Radio_P06_02_Si
        '
        Me.Radio_P06_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_02_Si.Checked = True
        Me.Radio_P06_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_02_Si.Location = New System.Drawing.Point(16, 140)
        Me.Radio_P06_02_Si.Name = "Radio_P06_02_Si"
        Me.Radio_P06_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_02_Si.TabIndex = 3
        Me.Radio_P06_02_Si.TabStop = True
        Me.Radio_P06_02_Si.Tag = "1"
        Me.Radio_P06_02_Si.Text = "Si"
        '
        'Radio_P06_02_No
        '
        Me.Radio_P06_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_02_No.Location = New System.Drawing.Point(16, 157)
        Me.Radio_P06_02_No.Name = "Radio_P06_02_No"
        Me.Radio_P06_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_02_No.TabIndex = 2
        Me.Radio_P06_02_No.Tag = "2"
        Me.Radio_P06_02_No.Text = "No"
        '
        'CAdvertencia_P06_02
        '
        Me.CAdvertencia_P06_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P06_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P06_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P06_02.Location = New System.Drawing.Point(350, 153)
        Me.CAdvertencia_P06_02.mensaxe = "ADVERTENCIA: ""La anchura del tramo debe ser superior a eso 800 mm.""."
        Me.CAdvertencia_P06_02.Name = "CAdvertencia_P06_02"
        Me.CAdvertencia_P06_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P06_02.TabIndex = 4
        Me.CAdvertencia_P06_02.Visible = False
        '
        'CInformacion_P06_01
        '
        Me.CInformacion_P06_01.BackColor = System.Drawing.Color.White
        Me.CInformacion_P06_01.CorDeFondo = System.Drawing.Color.White
        Me.CInformacion_P06_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P06_01.Location = New System.Drawing.Point(356, 22)
        Me.CInformacion_P06_01.Name = "CInformacion_P06_01"
        Me.CInformacion_P06_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P06_01.TabIndex = 127
        '
        'Ckb_P06_01
        '
        Me.Ckb_P06_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P06_01.Location = New System.Drawing.Point(4, 25)
        Me.Ckb_P06_01.Name = "Ckb_P06_01"
        Me.Ckb_P06_01.Size = New System.Drawing.Size(328, 20)
        Me.Ckb_P06_01.TabIndex = 126
        Me.Ckb_P06_01.Tag = "1"
        Me.Ckb_P06_01.Text = "Seleccione si existen escaleras de uso restringido"
        '
        'TPanel_P06_01
        '
        Me.TPanel_P06_01.Alto_fijo = 96
        Me.TPanel_P06_01.Ancho_fijo = 379
        Me.TPanel_P06_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_01.Controls.Add(Me.Groupb120)
        Me.TPanel_P06_01.DATO10 = Nothing
        Me.TPanel_P06_01.DATO11 = Nothing
        Me.TPanel_P06_01.DATO11a = Nothing
        Me.TPanel_P06_01.DATO12 = Nothing
        Me.TPanel_P06_01.DATO3 = Nothing
        Me.TPanel_P06_01.DATO8 = Nothing
        Me.TPanel_P06_01.DATO9 = Nothing
        Me.TPanel_P06_01.Location = New System.Drawing.Point(8, 58)
        Me.TPanel_P06_01.Name = "TPanel_P06_01"
        Me.TPanel_P06_01.Size = New System.Drawing.Size(379, 96)
        Me.TPanel_P06_01.TabIndex = 52
        Me.TPanel_P06_01.Visible = False
        '
        'Groupb120
        '
        Me.Groupb120.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb120.BorderColor = System.Drawing.Color.Black
        Me.Groupb120.Controls.Add(Me.Label2)
        Me.Groupb120.Controls.Add(Me.Radio_P06_01_Si)
        Me.Groupb120.Controls.Add(Me.Radio_P06_01_No)
        Me.Groupb120.Controls.Add(Me.CAdvertencia_P06_01)
        Me.Groupb120.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb120.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb120.Name = "Groupb120"
        Me.Groupb120.Size = New System.Drawing.Size(380, 104)
        Me.Groupb120.TabIndex = 143
        Me.Groupb120.TabStop = False
    End Sub

End Class
