Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    '''<summary>
    '''Método necesario para admitir el Diseñador. No se puede modificar
    '''el contenido del método con el editor de código.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))
        '
        'TPanel_P07_04
        '
        Me.TPanel_P07_04.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P07_04.Name = "TPanel_P07_04"
        Me.TPanel_P07_04.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P07_04.TabIndex = 186
        '
        'Groupb21
        '
        Me.Groupb21.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb21.Controls.Add(Me.Control_informacion_P07_03)
        Me.Groupb21.Controls.Add(Me.Radio_P07_04_Si)
        Me.Groupb21.Controls.Add(Me.Radio_P07_04_No)
        Me.Groupb21.Controls.Add(Me.Control_advertencia_P07_04)
        Me.Groupb21.Controls.Add(Me.Label17)
        Me.Groupb21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb21.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb21.Name = "Groupb21"
        Me.Groupb21.Size = New System.Drawing.Size(380, 116)
        Me.Groupb21.TabIndex = 166
        Me.Groupb21.TabStop = False
        Me.Groupb21.Text = Nothing
        '
        'Control_informacion_P07_03
        '
        Me.Control_informacion_P07_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P07_03.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P07_03.Name = "Control_informacion_P07_03"
        Me.Control_informacion_P07_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P07_03.TabIndex = 75
        '
        'Radio_P07_04_Si
        '
        Me.Radio_P07_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_04_Si.Checked = True
        Me.Radio_P07_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_04_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P07_04_Si.Name = "Radio_P07_04_Si"
        Me.Radio_P07_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_04_Si.TabIndex = 0
        Me.Radio_P07_04_Si.TabStop = True
        Me.Radio_P07_04_Si.Tag = "1"
        Me.Radio_P07_04_Si.Text = "Si"
        '
        'Radio_P07_04_No
        '
        Me.Radio_P07_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_04_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P07_04_No.Name = "Radio_P07_04_No"
        Me.Radio_P07_04_No.sAdvertencia = "Control_advertencia_P07_04"
        Me.Radio_P07_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_04_No.TabIndex = 1
        Me.Radio_P07_04_No.Tag = "2"
        Me.Radio_P07_04_No.Text = "No"
        '
        'Control_advertencia_P07_04
        '
        Me.Control_advertencia_P07_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P07_04.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P07_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P07_04.Name = "Control_advertencia_P07_04"
        Me.Control_advertencia_P07_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P07_04.TabIndex = 74
        Me.Control_advertencia_P07_04.Visible = False
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(348, 60)
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "¿Las aberturas de extracción se conectarán a conductos de extracción y se dispondrá" & _
            "n a una distancia del techo menor que 100 mm y a una distancia de cualquier rinc" & _
            "ón o esquina vertical mayor que 100 mm? (apartado 3.1.1.1.g del HS3)"
        '
        'TPanel_P07_03
        '
        Me.TPanel_P07_03.Alto_fijo = 107
        Me.TPanel_P07_03.Ancho_fijo = 378
        Me.TPanel_P07_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P07_03.Controls.Add(Me.Groupb17)
        Me.TPanel_P07_03.DATO10 = Nothing
        Me.TPanel_P07_03.DATO11 = Nothing
        Me.TPanel_P07_03.DATO11a = Nothing
        Me.TPanel_P07_03.DATO12 = Nothing
        Me.TPanel_P07_03.DATO3 = Nothing
        Me.TPanel_P07_03.DATO8 = Nothing
        Me.TPanel_P07_03.DATO9 = Nothing
        Me.TPanel_P07_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P07_03.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P07_03.Name = "TPanel_P07_03"
        Me.TPanel_P07_03.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P07_03.TabIndex = 185
        '
        'Groupb17
        '
        Me.Groupb17.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb17.Controls.Add(Me.Control_informacion_P07_02)
        Me.Groupb17.Controls.Add(Me.Radio_P07_03_Si)
        Me.Groupb17.Controls.Add(Me.Radio_P07_03_No)
        Me.Groupb17.Controls.Add(Me.Control_advertencia_P07_03)
        Me.Groupb17.Controls.Add(Me.Label16)
        Me.Groupb17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb17.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb17.Name = "Groupb17"
        Me.Groupb17.Size = New System.Drawing.Size(380, 116)
        Me.Groupb17.TabIndex = 166
        Me.Groupb17.TabStop = False
        Me.Groupb17.Text = Nothing
        '
        'Control_informacion_P07_02
        '
        Me.Control_informacion_P07_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P07_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P07_02.Name = "Control_informacion_P07_02"
        Me.Control_informacion_P07_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P07_02.TabIndex = 75
        '
        'Radio_P07_03_Si
        '
        Me.Radio_P07_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_03_Si.Checked = True
        Me.Radio_P07_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_03_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P07_03_Si.Name = "Radio_P07_03_Si"
        Me.Radio_P07_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_03_Si.TabIndex = 0
        Me.Radio_P07_03_Si.TabStop = True
        Me.Radio_P07_03_Si.Tag = "1"
        Me.Radio_P07_03_Si.Text = "Si"
        '
        'Radio_P07_03_No
        '
        Me.Radio_P07_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_03_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P07_03_No.Name = "Radio_P07_03_No"
        Me.Radio_P07_03_No.sAdvertencia = "Control_advertencia_P07_03"
        Me.Radio_P07_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_03_No.TabIndex = 1
        Me.Radio_P07_03_No.Tag = "2"
        Me.Radio_P07_03_No.Text = "No"
        '
        'Control_advertencia_P07_03
        '
        Me.Control_advertencia_P07_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P07_03.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P07_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P07_03.Name = "Control_advertencia_P07_03"
        Me.Control_advertencia_P07_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P07_03.TabIndex = 74
        Me.Control_advertencia_P07_03.Visible = False
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(342, 60)
        Me.Label16.TabIndex = 73
        Me.Label16.Text = "¿En los locales con extracción compartimentados la abertura de paso que conecta c" & _
            "on el resto de la vivienda estará situada en el local menos contaminado? (apartad" & _
            "o 3.1.1.1.f del HS3)"
        '
        'TPanel_P07_01
        '
        Me.TPanel_P07_01.Alto_fijo = 93
        Me.TPanel_P07_01.Ancho_fijo = 378
        Me.TPanel_P07_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P07_01.Controls.Add(Me.Groupb25)
        Me.TPanel_P07_01.DATO10 = Nothing
        Me.TPanel_P07_01.DATO11 = Nothing
        Me.TPanel_P07_01.DATO11a = Nothing
        Me.TPanel_P07_01.DATO12 = Nothing
        Me.TPanel_P07_01.DATO3 = Nothing
        Me.TPanel_P07_01.DATO8 = Nothing
        Me.TPanel_P07_01.DATO9 = Nothing
        Me.TPanel_P07_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P07_01.Location = New System.Drawing.Point(5, 140)
        Me.TPanel_P07_01.Name = "TPanel_P07_01"
        Me.TPanel_P07_01.Size = New System.Drawing.Size(378, 93)
        Me.TPanel_P07_01.TabIndex = 182
        '
        'Groupb25
        '
        Me.Groupb25.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb25.Controls.Add(Me.Radio_P07_01_Si)
        Me.Groupb25.Controls.Add(Me.Radio_P07_01_No)
        Me.Groupb25.Controls.Add(Me.Control_advertencia_P07_01)
        Me.Groupb25.Controls.Add(Me.Label18)
        Me.Groupb25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb25.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb25.Name = "Groupb25"
        Me.Groupb25.Size = New System.Drawing.Size(380, 102)
        Me.Groupb25.TabIndex = 166
        Me.Groupb25.TabStop = False
        Me.Groupb25.Text = Nothing
        '
        'Radio_P07_01_Si
        '
        Me.Radio_P07_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_01_Si.Checked = True
        Me.Radio_P07_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_01_Si.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P07_01_Si.Name = "Radio_P07_01_Si"
        Me.Radio_P07_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_01_Si.TabIndex = 0
        Me.Radio_P07_01_Si.TabStop = True
        Me.Radio_P07_01_Si.Tag = "1"
        Me.Radio_P07_01_Si.Text = "Si"
        '
        'Radio_P07_01_No
        '
        Me.Radio_P07_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_01_No.Location = New System.Drawing.Point(16, 78)
        Me.Radio_P07_01_No.Name = "Radio_P07_01_No"
        Me.Radio_P07_01_No.sAdvertencia = "Control_advertencia_P07_01"
        Me.Radio_P07_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_01_No.TabIndex = 1
        Me.Radio_P07_01_No.Tag = "2"
        Me.Radio_P07_01_No.Text = "No"
        '
        'Control_advertencia_P07_01
        '
        Me.Control_advertencia_P07_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P07_01.Location = New System.Drawing.Point(352, 74)
        Me.Control_advertencia_P07_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P07_01.Name = "Control_advertencia_P07_01"
        Me.Control_advertencia_P07_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P07_01.TabIndex = 74
        Me.Control_advertencia_P07_01.Visible = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 12)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(348, 46)
        Me.Label18.TabIndex = 73
        Me.Label18.Text = "¿En los locales con extracción compartimentados se dispondrán aberturas de paso e" & _
            "ntre los compartimentos? (apartado 3.1.1.1.f del HS3)"
        '
        'TPanel_P07_02
        '
        Me.TPanel_P07_02.Alto_fijo = 187
        Me.TPanel_P07_02.Ancho_fijo = 378
        Me.TPanel_P07_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P07_02.Controls.Add(Me.Groupb26)
        Me.TPanel_P07_02.DATO10 = Nothing
        Me.TPanel_P07_02.DATO11 = Nothing
        Me.TPanel_P07_02.DATO11a = Nothing
        Me.TPanel_P07_02.DATO12 = Nothing
        Me.TPanel_P07_02.DATO3 = Nothing
        Me.TPanel_P07_02.DATO8 = Nothing
        Me.TPanel_P07_02.DATO9 = Nothing
        Me.TPanel_P07_02.Location = New System.Drawing.Point(5, 238)
        Me.TPanel_P07_02.Name = "TPanel_P07_02"
        Me.TPanel_P07_02.Size = New System.Drawing.Size(378, 187)
        Me.TPanel_P07_02.TabIndex = 179
        '
        'Groupb26
        '
        Me.Groupb26.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb26.Controls.Add(Me.Control_informacion_P07_01)
        Me.Groupb26.Controls.Add(Me.Radio_P07_02_Si)
        Me.Groupb26.Controls.Add(Me.Radio_P07_02_No)
        Me.Groupb26.Controls.Add(Me.Control_advertencia_P07_02)
        Me.Groupb26.Controls.Add(Me.Label22)
        Me.Groupb26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb26.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb26.Name = "Groupb26"
        Me.Groupb26.Size = New System.Drawing.Size(380, 196)
        Me.Groupb26.TabIndex = 166
        Me.Groupb26.TabStop = False
        Me.Groupb26.Text = Nothing
        '
        'Control_informacion_P07_01
        '
        Me.Control_informacion_P07_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P07_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P07_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P07_01.Name = "Control_informacion_P07_01"
        Me.Control_informacion_P07_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P07_01.TabIndex = 75
        '
        'Radio_P07_02_Si
        '
        Me.Radio_P07_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_02_Si.Checked = True
        Me.Radio_P07_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_02_Si.Location = New System.Drawing.Point(16, 156)
        Me.Radio_P07_02_Si.Name = "Radio_P07_02_Si"
        Me.Radio_P07_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_02_Si.TabIndex = 0
        Me.Radio_P07_02_Si.TabStop = True
        Me.Radio_P07_02_Si.Tag = "1"
        Me.Radio_P07_02_Si.Text = "Si"
        '
        'Radio_P07_02_No
        '
        Me.Radio_P07_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_02_No.Location = New System.Drawing.Point(16, 172)
        Me.Radio_P07_02_No.Name = "Radio_P07_02_No"
        Me.Radio_P07_02_No.sAdvertencia = "Control_advertencia_P07_02"
        Me.Radio_P07_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_02_No.TabIndex = 1
        Me.Radio_P07_02_No.Tag = "2"
        Me.Radio_P07_02_No.Text = "No"
        '
        'Control_advertencia_P07_02
        '
        Me.Control_advertencia_P07_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P07_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P07_02.Location = New System.Drawing.Point(352, 168)
        Me.Control_advertencia_P07_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P07_02.Name = "Control_advertencia_P07_02"
        Me.Control_advertencia_P07_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P07_02.TabIndex = 74
        Me.Control_advertencia_P07_02.Visible = False
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(344, 46)
        Me.Label22.TabIndex = 73
        Me.Label22.Text = "¿En los locales con extracción compartimentados se dispondrán  la abertura de ext" & _
            "racción en el compartimento más contaminado? (apartado 3.1.1.1.f del HS3)"
        '
        'Panel_DB_HS3_08
        '
        Me.Panel_DB_HS3_08.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_08.Controls.Add(Me.Label23)
        Me.Panel_DB_HS3_08.Controls.Add(Me.Groupb24)
        Me.Panel_DB_HS3_08.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_08.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS3_08.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_08.Name = "Panel_DB_HS3_08"
        Me.Panel_DB_HS3_08.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_08.TabIndex = 517
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(5, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(807, 40)
        Me.Label23.TabIndex = 128
        Me.Label23.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb24
        '
        Me.Groupb24.BackColor = System.Drawing.Color.White
        Me.Groupb24.BorderColor = System.Drawing.Color.Black
        Me.Groupb24.Controls.Add(Me.Groupb27)
        Me.Groupb24.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb24.Location = New System.Drawing.Point(4, 60)
        Me.Groupb24.Name = "Groupb24"
        Me.Groupb24.Size = New System.Drawing.Size(809, 456)
        Me.Groupb24.TabIndex = 139
        Me.Groupb24.TabStop = False
        Me.Groupb24.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        '
        'Groupb27
        '
        Me.Groupb27.BackColor = System.Drawing.Color.White
        Me.Groupb27.BorderColor = System.Drawing.Color.Black
        Me.Groupb27.Controls.Add(Me.Ctrl_imagen_P08_01)
        Me.Groupb27.Controls.Add(Me.TPanel_P08_02)
        Me.Groupb27.Controls.Add(Me.TPanel_P08_02_01)
        Me.Groupb27.Controls.Add(Me.TPanel_P08_01)
        Me.Groupb27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb27.Location = New System.Drawing.Point(4, 22)
        Me.Groupb27.Name = "Groupb27"
        Me.Groupb27.Size = New System.Drawing.Size(801, 430)
        Me.Groupb27.TabIndex = 167
        Me.Groupb27.TabStop = False
        Me.Groupb27.Text = "Viviendas (3.1.1)"
        '
        'Ctrl_imagen_P08_01
        '
        Me.Ctrl_imagen_P08_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P08_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P08_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P08_01.Location = New System.Drawing.Point(418, 28)
        Me.Ctrl_imagen_P08_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P08_01.Name = "Ctrl_imagen_P08_01"
        Me.Ctrl_imagen_P08_01.Size = New System.Drawing.Size(378, 211)
        Me.Ctrl_imagen_P08_01.TabIndex = 191
        Me.Ctrl_imagen_P08_01.Titulo = "Figura 3.1 Ejemplos de ventilación en el interior de las viviendas"
        Me.Ctrl_imagen_P08_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'TPanel_P08_02
        '
        Me.TPanel_P08_02.Alto_fijo = 181
        Me.TPanel_P08_02.Ancho_fijo = 378
        Me.TPanel_P08_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_02.Controls.Add(Me.Groupb34)
        Me.TPanel_P08_02.DATO10 = Nothing
        Me.TPanel_P08_02.DATO11 = Nothing
        Me.TPanel_P08_02.DATO11a = Nothing
        Me.TPanel_P08_02.DATO12 = Nothing
        Me.TPanel_P08_02.DATO3 = Nothing
        Me.TPanel_P08_02.DATO8 = Nothing
        Me.TPanel_P08_02.DATO9 = Nothing
        Me.TPanel_P08_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P08_02.Location = New System.Drawing.Point(5, 244)
        Me.TPanel_P08_02.Name = "TPanel_P08_02"
        Me.TPanel_P08_02.Size = New System.Drawing.Size(378, 181)
        Me.TPanel_P08_02.TabIndex = 190
        '
        'Groupb34
        '
        Me.Groupb34.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb34.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb34.Controls.Add(Me.Control_informacion_P08_01)
        Me.Groupb34.Controls.Add(Me.Control_advertencia_P08_02)
        Me.Groupb34.Controls.Add(Me.Radio_P08_02_Si)
        Me.Groupb34.Controls.Add(Me.Radio_P08_02_No)
        Me.Groupb34.Controls.Add(Me.Label26)
        Me.Groupb34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb34.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb34.Name = "Groupb34"
        Me.Groupb34.Size = New System.Drawing.Size(380, 190)
        Me.Groupb34.TabIndex = 166
        Me.Groupb34.TabStop = False
        Me.Groupb34.Text = Nothing
        '
        'Control_informacion_P08_01
        '
        Me.Control_informacion_P08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P08_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P08_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P08_01.Name = "Control_informacion_P08_01"
        Me.Control_informacion_P08_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P08_01.TabIndex = 77
        '
        'Control_advertencia_P08_02
        '
        Me.Control_advertencia_P08_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_02.Location = New System.Drawing.Point(352, 162)
        Me.Control_advertencia_P08_02.mensaxe = "ADVERTENCIA: ""Debe disponerse del sistema adicional""."
        Me.Control_advertencia_P08_02.Name = "Control_advertencia_P08_02"
        Me.Control_advertencia_P08_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P08_02.TabIndex = 76
        Me.Control_advertencia_P08_02.Visible = False
        '
        'Radio_P08_02_Si
        '
        Me.Radio_P08_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_02_Si.Checked = True
        Me.Radio_P08_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_02_Si.Location = New System.Drawing.Point(16, 150)
        Me.Radio_P08_02_Si.Name = "Radio_P08_02_Si"
        Me.Radio_P08_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_02_Si.sPanel = "TPanel_P08_02_01"
        Me.Radio_P08_02_Si.TabIndex = 0
        Me.Radio_P08_02_Si.TabStop = True
        Me.Radio_P08_02_Si.Tag = "1"
        Me.Radio_P08_02_Si.Text = "Si"
        '
        'Radio_P08_02_No
        '
        Me.Radio_P08_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_02_No.Location = New System.Drawing.Point(16, 166)
        Me.Radio_P08_02_No.Name = "Radio_P08_02_No"
        Me.Radio_P08_02_No.sAdvertencia = "Control_advertencia_P08_02"
        Me.Radio_P08_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_02_No.TabIndex = 1
        Me.Radio_P08_02_No.Tag = "2"
        Me.Radio_P08_02_No.Text = "No"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 12)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(344, 122)
        Me.Label26.TabIndex = 73
        Me.Label26.Text = "Las cocinas deben disponer de un sistema adicional específico de ventilación con e" & _
            "xtracción mecánica para los vapores y los contaminantes de la cocción. Para ello " & _
            "¿Se dispondrá un extractor conectado a un conducto de extracción independiente d" & _
            "e los de la ventilación general de la vivienda que no puede utilizarse para la e" & _
            "xtracción de aire de locales de otro uso?"
        '
        'TPanel_P08_02_01
        '
        Me.TPanel_P08_02_01.Alto_fijo = 181
        Me.TPanel_P08_02_01.Ancho_fijo = 378
        Me.TPanel_P08_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_02_01.Controls.Add(Me.Groupb30)
        Me.TPanel_P08_02_01.DATO10 = Nothing
        Me.TPanel_P08_02_01.DATO11 = Nothing
        Me.TPanel_P08_02_01.DATO11a = Nothing
        Me.TPanel_P08_02_01.DATO12 = Nothing
        Me.TPanel_P08_02_01.DATO3 = Nothing
        Me.TPanel_P08_02_01.DATO8 = Nothing
        Me.TPanel_P08_02_01.DATO9 = Nothing
        Me.TPanel_P08_02_01.Location = New System.Drawing.Point(418, 244)
        Me.TPanel_P08_02_01.Name = "TPanel_P08_02_01"
        Me.TPanel_P08_02_01.Size = New System.Drawing.Size(378, 181)
        Me.TPanel_P08_02_01.TabIndex = 189
        '
        'Groupb30
        '
        Me.Groupb30.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb30.Controls.Add(Me.TPanel_P08_02_01_01)
        Me.Groupb30.Controls.Add(Me.Radio_P08_02_Si_01_Si)
        Me.Groupb30.Controls.Add(Me.Radio_P08_02_Si_01_No)
        Me.Groupb30.Controls.Add(Me.Label25)
        Me.Groupb30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb30.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb30.Name = "Groupb30"
        Me.Groupb30.Size = New System.Drawing.Size(380, 190)
        Me.Groupb30.TabIndex = 166
        Me.Groupb30.TabStop = False
        Me.Groupb30.Text = Nothing
        '
        'TPanel_P08_02_01_01
        '
        Me.TPanel_P08_02_01_01.Alto_fijo = 107
        Me.TPanel_P08_02_01_01.Ancho_fijo = 358
        Me.TPanel_P08_02_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_02_01_01.Controls.Add(Me.Groupb31)
        Me.TPanel_P08_02_01_01.DATO10 = Nothing
        Me.TPanel_P08_02_01_01.DATO11 = Nothing
        Me.TPanel_P08_02_01_01.DATO11a = Nothing
        Me.TPanel_P08_02_01_01.DATO12 = Nothing
        Me.TPanel_P08_02_01_01.DATO3 = Nothing
        Me.TPanel_P08_02_01_01.DATO8 = Nothing
        Me.TPanel_P08_02_01_01.DATO9 = Nothing
        Me.TPanel_P08_02_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P08_02_01_01.Location = New System.Drawing.Point(18, 54)
        Me.TPanel_P08_02_01_01.Name = "TPanel_P08_02_01_01"
        Me.TPanel_P08_02_01_01.Size = New System.Drawing.Size(358, 107)
        Me.TPanel_P08_02_01_01.TabIndex = 171
        Me.TPanel_P08_02_01_01.Visible = False
        '
        'Groupb31
        '
        Me.Groupb31.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb31.Controls.Add(Me.Control_advertencia_P08_03)
        Me.Groupb31.Controls.Add(Me.Label24)
        Me.Groupb31.Controls.Add(Me.Radio_P08_02_Si_01_Si_01_Si)
        Me.Groupb31.Controls.Add(Me.Radio_P08_02_Si_01_Si_01_No)
        Me.Groupb31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb31.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb31.Name = "Groupb31"
        Me.Groupb31.Size = New System.Drawing.Size(360, 116)
        Me.Groupb31.TabIndex = 166
        Me.Groupb31.TabStop = False
        Me.Groupb31.Text = Nothing
        '
        'Control_advertencia_P08_03
        '
        Me.Control_advertencia_P08_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_03.Location = New System.Drawing.Point(332, 88)
        Me.Control_advertencia_P08_03.mensaxe = "ADVERTENCIA: ""Debe dotarse de los sistemas indicados""."
        Me.Control_advertencia_P08_03.Name = "Control_advertencia_P08_03"
        Me.Control_advertencia_P08_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P08_03.TabIndex = 75
        Me.Control_advertencia_P08_03.Visible = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(328, 60)
        Me.Label24.TabIndex = 73
        Me.Label24.Text = "¿Cada uno de éstos estará dotado de una válvula automática que mantenga abierta su" & _
            " conexión con el conducto sólo cuando esté funcionando o de cualquier otro sistem" & _
            "a antirrevoco?"
        '
        'Radio_P08_02_Si_01_Si_01_Si
        '
        Me.Radio_P08_02_Si_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_02_Si_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_02_Si_01_Si_01_Si.Checked = True
        Me.Radio_P08_02_Si_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_02_Si_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_02_Si_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P08_02_Si_01_Si_01_Si.Name = "Radio_P08_02_Si_01_Si_01_Si"
        Me.Radio_P08_02_Si_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_02_Si_01_Si_01_Si.TabIndex = 0
        Me.Radio_P08_02_Si_01_Si_01_Si.TabStop = True
        Me.Radio_P08_02_Si_01_Si_01_Si.Tag = "1"
        Me.Radio_P08_02_Si_01_Si_01_Si.Text = "Si"
        '
        'Radio_P08_02_Si_01_Si_01_No
        '
        Me.Radio_P08_02_Si_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_02_Si_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_02_Si_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_02_Si_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_02_Si_01_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P08_02_Si_01_Si_01_No.Name = "Radio_P08_02_Si_01_Si_01_No"
        Me.Radio_P08_02_Si_01_Si_01_No.sAdvertencia = "Control_advertencia_P08_03"
        Me.Radio_P08_02_Si_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_02_Si_01_Si_01_No.TabIndex = 1
        Me.Radio_P08_02_Si_01_Si_01_No.Tag = "2"
        Me.Radio_P08_02_Si_01_Si_01_No.Text = "No"
        '
        'Radio_P08_02_Si_01_Si
        '
        Me.Radio_P08_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_02_Si_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P08_02_Si_01_Si.Name = "Radio_P08_02_Si_01_Si"
        Me.Radio_P08_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_02_Si_01_Si.sPanel = "TPanel_P08_02_01_01"
        Me.Radio_P08_02_Si_01_Si.TabIndex = 0
        Me.Radio_P08_02_Si_01_Si.Tag = "1"
        Me.Radio_P08_02_Si_01_Si.Text = "Si"
        '
        'Radio_P08_02_Si_01_No
        '
        Me.Radio_P08_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_02_Si_01_No.Checked = True
        Me.Radio_P08_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_02_Si_01_No.Location = New System.Drawing.Point(16, 166)
        Me.Radio_P08_02_Si_01_No.Name = "Radio_P08_02_Si_01_No"
        Me.Radio_P08_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_02_Si_01_No.TabIndex = 1
        Me.Radio_P08_02_Si_01_No.TabStop = True
        Me.Radio_P08_02_Si_01_No.Tag = "2"
        Me.Radio_P08_02_Si_01_No.Text = "No"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(342, 16)
        Me.Label25.TabIndex = 73
        Me.Label25.Text = "¿Ese conducto será compartido por varios extractores?"
        '
        'TPanel_P08_01
        '
        Me.TPanel_P08_01.Alto_fijo = 211
        Me.TPanel_P08_01.Ancho_fijo = 378
        Me.TPanel_P08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_01.Controls.Add(Me.Groupb35)
        Me.TPanel_P08_01.DATO10 = Nothing
        Me.TPanel_P08_01.DATO11 = Nothing
        Me.TPanel_P08_01.DATO11a = Nothing
        Me.TPanel_P08_01.DATO12 = Nothing
        Me.TPanel_P08_01.DATO3 = Nothing
        Me.TPanel_P08_01.DATO8 = Nothing
        Me.TPanel_P08_01.DATO9 = Nothing
        Me.TPanel_P08_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P08_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P08_01.Name = "TPanel_P08_01"
        Me.TPanel_P08_01.Size = New System.Drawing.Size(378, 211)
        Me.TPanel_P08_01.TabIndex = 182
        '
        'Groupb35
        '
        Me.Groupb35.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb35.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb35.Controls.Add(Me.Radio_P08_01_Si)
        Me.Groupb35.Controls.Add(Me.Radio_P08_01_No)
        Me.Groupb35.Controls.Add(Me.Control_advertencia_P08_01)
        Me.Groupb35.Controls.Add(Me.Label29)
        Me.Groupb35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb35.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb35.Name = "Groupb35"
        Me.Groupb35.Size = New System.Drawing.Size(380, 220)
        Me.Groupb35.TabIndex = 166
    End Sub
End Class
