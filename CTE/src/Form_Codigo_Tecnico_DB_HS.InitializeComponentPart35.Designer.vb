Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart35()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        Me.Control_advertencia_P38_04.Visible = False
        Me.Control_informacion_P38_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P38_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P38_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P38_02.Location = New System.Drawing.Point(330, 10)
        Me.Control_informacion_P38_02.Name = "Control_informacion_P38_02"
        Me.Control_informacion_P38_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P38_02.TabIndex = 178
        Me.Label413.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label413.Location = New System.Drawing.Point(8, 12)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(326, 44)
        Me.Label413.TabIndex = 73
        Me.Label413.Text = "¿En el encuentro de la cubierta con un paramento vertical en la parte inferior de" & _
            "l faldón se dispondrá un canalón realizado según lo dispuesto en el apartado 2.4." & _
            "4.2.9?"
        Me.Radio_P38_02_Si_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_02_Si_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_02_Si_03_Si_01_Si.Checked = True
        Me.Radio_P38_02_Si_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_02_Si_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P38_02_Si_03_Si_01_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P38_02_Si_03_Si_01_Si.Name = "Radio_P38_02_Si_03_Si_01_Si"
        Me.Radio_P38_02_Si_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P38_02_Si_03_Si_01_Si.TabIndex = 0
        Me.Radio_P38_02_Si_03_Si_01_Si.TabStop = True
        Me.Radio_P38_02_Si_03_Si_01_Si.Tag = "1"
        Me.Radio_P38_02_Si_03_Si_01_Si.Text = "Si"
        Me.Radio_P38_02_Si_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_02_Si_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_02_Si_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_02_Si_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P38_02_Si_03_Si_01_No.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P38_02_Si_03_Si_01_No.Name = "Radio_P38_02_Si_03_Si_01_No"
        Me.Radio_P38_02_Si_03_Si_01_No.sAdvertencia = "Control_advertencia_P38_04"
        Me.Radio_P38_02_Si_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P38_02_Si_03_Si_01_No.TabIndex = 1
        Me.Radio_P38_02_Si_03_Si_01_No.Tag = "2"
        Me.Radio_P38_02_Si_03_Si_01_No.Text = "No"
        Me.Radio_P38_02_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_02_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_02_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_02_Si_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P38_02_Si_03_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P38_02_Si_03_Si.Name = "Radio_P38_02_Si_03_Si"
        Me.Radio_P38_02_Si_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P38_02_Si_03_Si.TabIndex = 0
        Me.Radio_P38_02_Si_03_Si.Tag = "1"
        Me.Radio_P38_02_Si_03_Si.Text = "Si"
        Me.Radio_P38_02_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_02_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_02_Si_03_No.Checked = True
        Me.Radio_P38_02_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_02_Si_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P38_02_Si_03_No.Location = New System.Drawing.Point(16, 150)
        Me.Radio_P38_02_Si_03_No.Name = "Radio_P38_02_Si_03_No"
        Me.Radio_P38_02_Si_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P38_02_Si_03_No.TabIndex = 1
        Me.Radio_P38_02_Si_03_No.TabStop = True
        Me.Radio_P38_02_Si_03_No.Tag = "2"
        Me.Radio_P38_02_Si_03_No.Text = "No"
        Me.Label414.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.Location = New System.Drawing.Point(8, 12)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(342, 30)
        Me.Label414.TabIndex = 73
        Me.Label414.Text = "¿Algún el encuentro de la cubierta con un paramento vertical se produce en la par" & _
            "te inferior del faldón?"
        Me.TPanel_P38_02_01.Alto_fijo = 89
        Me.TPanel_P38_02_01.Ancho_fijo = 378
        Me.TPanel_P38_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P38_02_01.Controls.Add(Me.Groupb408)
        Me.TPanel_P38_02_01.DATO10 = Nothing
        Me.TPanel_P38_02_01.DATO11 = Nothing
        Me.TPanel_P38_02_01.DATO11a = Nothing
        Me.TPanel_P38_02_01.DATO12 = Nothing
        Me.TPanel_P38_02_01.DATO3 = Nothing
        Me.TPanel_P38_02_01.DATO8 = Nothing
        Me.TPanel_P38_02_01.DATO9 = Nothing
        Me.TPanel_P38_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P38_02_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P38_02_01.Name = "TPanel_P38_02_01"
        Me.TPanel_P38_02_01.Size = New System.Drawing.Size(379, 89)
        Me.TPanel_P38_02_01.TabIndex = 150
        Me.TPanel_P38_02_01.Visible = False
        Me.Groupb408.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb408.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb408.Controls.Add(Me.Control_advertencia_P38_02)
        Me.Groupb408.Controls.Add(Me.Label401)
        Me.Groupb408.Controls.Add(Me.Radio_P38_02_Si_01_Si)
        Me.Groupb408.Controls.Add(Me.Radio_P38_02_Si_01_No)
        Me.Groupb408.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb408.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb408.Name = "Groupb408"
        Me.Groupb408.Size = New System.Drawing.Size(380, 98)
        Me.Groupb408.TabIndex = 136
        Me.Groupb408.TabStop = False
        Me.Groupb408.Text = Nothing
        Me.Control_advertencia_P38_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P38_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P38_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P38_02.Location = New System.Drawing.Point(352, 70)
        Me.Control_advertencia_P38_02.mensaxe = "ADVERTENCIA: ""Deben disponerse estos elementos""."
        Me.Control_advertencia_P38_02.Name = "Control_advertencia_P38_02"
        Me.Control_advertencia_P38_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P38_02.TabIndex = 5
        Me.Control_advertencia_P38_02.Visible = False
        Me.Label401.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label401.Location = New System.Drawing.Point(8, 12)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(342, 44)
        Me.Label401.TabIndex = 0
        Me.Label401.Text = "¿En el encuentro de la cubierta con un paramento vertical se dispondrán elementos" & _
            " de protección prefabricados o realizados in situ?"
        Me.Radio_P38_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_02_Si_01_Si.Checked = True
        Me.Radio_P38_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P38_02_Si_01_Si.Name = "Radio_P38_02_Si_01_Si"
        Me.Radio_P38_02_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P38_02_Si_01_Si.TabIndex = 3
        Me.Radio_P38_02_Si_01_Si.TabStop = True
        Me.Radio_P38_02_Si_01_Si.Tag = "1"
        Me.Radio_P38_02_Si_01_Si.Text = "Si"
        Me.Radio_P38_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P38_02_Si_01_No.Name = "Radio_P38_02_Si_01_No"
        Me.Radio_P38_02_Si_01_No.sAdvertencia = "Control_advertencia_P38_02"
        Me.Radio_P38_02_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P38_02_Si_01_No.TabIndex = 2
        Me.Radio_P38_02_Si_01_No.Tag = "2"
        Me.Radio_P38_02_Si_01_No.Text = "No"
        Me.TPanel_P38_02_02.Alto_fijo = 103
        Me.TPanel_P38_02_02.Ancho_fijo = 378
        Me.TPanel_P38_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P38_02_02.Controls.Add(Me.Groupb406)
        Me.TPanel_P38_02_02.DATO10 = Nothing
        Me.TPanel_P38_02_02.DATO11 = Nothing
        Me.TPanel_P38_02_02.DATO11a = Nothing
        Me.TPanel_P38_02_02.DATO12 = Nothing
        Me.TPanel_P38_02_02.DATO3 = Nothing
        Me.TPanel_P38_02_02.DATO8 = Nothing
        Me.TPanel_P38_02_02.DATO9 = Nothing
        Me.TPanel_P38_02_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P38_02_02.Location = New System.Drawing.Point(409, 290)
        Me.TPanel_P38_02_02.Name = "TPanel_P38_02_02"
        Me.TPanel_P38_02_02.Size = New System.Drawing.Size(379, 103)
        Me.TPanel_P38_02_02.TabIndex = 152
        Me.TPanel_P38_02_02.Visible = False
        Me.Groupb406.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb406.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb406.Controls.Add(Me.Control_informacion_P38_01)
        Me.Groupb406.Controls.Add(Me.Control_advertencia_P38_03)
        Me.Groupb406.Controls.Add(Me.Label399)
        Me.Groupb406.Controls.Add(Me.Radio_P38_02_Si_02_Si)
        Me.Groupb406.Controls.Add(Me.Radio_P38_02_Si_02_No)
        Me.Groupb406.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb406.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb406.Name = "Groupb406"
        Me.Groupb406.Size = New System.Drawing.Size(380, 112)
        Me.Groupb406.TabIndex = 136
        Me.Groupb406.TabStop = False
        Me.Groupb406.Text = Nothing
        Me.Control_informacion_P38_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P38_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P38_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P38_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P38_01.Name = "Control_informacion_P38_01"
        Me.Control_informacion_P38_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P38_01.TabIndex = 177
        Me.Control_advertencia_P38_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P38_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P38_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P38_03.Location = New System.Drawing.Point(352, 84)
        Me.Control_advertencia_P38_03.mensaxe = "ADVERTENCIA: ""Deben resperarse las condiciones""."
        Me.Control_advertencia_P38_03.Name = "Control_advertencia_P38_03"
        Me.Control_advertencia_P38_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P38_03.TabIndex = 5
        Me.Control_advertencia_P38_03.Visible = False
        Me.Label399.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label399.Location = New System.Drawing.Point(8, 12)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(348, 60)
        Me.Label399.TabIndex = 0
        Me.Label399.Text = "¿Los elementos de protección cubrirán como mínimo una banda del paramento vertica" & _
            "l de 25 cm de altura por encima del tejado y su remate se realizará de forma sim" & _
            "ilar a la descrita en las cubiertas planas?"
        Me.Radio_P38_02_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_02_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_02_Si_02_Si.Checked = True
        Me.Radio_P38_02_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_02_Si_02_Si.Location = New System.Drawing.Point(16, 74)
        Me.Radio_P38_02_Si_02_Si.Name = "Radio_P38_02_Si_02_Si"
        Me.Radio_P38_02_Si_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P38_02_Si_02_Si.TabIndex = 3
        Me.Radio_P38_02_Si_02_Si.TabStop = True
        Me.Radio_P38_02_Si_02_Si.Tag = "1"
        Me.Radio_P38_02_Si_02_Si.Text = "Si"
        Me.Radio_P38_02_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_02_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_02_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_02_Si_02_No.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P38_02_Si_02_No.Name = "Radio_P38_02_Si_02_No"
        Me.Radio_P38_02_Si_02_No.sAdvertencia = "Control_advertencia_P38_03"
        Me.Radio_P38_02_Si_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P38_02_Si_02_No.TabIndex = 2
        Me.Radio_P38_02_Si_02_No.Tag = "2"
        Me.Radio_P38_02_Si_02_No.Text = "No"
        Me.TPanel_P38_02.Alto_fijo = 89
        Me.TPanel_P38_02.Ancho_fijo = 378
        Me.TPanel_P38_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P38_02.Controls.Add(Me.Groupb407)
        Me.TPanel_P38_02.DATO10 = Nothing
        Me.TPanel_P38_02.DATO11 = Nothing
        Me.TPanel_P38_02.DATO11a = Nothing
        Me.TPanel_P38_02.DATO12 = Nothing
        Me.TPanel_P38_02.DATO3 = Nothing
        Me.TPanel_P38_02.DATO8 = Nothing
        Me.TPanel_P38_02.DATO9 = Nothing
        Me.TPanel_P38_02.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P38_02.Name = "TPanel_P38_02"
        Me.TPanel_P38_02.Size = New System.Drawing.Size(379, 89)
        Me.TPanel_P38_02.TabIndex = 151
        Me.Groupb407.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb407.Controls.Add(Me.Label400)
        Me.Groupb407.Controls.Add(Me.Radio_P38_02_Si)
        Me.Groupb407.Controls.Add(Me.Radio_P38_02_No)
        Me.Groupb407.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb407.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb407.Name = "Groupb407"
        Me.Groupb407.Size = New System.Drawing.Size(380, 98)
        Me.Groupb407.TabIndex = 136
        Me.Groupb407.TabStop = False
        Me.Groupb407.Text = Nothing
        Me.Label400.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label400.Location = New System.Drawing.Point(8, 12)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(340, 30)
        Me.Label400.TabIndex = 0
        Me.Label400.Text = "¿Existe encuentro de la cubierta con un paramento vertical? (apartado 2.4.4.2.1)"
        Me.Radio_P38_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P38_02_Si.Name = "Radio_P38_02_Si"
        Me.Radio_P38_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P38_02_Si.TabIndex = 3
        Me.Radio_P38_02_Si.Tag = "1"
        Me.Radio_P38_02_Si.Text = "Si"
        Me.Radio_P38_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_02_No.Checked = True
        Me.Radio_P38_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P38_02_No.Name = "Radio_P38_02_No"
        Me.Radio_P38_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P38_02_No.TabIndex = 2
        Me.Radio_P38_02_No.TabStop = True
        Me.Radio_P38_02_No.Tag = "2"
        Me.Radio_P38_02_No.Text = "No"
        Me.TPanel_P38_01.Alto_fijo = 163
        Me.TPanel_P38_01.Ancho_fijo = 378
        Me.TPanel_P38_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P38_01.Controls.Add(Me.Groupb405)
        Me.TPanel_P38_01.DATO10 = Nothing
        Me.TPanel_P38_01.DATO11 = Nothing
        Me.TPanel_P38_01.DATO11a = Nothing
        Me.TPanel_P38_01.DATO12 = Nothing
        Me.TPanel_P38_01.DATO3 = Nothing
        Me.TPanel_P38_01.DATO8 = Nothing
        Me.TPanel_P38_01.DATO9 = Nothing
        Me.TPanel_P38_01.Location = New System.Drawing.Point(5, 122)
        Me.TPanel_P38_01.Name = "TPanel_P38_01"
        Me.TPanel_P38_01.Size = New System.Drawing.Size(379, 163)
        Me.TPanel_P38_01.TabIndex = 149
        Me.Groupb405.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb405.Controls.Add(Me.Control_advertencia_P38_01)
        Me.Groupb405.Controls.Add(Me.Label396)
        Me.Groupb405.Controls.Add(Me.Radio_P38_01_Si)
        Me.Groupb405.Controls.Add(Me.Radio_P38_01_No)
        Me.Groupb405.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb405.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb405.Name = "Groupb405"
        Me.Groupb405.Size = New System.Drawing.Size(380, 172)
        Me.Groupb405.TabIndex = 136
        Me.Groupb405.TabStop = False
        Me.Groupb405.Text = Nothing
        Me.Control_advertencia_P38_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P38_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P38_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P38_01.Location = New System.Drawing.Point(352, 144)
        Me.Control_advertencia_P38_01.mensaxe = "ADVERTENCIA: ""Deben resperarse las condiciones""."
        Me.Control_advertencia_P38_01.Name = "Control_advertencia_P38_01"
        Me.Control_advertencia_P38_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P38_01.TabIndex = 6
        Me.Control_advertencia_P38_01.Visible = False
        Me.Label396.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label396.Location = New System.Drawing.Point(8, 12)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(340, 116)
        Me.Label396.TabIndex = 0
        Me.Label396.Text = "¿En las cubiertas inclinadas  se respetarán las condiciones de disposición de ban" & _
            "das de refuerzo y de terminación, las de continuidad o discontinuidad, así como " & _
            "cualquier otra que afecte al diseño, relativas al sistema de impermeabilización " & _
            "que se emplee? (apartado 2.4.4.2)"
        Me.Radio_P38_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_01_Si.Checked = True
        Me.Radio_P38_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_01_Si.Location = New System.Drawing.Point(16, 134)
        Me.Radio_P38_01_Si.Name = "Radio_P38_01_Si"
        Me.Radio_P38_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P38_01_Si.TabIndex = 3
        Me.Radio_P38_01_Si.TabStop = True
        Me.Radio_P38_01_Si.Tag = "1"
        Me.Radio_P38_01_Si.Text = "Si"
        Me.Radio_P38_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P38_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P38_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P38_01_No.Location = New System.Drawing.Point(16, 150)
        Me.Radio_P38_01_No.Name = "Radio_P38_01_No"
        Me.Radio_P38_01_No.sAdvertencia = "Control_advertencia_P38_01"
        Me.Radio_P38_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P38_01_No.TabIndex = 2
        Me.Radio_P38_01_No.Tag = "2"
        Me.Radio_P38_01_No.Text = "No"
        Me.Panel_DB_HS_39.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_39.Controls.Add(Me.Label402)
        Me.Panel_DB_HS_39.Controls.Add(Me.Groupb409)
        Me.Panel_DB_HS_39.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_39.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_39.Name = "Panel_DB_HS_39"
        Me.Panel_DB_HS_39.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_39.TabIndex = 468
        Me.Label402.BackColor = System.Drawing.Color.White
        Me.Label402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label402.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label402.ForeColor = System.Drawing.Color.Black
        Me.Label402.Location = New System.Drawing.Point(5, 8)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(807, 40)
        Me.Label402.TabIndex = 128
        Me.Label402.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb409.BackColor = System.Drawing.Color.White
        Me.Groupb409.BorderColor = System.Drawing.Color.Black
        Me.Groupb409.Controls.Add(Me.Groupb410)
        Me.Groupb409.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb409.Location = New System.Drawing.Point(4, 60)
        Me.Groupb409.Name = "Groupb409"
        Me.Groupb409.Size = New System.Drawing.Size(809, 456)
        Me.Groupb409.TabIndex = 139
        Me.Groupb409.TabStop = False
        Me.Groupb409.Text = "Cubiertas (artículo 2.4)"
        Me.Groupb410.BackColor = System.Drawing.Color.White
        Me.Groupb410.BorderColor = System.Drawing.Color.Black
        Me.Groupb410.Controls.Add(Me.Groupb411)
        Me.Groupb410.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb410.Location = New System.Drawing.Point(4, 22)
        Me.Groupb410.Name = "Groupb410"
        Me.Groupb410.Size = New System.Drawing.Size(801, 430)
        Me.Groupb410.TabIndex = 142
        Me.Groupb410.TabStop = False
        Me.Groupb410.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        Me.Groupb411.BorderColor = System.Drawing.Color.Black
        Me.Groupb411.Controls.Add(Me.TPanel_P39_01_imaxe)
        Me.Groupb411.Controls.Add(Me.TPanel_P39_01_01)
        Me.Groupb411.Controls.Add(Me.TPanel_P39_01)
        Me.Groupb411.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb411.Location = New System.Drawing.Point(4, 22)
        Me.Groupb411.Name = "Groupb411"
        Me.Groupb411.Size = New System.Drawing.Size(792, 404)
        Me.Groupb411.TabIndex = 143
        Me.Groupb411.TabStop = False
        Me.Groupb411.Text = "Cubiertas inclinadas (artículo 2.4.4.2)"
        Me.TPanel_P39_01_imaxe.Alto_fijo = 276
        Me.TPanel_P39_01_imaxe.Ancho_fijo = 378
        Me.TPanel_P39_01_imaxe.BackColor = System.Drawing.Color.White
        Me.TPanel_P39_01_imaxe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_P39_01_imaxe.Controls.Add(Me.Ctrl_imagen_P39_01)
        Me.TPanel_P39_01_imaxe.DATO10 = Nothing
        Me.TPanel_P39_01_imaxe.DATO11 = Nothing
        Me.TPanel_P39_01_imaxe.DATO11a = Nothing
        Me.TPanel_P39_01_imaxe.DATO12 = Nothing
        Me.TPanel_P39_01_imaxe.DATO3 = Nothing
        Me.TPanel_P39_01_imaxe.DATO8 = Nothing
        Me.TPanel_P39_01_imaxe.DATO9 = Nothing
        Me.TPanel_P39_01_imaxe.Location = New System.Drawing.Point(409, 122)
        Me.TPanel_P39_01_imaxe.Name = "TPanel_P39_01_imaxe"
        Me.TPanel_P39_01_imaxe.Size = New System.Drawing.Size(378, 276)
        Me.TPanel_P39_01_imaxe.TabIndex = 154
        Me.TPanel_P39_01_imaxe.Visible = False
        Me.Ctrl_imagen_P39_01.BordeEstilo = System.Windows.Forms.BorderStyle.None
        Me.Ctrl_imagen_P39_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P39_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P39_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P39_01.Location = New System.Drawing.Point(0, 0)
        Me.Ctrl_imagen_P39_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P39_01.Name = "Ctrl_imagen_P39_01"
        Me.Ctrl_imagen_P39_01.Size = New System.Drawing.Size(378, 272)
        Me.Ctrl_imagen_P39_01.TabIndex = 175
        Me.Ctrl_imagen_P39_01.Titulo = "Figura 2.16 Encuentro en la parte superior del faldón"
        Me.Ctrl_imagen_P39_01.ToolTip_mensaje = "Pulse para ver la imagen"
        Me.TPanel_P39_01_01.Alto_fijo = 89
        Me.TPanel_P39_01_01.Ancho_fijo = 378
        Me.TPanel_P39_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P39_01_01.Controls.Add(Me.Groupb413)
        Me.TPanel_P39_01_01.DATO10 = Nothing
        Me.TPanel_P39_01_01.DATO11 = Nothing
        Me.TPanel_P39_01_01.DATO11a = Nothing
        Me.TPanel_P39_01_01.DATO12 = Nothing
        Me.TPanel_P39_01_01.DATO3 = Nothing
        Me.TPanel_P39_01_01.DATO8 = Nothing
        Me.TPanel_P39_01_01.DATO9 = Nothing
        Me.TPanel_P39_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P39_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P39_01_01.Name = "TPanel_P39_01_01"
        Me.TPanel_P39_01_01.Size = New System.Drawing.Size(378, 89)
        Me.TPanel_P39_01_01.TabIndex = 152
        Me.TPanel_P39_01_01.Visible = False
        Me.Groupb413.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb413.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb413.Controls.Add(Me.Control_advertencia_P39_01)
        Me.Groupb413.Controls.Add(Me.Label404)
        Me.Groupb413.Controls.Add(Me.Radio_P39_01_Si_01_Si)
        Me.Groupb413.Controls.Add(Me.Radio_P39_01_Si_01_No)
        Me.Groupb413.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb413.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb413.Name = "Groupb413"
        Me.Groupb413.Size = New System.Drawing.Size(380, 98)
        Me.Groupb413.TabIndex = 136
        Me.Groupb413.TabStop = False
        Me.Groupb413.Text = Nothing
        Me.Control_advertencia_P39_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P39_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P39_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P39_01.Location = New System.Drawing.Point(352, 70)
        Me.Control_advertencia_P39_01.mensaxe = "ADVERTENCIA: ""Deben disponerse estos elementos""."
        Me.Control_advertencia_P39_01.Name = "Control_advertencia_P39_01"
        Me.Control_advertencia_P39_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P39_01.TabIndex = 5
        Me.Control_advertencia_P39_01.Visible = False
        Me.Label404.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label404.Location = New System.Drawing.Point(8, 12)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(342, 44)
        Me.Label404.TabIndex = 0
        Me.Label404.Text = "¿Los elementos de protección se colocarán por encima de las piezas del tejado y s" & _
            "e prolongarán 10 cm como mínimo desde el encuentro? (Véase la figura 2.16)"
        Me.Radio_P39_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P39_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P39_01_Si_01_Si.Checked = True
        Me.Radio_P39_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P39_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P39_01_Si_01_Si.Name = "Radio_P39_01_Si_01_Si"
        Me.Radio_P39_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P39_01_Si_01_Si.TabIndex = 3
        Me.Radio_P39_01_Si_01_Si.TabStop = True
        Me.Radio_P39_01_Si_01_Si.Tag = "1"
        Me.Radio_P39_01_Si_01_Si.Text = "Si"
        Me.Radio_P39_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P39_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P39_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P39_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P39_01_Si_01_No.Name = "Radio_P39_01_Si_01_No"
        Me.Radio_P39_01_Si_01_No.sAdvertencia = "Control_advertencia_P39_01"
        Me.Radio_P39_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P39_01_Si_01_No.TabIndex = 2
        Me.Radio_P39_01_Si_01_No.Tag = "2"
        Me.Radio_P39_01_Si_01_No.Text = "No"
        Me.TPanel_P39_01.Alto_fijo = 89
        Me.TPanel_P39_01.Ancho_fijo = 378
        Me.TPanel_P39_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P39_01.Controls.Add(Me.Groupb414)
        Me.TPanel_P39_01.DATO10 = Nothing
        Me.TPanel_P39_01.DATO11 = Nothing
        Me.TPanel_P39_01.DATO11a = Nothing
        Me.TPanel_P39_01.DATO12 = Nothing
        Me.TPanel_P39_01.DATO3 = Nothing
        Me.TPanel_P39_01.DATO8 = Nothing
        Me.TPanel_P39_01.DATO9 = Nothing
        Me.TPanel_P39_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P39_01.Name = "TPanel_P39_01"
        Me.TPanel_P39_01.Size = New System.Drawing.Size(378, 89)
        Me.TPanel_P39_01.TabIndex = 151
        Me.Groupb414.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb414.Controls.Add(Me.Label405)
        Me.Groupb414.Controls.Add(Me.Radio_P39_01_Si)
        Me.Groupb414.Controls.Add(Me.Radio_P39_01_No)
        Me.Groupb414.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb414.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb414.Name = "Groupb414"
        Me.Groupb414.Size = New System.Drawing.Size(380, 98)
        Me.Groupb414.TabIndex = 136
        Me.Groupb414.TabStop = False
        Me.Groupb414.Text = Nothing
        Me.Label405.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.Location = New System.Drawing.Point(8, 12)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(340, 44)
        Me.Label405.TabIndex = 0
        Me.Label405.Text = "¿Algún el encuentro de la cubierta con un paramento vertical se produce en la par" & _
            "te superior o lateral del faldón?"
        Me.Radio_P39_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P39_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P39_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P39_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P39_01_Si.Name = "Radio_P39_01_Si"
        Me.Radio_P39_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P39_01_Si.TabIndex = 3
        Me.Radio_P39_01_Si.Tag = "1"
        Me.Radio_P39_01_Si.Text = "Si"
        Me.Radio_P39_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P39_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P39_01_No.Checked = True
        Me.Radio_P39_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P39_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P39_01_No.Name = "Radio_P39_01_No"
        Me.Radio_P39_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P39_01_No.TabIndex = 2
        Me.Radio_P39_01_No.TabStop = True
        Me.Radio_P39_01_No.Tag = "2"
        Me.Radio_P39_01_No.Text = "No"
        Me.Panel_DB_HS_40.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_40.Controls.Add(Me.Label403)
        Me.Panel_DB_HS_40.Controls.Add(Me.Groupb412)
        Me.Panel_DB_HS_40.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_40.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_40.Name = "Panel_DB_HS_40"
        Me.Panel_DB_HS_40.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_40.TabIndex = 469
        Me.Label403.BackColor = System.Drawing.Color.White
        Me.Label403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label403.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label403.ForeColor = System.Drawing.Color.Black
        Me.Label403.Location = New System.Drawing.Point(5, 8)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(807, 40)
        Me.Label403.TabIndex = 128
        Me.Label403.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb412.BackColor = System.Drawing.Color.White
        Me.Groupb412.BorderColor = System.Drawing.Color.Black
        Me.Groupb412.Controls.Add(Me.Groupb415)
        Me.Groupb412.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb412.Location = New System.Drawing.Point(4, 60)
        Me.Groupb412.Name = "Groupb412"
        Me.Groupb412.Size = New System.Drawing.Size(809, 456)
        Me.Groupb412.TabIndex = 139
        Me.Groupb412.TabStop = False
        Me.Groupb412.Text = "Cubiertas (artículo 2.4)"
        Me.Groupb415.BackColor = System.Drawing.Color.White
        Me.Groupb415.BorderColor = System.Drawing.Color.Black
        Me.Groupb415.Controls.Add(Me.Groupb418)
        Me.Groupb415.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb415.Location = New System.Drawing.Point(4, 22)
        Me.Groupb415.Name = "Groupb415"
        Me.Groupb415.Size = New System.Drawing.Size(801, 430)
        Me.Groupb415.TabIndex = 142
        Me.Groupb415.TabStop = False
        Me.Groupb415.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        Me.Groupb418.BorderColor = System.Drawing.Color.Black
        Me.Groupb418.Controls.Add(Me.TPanel_P40_01_02)
        Me.Groupb418.Controls.Add(Me.TPanel_P40_01_01)
        Me.Groupb418.Controls.Add(Me.TPanel_P40_01)
        Me.Groupb418.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb418.Location = New System.Drawing.Point(4, 22)
        Me.Groupb418.Name = "Groupb418"
        Me.Groupb418.Size = New System.Drawing.Size(792, 404)
        Me.Groupb418.TabIndex = 143
        Me.Groupb418.TabStop = False
        Me.Groupb418.Text = "Cubiertas inclinadas (artículo 2.4.4.2)"
        Me.TPanel_P40_01_02.Alto_fijo = 243
        Me.TPanel_P40_01_02.Ancho_fijo = 378
        Me.TPanel_P40_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P40_01_02.Controls.Add(Me.Groupb419)
    End Sub
End Class
