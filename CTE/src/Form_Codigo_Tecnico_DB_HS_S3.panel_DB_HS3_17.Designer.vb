Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))
        '
        'Control_advertencia_P16_03
        '
        Me.Control_advertencia_P16_03.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P16_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P16_03.Name = "Control_advertencia_P16_03"
        Me.Control_advertencia_P16_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P16_03.TabIndex = 74
        Me.Control_advertencia_P16_03.Visible = False
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(8, 12)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(340, 44)
        Me.Label68.TabIndex = 73
        Me.Label68.Text = "Las aberturas de admisión y extracción, se comunicarán directamente con el exteri" & _
            "or y la separación vertical entre ellas será  como mínimo 1,5 m.?"
        '
        'TPanel_P16_03
        '
        Me.TPanel_P16_03.Alto_fijo = 91
        Me.TPanel_P16_03.Ancho_fijo = 378
        Me.TPanel_P16_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P16_03.Controls.Add(Me.Groupb78)
        Me.TPanel_P16_03.DATO10 = Nothing
        Me.TPanel_P16_03.DATO11 = Nothing
        Me.TPanel_P16_03.DATO11a = Nothing
        Me.TPanel_P16_03.DATO12 = Nothing
        Me.TPanel_P16_03.DATO3 = Nothing
        Me.TPanel_P16_03.DATO8 = Nothing
        Me.TPanel_P16_03.DATO9 = Nothing
        Me.TPanel_P16_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P16_03.Location = New System.Drawing.Point(5, 334)
        Me.TPanel_P16_03.Name = "TPanel_P16_03"
        Me.TPanel_P16_03.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P16_03.TabIndex = 185
        '
        'Groupb78
        '
        Me.Groupb78.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb78.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb78.Controls.Add(Me.Radio_P16_03_Si)
        Me.Groupb78.Controls.Add(Me.Radio_P16_03_No)
        Me.Groupb78.Controls.Add(Me.Label69)
        Me.Groupb78.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb78.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb78.Name = "Groupb78"
        Me.Groupb78.Size = New System.Drawing.Size(380, 100)
        Me.Groupb78.TabIndex = 166
        Me.Groupb78.TabStop = False
        Me.Groupb78.Text = Nothing
        '
        'Radio_P16_03_Si
        '
        Me.Radio_P16_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P16_03_Si.Name = "Radio_P16_03_Si"
        Me.Radio_P16_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_03_Si.sPanel = "TPanel_P16_03_01"
        Me.Radio_P16_03_Si.TabIndex = 0
        Me.Radio_P16_03_Si.Tag = "1"
        Me.Radio_P16_03_Si.Text = "Si"
        '
        'Radio_P16_03_No
        '
        Me.Radio_P16_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_03_No.Checked = True
        Me.Radio_P16_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P16_03_No.Name = "Radio_P16_03_No"
        Me.Radio_P16_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_03_No.TabIndex = 1
        Me.Radio_P16_03_No.TabStop = True
        Me.Radio_P16_03_No.Tag = "2"
        Me.Radio_P16_03_No.Text = "No"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(8, 12)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(342, 44)
        Me.Label69.TabIndex = 73
        Me.Label69.Text = "¿Los trasteros se ventilan independientemente de la zona común a través de sus ab" & _
            "erturas de admisión y extracción? (apartado 3.1.3.1.3 del HS3)"
        '
        'TPanel_P16_02_01
        '
        Me.TPanel_P16_02_01.Alto_fijo = 91
        Me.TPanel_P16_02_01.Ancho_fijo = 378
        Me.TPanel_P16_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P16_02_01.Controls.Add(Me.Groupb80)
        Me.TPanel_P16_02_01.DATO10 = Nothing
        Me.TPanel_P16_02_01.DATO11 = Nothing
        Me.TPanel_P16_02_01.DATO11a = Nothing
        Me.TPanel_P16_02_01.DATO12 = Nothing
        Me.TPanel_P16_02_01.DATO3 = Nothing
        Me.TPanel_P16_02_01.DATO8 = Nothing
        Me.TPanel_P16_02_01.DATO9 = Nothing
        Me.TPanel_P16_02_01.Location = New System.Drawing.Point(418, 238)
        Me.TPanel_P16_02_01.Name = "TPanel_P16_02_01"
        Me.TPanel_P16_02_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P16_02_01.TabIndex = 183
        Me.TPanel_P16_02_01.Visible = False
        '
        'Groupb80
        '
        Me.Groupb80.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb80.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb80.Controls.Add(Me.Radio_P16_02_Si_01_Si)
        Me.Groupb80.Controls.Add(Me.Radio_P16_02_Si_01_No)
        Me.Groupb80.Controls.Add(Me.Control_advertencia_P16_02)
        Me.Groupb80.Controls.Add(Me.Label71)
        Me.Groupb80.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb80.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb80.Name = "Groupb80"
        Me.Groupb80.Size = New System.Drawing.Size(380, 100)
        Me.Groupb80.TabIndex = 166
        Me.Groupb80.TabStop = False
        Me.Groupb80.Text = Nothing
        '
        'Radio_P16_02_Si_01_Si
        '
        Me.Radio_P16_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_02_Si_01_Si.Checked = True
        Me.Radio_P16_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P16_02_Si_01_Si.Name = "Radio_P16_02_Si_01_Si"
        Me.Radio_P16_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_02_Si_01_Si.TabIndex = 0
        Me.Radio_P16_02_Si_01_Si.TabStop = True
        Me.Radio_P16_02_Si_01_Si.Tag = "1"
        Me.Radio_P16_02_Si_01_Si.Text = "Si"
        '
        'Radio_P16_02_Si_01_No
        '
        Me.Radio_P16_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P16_02_Si_01_No.Name = "Radio_P16_02_Si_01_No"
        Me.Radio_P16_02_Si_01_No.sAdvertencia = "Control_advertencia_P16_02"
        Me.Radio_P16_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_02_Si_01_No.TabIndex = 1
        Me.Radio_P16_02_Si_01_No.Tag = "2"
        Me.Radio_P16_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P16_02
        '
        Me.Control_advertencia_P16_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P16_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P16_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P16_02.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P16_02.mensaxe = "ADVERTENCIA: ""Deben disponerse esas aberturas""."
        Me.Control_advertencia_P16_02.Name = "Control_advertencia_P16_02"
        Me.Control_advertencia_P16_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P16_02.TabIndex = 74
        Me.Control_advertencia_P16_02.Visible = False
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(8, 12)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(344, 44)
        Me.Label71.TabIndex = 73
        Me.Label71.Text = "¿La partición situada entre cada trastero y la zona común dispondrá al menos de d" & _
            "os aberturas de paso separadas verticalmente 1,5 m como mínimo?"
        '
        'TPanel_P16_01
        '
        Me.TPanel_P16_01.Alto_fijo = 205
        Me.TPanel_P16_01.Ancho_fijo = 378
        Me.TPanel_P16_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P16_01.Controls.Add(Me.Groupb81)
        Me.TPanel_P16_01.DATO10 = Nothing
        Me.TPanel_P16_01.DATO11 = Nothing
        Me.TPanel_P16_01.DATO11a = Nothing
        Me.TPanel_P16_01.DATO12 = Nothing
        Me.TPanel_P16_01.DATO3 = Nothing
        Me.TPanel_P16_01.DATO8 = Nothing
        Me.TPanel_P16_01.DATO9 = Nothing
        Me.TPanel_P16_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P16_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P16_01.Name = "TPanel_P16_01"
        Me.TPanel_P16_01.Size = New System.Drawing.Size(378, 205)
        Me.TPanel_P16_01.TabIndex = 182
        '
        'Groupb81
        '
        Me.Groupb81.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb81.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb81.Controls.Add(Me.Control_informacion_P16_01)
        Me.Groupb81.Controls.Add(Me.Radio_P16_01_Si)
        Me.Groupb81.Controls.Add(Me.Radio_P16_01_No)
        Me.Groupb81.Controls.Add(Me.Control_advertencia_P16_01)
        Me.Groupb81.Controls.Add(Me.Label72)
        Me.Groupb81.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb81.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb81.Name = "Groupb81"
        Me.Groupb81.Size = New System.Drawing.Size(380, 214)
        Me.Groupb81.TabIndex = 166
        Me.Groupb81.TabStop = False
        Me.Groupb81.Text = Nothing
        '
        'Control_informacion_P16_01
        '
        Me.Control_informacion_P16_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P16_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P16_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P16_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P16_01.Name = "Control_informacion_P16_01"
        Me.Control_informacion_P16_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P16_01.TabIndex = 75
        '
        'Radio_P16_01_Si
        '
        Me.Radio_P16_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_01_Si.Checked = True
        Me.Radio_P16_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_01_Si.Location = New System.Drawing.Point(16, 174)
        Me.Radio_P16_01_Si.Name = "Radio_P16_01_Si"
        Me.Radio_P16_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_01_Si.TabIndex = 0
        Me.Radio_P16_01_Si.TabStop = True
        Me.Radio_P16_01_Si.Tag = "1"
        Me.Radio_P16_01_Si.Text = "Si"
        '
        'Radio_P16_01_No
        '
        Me.Radio_P16_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_01_No.Location = New System.Drawing.Point(16, 190)
        Me.Radio_P16_01_No.Name = "Radio_P16_01_No"
        Me.Radio_P16_01_No.sAdvertencia = "Control_advertencia_P16_01"
        Me.Radio_P16_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_01_No.TabIndex = 1
        Me.Radio_P16_01_No.Tag = "2"
        Me.Radio_P16_01_No.Text = "No"
        '
        'Control_advertencia_P16_01
        '
        Me.Control_advertencia_P16_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P16_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P16_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P16_01.Location = New System.Drawing.Point(352, 186)
        Me.Control_advertencia_P16_01.mensaxe = "ADVERTENCIA: ""Deben  disponerse esas aberturas""."
        Me.Control_advertencia_P16_01.Name = "Control_advertencia_P16_01"
        Me.Control_advertencia_P16_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P16_01.TabIndex = 74
        Me.Control_advertencia_P16_01.Visible = False
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(8, 12)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(342, 60)
        Me.Label72.TabIndex = 73
        Me.Label72.Text = "¿Se dispondrán aberturas mixtas en la zona común al menos en dos partes opuestas d" & _
            "el cerramiento, de tal forma que ningún punto de la zona diste más de 15 m de la" & _
            " abertura más próxima? (apartado 3.1.3.1.1 del HS3)"
        '
        'TPanel_P16_02
        '
        Me.TPanel_P16_02.Alto_fijo = 91
        Me.TPanel_P16_02.Ancho_fijo = 378
        Me.TPanel_P16_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P16_02.Controls.Add(Me.Groupb82)
        Me.TPanel_P16_02.DATO10 = Nothing
        Me.TPanel_P16_02.DATO11 = Nothing
        Me.TPanel_P16_02.DATO11a = Nothing
        Me.TPanel_P16_02.DATO12 = Nothing
        Me.TPanel_P16_02.DATO3 = Nothing
        Me.TPanel_P16_02.DATO8 = Nothing
        Me.TPanel_P16_02.DATO9 = Nothing
        Me.TPanel_P16_02.Location = New System.Drawing.Point(5, 238)
        Me.TPanel_P16_02.Name = "TPanel_P16_02"
        Me.TPanel_P16_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P16_02.TabIndex = 179
        '
        'Groupb82
        '
        Me.Groupb82.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb82.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb82.Controls.Add(Me.Radio_P16_02_Si)
        Me.Groupb82.Controls.Add(Me.Radio_P16_02_No)
        Me.Groupb82.Controls.Add(Me.Label74)
        Me.Groupb82.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb82.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb82.Name = "Groupb82"
        Me.Groupb82.Size = New System.Drawing.Size(380, 100)
        Me.Groupb82.TabIndex = 166
        Me.Groupb82.TabStop = False
        Me.Groupb82.Text = Nothing
        '
        'Radio_P16_02_Si
        '
        Me.Radio_P16_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P16_02_Si.Name = "Radio_P16_02_Si"
        Me.Radio_P16_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_02_Si.sPanel = "TPanel_P16_02_01"
        Me.Radio_P16_02_Si.TabIndex = 0
        Me.Radio_P16_02_Si.Tag = "1"
        Me.Radio_P16_02_Si.Text = "Si"
        '
        'Radio_P16_02_No
        '
        Me.Radio_P16_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_02_No.Checked = True
        Me.Radio_P16_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P16_02_No.Name = "Radio_P16_02_No"
        Me.Radio_P16_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_02_No.TabIndex = 1
        Me.Radio_P16_02_No.TabStop = True
        Me.Radio_P16_02_No.Tag = "2"
        Me.Radio_P16_02_No.Text = "No"
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(8, 12)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(342, 44)
        Me.Label74.TabIndex = 73
        Me.Label74.Text = "¿Los trasteros se ventilan a través de la zona común? (apartado 3.1.3.1.2 del HS3" & _
            ")"
        '
        'Panel_DB_HS3_17
        '
        Me.Panel_DB_HS3_17.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_17.Controls.Add(Me.Label70)
        Me.Panel_DB_HS3_17.Controls.Add(Me.Groupb79)
        Me.Panel_DB_HS3_17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS3_17.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_17.Name = "Panel_DB_HS3_17"
        Me.Panel_DB_HS3_17.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_17.TabIndex = 526
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.White
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(5, 8)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(807, 40)
        Me.Label70.TabIndex = 128
        Me.Label70.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb79
        '
        Me.Groupb79.BackColor = System.Drawing.Color.White
        Me.Groupb79.BorderColor = System.Drawing.Color.Black
        Me.Groupb79.Controls.Add(Me.Groupb83)
        Me.Groupb79.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb79.Location = New System.Drawing.Point(4, 60)
        Me.Groupb79.Name = "Groupb79"
        Me.Groupb79.Size = New System.Drawing.Size(809, 456)
        Me.Groupb79.TabIndex = 139
        Me.Groupb79.TabStop = False
        Me.Groupb79.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        '
        'Groupb83
        '
        Me.Groupb83.BackColor = System.Drawing.Color.White
        Me.Groupb83.BorderColor = System.Drawing.Color.Black
        Me.Groupb83.Controls.Add(Me.Ctrl_imagen_P17_01)
        Me.Groupb83.Controls.Add(Me.TPanel_P17_01_02)
        Me.Groupb83.Controls.Add(Me.TPanel_P17_01_01)
        Me.Groupb83.Controls.Add(Me.TPanel_P17_02_01)
        Me.Groupb83.Controls.Add(Me.TPanel_P17_02)
        Me.Groupb83.Controls.Add(Me.TPanel_P17_01)
        Me.Groupb83.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb83.Location = New System.Drawing.Point(4, 22)
        Me.Groupb83.Name = "Groupb83"
        Me.Groupb83.Size = New System.Drawing.Size(801, 430)
        Me.Groupb83.TabIndex = 167
        Me.Groupb83.TabStop = False
        Me.Groupb83.Text = "Trasteros (artículo 3.1.3) (3.1.3.2 Medios de ventilación híbrida)"
        '
        'Ctrl_imagen_P17_01
        '
        Me.Ctrl_imagen_P17_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P17_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P17_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P17_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P17_01.Location = New System.Drawing.Point(5, 192)
        Me.Ctrl_imagen_P17_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P17_01.Name = "Ctrl_imagen_P17_01"
        Me.Ctrl_imagen_P17_01.Size = New System.Drawing.Size(378, 232)
        Me.Ctrl_imagen_P17_01.TabIndex = 190
        Me.Ctrl_imagen_P17_01.Titulo = "Figura 3.2 Ejemplos de tipos de ventilación en trasteros"
        Me.Ctrl_imagen_P17_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'TPanel_P17_01_02
        '
        Me.TPanel_P17_01_02.Alto_fijo = 77
        Me.TPanel_P17_01_02.Ancho_fijo = 378
        Me.TPanel_P17_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_01_02.Controls.Add(Me.Groupb90)
        Me.TPanel_P17_01_02.DATO10 = Nothing
        Me.TPanel_P17_01_02.DATO11 = Nothing
        Me.TPanel_P17_01_02.DATO11a = Nothing
        Me.TPanel_P17_01_02.DATO12 = Nothing
        Me.TPanel_P17_01_02.DATO3 = Nothing
        Me.TPanel_P17_01_02.DATO8 = Nothing
        Me.TPanel_P17_01_02.DATO9 = Nothing
        Me.TPanel_P17_01_02.Location = New System.Drawing.Point(418, 192)
        Me.TPanel_P17_01_02.Name = "TPanel_P17_01_02"
        Me.TPanel_P17_01_02.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P17_01_02.TabIndex = 188
        Me.TPanel_P17_01_02.Visible = False
        '
        'Groupb90
        '
        Me.Groupb90.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb90.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb90.Controls.Add(Me.Control_informacion_P17_02)
        Me.Groupb90.Controls.Add(Me.Radio_P17_01_Si_02_Si)
        Me.Groupb90.Controls.Add(Me.Radio_P17_01_Si_02_No)
        Me.Groupb90.Controls.Add(Me.Control_advertencia_P17_02)
        Me.Groupb90.Controls.Add(Me.Label81)
        Me.Groupb90.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb90.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb90.Name = "Groupb90"
        Me.Groupb90.Size = New System.Drawing.Size(380, 86)
        Me.Groupb90.TabIndex = 166
        Me.Groupb90.TabStop = False
        Me.Groupb90.Text = Nothing
        '
        'Control_informacion_P17_02
        '
        Me.Control_informacion_P17_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P17_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P17_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P17_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P17_02.Name = "Control_informacion_P17_02"
        Me.Control_informacion_P17_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P17_02.TabIndex = 75
        '
        'Radio_P17_01_Si_02_Si
        '
        Me.Radio_P17_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si_02_Si.Checked = True
        Me.Radio_P17_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_Si_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P17_01_Si_02_Si.Name = "Radio_P17_01_Si_02_Si"
        Me.Radio_P17_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_01_Si_02_Si.TabIndex = 0
        Me.Radio_P17_01_Si_02_Si.TabStop = True
        Me.Radio_P17_01_Si_02_Si.Tag = "1"
        Me.Radio_P17_01_Si_02_Si.Text = "Si"
        '
        'Radio_P17_01_Si_02_No
        '
        Me.Radio_P17_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_Si_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P17_01_Si_02_No.Name = "Radio_P17_01_Si_02_No"
        Me.Radio_P17_01_Si_02_No.sAdvertencia = "Control_advertencia_P17_02"
        Me.Radio_P17_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_01_Si_02_No.TabIndex = 1
        Me.Radio_P17_01_Si_02_No.Tag = "2"
        Me.Radio_P17_01_Si_02_No.Text = "No"
        '
        'Control_advertencia_P17_02
        '
        Me.Control_advertencia_P17_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P17_02.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P17_02.mensaxe = "ADVERTENCIA: ""Deben disponer de aberturas de paso (apartado 3.1.3.2.1 del HS3)""."
        Me.Control_advertencia_P17_02.Name = "Control_advertencia_P17_02"
        Me.Control_advertencia_P17_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P17_02.TabIndex = 74
        Me.Control_advertencia_P17_02.Visible = False
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(8, 12)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(344, 30)
        Me.Label81.TabIndex = 73
        Me.Label81.Text = "¿Las particiones situadas entre la zona común y los trasteros dispondrán de abertu" & _
            "ras de paso?"
        '
        'TPanel_P17_01_01
        '
        Me.TPanel_P17_01_01.Alto_fijo = 77
        Me.TPanel_P17_01_01.Ancho_fijo = 378
        Me.TPanel_P17_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_01_01.Controls.Add(Me.Groupb89)
        Me.TPanel_P17_01_01.DATO10 = Nothing
        Me.TPanel_P17_01_01.DATO11 = Nothing
        Me.TPanel_P17_01_01.DATO11a = Nothing
        Me.TPanel_P17_01_01.DATO12 = Nothing
        Me.TPanel_P17_01_01.DATO3 = Nothing
        Me.TPanel_P17_01_01.DATO8 = Nothing
        Me.TPanel_P17_01_01.DATO9 = Nothing
        Me.TPanel_P17_01_01.Location = New System.Drawing.Point(418, 110)
        Me.TPanel_P17_01_01.Name = "TPanel_P17_01_01"
        Me.TPanel_P17_01_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P17_01_01.TabIndex = 187
        Me.TPanel_P17_01_01.Visible = False
        '
        'Groupb89
        '
        Me.Groupb89.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb89.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb89.Controls.Add(Me.Control_informacion_P17_01)
        Me.Groupb89.Controls.Add(Me.Radio_P17_01_Si_01_Si)
        Me.Groupb89.Controls.Add(Me.Radio_P17_01_Si_01_No)
        Me.Groupb89.Controls.Add(Me.Control_advertencia_P17_01)
        Me.Groupb89.Controls.Add(Me.Label80)
        Me.Groupb89.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb89.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb89.Name = "Groupb89"
        Me.Groupb89.Size = New System.Drawing.Size(380, 86)
        Me.Groupb89.TabIndex = 166
        Me.Groupb89.TabStop = False
        Me.Groupb89.Text = Nothing
        '
        'Control_informacion_P17_01
        '
        Me.Control_informacion_P17_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P17_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P17_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P17_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P17_01.Name = "Control_informacion_P17_01"
        Me.Control_informacion_P17_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P17_01.TabIndex = 75
        '
        'Radio_P17_01_Si_01_Si
        '
        Me.Radio_P17_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si_01_Si.Checked = True
        Me.Radio_P17_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P17_01_Si_01_Si.Name = "Radio_P17_01_Si_01_Si"
        Me.Radio_P17_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_01_Si_01_Si.TabIndex = 0
        Me.Radio_P17_01_Si_01_Si.TabStop = True
        Me.Radio_P17_01_Si_01_Si.Tag = "1"
        Me.Radio_P17_01_Si_01_Si.Text = "Si"
        '
        'Radio_P17_01_Si_01_No
        '
        Me.Radio_P17_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P17_01_Si_01_No.Name = "Radio_P17_01_Si_01_No"
        Me.Radio_P17_01_Si_01_No.sAdvertencia = "Control_advertencia_P17_01"
        Me.Radio_P17_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_01_Si_01_No.TabIndex = 1
        Me.Radio_P17_01_Si_01_No.Tag = "2"
        Me.Radio_P17_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P17_01
        '
        Me.Control_advertencia_P17_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P17_01.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P17_01.mensaxe = "ADVERTENCIA: ""La extracción debe situarse en la zona común (apartado 3.1.3.2.1 del" & _
            " HS3)""."
        Me.Control_advertencia_P17_01.Name = "Control_advertencia_P17_01"
        Me.Control_advertencia_P17_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P17_01.TabIndex = 74
        Me.Control_advertencia_P17_01.Visible = False
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(8, 12)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(344, 30)
        Me.Label80.TabIndex = 73
        Me.Label80.Text = "¿En estos trasteros ventilados a través de la zona común, la extracción se situará" & _
            " en la zona común?"
        '
        'TPanel_P17_02_01
        '
        Me.TPanel_P17_02_01.Alto_fijo = 77
        Me.TPanel_P17_02_01.Ancho_fijo = 378
        Me.TPanel_P17_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_02_01.Controls.Add(Me.Groupb84)
        Me.TPanel_P17_02_01.DATO10 = Nothing
        Me.TPanel_P17_02_01.DATO11 = Nothing
        Me.TPanel_P17_02_01.DATO11a = Nothing
        Me.TPanel_P17_02_01.DATO12 = Nothing
        Me.TPanel_P17_02_01.DATO3 = Nothing
        Me.TPanel_P17_02_01.DATO8 = Nothing
        Me.TPanel_P17_02_01.DATO9 = Nothing
        Me.TPanel_P17_02_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P17_02_01.Name = "TPanel_P17_02_01"
        Me.TPanel_P17_02_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P17_02_01.TabIndex = 186
        Me.TPanel_P17_02_01.Visible = False
        '
        'Groupb84
        '
        Me.Groupb84.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb84.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb84.Controls.Add(Me.Radio_P17_02_Si_01_Si)
        Me.Groupb84.Controls.Add(Me.Radio_P17_02_Si_01_No)
        Me.Groupb84.Controls.Add(Me.Control_advertencia_P17_03)
        Me.Groupb84.Controls.Add(Me.Label75)
        Me.Groupb84.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb84.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb84.Name = "Groupb84"
        Me.Groupb84.Size = New System.Drawing.Size(380, 86)
        Me.Groupb84.TabIndex = 166
        Me.Groupb84.TabStop = False
        Me.Groupb84.Text = Nothing
        '
        'Radio_P17_02_Si_01_Si
        '
        Me.Radio_P17_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_02_Si_01_Si.Checked = True
        Me.Radio_P17_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P17_02_Si_01_Si.Name = "Radio_P17_02_Si_01_Si"
        Me.Radio_P17_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_02_Si_01_Si.TabIndex = 0
        Me.Radio_P17_02_Si_01_Si.TabStop = True
        Me.Radio_P17_02_Si_01_Si.Tag = "1"
        Me.Radio_P17_02_Si_01_Si.Text = "Si"
        '
        'Radio_P17_02_Si_01_No
        '
        Me.Radio_P17_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P17_02_Si_01_No.Name = "Radio_P17_02_Si_01_No"
        Me.Radio_P17_02_Si_01_No.sAdvertencia = "Control_advertencia_P17_03"
        Me.Radio_P17_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_02_Si_01_No.TabIndex = 1
        Me.Radio_P17_02_Si_01_No.Tag = "2"
        Me.Radio_P17_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P17_03
        '
        Me.Control_advertencia_P17_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P17_03.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P17_03.mensaxe = "ADVERTENCIA: "":  :  La longitud no puede superar los 10m  (apartado 3.1.3.2.3 del" & _
            " HS3)""."
        Me.Control_advertencia_P17_03.Name = "Control_advertencia_P17_03"
        Me.Control_advertencia_P17_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P17_03.TabIndex = 74
        Me.Control_advertencia_P17_03.Visible = False
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(8, 12)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(342, 30)
        Me.Label75.TabIndex = 73
        Me.Label75.Text = "¿Las aberturas de admisión se comunican directamente con el exterior? "
        '
        'TPanel_P17_02
        '
        Me.TPanel_P17_02.Alto_fijo = 77
        Me.TPanel_P17_02.Ancho_fijo = 378
        Me.TPanel_P17_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_02.Controls.Add(Me.Groupb85)
        Me.TPanel_P17_02.DATO10 = Nothing
        Me.TPanel_P17_02.DATO11 = Nothing
        Me.TPanel_P17_02.DATO11a = Nothing
        Me.TPanel_P17_02.DATO12 = Nothing
        Me.TPanel_P17_02.DATO3 = Nothing
        Me.TPanel_P17_02.DATO8 = Nothing
        Me.TPanel_P17_02.DATO9 = Nothing
        Me.TPanel_P17_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P17_02.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P17_02.Name = "TPanel_P17_02"
        Me.TPanel_P17_02.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P17_02.TabIndex = 185
        '
        'Groupb85
        '
        Me.Groupb85.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb85.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb85.Controls.Add(Me.Radio_P17_02_Si)
        Me.Groupb85.Controls.Add(Me.Radio_P17_02_No)
        Me.Groupb85.Controls.Add(Me.Label76)
        Me.Groupb85.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb85.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb85.Name = "Groupb85"
        Me.Groupb85.Size = New System.Drawing.Size(380, 86)
        Me.Groupb85.TabIndex = 166
    End Sub

End Class
