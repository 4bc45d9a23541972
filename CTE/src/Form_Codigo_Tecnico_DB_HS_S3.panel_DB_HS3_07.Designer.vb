Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

 <System.Diagnostics.DebuggerStepThrough()> _
 Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))
        '
        'TPanel_P06_01
        '
        Me.TPanel_P06_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P06_01.Name = "TPanel_P06_01"
        Me.TPanel_P06_01.Size = New System.Drawing.Size(378, 398)
        Me.TPanel_P06_01.TabIndex = 182
        '
        'Groupb12
        '
        Me.Groupb12.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb12.Controls.Add(Me.TPanel_P06_01_02)
        Me.Groupb12.Controls.Add(Me.TPanel_P06_01_01)
        Me.Groupb12.Controls.Add(Me.Ckb_P06_02)
        Me.Groupb12.Controls.Add(Me.Ckb_P06_01)
        Me.Groupb12.Controls.Add(Me.Label14)
        Me.Groupb12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb12.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb12.Name = "Groupb12"
        Me.Groupb12.Size = New System.Drawing.Size(380, 406)
        Me.Groupb12.TabIndex = 166
        Me.Groupb12.TabStop = False
        Me.Groupb12.Text = Nothing
        '
        'TPanel_P06_01_02
        '
        Me.TPanel_P06_01_02.Alto_fijo = 156
        Me.TPanel_P06_01_02.Ancho_fijo = 358
        Me.TPanel_P06_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_01_02.Controls.Add(Me.Groupb7)
        Me.TPanel_P06_01_02.DATO10 = Nothing
        Me.TPanel_P06_01_02.DATO11 = Nothing
        Me.TPanel_P06_01_02.DATO11a = Nothing
        Me.TPanel_P06_01_02.DATO12 = Nothing
        Me.TPanel_P06_01_02.DATO3 = Nothing
        Me.TPanel_P06_01_02.DATO8 = Nothing
        Me.TPanel_P06_01_02.DATO9 = Nothing
        Me.TPanel_P06_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P06_01_02.Location = New System.Drawing.Point(18, 246)
        Me.TPanel_P06_01_02.Name = "TPanel_P06_01_02"
        Me.TPanel_P06_01_02.Size = New System.Drawing.Size(358, 156)
        Me.TPanel_P06_01_02.TabIndex = 173
        Me.TPanel_P06_01_02.Visible = False
        '
        'Groupb7
        '
        Me.Groupb7.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb7.Controls.Add(Me.Control_informacion_P06_04)
        Me.Groupb7.Controls.Add(Me.LinkLabel10)
        Me.Groupb7.Controls.Add(Me.Ckb_P06_02_03)
        Me.Groupb7.Controls.Add(Me.Lkl_P06_04)
        Me.Groupb7.Controls.Add(Me.Ckb_P06_02_02)
        Me.Groupb7.Controls.Add(Me.Lkl_P06_03)
        Me.Groupb7.Controls.Add(Me.Ckb_P06_02_01)
        Me.Groupb7.Controls.Add(Me.Label7)
        Me.Groupb7.Controls.Add(Me.TPanel_P06_01_02_01)
        Me.Groupb7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb7.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb7.Name = "Groupb7"
        Me.Groupb7.Size = New System.Drawing.Size(360, 164)
        Me.Groupb7.TabIndex = 166
        Me.Groupb7.TabStop = False
        Me.Groupb7.Text = Nothing
        '
        'Control_informacion_P06_04
        '
        Me.Control_informacion_P06_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_04.Location = New System.Drawing.Point(330, 12)
        Me.Control_informacion_P06_04.Name = "Control_informacion_P06_04"
        Me.Control_informacion_P06_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_04.TabIndex = 185
        '
        'LinkLabel10
        '
        Me.LinkLabel10.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.LinkLabel10.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel10.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel10.Location = New System.Drawing.Point(32, 144)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(294, 16)
        Me.LinkLabel10.TabIndex = 184
        Me.LinkLabel10.Text = "Aperturas fijas de la carpintería"
        Me.LinkLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_P06_02_03
        '
        Me.Ckb_P06_02_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P06_02_03.Location = New System.Drawing.Point(16, 144)
        Me.Ckb_P06_02_03.Name = "Ckb_P06_02_03"
        Me.Ckb_P06_02_03.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P06_02_03.TabIndex = 183
        Me.Ckb_P06_02_03.Tag = "1"
        '
        'Lkl_P06_04
        '
        Me.Lkl_P06_04.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Lkl_P06_04.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P06_04.Location = New System.Drawing.Point(32, 48)
        Me.Lkl_P06_04.Name = "Lkl_P06_04"
        Me.Lkl_P06_04.Size = New System.Drawing.Size(294, 16)
        Me.Lkl_P06_04.TabIndex = 82
        Me.Lkl_P06_04.TabStop = True
        Me.Lkl_P06_04.Text = "Aberturas dotadas de aireadores"
        Me.Lkl_P06_04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_P06_02_02
        '
        Me.Ckb_P06_02_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P06_02_02.Location = New System.Drawing.Point(16, 48)
        Me.Ckb_P06_02_02.Name = "Ckb_P06_02_02"
        Me.Ckb_P06_02_02.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P06_02_02.TabIndex = 81
        Me.Ckb_P06_02_02.Tag = "1"
        '
        'Lkl_P06_03
        '
        Me.Lkl_P06_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Lkl_P06_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P06_03.Location = New System.Drawing.Point(32, 30)
        Me.Lkl_P06_03.Name = "Lkl_P06_03"
        Me.Lkl_P06_03.Size = New System.Drawing.Size(294, 16)
        Me.Lkl_P06_03.TabIndex = 80
        Me.Lkl_P06_03.TabStop = True
        Me.Lkl_P06_03.Text = "Juntas de apertura"
        Me.Lkl_P06_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_P06_02_01
        '
        Me.Ckb_P06_02_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P06_02_01.Location = New System.Drawing.Point(16, 30)
        Me.Ckb_P06_02_01.Name = "Ckb_P06_02_01"
        Me.Ckb_P06_02_01.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P06_02_01.TabIndex = 78
        Me.Ckb_P06_02_01.Tag = "1"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(326, 16)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "¿Qué tipo de aberturas de admisión se utilizarán?"
        '
        'TPanel_P06_01_02_01
        '
        Me.TPanel_P06_01_02_01.Alto_fijo = 77
        Me.TPanel_P06_01_02_01.Ancho_fijo = 338
        Me.TPanel_P06_01_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_01_02_01.Controls.Add(Me.Groupb9)
        Me.TPanel_P06_01_02_01.DATO10 = Nothing
        Me.TPanel_P06_01_02_01.DATO11 = Nothing
        Me.TPanel_P06_01_02_01.DATO11a = Nothing
        Me.TPanel_P06_01_02_01.DATO12 = Nothing
        Me.TPanel_P06_01_02_01.DATO3 = Nothing
        Me.TPanel_P06_01_02_01.DATO8 = Nothing
        Me.TPanel_P06_01_02_01.DATO9 = Nothing
        Me.TPanel_P06_01_02_01.Location = New System.Drawing.Point(18, 66)
        Me.TPanel_P06_01_02_01.Name = "TPanel_P06_01_02_01"
        Me.TPanel_P06_01_02_01.Size = New System.Drawing.Size(338, 77)
        Me.TPanel_P06_01_02_01.TabIndex = 179
        Me.TPanel_P06_01_02_01.Visible = False
        '
        'Groupb9
        '
        Me.Groupb9.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb9.Controls.Add(Me.Radio_P06_02_Si)
        Me.Groupb9.Controls.Add(Me.Radio_P06_02_No)
        Me.Groupb9.Controls.Add(Me.Control_advertencia_P06_02)
        Me.Groupb9.Controls.Add(Me.Label10)
        Me.Groupb9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb9.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb9.Name = "Groupb9"
        Me.Groupb9.Size = New System.Drawing.Size(340, 86)
        Me.Groupb9.TabIndex = 166
        Me.Groupb9.TabStop = False
        Me.Groupb9.Text = Nothing
        '
        'Radio_P06_02_Si
        '
        Me.Radio_P06_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_02_Si.Checked = True
        Me.Radio_P06_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P06_02_Si.Name = "Radio_P06_02_Si"
        Me.Radio_P06_02_Si.Size = New System.Drawing.Size(260, 19)
        Me.Radio_P06_02_Si.TabIndex = 0
        Me.Radio_P06_02_Si.TabStop = True
        Me.Radio_P06_02_Si.Tag = "1"
        Me.Radio_P06_02_Si.Text = "Si"
        '
        'Radio_P06_02_No
        '
        Me.Radio_P06_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P06_02_No.Name = "Radio_P06_02_No"
        Me.Radio_P06_02_No.sAdvertencia = "Control_advertencia_P06_02"
        Me.Radio_P06_02_No.Size = New System.Drawing.Size(260, 19)
        Me.Radio_P06_02_No.TabIndex = 1
        Me.Radio_P06_02_No.Tag = "2"
        Me.Radio_P06_02_No.Text = "No"
        '
        'Control_advertencia_P06_02
        '
        Me.Control_advertencia_P06_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_02.Location = New System.Drawing.Point(312, 58)
        Me.Control_advertencia_P06_02.mensaxe = "ADVERTENCIA: ""Los aireadores deben disponerse a una distancia del suelo mayor que 1" &
    ",80 m""."
        Me.Control_advertencia_P06_02.Name = "Control_advertencia_P06_02"
        Me.Control_advertencia_P06_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P06_02.TabIndex = 74
        Me.Control_advertencia_P06_02.Visible = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(316, 30)
        Me.Label10.TabIndex = 73
        Me.Label10.Text = "¿Los aireadores se dispondrán  una distancia del suelo mayor que 1,80 m? (apartad" &
    "o 3.1.1.1.e del HS3)"
        '
        'TPanel_P06_01_01
        '
        Me.TPanel_P06_01_01.Alto_fijo = 159
        Me.TPanel_P06_01_01.Ancho_fijo = 358
        Me.TPanel_P06_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_01_01.Controls.Add(Me.Groupb376)
        Me.TPanel_P06_01_01.DATO10 = Nothing
        Me.TPanel_P06_01_01.DATO11 = Nothing
        Me.TPanel_P06_01_01.DATO11a = Nothing
        Me.TPanel_P06_01_01.DATO12 = Nothing
        Me.TPanel_P06_01_01.DATO3 = Nothing
        Me.TPanel_P06_01_01.DATO8 = Nothing
        Me.TPanel_P06_01_01.DATO9 = Nothing
        Me.TPanel_P06_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P06_01_01.Location = New System.Drawing.Point(18, 64)
        Me.TPanel_P06_01_01.Name = "TPanel_P06_01_01"
        Me.TPanel_P06_01_01.Size = New System.Drawing.Size(358, 159)
        Me.TPanel_P06_01_01.TabIndex = 172
        Me.TPanel_P06_01_01.Visible = False
        '
        'Groupb376
        '
        Me.Groupb376.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb376.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb376.Controls.Add(Me.Label265)
        Me.Groupb376.Controls.Add(Me.Control_informacion_P06_03)
        Me.Groupb376.Controls.Add(Me.LinkLabel7)
        Me.Groupb376.Controls.Add(Me.Ckb_P06_01_03)
        Me.Groupb376.Controls.Add(Me.Lkl_P06_02)
        Me.Groupb376.Controls.Add(Me.Ckb_P06_01_02)
        Me.Groupb376.Controls.Add(Me.Lkl_P06_01)
        Me.Groupb376.Controls.Add(Me.Ckb_P06_01_01)
        Me.Groupb376.Controls.Add(Me.TPanel_P06_01_01_01)
        Me.Groupb376.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb376.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb376.Name = "Groupb376"
        Me.Groupb376.Size = New System.Drawing.Size(360, 168)
        Me.Groupb376.TabIndex = 166
        Me.Groupb376.TabStop = False
        Me.Groupb376.Text = Nothing
        '
        'Label265
        '
        Me.Label265.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(8, 12)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(316, 16)
        Me.Label265.TabIndex = 184
        Me.Label265.Text = "¿Qué tipo de aberturas de admisión se utilizarán?"
        '
        'Control_informacion_P06_03
        '
        Me.Control_informacion_P06_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_03.Location = New System.Drawing.Point(330, 12)
        Me.Control_informacion_P06_03.Name = "Control_informacion_P06_03"
        Me.Control_informacion_P06_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_03.TabIndex = 183
        '
        'LinkLabel7
        '
        Me.LinkLabel7.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.LinkLabel7.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel7.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel7.Location = New System.Drawing.Point(32, 146)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(294, 16)
        Me.LinkLabel7.TabIndex = 182
        Me.LinkLabel7.Text = "Aperturas fijas de la carpintería"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_P06_01_03
        '
        Me.Ckb_P06_01_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P06_01_03.Location = New System.Drawing.Point(16, 146)
        Me.Ckb_P06_01_03.Name = "Ckb_P06_01_03"
        Me.Ckb_P06_01_03.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P06_01_03.TabIndex = 181
        Me.Ckb_P06_01_03.Tag = "1"
        '
        'Lkl_P06_02
        '
        Me.Lkl_P06_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Lkl_P06_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P06_02.Location = New System.Drawing.Point(32, 48)
        Me.Lkl_P06_02.Name = "Lkl_P06_02"
        Me.Lkl_P06_02.Size = New System.Drawing.Size(294, 16)
        Me.Lkl_P06_02.TabIndex = 82
        Me.Lkl_P06_02.TabStop = True
        Me.Lkl_P06_02.Text = "Aberturas dotadas de aireadores"
        Me.Lkl_P06_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_P06_01_02
        '
        Me.Ckb_P06_01_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P06_01_02.Location = New System.Drawing.Point(16, 48)
        Me.Ckb_P06_01_02.Name = "Ckb_P06_01_02"
        Me.Ckb_P06_01_02.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P06_01_02.TabIndex = 81
        Me.Ckb_P06_01_02.Tag = "1"
        '
        'Lkl_P06_01
        '
        Me.Lkl_P06_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Lkl_P06_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P06_01.Location = New System.Drawing.Point(32, 30)
        Me.Lkl_P06_01.Name = "Lkl_P06_01"
        Me.Lkl_P06_01.Size = New System.Drawing.Size(294, 16)
        Me.Lkl_P06_01.TabIndex = 80
        Me.Lkl_P06_01.TabStop = True
        Me.Lkl_P06_01.Text = "Juntas de apertura"
        Me.Lkl_P06_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_P06_01_01
        '
        Me.Ckb_P06_01_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P06_01_01.Location = New System.Drawing.Point(16, 30)
        Me.Ckb_P06_01_01.Name = "Ckb_P06_01_01"
        Me.Ckb_P06_01_01.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P06_01_01.TabIndex = 78
        Me.Ckb_P06_01_01.Tag = "1"
        '
        'TPanel_P06_01_01_01
        '
        Me.TPanel_P06_01_01_01.Alto_fijo = 77
        Me.TPanel_P06_01_01_01.Ancho_fijo = 338
        Me.TPanel_P06_01_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_01_01_01.Controls.Add(Me.Groupb13)
        Me.TPanel_P06_01_01_01.DATO10 = Nothing
        Me.TPanel_P06_01_01_01.DATO11 = Nothing
        Me.TPanel_P06_01_01_01.DATO11a = Nothing
        Me.TPanel_P06_01_01_01.DATO12 = Nothing
        Me.TPanel_P06_01_01_01.DATO3 = Nothing
        Me.TPanel_P06_01_01_01.DATO8 = Nothing
        Me.TPanel_P06_01_01_01.DATO9 = Nothing
        Me.TPanel_P06_01_01_01.Location = New System.Drawing.Point(18, 66)
        Me.TPanel_P06_01_01_01.Name = "TPanel_P06_01_01_01"
        Me.TPanel_P06_01_01_01.Size = New System.Drawing.Size(338, 77)
        Me.TPanel_P06_01_01_01.TabIndex = 179
        Me.TPanel_P06_01_01_01.Visible = False
        '
        'Groupb13
        '
        Me.Groupb13.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb13.Controls.Add(Me.Radio_P06_01_Si)
        Me.Groupb13.Controls.Add(Me.Radio_P06_01_No)
        Me.Groupb13.Controls.Add(Me.Control_advertencia_P06_01)
        Me.Groupb13.Controls.Add(Me.Label15)
        Me.Groupb13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb13.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb13.Name = "Groupb13"
        Me.Groupb13.Size = New System.Drawing.Size(340, 86)
        Me.Groupb13.TabIndex = 166
        Me.Groupb13.TabStop = False
        Me.Groupb13.Text = Nothing
        '
        'Radio_P06_01_Si
        '
        Me.Radio_P06_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_01_Si.Checked = True
        Me.Radio_P06_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P06_01_Si.Name = "Radio_P06_01_Si"
        Me.Radio_P06_01_Si.Size = New System.Drawing.Size(260, 19)
        Me.Radio_P06_01_Si.TabIndex = 0
        Me.Radio_P06_01_Si.TabStop = True
        Me.Radio_P06_01_Si.Tag = "1"
        Me.Radio_P06_01_Si.Text = "Si"
        '
        'Radio_P06_01_No
        '
        Me.Radio_P06_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P06_01_No.Name = "Radio_P06_01_No"
        Me.Radio_P06_01_No.sAdvertencia = "Control_advertencia_P06_01"
        Me.Radio_P06_01_No.Size = New System.Drawing.Size(260, 19)
        Me.Radio_P06_01_No.TabIndex = 1
        Me.Radio_P06_01_No.Tag = "2"
        Me.Radio_P06_01_No.Text = "No"
        '
        'Control_advertencia_P06_01
        '
        Me.Control_advertencia_P06_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_01.Location = New System.Drawing.Point(312, 58)
        Me.Control_advertencia_P06_01.mensaxe = "ADVERTENCIA: ""Los aireadores deben disponerse a una distancia del suelo mayor que 1" &
    ",80 m""."
        Me.Control_advertencia_P06_01.Name = "Control_advertencia_P06_01"
        Me.Control_advertencia_P06_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P06_01.TabIndex = 74
        Me.Control_advertencia_P06_01.Visible = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(316, 30)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "¿Los aireadores se dispondrán  una distancia del suelo mayor que 1,80 m? (apartad" &
    "o 3.1.1.1.e del HS3)"
        '
        'Ckb_P06_02
        '
        Me.Ckb_P06_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P06_02.Location = New System.Drawing.Point(16, 226)
        Me.Ckb_P06_02.Name = "Ckb_P06_02"
        Me.Ckb_P06_02.Size = New System.Drawing.Size(305, 18)
        Me.Ckb_P06_02.TabIndex = 78
        Me.Ckb_P06_02.Tag = "1"
        Me.Ckb_P06_02.Text = "2,3 o 4"
        '
        'Ckb_P06_01
        '
        Me.Ckb_P06_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P06_01.Location = New System.Drawing.Point(16, 46)
        Me.Ckb_P06_01.Name = "Ckb_P06_01"
        Me.Ckb_P06_01.Size = New System.Drawing.Size(305, 18)
        Me.Ckb_P06_01.TabIndex = 77
        Me.Ckb_P06_01.Tag = "1"
        Me.Ckb_P06_01.Text = "0 ó 1"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(370, 30)
        Me.Label14.TabIndex = 73
        Me.Label14.Text = "¿Atendiendo a la clasificación de la norma UNE EN 12207:2000 que clase de carpint" &
    "ería se utilizará? (apartado 3.1.1.1.c del HS3)"
        '
        'Panel_DB_HS3_07
        '
        Me.Panel_DB_HS3_07.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_07.Controls.Add(Me.Label13)
        Me.Panel_DB_HS3_07.Controls.Add(Me.Groupb15)
        Me.Panel_DB_HS3_07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_07.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS3_07.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_07.Name = "Panel_DB_HS3_07"
        Me.Panel_DB_HS3_07.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_07.TabIndex = 516
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(5, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(807, 40)
        Me.Label13.TabIndex = 128
        Me.Label13.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb15
        '
        Me.Groupb15.BackColor = System.Drawing.Color.White
        Me.Groupb15.BorderColor = System.Drawing.Color.Black
        Me.Groupb15.Controls.Add(Me.Groupb16)
        Me.Groupb15.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb15.Location = New System.Drawing.Point(4, 60)
        Me.Groupb15.Name = "Groupb15"
        Me.Groupb15.Size = New System.Drawing.Size(809, 456)
        Me.Groupb15.TabIndex = 139
        Me.Groupb15.TabStop = False
        Me.Groupb15.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        '
        'Groupb16
        '
        Me.Groupb16.BackColor = System.Drawing.Color.White
        Me.Groupb16.BorderColor = System.Drawing.Color.Black
        Me.Groupb16.Controls.Add(Me.Ctrl_imagen_P07_01)
        Me.Groupb16.Controls.Add(Me.TPanel_P07_05)
        Me.Groupb16.Controls.Add(Me.TPanel_P07_04)
        Me.Groupb16.Controls.Add(Me.TPanel_P07_03)
        Me.Groupb16.Controls.Add(Me.TPanel_P07_01)
        Me.Groupb16.Controls.Add(Me.TPanel_P07_02)
        Me.Groupb16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb16.Location = New System.Drawing.Point(4, 22)
        Me.Groupb16.Name = "Groupb16"
        Me.Groupb16.Size = New System.Drawing.Size(801, 430)
        Me.Groupb16.TabIndex = 167
        Me.Groupb16.TabStop = False
        Me.Groupb16.Text = "Viviendas (3.1.1)"
        '
        'Ctrl_imagen_P07_01
        '
        Me.Ctrl_imagen_P07_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P07_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P07_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P07_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P07_01.Location = New System.Drawing.Point(418, 296)
        Me.Ctrl_imagen_P07_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P07_01.Name = "Ctrl_imagen_P07_01"
        Me.Ctrl_imagen_P07_01.Size = New System.Drawing.Size(378, 129)
        Me.Ctrl_imagen_P07_01.TabIndex = 191
        Me.Ctrl_imagen_P07_01.Titulo = "Figura 3.1 Ejemplos de ventilación en el interior de las viviendas"
        Me.Ctrl_imagen_P07_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'TPanel_P07_05
        '
        Me.TPanel_P07_05.Alto_fijo = 151
        Me.TPanel_P07_05.Ancho_fijo = 378
        Me.TPanel_P07_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P07_05.Controls.Add(Me.Groupb375)
        Me.TPanel_P07_05.DATO10 = Nothing
        Me.TPanel_P07_05.DATO11 = Nothing
        Me.TPanel_P07_05.DATO11a = Nothing
        Me.TPanel_P07_05.DATO12 = Nothing
        Me.TPanel_P07_05.DATO3 = Nothing
        Me.TPanel_P07_05.DATO8 = Nothing
        Me.TPanel_P07_05.DATO9 = Nothing
        Me.TPanel_P07_05.Location = New System.Drawing.Point(418, 140)
        Me.TPanel_P07_05.Name = "TPanel_P07_05"
        Me.TPanel_P07_05.Size = New System.Drawing.Size(378, 151)
        Me.TPanel_P07_05.TabIndex = 190
        '
        'Groupb375
        '
        Me.Groupb375.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb375.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb375.Controls.Add(Me.Control_informacion_P07_04)
        Me.Groupb375.Controls.Add(Me.TPanel_P07_05_01)
        Me.Groupb375.Controls.Add(Me.Radio_P07_05_Si)
        Me.Groupb375.Controls.Add(Me.Radio_P07_05_No)
        Me.Groupb375.Controls.Add(Me.Label372)
        Me.Groupb375.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb375.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb375.Name = "Groupb375"
        Me.Groupb375.Size = New System.Drawing.Size(380, 160)
        Me.Groupb375.TabIndex = 166
        Me.Groupb375.TabStop = False
        Me.Groupb375.Text = Nothing
        '
        'Control_informacion_P07_04
        '
        Me.Control_informacion_P07_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P07_04.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P07_04.Name = "Control_informacion_P07_04"
        Me.Control_informacion_P07_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P07_04.TabIndex = 172
        '
        'TPanel_P07_05_01
        '
        Me.TPanel_P07_05_01.Alto_fijo = 63
        Me.TPanel_P07_05_01.Ancho_fijo = 358
        Me.TPanel_P07_05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P07_05_01.Controls.Add(Me.Groupb23)
        Me.TPanel_P07_05_01.DATO10 = Nothing
        Me.TPanel_P07_05_01.DATO11 = Nothing
        Me.TPanel_P07_05_01.DATO11a = Nothing
        Me.TPanel_P07_05_01.DATO12 = Nothing
        Me.TPanel_P07_05_01.DATO3 = Nothing
        Me.TPanel_P07_05_01.DATO8 = Nothing
        Me.TPanel_P07_05_01.DATO9 = Nothing
        Me.TPanel_P07_05_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P07_05_01.Location = New System.Drawing.Point(18, 68)
        Me.TPanel_P07_05_01.Name = "TPanel_P07_05_01"
        Me.TPanel_P07_05_01.Size = New System.Drawing.Size(358, 63)
        Me.TPanel_P07_05_01.TabIndex = 171
        Me.TPanel_P07_05_01.Visible = False
        '
        'Groupb23
        '
        Me.Groupb23.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb23.Controls.Add(Me.Control_informacion_P07_05)
        Me.Groupb23.Controls.Add(Me.Control_advertencia_P07_05)
        Me.Groupb23.Controls.Add(Me.Label20)
        Me.Groupb23.Controls.Add(Me.Radio_P07_05_Si_01_Si)
        Me.Groupb23.Controls.Add(Me.Radio_P07_05_Si_01_No)
        Me.Groupb23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb23.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb23.Name = "Groupb23"
        Me.Groupb23.Size = New System.Drawing.Size(360, 72)
        Me.Groupb23.TabIndex = 166
        Me.Groupb23.TabStop = False
        Me.Groupb23.Text = Nothing
        '
        'Control_informacion_P07_05
        '
        Me.Control_informacion_P07_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P07_05.Location = New System.Drawing.Point(330, 12)
        Me.Control_informacion_P07_05.Name = "Control_informacion_P07_05"
        Me.Control_informacion_P07_05.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P07_05.TabIndex = 76
        '
        'Control_advertencia_P07_05
        '
        Me.Control_advertencia_P07_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P07_05.Location = New System.Drawing.Point(332, 44)
        Me.Control_advertencia_P07_05.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P07_05.Name = "Control_advertencia_P07_05"
        Me.Control_advertencia_P07_05.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P07_05.TabIndex = 75
        Me.Control_advertencia_P07_05.Visible = False
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(328, 16)
        Me.Label20.TabIndex = 73
        Me.Label20.Text = "¿Esos locales son trasteros?"
        '
        'Radio_P07_05_Si_01_Si
        '
        Me.Radio_P07_05_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_05_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_05_Si_01_Si.Checked = True
        Me.Radio_P07_05_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_05_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_05_Si_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P07_05_Si_01_Si.Name = "Radio_P07_05_Si_01_Si"
        Me.Radio_P07_05_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_05_Si_01_Si.TabIndex = 0
        Me.Radio_P07_05_Si_01_Si.TabStop = True
        Me.Radio_P07_05_Si_01_Si.Tag = "1"
        Me.Radio_P07_05_Si_01_Si.Text = "Si"
        '
        'Radio_P07_05_Si_01_No
        '
        Me.Radio_P07_05_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_05_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_05_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_05_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_05_Si_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P07_05_Si_01_No.Name = "Radio_P07_05_Si_01_No"
        Me.Radio_P07_05_Si_01_No.sAdvertencia = "Control_advertencia_P07_05"
        Me.Radio_P07_05_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_05_Si_01_No.TabIndex = 1
        Me.Radio_P07_05_Si_01_No.Tag = "2"
        Me.Radio_P07_05_Si_01_No.Text = "No"
        '
        'Radio_P07_05_Si
        '
        Me.Radio_P07_05_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_05_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_05_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_05_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_05_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P07_05_Si.Name = "Radio_P07_05_Si"
        Me.Radio_P07_05_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_05_Si.sPanel = "TPanel_P07_05_01"
        Me.Radio_P07_05_Si.TabIndex = 0
        Me.Radio_P07_05_Si.Tag = "1"
        Me.Radio_P07_05_Si.Text = "Si"
        '
        'Radio_P07_05_No
        '
        Me.Radio_P07_05_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_05_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_05_No.Checked = True
        Me.Radio_P07_05_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_05_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_05_No.Location = New System.Drawing.Point(16, 136)
        Me.Radio_P07_05_No.Name = "Radio_P07_05_No"
        Me.Radio_P07_05_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_05_No.TabIndex = 1
        Me.Radio_P07_05_No.TabStop = True
        Me.Radio_P07_05_No.Tag = "2"
        Me.Radio_P07_05_No.Text = "No"
        '
        'Label372
        '
        Me.Label372.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.Location = New System.Drawing.Point(8, 12)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(342, 30)
        Me.Label372.TabIndex = 73
        Me.Label372.Text = "¿Los conductos de extracción se comparten con locales de otros usos? (apartado 3." &
    "1.1.1.h del HS3)"
        '
        'TPanel_P07_04
        '
        Me.TPanel_P07_04.Alto_fijo = 107
        Me.TPanel_P07_04.Ancho_fijo = 378
        Me.TPanel_P07_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P07_04.Controls.Add(Me.Groupb21)
        Me.TPanel_P07_04.DATO10 = Nothing
        Me.TPanel_P07_04.DATO11 = Nothing
        Me.TPanel_P07_04.DATO11a = Nothing
        Me.TPanel_P07_04.DATO12 = Nothing
        Me.TPanel_P07_04.DATO3 = Nothing
        Me.TPanel_P07_04.DATO8 = Nothing
        Me.TPanel_P07_04.DATO9 = Nothing
        Me.TPanel_P07_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
