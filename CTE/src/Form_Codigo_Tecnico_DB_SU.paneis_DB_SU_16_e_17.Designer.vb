Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'Label72
        '
        Me.Label72.Text = "¿La anchura de los pasillos escalonados se determinará de acuerdo con las condici" & _
            "ones de evacuación que se establecen en el apartado 4 de la Sección SI 3 del DB" & _
            "-SI?"
        '
        'CAdvertencia_P15_02
        '
        Me.CAdvertencia_P15_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P15_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P15_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P15_02.Location = New System.Drawing.Point(350, 73)
        Me.CAdvertencia_P15_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P15_02.Name = "CAdvertencia_P15_02"
        Me.CAdvertencia_P15_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P15_02.TabIndex = 4
        Me.CAdvertencia_P15_02.Visible = False
        '
        'Radio_P15_01_Si_02_Si
        '
        Me.Radio_P15_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_Si_02_Si.Checked = True
        Me.Radio_P15_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_Si_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P15_01_Si_02_Si.Name = "Radio_P15_01_Si_02_Si"
        Me.Radio_P15_01_Si_02_Si.Size = New System.Drawing.Size(302, 17)
        Me.Radio_P15_01_Si_02_Si.TabIndex = 65
        Me.Radio_P15_01_Si_02_Si.TabStop = True
        Me.Radio_P15_01_Si_02_Si.Tag = "1"
        Me.Radio_P15_01_Si_02_Si.Text = "Si"
        '
        'Radio_P15_01_Si_02_No
        '
        Me.Radio_P15_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_Si_02_No.Location = New System.Drawing.Point(16, 77)
        Me.Radio_P15_01_Si_02_No.Name = "Radio_P15_01_Si_02_No"
        Me.Radio_P15_01_Si_02_No.Size = New System.Drawing.Size(302, 17)
        Me.Radio_P15_01_Si_02_No.TabIndex = 64
        Me.Radio_P15_01_Si_02_No.Tag = "2"
        Me.Radio_P15_01_Si_02_No.Text = "No"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.White
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(5, 8)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(807, 40)
        Me.Label71.TabIndex = 128
        Me.Label71.Text = "Escaleras y rampas (artículo 4). Sección SU 1 Seguridad frente al riesgo de caída" & _
            "s"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_SU_16
        '
        Me.Panel_DB_SU_16.Controls.Add(Me.Groupb30)
        Me.Panel_DB_SU_16.Controls.Add(Me.Label75)
        Me.Panel_DB_SU_16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_16.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_16.Name = "Panel_DB_SU_16"
        Me.Panel_DB_SU_16.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_16.TabIndex = 360
        '
        'Groupb30
        '
        Me.Groupb30.BackColor = System.Drawing.Color.White
        Me.Groupb30.BorderColor = System.Drawing.Color.Black
        Me.Groupb30.Controls.Add(Me.TPanel_P16_01)
        Me.Groupb30.Controls.Add(Me.Ckb_P16_01)
        Me.Groupb30.Controls.Add(Me.CInformacion_P16_01)
        Me.Groupb30.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb30.Location = New System.Drawing.Point(4, 60)
        Me.Groupb30.Name = "Groupb30"
        Me.Groupb30.Size = New System.Drawing.Size(809, 456)
        Me.Groupb30.TabIndex = 159
        Me.Groupb30.TabStop = False
        Me.Groupb30.Text = "Escalas fijas (artículo 4.5)"
        '
        'TPanel_P16_01
        '
        Me.TPanel_P16_01.Alto_fijo = 216
        Me.TPanel_P16_01.Ancho_fijo = 797
        Me.TPanel_P16_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P16_01.Controls.Add(Me.Groupb39)
        Me.TPanel_P16_01.DATO10 = Nothing
        Me.TPanel_P16_01.DATO11 = Nothing
        Me.TPanel_P16_01.DATO11a = Nothing
        Me.TPanel_P16_01.DATO12 = Nothing
        Me.TPanel_P16_01.DATO3 = Nothing
        Me.TPanel_P16_01.DATO8 = Nothing
        Me.TPanel_P16_01.DATO9 = Nothing
        Me.TPanel_P16_01.Location = New System.Drawing.Point(8, 58)
        Me.TPanel_P16_01.Name = "TPanel_P16_01"
        Me.TPanel_P16_01.Size = New System.Drawing.Size(793, 216)
        Me.TPanel_P16_01.TabIndex = 53
        Me.TPanel_P16_01.Visible = False
        '
        'Groupb39
        '
        Me.Groupb39.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb39.Controls.Add(Me.CInformacion_P16_02)
        Me.Groupb39.Controls.Add(Me.LinkLabel21)
        Me.Groupb39.Controls.Add(Me.Label81)
        Me.Groupb39.Controls.Add(Me.LinkLabel19)
        Me.Groupb39.Controls.Add(Me.LinkLabel20)
        Me.Groupb39.Controls.Add(Me.Label76)
        Me.Groupb39.Controls.Add(Me.Label77)
        Me.Groupb39.Controls.Add(Me.LinkLabel17)
        Me.Groupb39.Controls.Add(Me.LinkLabel18)
        Me.Groupb39.Controls.Add(Me.Label78)
        Me.Groupb39.Controls.Add(Me.Radio_P16_01_Si)
        Me.Groupb39.Controls.Add(Me.Radio_P16_01_No)
        Me.Groupb39.Controls.Add(Me.CAdvertencia_P16_01)
        Me.Groupb39.Controls.Add(Me.Label80)
        Me.Groupb39.Controls.Add(Me.Label79)
        Me.Groupb39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb39.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb39.Name = "Groupb39"
        Me.Groupb39.Size = New System.Drawing.Size(794, 224)
        Me.Groupb39.TabIndex = 130
        Me.Groupb39.TabStop = False
        Me.Groupb39.Text = Nothing
        '
        'CInformacion_P16_02
        '
        Me.CInformacion_P16_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P16_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P16_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P16_02.Location = New System.Drawing.Point(762, 12)
        Me.CInformacion_P16_02.Name = "CInformacion_P16_02"
        Me.CInformacion_P16_02.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P16_02.TabIndex = 157
        '
        'LinkLabel21
        '
        Me.LinkLabel21.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.LinkLabel21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel21.LinkArea = New System.Windows.Forms.LinkArea(51, 0)
        Me.LinkLabel21.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel21.Location = New System.Drawing.Point(30, 162)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(750, 16)
        Me.LinkLabel21.TabIndex = 155
        Me.LinkLabel21.Text = "Si se emplean escalas para alturas mayores de 9 m se instalarán plataformas de de" & _
            "scanso al menos cada 9 m."
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(16, 162)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(16, 16)
        Me.Label81.TabIndex = 156
        Me.Label81.Text = "-"
        '
        'LinkLabel19
        '
        Me.LinkLabel19.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.LinkLabel19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel19.LinkArea = New System.Windows.Forms.LinkArea(51, 0)
        Me.LinkLabel19.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel19.Location = New System.Drawing.Point(30, 130)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(750, 30)
        Me.LinkLabel19.TabIndex = 152
        Me.LinkLabel19.Text = "Las escalas que tengan una altura mayor que 4 m dispondrán de una protección circ" & _
            "undante a partir de dicha altura. Esta medida no será necesaria en conductos, po" & _
            "zos angostos y otras instalaciones que, por su configuración, ya proporcionen di" & _
            "cha protección."
        '
        'LinkLabel20
        '
        Me.LinkLabel20.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.LinkLabel20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel20.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel20.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel20.Location = New System.Drawing.Point(30, 98)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(750, 30)
        Me.LinkLabel20.TabIndex = 151
        Me.LinkLabel20.Text = "Cuando el paso desde el tramo final de una escala hasta la superficie a la que da" & _
            " acceso supongaun riesgo de caída por falta de apoyos, la barandilla o el lateral" & _
            " de la escala se prolongará al menos 1.000 mm por encima del último peldaño. (vé" & _
            "ase figura 4.5)."
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(16, 52)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(16, 16)
        Me.Label76.TabIndex = 150
        Me.Label76.Text = "-"
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(16, 34)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 16)
        Me.Label77.TabIndex = 149
        Me.Label77.Text = "-"
        '
        'LinkLabel17
        '
        Me.LinkLabel17.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.LinkLabel17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel17.LinkArea = New System.Windows.Forms.LinkArea(51, 0)
        Me.LinkLabel17.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel17.Location = New System.Drawing.Point(30, 52)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(750, 44)
        Me.LinkLabel17.TabIndex = 148
        Me.LinkLabel17.Text = "Delante de la escala se dispondrá un espacio libre de 750 mm, como mínimo, medido" & _
            " desde el frente de los escalones. La distancia entre la parte posterior de los e" & _
            "scalones y el objeto fijo más próximo será de 160 mm, como mínimo. Habrá un espa" & _
            "cio libre de 400 mm a ambos lados del eje de la escala si no está provista de jau" & _
            "las u otros dispositivos equivalentes (véase figura 4.5)."
        '
        'LinkLabel18
        '
        Me.LinkLabel18.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.LinkLabel18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel18.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel18.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel18.Location = New System.Drawing.Point(30, 34)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(750, 16)
        Me.LinkLabel18.TabIndex = 147
        Me.LinkLabel18.Text = "La anchura de las escalas estará comprendida entre 400 mm y 800 mm. La distancia " & _
            "entre peldaños será 300 mm como máximo."
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(8, 12)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(332, 16)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "¿Se cumplen estas condiciones?:"
        '
        'Radio_P16_01_Si
        '
        Me.Radio_P16_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_01_Si.Checked = True
        Me.Radio_P16_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_01_Si.Location = New System.Drawing.Point(16, 180)
        Me.Radio_P16_01_Si.Name = "Radio_P16_01_Si"
        Me.Radio_P16_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P16_01_Si.TabIndex = 3
        Me.Radio_P16_01_Si.TabStop = True
        Me.Radio_P16_01_Si.Tag = "1"
        Me.Radio_P16_01_Si.Text = "Si"
        '
        'Radio_P16_01_No
        '
        Me.Radio_P16_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_01_No.Location = New System.Drawing.Point(16, 199)
        Me.Radio_P16_01_No.Name = "Radio_P16_01_No"
        Me.Radio_P16_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P16_01_No.TabIndex = 2
        Me.Radio_P16_01_No.Tag = "2"
        Me.Radio_P16_01_No.Text = "No"
        '
        'CAdvertencia_P16_01
        '
        Me.CAdvertencia_P16_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P16_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P16_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P16_01.Location = New System.Drawing.Point(764, 195)
        Me.CAdvertencia_P16_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P16_01.Name = "CAdvertencia_P16_01"
        Me.CAdvertencia_P16_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P16_01.TabIndex = 4
        Me.CAdvertencia_P16_01.Visible = False
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(16, 98)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(16, 16)
        Me.Label80.TabIndex = 153
        Me.Label80.Text = "-"
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(16, 130)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(16, 16)
        Me.Label79.TabIndex = 154
        Me.Label79.Text = "-"
        '
        'Ckb_P16_01
        '
        Me.Ckb_P16_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P16_01.Location = New System.Drawing.Point(4, 25)
        Me.Ckb_P16_01.Name = "Ckb_P16_01"
        Me.Ckb_P16_01.Size = New System.Drawing.Size(328, 24)
        Me.Ckb_P16_01.TabIndex = 55
        Me.Ckb_P16_01.Tag = "1"
        Me.Ckb_P16_01.Text = "Seleccione si existen escalas fijas."
        '
        'CInformacion_P16_01
        '
        Me.CInformacion_P16_01.BackColor = System.Drawing.Color.White
        Me.CInformacion_P16_01.CorDeFondo = System.Drawing.Color.White
        Me.CInformacion_P16_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P16_01.Location = New System.Drawing.Point(768, 24)
        Me.CInformacion_P16_01.Name = "CInformacion_P16_01"
        Me.CInformacion_P16_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P16_01.TabIndex = 158
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.White
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(5, 8)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(807, 40)
        Me.Label75.TabIndex = 128
        Me.Label75.Text = "Escaleras y rampas (artículo 4). Sección SU 1 Seguridad frente al riesgo de caída" & _
            "s"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_SU_17
        '
        Me.Panel_DB_SU_17.Controls.Add(Me.Label83)
        Me.Panel_DB_SU_17.Controls.Add(Me.Groupb138)
        Me.Panel_DB_SU_17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_17.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_17.Name = "Panel_DB_SU_17"
        Me.Panel_DB_SU_17.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_17.TabIndex = 361
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.White
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(5, 8)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(807, 40)
        Me.Label83.TabIndex = 128
        Me.Label83.Text = "Limpieza de los acristalamientos exteriores (artículo 5). Sección SU 1 Seguridad " & _
            "frente al riesgo de caídas"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb138
        '
        Me.Groupb138.BackColor = System.Drawing.Color.White
        Me.Groupb138.BorderColor = System.Drawing.Color.Black
        Me.Groupb138.Controls.Add(Me.TPanel_P17_01)
        Me.Groupb138.Controls.Add(Me.TPanel_P17_03)
        Me.Groupb138.Controls.Add(Me.Groupb40)
        Me.Groupb138.Controls.Add(Me.TPanel_P17_05)
        Me.Groupb138.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb138.Location = New System.Drawing.Point(4, 60)
        Me.Groupb138.Name = "Groupb138"
        Me.Groupb138.Size = New System.Drawing.Size(809, 456)
        Me.Groupb138.TabIndex = 160
        Me.Groupb138.TabStop = False
        Me.Groupb138.Text = Nothing
        '
        'TPanel_P17_01
        '
        Me.TPanel_P17_01.Alto_fijo = 106
        Me.TPanel_P17_01.Ancho_fijo = 379
        Me.TPanel_P17_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_01.Controls.Add(Me.Groupb46)
        Me.TPanel_P17_01.DATO10 = Nothing
        Me.TPanel_P17_01.DATO11 = Nothing
        Me.TPanel_P17_01.DATO11a = Nothing
        Me.TPanel_P17_01.DATO12 = Nothing
        Me.TPanel_P17_01.DATO3 = Nothing
        Me.TPanel_P17_01.DATO8 = Nothing
        Me.TPanel_P17_01.DATO9 = Nothing
        Me.TPanel_P17_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P17_01.Location = New System.Drawing.Point(424, 58)
        Me.TPanel_P17_01.Name = "TPanel_P17_01"
        Me.TPanel_P17_01.Size = New System.Drawing.Size(379, 106)
        Me.TPanel_P17_01.TabIndex = 130
        Me.TPanel_P17_01.Visible = False
        '
        'Groupb46
        '
        Me.Groupb46.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb46.Controls.Add(Me.CInformacion_P17_01)
        Me.Groupb46.Controls.Add(Me.CAdvertencia_P17_01)
        Me.Groupb46.Controls.Add(Me.Label92)
        Me.Groupb46.Controls.Add(Me.Radio_P17_01_No_01_No_01_No)
        Me.Groupb46.Controls.Add(Me.Radio_P17_01_No_01_No_01_Si)
        Me.Groupb46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb46.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb46.Name = "Groupb46"
        Me.Groupb46.Size = New System.Drawing.Size(380, 114)
        Me.Groupb46.TabIndex = 60
        Me.Groupb46.TabStop = False
        Me.Groupb46.Text = Nothing
        '
        'CInformacion_P17_01
        '
        Me.CInformacion_P17_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P17_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P17_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P17_01.Location = New System.Drawing.Point(350, 12)
        Me.CInformacion_P17_01.Name = "CInformacion_P17_01"
        Me.CInformacion_P17_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P17_01.TabIndex = 125
        '
        'CAdvertencia_P17_01
        '
        Me.CAdvertencia_P17_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P17_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P17_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P17_01.Location = New System.Drawing.Point(352, 85)
        Me.CAdvertencia_P17_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir todas las condiciones""."
        Me.CAdvertencia_P17_01.Name = "CAdvertencia_P17_01"
        Me.CAdvertencia_P17_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P17_01.TabIndex = 124
        Me.CAdvertencia_P17_01.Visible = False
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(8, 12)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(336, 60)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "¿Toda la superficie exterior del acristalamiento se encontrará comprendida en un " & _
            "radio de 850 mm desde algún punto del borde de la zona practicable situado a una" & _
            " altura no mayor de 1.300 mm?"
        '
        'Radio_P17_01_No_01_No_01_No
        '
        Me.Radio_P17_01_No_01_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_No_01_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_No_01_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_No_01_No_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_No_01_No_01_No.Location = New System.Drawing.Point(16, 89)
        Me.Radio_P17_01_No_01_No_01_No.Name = "Radio_P17_01_No_01_No_01_No"
        Me.Radio_P17_01_No_01_No_01_No.Size = New System.Drawing.Size(328, 19)
        Me.Radio_P17_01_No_01_No_01_No.TabIndex = 2
        Me.Radio_P17_01_No_01_No_01_No.Tag = "2"
        Me.Radio_P17_01_No_01_No_01_No.Text = "No"
        '
        'Radio_P17_01_No_01_No_01_Si
        '
        Me.Radio_P17_01_No_01_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_No_01_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_No_01_No_01_Si.Checked = True
        Me.Radio_P17_01_No_01_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_No_01_No_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_No_01_No_01_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P17_01_No_01_No_01_Si.Name = "Radio_P17_01_No_01_No_01_Si"
        Me.Radio_P17_01_No_01_No_01_Si.Size = New System.Drawing.Size(328, 19)
        Me.Radio_P17_01_No_01_No_01_Si.TabIndex = 3
        Me.Radio_P17_01_No_01_No_01_Si.TabStop = True
        Me.Radio_P17_01_No_01_No_01_Si.Tag = "1"
        Me.Radio_P17_01_No_01_No_01_Si.Text = "Si"
        '
        'TPanel_P17_03
        '
        Me.TPanel_P17_03.Alto_fijo = 94
        Me.TPanel_P17_03.Ancho_fijo = 379
        Me.TPanel_P17_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_03.Controls.Add(Me.Groupb38)
        Me.TPanel_P17_03.DATO10 = Nothing
        Me.TPanel_P17_03.DATO11 = Nothing
        Me.TPanel_P17_03.DATO11a = Nothing
        Me.TPanel_P17_03.DATO12 = Nothing
        Me.TPanel_P17_03.DATO3 = Nothing
        Me.TPanel_P17_03.DATO8 = Nothing
        Me.TPanel_P17_03.DATO9 = Nothing
        Me.TPanel_P17_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P17_03.Location = New System.Drawing.Point(424, 258)
        Me.TPanel_P17_03.Name = "TPanel_P17_03"
        Me.TPanel_P17_03.Size = New System.Drawing.Size(379, 94)
        Me.TPanel_P17_03.TabIndex = 133
        Me.TPanel_P17_03.Visible = False
        '
        'Groupb38
        '
        Me.Groupb38.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb38.Controls.Add(Me.CAdvertencia_P17_02)
        Me.Groupb38.Controls.Add(Me.Label85)
        Me.Groupb38.Controls.Add(Me.Radio_P17_01_No_01_No_02_No)
        Me.Groupb38.Controls.Add(Me.Radio_P17_01_No_01_No_02_Si)
        Me.Groupb38.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb38.Name = "Groupb38"
        Me.Groupb38.Size = New System.Drawing.Size(380, 102)
        Me.Groupb38.TabIndex = 61
        Me.Groupb38.TabStop = False
        Me.Groupb38.Text = Nothing
        '
        'CAdvertencia_P17_02
        '
        Me.CAdvertencia_P17_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P17_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P17_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P17_02.Location = New System.Drawing.Point(352, 73)
        Me.CAdvertencia_P17_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir todas las condiciones""."
        Me.CAdvertencia_P17_02.Name = "CAdvertencia_P17_02"
        Me.CAdvertencia_P17_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P17_02.TabIndex = 124
        Me.CAdvertencia_P17_02.Visible = False
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(8, 12)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(336, 44)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "¿Los acristalamientos reversibles estarán equipados con un dispositivo que los ma" & _
            "ntenga bloqueados en la posición invertida durante su limpieza?"
        '
        'Radio_P17_01_No_01_No_02_No
        '
        Me.Radio_P17_01_No_01_No_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_No_01_No_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_No_01_No_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_No_01_No_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_No_01_No_02_No.Location = New System.Drawing.Point(16, 77)
        Me.Radio_P17_01_No_01_No_02_No.Name = "Radio_P17_01_No_01_No_02_No"
        Me.Radio_P17_01_No_01_No_02_No.Size = New System.Drawing.Size(328, 19)
        Me.Radio_P17_01_No_01_No_02_No.TabIndex = 2
        Me.Radio_P17_01_No_01_No_02_No.Tag = "2"
        Me.Radio_P17_01_No_01_No_02_No.Text = "No"
        '
        'Radio_P17_01_No_01_No_02_Si
        '
        Me.Radio_P17_01_No_01_No_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_No_01_No_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_No_01_No_02_Si.Checked = True
        Me.Radio_P17_01_No_01_No_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_No_01_No_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_No_01_No_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P17_01_No_01_No_02_Si.Name = "Radio_P17_01_No_01_No_02_Si"
        Me.Radio_P17_01_No_01_No_02_Si.Size = New System.Drawing.Size(328, 19)
        Me.Radio_P17_01_No_01_No_02_Si.TabIndex = 3
        Me.Radio_P17_01_No_01_No_02_Si.TabStop = True
        Me.Radio_P17_01_No_01_No_02_Si.Tag = "1"
        Me.Radio_P17_01_No_01_No_02_Si.Text = "Si"
        '
        'Groupb40
        '
        Me.Groupb40.BorderColor = System.Drawing.Color.Black
        Me.Groupb40.Controls.Add(Me.Label86)
        Me.Groupb40.Controls.Add(Me.Radio_P17_01_Si)
        Me.Groupb40.Controls.Add(Me.Radio_P17_01_No)
        Me.Groupb40.Controls.Add(Me.TPanel_P17_04)
        Me.Groupb40.Location = New System.Drawing.Point(8, 50)
        Me.Groupb40.Name = "Groupb40"
        Me.Groupb40.Size = New System.Drawing.Size(380, 302)
        Me.Groupb40.TabIndex = 130
        Me.Groupb40.TabStop = False
        Me.Groupb40.Text = Nothing
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.White
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(8, 12)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(332, 16)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "¿Se prevé limpieza desde el exterior? "
        '
        'Radio_P17_01_Si
        '
        Me.Radio_P17_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si.Checked = True
        Me.Radio_P17_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_P17_01_Si.Name = "Radio_P17_01_Si"
        Me.Radio_P17_01_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P17_01_Si.TabIndex = 3
        Me.Radio_P17_01_Si.TabStop = True
        Me.Radio_P17_01_Si.Tag = "1"
        Me.Radio_P17_01_Si.Text = "Si"
        '
        'Radio_P17_01_No
        '
        Me.Radio_P17_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_No.Location = New System.Drawing.Point(16, 47)
        Me.Radio_P17_01_No.Name = "Radio_P17_01_No"
        Me.Radio_P17_01_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P17_01_No.TabIndex = 2
        Me.Radio_P17_01_No.Tag = "2"
        Me.Radio_P17_01_No.Text = "No"
        '
        'TPanel_P17_04
        '
        Me.TPanel_P17_04.Alto_fijo = 66
        Me.TPanel_P17_04.Ancho_fijo = 358
        Me.TPanel_P17_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_04.Controls.Add(Me.Groupb36)
        Me.TPanel_P17_04.DATO10 = Nothing
        Me.TPanel_P17_04.DATO11 = Nothing
        Me.TPanel_P17_04.DATO11a = Nothing
        Me.TPanel_P17_04.DATO12 = Nothing
        Me.TPanel_P17_04.DATO3 = Nothing
        Me.TPanel_P17_04.DATO8 = Nothing
        Me.TPanel_P17_04.DATO9 = Nothing
        Me.TPanel_P17_04.Location = New System.Drawing.Point(16, 70)
        Me.TPanel_P17_04.Name = "TPanel_P17_04"
        Me.TPanel_P17_04.Size = New System.Drawing.Size(358, 66)
        Me.TPanel_P17_04.TabIndex = 133
        Me.TPanel_P17_04.Visible = False
        '
        'Groupb36
        '
        Me.Groupb36.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb36.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb36.Controls.Add(Me.Radio_P17_01_No_01_No)
        Me.Groupb36.Controls.Add(Me.Radio_P17_01_No_01_Si)
        Me.Groupb36.Controls.Add(Me.Label84)
        Me.Groupb36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb36.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb36.Name = "Groupb36"
        Me.Groupb36.Size = New System.Drawing.Size(360, 74)
        Me.Groupb36.TabIndex = 132
        Me.Groupb36.TabStop = False
        Me.Groupb36.Text = Nothing
        '
        'Radio_P17_01_No_01_No
        '
        Me.Radio_P17_01_No_01_No.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Radio_P17_01_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_No_01_No.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Radio_P17_01_No_01_No.Location = New System.Drawing.Point(16, 49)
        Me.Radio_P17_01_No_01_No.Name = "Radio_P17_01_No_01_No"
        Me.Radio_P17_01_No_01_No.Size = New System.Drawing.Size(294, 21)
        Me.Radio_P17_01_No_01_No.TabIndex = 57
        Me.Radio_P17_01_No_01_No.Tag = "2"
        Me.Radio_P17_01_No_01_No.Text = "No"
        '
        'Radio_P17_01_No_01_Si
        '
        Me.Radio_P17_01_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_No_01_Si.Checked = True
        Me.Radio_P17_01_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_No_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P17_01_No_01_Si.Name = "Radio_P17_01_No_01_Si"
        Me.Radio_P17_01_No_01_Si.Size = New System.Drawing.Size(294, 17)
        Me.Radio_P17_01_No_01_Si.TabIndex = 58
        Me.Radio_P17_01_No_01_Si.TabStop = True
        Me.Radio_P17_01_No_01_Si.Tag = "1"
        Me.Radio_P17_01_No_01_Si.Text = "Si"
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(8, 12)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(320, 20)
        Me.Label84.TabIndex = 56
        Me.Label84.Text = "¿Los acristalamientos son fácilmente desmontables?"
        '
        'TPanel_P17_05
        '
        Me.TPanel_P17_05.Alto_fijo = 294
        Me.TPanel_P17_05.Ancho_fijo = 379
        Me.TPanel_P17_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_05.Controls.Add(Me.Groupb163)
        Me.TPanel_P17_05.DATO10 = Nothing
        Me.TPanel_P17_05.DATO11 = Nothing
        Me.TPanel_P17_05.DATO11a = Nothing
        Me.TPanel_P17_05.DATO12 = Nothing
        Me.TPanel_P17_05.DATO3 = Nothing
        Me.TPanel_P17_05.DATO8 = Nothing
        Me.TPanel_P17_05.DATO9 = Nothing
        Me.TPanel_P17_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P17_05.Location = New System.Drawing.Point(424, 58)
        Me.TPanel_P17_05.Name = "TPanel_P17_05"
        Me.TPanel_P17_05.Size = New System.Drawing.Size(379, 294)
        Me.TPanel_P17_05.TabIndex = 135
        '
        'Groupb163
        '
        Me.Groupb163.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb163.Controls.Add(Me.Label336)
        Me.Groupb163.Controls.Add(Me.Radio_P17_01_Si_Si)
        Me.Groupb163.Controls.Add(Me.Radio_P17_01_Si_No)
        Me.Groupb163.Controls.Add(Me.TPanel_P17_02)
        Me.Groupb163.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb163.Name = "Groupb163"
        Me.Groupb163.Size = New System.Drawing.Size(380, 302)
        Me.Groupb163.TabIndex = 134
        Me.Groupb163.TabStop = False
        Me.Groupb163.Text = Nothing
        '
        'Label336
        '
        Me.Label336.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label336.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.Location = New System.Drawing.Point(8, 12)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(360, 16)
        Me.Label336.TabIndex = 0
        Me.Label336.Text = "¿La altura de los acristalamientos es superior a 6 m? "
        '
        'Radio_P17_01_Si_Si
        '
        Me.Radio_P17_01_Si_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
