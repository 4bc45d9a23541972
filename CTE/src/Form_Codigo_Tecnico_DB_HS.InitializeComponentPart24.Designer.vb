Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        Me.Groupb237.Location = New System.Drawing.Point(4, 22)
        Me.Groupb237.Name = "Groupb237"
        Me.Groupb237.Size = New System.Drawing.Size(801, 430)
        Me.Groupb237.TabIndex = 147
        Me.Groupb237.TabStop = False
        Me.Groupb237.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb238
        '
        Me.Groupb238.BorderColor = System.Drawing.Color.Black
        Me.Groupb238.Controls.Add(Me.TPanel_P18_01)
        Me.Groupb238.Controls.Add(Me.TPanel_P18_01_01)
        Me.Groupb238.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb238.Location = New System.Drawing.Point(4, 22)
        Me.Groupb238.Name = "Groupb238"
        Me.Groupb238.Size = New System.Drawing.Size(792, 400)
        Me.Groupb238.TabIndex = 144
        Me.Groupb238.TabStop = False
        Me.Groupb238.Text = "Cámara de aire ventilada (artículo 2.4.3.4)"
        '
        'TPanel_P18_01
        '
        Me.TPanel_P18_01.Alto_fijo = 183
        Me.TPanel_P18_01.Ancho_fijo = 378
        Me.TPanel_P18_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P18_01.Controls.Add(Me.Groupb242)
        Me.TPanel_P18_01.DATO10 = Nothing
        Me.TPanel_P18_01.DATO11 = Nothing
        Me.TPanel_P18_01.DATO11a = Nothing
        Me.TPanel_P18_01.DATO12 = Nothing
        Me.TPanel_P18_01.DATO3 = Nothing
        Me.TPanel_P18_01.DATO8 = Nothing
        Me.TPanel_P18_01.DATO9 = Nothing
        Me.TPanel_P18_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P18_01.Name = "TPanel_P18_01"
        Me.TPanel_P18_01.Size = New System.Drawing.Size(378, 183)
        Me.TPanel_P18_01.TabIndex = 181
        '
        'Groupb242
        '
        Me.Groupb242.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb242.BorderColor = System.Drawing.Color.Black
        Me.Groupb242.Controls.Add(Me.Radio_P18_01_Si)
        Me.Groupb242.Controls.Add(Me.Radio_P18_01_No)
        Me.Groupb242.Controls.Add(Me.Label214)
        Me.Groupb242.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb242.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb242.Name = "Groupb242"
        Me.Groupb242.Size = New System.Drawing.Size(380, 192)
        Me.Groupb242.TabIndex = 166
        Me.Groupb242.TabStop = False
        Me.Groupb242.Text = Nothing
        '
        'Radio_P18_01_Si
        '
        Me.Radio_P18_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_01_Si.Location = New System.Drawing.Point(16, 152)
        Me.Radio_P18_01_Si.Name = "Radio_P18_01_Si"
        Me.Radio_P18_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P18_01_Si.sPanel = "TPanel_P18_01_01"
        Me.Radio_P18_01_Si.TabIndex = 0
        Me.Radio_P18_01_Si.Tag = "1"
        Me.Radio_P18_01_Si.Text = "Si"
        '
        'Radio_P18_01_No
        '
        Me.Radio_P18_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_01_No.Checked = True
        Me.Radio_P18_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_01_No.Location = New System.Drawing.Point(16, 168)
        Me.Radio_P18_01_No.Name = "Radio_P18_01_No"
        Me.Radio_P18_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P18_01_No.TabIndex = 1
        Me.Radio_P18_01_No.TabStop = True
        Me.Radio_P18_01_No.Tag = "2"
        Me.Radio_P18_01_No.Text = "No"
        '
        'Label214
        '
        Me.Label214.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(8, 12)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(342, 60)
        Me.Label214.TabIndex = 73
        Me.Label214.Text = "¿Existen cámaras de aire ventiladas? (apartado 2.4.3.4)"
        '
        'TPanel_P18_01_01
        '
        Me.TPanel_P18_01_01.Alto_fijo = 183
        Me.TPanel_P18_01_01.Ancho_fijo = 378
        Me.TPanel_P18_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P18_01_01.Controls.Add(Me.Groupb243)
        Me.TPanel_P18_01_01.DATO10 = Nothing
        Me.TPanel_P18_01_01.DATO11 = Nothing
        Me.TPanel_P18_01_01.DATO11a = Nothing
        Me.TPanel_P18_01_01.DATO12 = Nothing
        Me.TPanel_P18_01_01.DATO3 = Nothing
        Me.TPanel_P18_01_01.DATO8 = Nothing
        Me.TPanel_P18_01_01.DATO9 = Nothing
        Me.TPanel_P18_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P18_01_01.Name = "TPanel_P18_01_01"
        Me.TPanel_P18_01_01.Size = New System.Drawing.Size(378, 183)
        Me.TPanel_P18_01_01.TabIndex = 180
        Me.TPanel_P18_01_01.Visible = False
        '
        'Groupb243
        '
        Me.Groupb243.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb243.BorderColor = System.Drawing.Color.Black
        Me.Groupb243.Controls.Add(Me.PictureBox9)
        Me.Groupb243.Controls.Add(Me.Radio_P18_01_Si_01_Si)
        Me.Groupb243.Controls.Add(Me.Radio_P18_01_Si_01_No)
        Me.Groupb243.Controls.Add(Me.Control_advertencia_P18_01)
        Me.Groupb243.Controls.Add(Me.Label215)
        Me.Groupb243.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb243.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb243.Name = "Groupb243"
        Me.Groupb243.Size = New System.Drawing.Size(380, 192)
        Me.Groupb243.TabIndex = 166
        Me.Groupb243.TabStop = False
        Me.Groupb243.Text = Nothing
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(114, 92)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(140, 56)
        Me.PictureBox9.TabIndex = 88
        Me.PictureBox9.TabStop = False
        '
        'Radio_P18_01_Si_01_Si
        '
        Me.Radio_P18_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_01_Si_01_Si.Checked = True
        Me.Radio_P18_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_01_Si_01_Si.Location = New System.Drawing.Point(16, 152)
        Me.Radio_P18_01_Si_01_Si.Name = "Radio_P18_01_Si_01_Si"
        Me.Radio_P18_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P18_01_Si_01_Si.TabIndex = 0
        Me.Radio_P18_01_Si_01_Si.TabStop = True
        Me.Radio_P18_01_Si_01_Si.Tag = "1"
        Me.Radio_P18_01_Si_01_Si.Text = "Si"
        '
        'Radio_P18_01_Si_01_No
        '
        Me.Radio_P18_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_01_Si_01_No.Location = New System.Drawing.Point(16, 168)
        Me.Radio_P18_01_Si_01_No.Name = "Radio_P18_01_Si_01_No"
        Me.Radio_P18_01_Si_01_No.sAdvertencia = "Control_advertencia_P18_01"
        Me.Radio_P18_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P18_01_Si_01_No.TabIndex = 1
        Me.Radio_P18_01_Si_01_No.Tag = "2"
        Me.Radio_P18_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P18_01
        '
        Me.Control_advertencia_P18_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P18_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P18_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P18_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P18_01.Location = New System.Drawing.Point(350, 162)
        Me.Control_advertencia_P18_01.mensaxe = "ADVERTENCIA: ""La cámara de aire debe cumplir las condiciones""."
        Me.Control_advertencia_P18_01.Name = "Control_advertencia_P18_01"
        Me.Control_advertencia_P18_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P18_01.TabIndex = 87
        Me.Control_advertencia_P18_01.Visible = False
        '
        'Label215
        '
        Me.Label215.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(8, 12)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(342, 76)
        Me.Label215.TabIndex = 73
        Me.Label215.Text = "¿La cámara de aire ventilada se situará en el lado exterior del aislante térmico " & _
                           "y se ventilará mediante un conjunto de aberturas de tal forma que el cociente " & _
                           "entre su área efectiva total, Ss, en cm², y la superficie de la cubierta, Ac, e" & _
                           "n m² cumpla la siguiente condición:"
        '
        'Panel_DB_HS_19
        '
        Me.Panel_DB_HS_19.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_19.Controls.Add(Me.Label213)
        Me.Panel_DB_HS_19.Controls.Add(Me.Groupb244)
        Me.Panel_DB_HS_19.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_19.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_19.Name = "Panel_DB_HS_19"
        Me.Panel_DB_HS_19.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_19.TabIndex = 445
        '
        'Label213
        '
        Me.Label213.BackColor = System.Drawing.Color.White
        Me.Label213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label213.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Black
        Me.Label213.Location = New System.Drawing.Point(5, 8)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(807, 40)
        Me.Label213.TabIndex = 128
        Me.Label213.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb244
        '
        Me.Groupb244.BackColor = System.Drawing.Color.White
        Me.Groupb244.BorderColor = System.Drawing.Color.Black
        Me.Groupb244.Controls.Add(Me.Groupb245)
        Me.Groupb244.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb244.Location = New System.Drawing.Point(4, 60)
        Me.Groupb244.Name = "Groupb244"
        Me.Groupb244.Size = New System.Drawing.Size(809, 456)
        Me.Groupb244.TabIndex = 139
        Me.Groupb244.TabStop = False
        Me.Groupb244.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb245
        '
        Me.Groupb245.BorderColor = System.Drawing.Color.Black
        Me.Groupb245.Controls.Add(Me.Groupb246)
        Me.Groupb245.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb245.Location = New System.Drawing.Point(4, 22)
        Me.Groupb245.Name = "Groupb245"
        Me.Groupb245.Size = New System.Drawing.Size(801, 430)
        Me.Groupb245.TabIndex = 147
        Me.Groupb245.TabStop = False
        Me.Groupb245.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb246
        '
        Me.Groupb246.BorderColor = System.Drawing.Color.Black
        Me.Groupb246.Controls.Add(Me.TPanel_P19_01_02)
        Me.Groupb246.Controls.Add(Me.TPanel_P19_01)
        Me.Groupb246.Controls.Add(Me.TPanel_P19_01_01)
        Me.Groupb246.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb246.Location = New System.Drawing.Point(4, 22)
        Me.Groupb246.Name = "Groupb246"
        Me.Groupb246.Size = New System.Drawing.Size(792, 404)
        Me.Groupb246.TabIndex = 145
        Me.Groupb246.TabStop = False
        Me.Groupb246.Text = "Capa de protección (artículo 2.4.3.5)"
        '
        'TPanel_P19_01_02
        '
        Me.TPanel_P19_01_02.Alto_fijo = 187
        Me.TPanel_P19_01_02.Ancho_fijo = 378
        Me.TPanel_P19_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P19_01_02.Controls.Add(Me.Groupb239)
        Me.TPanel_P19_01_02.DATO10 = Nothing
        Me.TPanel_P19_01_02.DATO11 = Nothing
        Me.TPanel_P19_01_02.DATO11a = Nothing
        Me.TPanel_P19_01_02.DATO12 = Nothing
        Me.TPanel_P19_01_02.DATO3 = Nothing
        Me.TPanel_P19_01_02.DATO8 = Nothing
        Me.TPanel_P19_01_02.DATO9 = Nothing
        Me.TPanel_P19_01_02.Location = New System.Drawing.Point(409, 140)
        Me.TPanel_P19_01_02.Name = "TPanel_P19_01_02"
        Me.TPanel_P19_01_02.Size = New System.Drawing.Size(378, 187)
        Me.TPanel_P19_01_02.TabIndex = 182
        Me.TPanel_P19_01_02.Visible = False
        '
        'Groupb239
        '
        Me.Groupb239.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb239.BorderColor = System.Drawing.Color.Black
        Me.Groupb239.Controls.Add(Me.Control_advertencia_19_02)
        Me.Groupb239.Controls.Add(Me.Label222)
        Me.Groupb239.Controls.Add(Me.Label223)
        Me.Groupb239.Controls.Add(Me.Label224)
        Me.Groupb239.Controls.Add(Me.Label227)
        Me.Groupb239.Controls.Add(Me.Label228)
        Me.Groupb239.Controls.Add(Me.Label229)
        Me.Groupb239.Controls.Add(Me.Label230)
        Me.Groupb239.Controls.Add(Me.Radio_P19_01_Si_02_Si)
        Me.Groupb239.Controls.Add(Me.Radio_P19_01_Si_02_No)
        Me.Groupb239.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb239.Location = New System.Drawing.Point(-1, -10)
        Me.Groupb239.Name = "Groupb239"
        Me.Groupb239.Size = New System.Drawing.Size(380, 198)
        Me.Groupb239.TabIndex = 166
        Me.Groupb239.TabStop = False
        Me.Groupb239.Text = Nothing
        '
        'Control_advertencia_19_02
        '
        Me.Control_advertencia_19_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_19_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_19_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_19_02.Location = New System.Drawing.Point(348, 168)
        Me.Control_advertencia_19_02.mensaxe = "ADVERTENCIA: ""El material de la capa de protección debe cumplir las condiciones" & _
                                               """."
        Me.Control_advertencia_19_02.Name = "Control_advertencia_19_02"
        Me.Control_advertencia_19_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_19_02.TabIndex = 87
        Me.Control_advertencia_19_02.Visible = False
        '
        'Label222
        '
        Me.Label222.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(30, 124)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(330, 30)
        Me.Label222.TabIndex = 79
        Me.Label222.Text = "Cuando la cubierta sea transitable para vehículos, capa de rodadura."
        '
        'Label223
        '
        Me.Label223.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(12, 124)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(18, 16)
        Me.Label223.TabIndex = 78
        Me.Label223.Text = "c)"
        '
        'Label224
        '
        Me.Label224.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(30, 92)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(330, 30)
        Me.Label224.TabIndex = 77
        Me.Label224.Text = "Cuando la cubierta sea transitable para peatones, solado fijo, flotante o capa de " & _
                           "rodadura"
        '
        'Label227
        '
        Me.Label227.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(12, 92)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(18, 16)
        Me.Label227.TabIndex = 76
        Me.Label227.Text = "b)"
        '
        'Label228
        '
        Me.Label228.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(30, 46)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(330, 44)
        Me.Label228.TabIndex = 75
        Me.Label228.Text = "Cuando la cubierta no sea transitable, grava, solado fijo o flotante, mortero, te" & _
                           "jas y otros materiales que conformen una capa pesada y estable;"
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(12, 46)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(18, 16)
        Me.Label229.TabIndex = 74
        Me.Label229.Text = "a)"
        '
        'Label230
        '
        Me.Label230.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(8, 12)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(352, 30)
        Me.Label230.TabIndex = 73
        Me.Label230.Text = "¿Se usan estos materiales u otro que produzca el mismo efecto? (apartado 2.4.3.5." & _
                           "2)"
        '
        'Radio_P19_01_Si_02_Si
        '
        Me.Radio_P19_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_01_Si_02_Si.Checked = True
        Me.Radio_P19_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_01_Si_02_Si.Location = New System.Drawing.Point(16, 158)
        Me.Radio_P19_01_Si_02_Si.Name = "Radio_P19_01_Si_02_Si"
        Me.Radio_P19_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_01_Si_02_Si.TabIndex = 0
        Me.Radio_P19_01_Si_02_Si.TabStop = True
        Me.Radio_P19_01_Si_02_Si.Tag = "1"
        Me.Radio_P19_01_Si_02_Si.Text = "Si"
        '
        'Radio_P19_01_Si_02_No
        '
        Me.Radio_P19_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_01_Si_02_No.Location = New System.Drawing.Point(16, 174)
        Me.Radio_P19_01_Si_02_No.Name = "Radio_P19_01_Si_02_No"
        Me.Radio_P19_01_Si_02_No.sAdvertencia = "Control_advertencia_19_02"
        Me.Radio_P19_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_01_Si_02_No.TabIndex = 1
        Me.Radio_P19_01_Si_02_No.Tag = "2"
        Me.Radio_P19_01_Si_02_No.Text = "No"
        '
        'TPanel_P19_01
        '
        Me.TPanel_P19_01.Alto_fijo = 107
        Me.TPanel_P19_01.Ancho_fijo = 378
        Me.TPanel_P19_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P19_01.Controls.Add(Me.Groupb247)
        Me.TPanel_P19_01.DATO10 = Nothing
        Me.TPanel_P19_01.DATO11 = Nothing
        Me.TPanel_P19_01.DATO11a = Nothing
        Me.TPanel_P19_01.DATO12 = Nothing
        Me.TPanel_P19_01.DATO3 = Nothing
        Me.TPanel_P19_01.DATO8 = Nothing
        Me.TPanel_P19_01.DATO9 = Nothing
        Me.TPanel_P19_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P19_01.Name = "TPanel_P19_01"
        Me.TPanel_P19_01.Size = New System.Drawing.Size(379, 107)
        Me.TPanel_P19_01.TabIndex = 181
        '
        'Groupb247
        '
        Me.Groupb247.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb247.BorderColor = System.Drawing.Color.Black
        Me.Groupb247.Controls.Add(Me.Radio_P19_01_Si)
        Me.Groupb247.Controls.Add(Me.Radio_P19_01_No)
        Me.Groupb247.Controls.Add(Me.Label216)
        Me.Groupb247.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb247.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb247.Name = "Groupb247"
        Me.Groupb247.Size = New System.Drawing.Size(380, 116)
        Me.Groupb247.TabIndex = 166
        Me.Groupb247.TabStop = False
        Me.Groupb247.Text = Nothing
        '
        'Radio_P19_01_Si
        '
        Me.Radio_P19_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_01_Si.Checked = True
        Me.Radio_P19_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P19_01_Si.Name = "Radio_P19_01_Si"
        Me.Radio_P19_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_01_Si.TabIndex = 0
        Me.Radio_P19_01_Si.TabStop = True
        Me.Radio_P19_01_Si.Tag = "1"
        Me.Radio_P19_01_Si.Text = "Si"
        '
        'Radio_P19_01_No
        '
        Me.Radio_P19_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P19_01_No.Name = "Radio_P19_01_No"
        Me.Radio_P19_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_01_No.TabIndex = 1
        Me.Radio_P19_01_No.Tag = "2"
        Me.Radio_P19_01_No.Text = "No"
        '
        'Label216
        '
        Me.Label216.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(8, 12)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(342, 60)
        Me.Label216.TabIndex = 73
        Me.Label216.Text = "¿Existen capas de protección? (apartado 2.4.3.5)"
        '
        'TPanel_P19_01_01
        '
        Me.TPanel_P19_01_01.Alto_fijo = 107
        Me.TPanel_P19_01_01.Ancho_fijo = 378
        Me.TPanel_P19_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P19_01_01.Controls.Add(Me.Groupb248)
        Me.TPanel_P19_01_01.DATO10 = Nothing
        Me.TPanel_P19_01_01.DATO11 = Nothing
        Me.TPanel_P19_01_01.DATO11a = Nothing
        Me.TPanel_P19_01_01.DATO12 = Nothing
        Me.TPanel_P19_01_01.DATO3 = Nothing
        Me.TPanel_P19_01_01.DATO8 = Nothing
        Me.TPanel_P19_01_01.DATO9 = Nothing
        Me.TPanel_P19_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P19_01_01.Name = "TPanel_P19_01_01"
        Me.TPanel_P19_01_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P19_01_01.TabIndex = 180
        Me.TPanel_P19_01_01.Visible = False
        '
        'Groupb248
        '
        Me.Groupb248.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb248.BorderColor = System.Drawing.Color.Black
        Me.Groupb248.Controls.Add(Me.Radio_P19_01_Si_01_Si)
        Me.Groupb248.Controls.Add(Me.Radio_P19_01_Si_01_No)
        Me.Groupb248.Controls.Add(Me.Control_advertencia_P19_01)
        Me.Groupb248.Controls.Add(Me.Label217)
        Me.Groupb248.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb248.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb248.Name = "Groupb248"
        Me.Groupb248.Size = New System.Drawing.Size(380, 116)
        Me.Groupb248.TabIndex = 166
        Me.Groupb248.TabStop = False
        Me.Groupb248.Text = Nothing
        '
        'Radio_P19_01_Si_01_Si
        '
        Me.Radio_P19_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_01_Si_01_Si.Checked = True
        Me.Radio_P19_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P19_01_Si_01_Si.Name = "Radio_P19_01_Si_01_Si"
        Me.Radio_P19_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_01_Si_01_Si.TabIndex = 0
        Me.Radio_P19_01_Si_01_Si.TabStop = True
        Me.Radio_P19_01_Si_01_Si.Tag = "1"
        Me.Radio_P19_01_Si_01_Si.Text = "Si"
        '
        'Radio_P19_01_Si_01_No
        '
        Me.Radio_P19_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_01_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P19_01_Si_01_No.Name = "Radio_P19_01_Si_01_No"
        Me.Radio_P19_01_Si_01_No.sAdvertencia = "Control_advertencia_P19_01"
        Me.Radio_P19_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_01_Si_01_No.TabIndex = 1
        Me.Radio_P19_01_Si_01_No.Tag = "2"
        Me.Radio_P19_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P19_01
        '
        Me.Control_advertencia_P19_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P19_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P19_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P19_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P19_01.Location = New System.Drawing.Point(350, 86)
        Me.Control_advertencia_P19_01.mensaxe = "ADVERTENCIA: ""El material de la capa de protección debe cumplir las condiciones" & _
                                                """."
        Me.Control_advertencia_P19_01.Name = "Control_advertencia_P19_01"
        Me.Control_advertencia_P19_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P19_01.TabIndex = 87
        Me.Control_advertencia_P19_01.Visible = False
        '
        'Label217
        '
        Me.Label217.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(8, 12)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(342, 60)
        Me.Label217.TabIndex = 73
        Me.Label217.Text = "¿El material que  forma la capa será resistente a la intemperie en función de las " & _
                           "condiciones ambientales previstas y tendrá un peso suficiente para contrarresta" & _
                           "r la succión del viento? (apartado 2.4.3.5.1)"
        '
        'Panel_DB_HS_20
        '
        Me.Panel_DB_HS_20.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_20.Controls.Add(Me.Label211)
        Me.Panel_DB_HS_20.Controls.Add(Me.Groupb240)
        Me.Panel_DB_HS_20.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_20.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_20.Name = "Panel_DB_HS_20"
        Me.Panel_DB_HS_20.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_20.TabIndex = 446
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.Color.White
        Me.Label211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label211.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Black
        Me.Label211.Location = New System.Drawing.Point(5, 8)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(807, 40)
        Me.Label211.TabIndex = 128
        Me.Label211.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb240
        '
        Me.Groupb240.BackColor = System.Drawing.Color.White
        Me.Groupb240.BorderColor = System.Drawing.Color.Black
        Me.Groupb240.Controls.Add(Me.Groupb241)
        Me.Groupb240.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb240.Location = New System.Drawing.Point(4, 60)
        Me.Groupb240.Name = "Groupb240"
        Me.Groupb240.Size = New System.Drawing.Size(809, 456)
        Me.Groupb240.TabIndex = 139
        Me.Groupb240.TabStop = False
        Me.Groupb240.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb241
        '
        Me.Groupb241.BorderColor = System.Drawing.Color.Black
        Me.Groupb241.Controls.Add(Me.Groupb249)
        Me.Groupb241.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb241.Location = New System.Drawing.Point(4, 22)
        Me.Groupb241.Name = "Groupb241"
        Me.Groupb241.Size = New System.Drawing.Size(801, 430)
        Me.Groupb241.TabIndex = 147
        Me.Groupb241.TabStop = False
        Me.Groupb241.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb249
        '
        Me.Groupb249.BorderColor = System.Drawing.Color.Black
        Me.Groupb249.Controls.Add(Me.TPanel_P20_01)
        Me.Groupb249.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb249.Location = New System.Drawing.Point(4, 22)
        Me.Groupb249.Name = "Groupb249"
        Me.Groupb249.Size = New System.Drawing.Size(792, 404)
        Me.Groupb249.TabIndex = 145
        Me.Groupb249.TabStop = False
        Me.Groupb249.Text = "Capa de protección (artículo 2.4.3.5)"
        '
        'TPanel_P20_01
        '
        Me.TPanel_P20_01.Alto_fijo = 364
        Me.TPanel_P20_01.Ancho_fijo = 782
        Me.TPanel_P20_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P20_01.Controls.Add(Me.Groupb250)
        Me.TPanel_P20_01.DATO10 = Nothing
        Me.TPanel_P20_01.DATO11 = Nothing
        Me.TPanel_P20_01.DATO11a = Nothing
        Me.TPanel_P20_01.DATO12 = Nothing
        Me.TPanel_P20_01.DATO3 = Nothing
        Me.TPanel_P20_01.DATO8 = Nothing
        Me.TPanel_P20_01.DATO9 = Nothing
        Me.TPanel_P20_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P20_01.Name = "TPanel_P20_01"
        Me.TPanel_P20_01.Size = New System.Drawing.Size(782, 364)
        Me.TPanel_P20_01.TabIndex = 182
        '
        'Groupb250
        '
        Me.Groupb250.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb250.BorderColor = System.Drawing.Color.Black
        Me.Groupb250.Controls.Add(Me.TPanel_P20_01_01)
        Me.Groupb250.Controls.Add(Me.Label220)
        Me.Groupb250.Controls.Add(Me.Radio_P20_01_Si)
        Me.Groupb250.Controls.Add(Me.Radio_P20_01_No)
        Me.Groupb250.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb250.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb250.Name = "Groupb250"
        Me.Groupb250.Size = New System.Drawing.Size(784, 372)
        Me.Groupb250.TabIndex = 166
        Me.Groupb250.TabStop = False
        Me.Groupb250.Text = Nothing
        '
        'TPanel_P20_01_01
        '
        Me.TPanel_P20_01_01.Alto_fijo = 288
        Me.TPanel_P20_01_01.Ancho_fijo = 760
        Me.TPanel_P20_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P20_01_01.Controls.Add(Me.Groupb251)
        Me.TPanel_P20_01_01.DATO10 = Nothing
        Me.TPanel_P20_01_01.DATO11 = Nothing
        Me.TPanel_P20_01_01.DATO11a = Nothing
        Me.TPanel_P20_01_01.DATO12 = Nothing
        Me.TPanel_P20_01_01.DATO3 = Nothing
        Me.TPanel_P20_01_01.DATO8 = Nothing
        Me.TPanel_P20_01_01.DATO9 = Nothing
        Me.TPanel_P20_01_01.Location = New System.Drawing.Point(18, 56)
        Me.TPanel_P20_01_01.Name = "TPanel_P20_01_01"
        Me.TPanel_P20_01_01.Size = New System.Drawing.Size(760, 288)
        Me.TPanel_P20_01_01.TabIndex = 181
        '
        'Groupb251
        '
        Me.Groupb251.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb251.BorderColor = System.Drawing.Color.Black
        Me.Groupb251.Controls.Add(Me.Control_advertencia_P20_04)
        Me.Groupb251.Controls.Add(Me.TPanel_P20_01_01_03)
        Me.Groupb251.Controls.Add(Me.TPanel_P20_01_01_02)
        Me.Groupb251.Controls.Add(Me.TPanel_P20_01_01_01)
        Me.Groupb251.Controls.Add(Me.Ckb_P20_02)
        Me.Groupb251.Controls.Add(Me.Ckb_P20_01)
        Me.Groupb251.Controls.Add(Me.Label233)
        Me.Groupb251.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb251.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb251.Name = "Groupb251"
        Me.Groupb251.Size = New System.Drawing.Size(762, 296)
        Me.Groupb251.TabIndex = 166
        Me.Groupb251.TabStop = False
        Me.Groupb251.Text = Nothing
        '
        'Control_advertencia_P20_04
        '
        Me.Control_advertencia_P20_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P20_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P20_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P20_04.Location = New System.Drawing.Point(732, 12)
        Me.Control_advertencia_P20_04.mensaxe = "ADVERTENCIA: ""Debe escoger al menos una opción""."
        Me.Control_advertencia_P20_04.Name = "Control_advertencia_P20_04"
        Me.Control_advertencia_P20_04.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P20_04.TabIndex = 180
        '
        'TPanel_P20_01_01_03
        '
        Me.TPanel_P20_01_01_03.Alto_fijo = 137
        Me.TPanel_P20_01_01_03.Ancho_fijo = 359
        Me.TPanel_P20_01_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P20_01_01_03.Controls.Add(Me.Groupb265)
        Me.TPanel_P20_01_01_03.DATO10 = Nothing
        Me.TPanel_P20_01_01_03.DATO11 = Nothing
        Me.TPanel_P20_01_01_03.DATO11a = Nothing
        Me.TPanel_P20_01_01_03.DATO12 = Nothing
        Me.TPanel_P20_01_01_03.DATO3 = Nothing
        Me.TPanel_P20_01_01_03.DATO8 = Nothing
        Me.TPanel_P20_01_01_03.DATO9 = Nothing
        Me.TPanel_P20_01_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P20_01_01_03.Location = New System.Drawing.Point(398, 154)
        Me.TPanel_P20_01_01_03.Name = "TPanel_P20_01_01_03"
        Me.TPanel_P20_01_01_03.Size = New System.Drawing.Size(359, 137)
        Me.TPanel_P20_01_01_03.TabIndex = 179
        Me.TPanel_P20_01_01_03.Visible = False
        '
        'Groupb265
        '
        Me.Groupb265.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb265.BorderColor = System.Drawing.Color.Black
        Me.Groupb265.Controls.Add(Me.Control_advertencia_P20_03)
        Me.Groupb265.Controls.Add(Me.Label237)
        Me.Groupb265.Controls.Add(Me.Radio_P20_01_03_Si)
        Me.Groupb265.Controls.Add(Me.Radio_P20_01_03_No)
        Me.Groupb265.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb265.Location = New System.Drawing.Point(-1, -8)
    End Sub

End Class
