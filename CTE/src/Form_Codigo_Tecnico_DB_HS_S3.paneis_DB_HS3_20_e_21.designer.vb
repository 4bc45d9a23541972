Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart13()
       Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))
       '
       'Radio_P19_01_Si_02_Si
       '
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
       Me.Radio_P19_01_Si_02_No.Location = New System.Drawing.Point(16, 62)
       Me.Radio_P19_01_Si_02_No.Name = "Radio_P19_01_Si_02_No"
       Me.Radio_P19_01_Si_02_No.sAdvertencia = "Control_advertencia_P19_02"
       Me.Radio_P19_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
       Me.Radio_P19_01_Si_02_No.TabIndex = 1
       Me.Radio_P19_01_Si_02_No.Tag = "2"
       Me.Radio_P19_01_Si_02_No.Text = "No"
       '
       'Control_advertencia_P19_02
       '
       Me.Control_advertencia_P19_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Control_advertencia_P19_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Control_advertencia_P19_02.Cursor = System.Windows.Forms.Cursors.Hand
       Me.Control_advertencia_P19_02.Location = New System.Drawing.Point(352, 58)
       Me.Control_advertencia_P19_02.mensaxe = "ADVERTENCIA: ""Deben disponer de aberturas de paso (apartado 3.1.3.2.1 del HS3)""."
       Me.Control_advertencia_P19_02.Name = "Control_advertencia_P19_02"
       Me.Control_advertencia_P19_02.Size = New System.Drawing.Size(24, 24)
       Me.Control_advertencia_P19_02.TabIndex = 74
       Me.Control_advertencia_P19_02.Visible = False
       '
       'Label84
       '
       Me.Label84.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label84.Location = New System.Drawing.Point(8, 12)
       Me.Label84.Name = "Label84"
       Me.Label84.Size = New System.Drawing.Size(344, 30)
       Me.Label84.TabIndex = 73
       Me.Label84.Text = "¿Las particiones situadas entre la zona común y los trasteros dispondrán de aber" & _
           "turas de paso?"
       '
       'TPanel_P19_01_01
       '
       Me.TPanel_P19_01_01.Alto_fijo = 77
       Me.TPanel_P19_01_01.Ancho_fijo = 378
       Me.TPanel_P19_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.TPanel_P19_01_01.Controls.Add(Me.Groupb96)
       Me.TPanel_P19_01_01.DATO10 = Nothing
       Me.TPanel_P19_01_01.DATO11 = Nothing
       Me.TPanel_P19_01_01.DATO11a = Nothing
       Me.TPanel_P19_01_01.DATO12 = Nothing
       Me.TPanel_P19_01_01.DATO3 = Nothing
       Me.TPanel_P19_01_01.DATO8 = Nothing
       Me.TPanel_P19_01_01.DATO9 = Nothing
       Me.TPanel_P19_01_01.Location = New System.Drawing.Point(418, 110)
       Me.TPanel_P19_01_01.Name = "TPanel_P19_01_01"
       Me.TPanel_P19_01_01.Size = New System.Drawing.Size(378, 77)
       Me.TPanel_P19_01_01.TabIndex = 187
       Me.TPanel_P19_01_01.Visible = False
       '
       'Groupb96
       '
       Me.Groupb96.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Groupb96.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
       Me.Groupb96.Controls.Add(Me.Control_informacion_P19_01)
       Me.Groupb96.Controls.Add(Me.Radio_P19_01_Si_01_Si)
       Me.Groupb96.Controls.Add(Me.Radio_P19_01_Si_01_No)
       Me.Groupb96.Controls.Add(Me.Control_advertencia_P19_01)
       Me.Groupb96.Controls.Add(Me.Label85)
       Me.Groupb96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Groupb96.Location = New System.Drawing.Point(-1, -8)
       Me.Groupb96.Name = "Groupb96"
       Me.Groupb96.Size = New System.Drawing.Size(380, 86)
       Me.Groupb96.TabIndex = 166
       Me.Groupb96.TabStop = False
       Me.Groupb96.Text = Nothing
       '
       'Control_informacion_P19_01
       '
       Me.Control_informacion_P19_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Control_informacion_P19_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Control_informacion_P19_01.Cursor = System.Windows.Forms.Cursors.Hand
       Me.Control_informacion_P19_01.Location = New System.Drawing.Point(350, 12)
       Me.Control_informacion_P19_01.Name = "Control_informacion_P19_01"
       Me.Control_informacion_P19_01.Size = New System.Drawing.Size(26, 26)
       Me.Control_informacion_P19_01.TabIndex = 74
       '
       'Radio_P19_01_Si_01_Si
       '
       Me.Radio_P19_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
       Me.Radio_P19_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
       Me.Radio_P19_01_Si_01_Si.Checked = True
       Me.Radio_P19_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.Radio_P19_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Radio_P19_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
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
       Me.Radio_P19_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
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
       Me.Control_advertencia_P19_01.Location = New System.Drawing.Point(352, 58)
       Me.Control_advertencia_P19_01.mensaxe = "ADVERTENCIA: ""La extracción debe situarse en la zona común (apartado 3.1.3.2.1 d" & _
           "el HS3)""."
       Me.Control_advertencia_P19_01.Name = "Control_advertencia_P19_01"
       Me.Control_advertencia_P19_01.Size = New System.Drawing.Size(24, 24)
       Me.Control_advertencia_P19_01.TabIndex = 74
       Me.Control_advertencia_P19_01.Visible = False
       '
       'Label85
       '
       Me.Label85.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label85.Location = New System.Drawing.Point(8, 12)
       Me.Label85.Name = "Label85"
       Me.Label85.Size = New System.Drawing.Size(344, 30)
       Me.Label85.TabIndex = 73
       Me.Label85.Text = "¿En estos trasteros ventilados a través de la zona común, la extracción se situar" & _
           "á en la zona común?"
       '
       'TPanel_P19_02_01
       '
       Me.TPanel_P19_02_01.Alto_fijo = 77
       Me.TPanel_P19_02_01.Ancho_fijo = 378
       Me.TPanel_P19_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.TPanel_P19_02_01.Controls.Add(Me.Groupb98)
       Me.TPanel_P19_02_01.DATO10 = Nothing
       Me.TPanel_P19_02_01.DATO11 = Nothing
       Me.TPanel_P19_02_01.DATO11a = Nothing
       Me.TPanel_P19_02_01.DATO12 = Nothing
       Me.TPanel_P19_02_01.DATO3 = Nothing
       Me.TPanel_P19_02_01.DATO8 = Nothing
       Me.TPanel_P19_02_01.DATO9 = Nothing
       Me.TPanel_P19_02_01.Location = New System.Drawing.Point(418, 28)
       Me.TPanel_P19_02_01.Name = "TPanel_P19_02_01"
       Me.TPanel_P19_02_01.Size = New System.Drawing.Size(378, 77)
       Me.TPanel_P19_02_01.TabIndex = 186
       Me.TPanel_P19_02_01.Visible = False
       '
       'Groupb98
       '
       Me.Groupb98.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Groupb98.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
       Me.Groupb98.Controls.Add(Me.Radio_P19_02_Si_01_Si)
       Me.Groupb98.Controls.Add(Me.Radio_P19_02_Si_01_No)
       Me.Groupb98.Controls.Add(Me.Control_advertencia_P19_03)
       Me.Groupb98.Controls.Add(Me.Label86)
       Me.Groupb98.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Groupb98.Location = New System.Drawing.Point(-1, -8)
       Me.Groupb98.Name = "Groupb98"
       Me.Groupb98.Size = New System.Drawing.Size(380, 86)
       Me.Groupb98.TabIndex = 166
       Me.Groupb98.TabStop = False
       Me.Groupb98.Text = Nothing
       '
       'Radio_P19_02_Si_01_Si
       '
       Me.Radio_P19_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
       Me.Radio_P19_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
       Me.Radio_P19_02_Si_01_Si.Checked = True
       Me.Radio_P19_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.Radio_P19_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Radio_P19_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
       Me.Radio_P19_02_Si_01_Si.Name = "Radio_P19_02_Si_01_Si"
       Me.Radio_P19_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
       Me.Radio_P19_02_Si_01_Si.TabIndex = 0
       Me.Radio_P19_02_Si_01_Si.TabStop = True
       Me.Radio_P19_02_Si_01_Si.Tag = "1"
       Me.Radio_P19_02_Si_01_Si.Text = "Si"
       '
       'Radio_P19_02_Si_01_No
       '
       Me.Radio_P19_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
       Me.Radio_P19_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
       Me.Radio_P19_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.Radio_P19_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Radio_P19_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
       Me.Radio_P19_02_Si_01_No.Name = "Radio_P19_02_Si_01_No"
       Me.Radio_P19_02_Si_01_No.sAdvertencia = "Control_advertencia_P19_03"
       Me.Radio_P19_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
       Me.Radio_P19_02_Si_01_No.TabIndex = 1
       Me.Radio_P19_02_Si_01_No.Tag = "2"
       Me.Radio_P19_02_Si_01_No.Text = "No"
       '
       'Control_advertencia_P19_03
       '
       Me.Control_advertencia_P19_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Control_advertencia_P19_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Control_advertencia_P19_03.Cursor = System.Windows.Forms.Cursors.Hand
       Me.Control_advertencia_P19_03.Location = New System.Drawing.Point(352, 58)
       Me.Control_advertencia_P19_03.mensaxe = "ADVERTENCIA: "":  :  La longitud no puede superar los 10m  (apartado 3.1.3.2.3 del" & _
           " HS3)""."
       Me.Control_advertencia_P19_03.Name = "Control_advertencia_P19_03"
       Me.Control_advertencia_P19_03.Size = New System.Drawing.Size(24, 24)
       Me.Control_advertencia_P19_03.TabIndex = 74
       Me.Control_advertencia_P19_03.Visible = False
       '
       'Label86
       '
       Me.Label86.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label86.Location = New System.Drawing.Point(8, 12)
       Me.Label86.Name = "Label86"
       Me.Label86.Size = New System.Drawing.Size(342, 30)
       Me.Label86.TabIndex = 73
       Me.Label86.Text = "¿La longitud de éstos conductos de admisión será como máximo 10 m? "
       '
       'TPanel_P19_02
       '
       Me.TPanel_P19_02.Alto_fijo = 77
       Me.TPanel_P19_02.Ancho_fijo = 378
       Me.TPanel_P19_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.TPanel_P19_02.Controls.Add(Me.Groupb99)
       Me.TPanel_P19_02.DATO10 = Nothing
       Me.TPanel_P19_02.DATO11 = Nothing
       Me.TPanel_P19_02.DATO11a = Nothing
       Me.TPanel_P19_02.DATO12 = Nothing
       Me.TPanel_P19_02.DATO3 = Nothing
       Me.TPanel_P19_02.DATO8 = Nothing
       Me.TPanel_P19_02.DATO9 = Nothing
       Me.TPanel_P19_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.TPanel_P19_02.Location = New System.Drawing.Point(5, 28)
       Me.TPanel_P19_02.Name = "TPanel_P19_02"
       Me.TPanel_P19_02.Size = New System.Drawing.Size(378, 77)
       Me.TPanel_P19_02.TabIndex = 185
       '
       'Groupb99
       '
       Me.Groupb99.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Groupb99.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
       Me.Groupb99.Controls.Add(Me.Radio_P19_02_Si)
       Me.Groupb99.Controls.Add(Me.Radio_P19_02_No)
       Me.Groupb99.Controls.Add(Me.Label88)
       Me.Groupb99.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Groupb99.Location = New System.Drawing.Point(-1, -8)
       Me.Groupb99.Name = "Groupb99"
       Me.Groupb99.Size = New System.Drawing.Size(380, 86)
       Me.Groupb99.TabIndex = 166
       Me.Groupb99.TabStop = False
       Me.Groupb99.Text = Nothing
       '
       'Radio_P19_02_Si
       '
       Me.Radio_P19_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
       Me.Radio_P19_02_Si.ButtonColor = System.Drawing.SystemColors.Control
       Me.Radio_P19_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.Radio_P19_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Radio_P19_02_Si.Location = New System.Drawing.Point(16, 46)
       Me.Radio_P19_02_Si.Name = "Radio_P19_02_Si"
       Me.Radio_P19_02_Si.Size = New System.Drawing.Size(305, 19)
       Me.Radio_P19_02_Si.sPanel = "TPanel_P19_02_01"
       Me.Radio_P19_02_Si.TabIndex = 0
       Me.Radio_P19_02_Si.Tag = "1"
       Me.Radio_P19_02_Si.Text = "Si"
       '
       'Radio_P19_02_No
       '
       Me.Radio_P19_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
       Me.Radio_P19_02_No.ButtonColor = System.Drawing.SystemColors.Control
       Me.Radio_P19_02_No.Checked = True
       Me.Radio_P19_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.Radio_P19_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Radio_P19_02_No.Location = New System.Drawing.Point(16, 62)
       Me.Radio_P19_02_No.Name = "Radio_P19_02_No"
       Me.Radio_P19_02_No.Size = New System.Drawing.Size(305, 19)
       Me.Radio_P19_02_No.TabIndex = 1
       Me.Radio_P19_02_No.TabStop = True
       Me.Radio_P19_02_No.Tag = "2"
       Me.Radio_P19_02_No.Text = "No"
       '
       'Label88
       '
       Me.Label88.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label88.Location = New System.Drawing.Point(8, 12)
       Me.Label88.Name = "Label88"
       Me.Label88.Size = New System.Drawing.Size(342, 30)
       Me.Label88.TabIndex = 73
       Me.Label88.Text = "¿En la zona común se dispondrán conductos de admisión? (apartado 3.1.3.2.3 del HS" & _
           "3)"
       '
       'TPanel_P19_01
       '
       Me.TPanel_P19_01.Alto_fijo = 77
       Me.TPanel_P19_01.Ancho_fijo = 378
       Me.TPanel_P19_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.TPanel_P19_01.Controls.Add(Me.Groupb100)
       Me.TPanel_P19_01.DATO10 = Nothing
       Me.TPanel_P19_01.DATO11 = Nothing
       Me.TPanel_P19_01.DATO11a = Nothing
       Me.TPanel_P19_01.DATO12 = Nothing
       Me.TPanel_P19_01.DATO3 = Nothing
       Me.TPanel_P19_01.DATO8 = Nothing
       Me.TPanel_P19_01.DATO9 = Nothing
       Me.TPanel_P19_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.TPanel_P19_01.Location = New System.Drawing.Point(5, 110)
       Me.TPanel_P19_01.Name = "TPanel_P19_01"
       Me.TPanel_P19_01.Size = New System.Drawing.Size(378, 77)
       Me.TPanel_P19_01.TabIndex = 182
       '
       'Groupb100
       '
       Me.Groupb100.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Groupb100.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
       Me.Groupb100.Controls.Add(Me.Radio_P19_01_Si)
       Me.Groupb100.Controls.Add(Me.Radio_P19_01_No)
       Me.Groupb100.Controls.Add(Me.Label89)
       Me.Groupb100.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Groupb100.Location = New System.Drawing.Point(-1, -8)
       Me.Groupb100.Name = "Groupb100"
       Me.Groupb100.Size = New System.Drawing.Size(380, 86)
       Me.Groupb100.TabIndex = 166
       Me.Groupb100.TabStop = False
       Me.Groupb100.Text = Nothing
       '
       'Radio_P19_01_Si
       '
       Me.Radio_P19_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
       Me.Radio_P19_01_Si.ButtonColor = System.Drawing.SystemColors.Control
       Me.Radio_P19_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.Radio_P19_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Radio_P19_01_Si.Location = New System.Drawing.Point(16, 46)
       Me.Radio_P19_01_Si.Name = "Radio_P19_01_Si"
       Me.Radio_P19_01_Si.Size = New System.Drawing.Size(305, 19)
       Me.Radio_P19_01_Si.TabIndex = 0
       Me.Radio_P19_01_Si.Tag = "1"
       Me.Radio_P19_01_Si.Text = "Si"
       '
       'Radio_P19_01_No
       '
       Me.Radio_P19_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
       Me.Radio_P19_01_No.ButtonColor = System.Drawing.SystemColors.Control
       Me.Radio_P19_01_No.Checked = True
       Me.Radio_P19_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.Radio_P19_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Radio_P19_01_No.Location = New System.Drawing.Point(16, 62)
       Me.Radio_P19_01_No.Name = "Radio_P19_01_No"
       Me.Radio_P19_01_No.Size = New System.Drawing.Size(305, 19)
       Me.Radio_P19_01_No.TabIndex = 1
       Me.Radio_P19_01_No.TabStop = True
       Me.Radio_P19_01_No.Tag = "2"
       Me.Radio_P19_01_No.Text = "No"
       '
       'Label89
       '
       Me.Label89.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label89.Location = New System.Drawing.Point(8, 12)
       Me.Label89.Name = "Label89"
       Me.Label89.Size = New System.Drawing.Size(342, 30)
       Me.Label89.TabIndex = 73
       Me.Label89.Text = "¿Los trasteros se ventilan a través de la zona común? (apartado 3.1.3.2.1 del HS3" & _
           ")"
       '
       'Panel_DB_HS3_20
       '
       Me.Panel_DB_HS3_20.BackColor = System.Drawing.Color.White
       Me.Panel_DB_HS3_20.Controls.Add(Me.Label90)
       Me.Panel_DB_HS3_20.Controls.Add(Me.Groupb101)
       Me.Panel_DB_HS3_20.Font = New System.Drawing.Font("Tahoma", 10.0!)
       Me.Panel_DB_HS3_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
       Me.Panel_DB_HS3_20.Location = New System.Drawing.Point(8, 32)
       Me.Panel_DB_HS3_20.Name = "Panel_DB_HS3_20"
       Me.Panel_DB_HS3_20.Size = New System.Drawing.Size(817, 520)
       Me.Panel_DB_HS3_20.TabIndex = 529
       '
       'Label90
       '
       Me.Label90.BackColor = System.Drawing.Color.White
       Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Label90.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label90.ForeColor = System.Drawing.Color.Black
       Me.Label90.Location = New System.Drawing.Point(5, 8)
       Me.Label90.Name = "Label90"
       Me.Label90.Size = New System.Drawing.Size(807, 40)
       Me.Label90.TabIndex = 128
       Me.Label90.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
       Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       '
       'Groupb101
       '
       Me.Groupb101.BackColor = System.Drawing.Color.White
       Me.Groupb101.BorderColor = System.Drawing.Color.Black
       Me.Groupb101.Controls.Add(Me.Groupb102)
       Me.Groupb101.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Groupb101.Location = New System.Drawing.Point(4, 60)
       Me.Groupb101.Name = "Groupb101"
       Me.Groupb101.Size = New System.Drawing.Size(809, 456)
       Me.Groupb101.TabIndex = 139
       Me.Groupb101.TabStop = False
       Me.Groupb101.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
       '
       'Groupb102
       '
       Me.Groupb102.BackColor = System.Drawing.Color.White
       Me.Groupb102.BorderColor = System.Drawing.Color.Black
       Me.Groupb102.Controls.Add(Me.Ctrl_imagen_P20_01)
       Me.Groupb102.Controls.Add(Me.TransPanel3)
       Me.Groupb102.Controls.Add(Me.TransPanel4)
       Me.Groupb102.Controls.Add(Me.TransPanel5)
       Me.Groupb102.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Groupb102.Location = New System.Drawing.Point(4, 22)
       Me.Groupb102.Name = "Groupb102"
       Me.Groupb102.Size = New System.Drawing.Size(801, 430)
       Me.Groupb102.TabIndex = 167
       Me.Groupb102.TabStop = False
       Me.Groupb102.Text = "Trasteros (artículo 3.1.3) (3.1.3.2 Medios de ventilación mecánica)"
       '
       'Ctrl_imagen_P20_01
       '
       Me.Ctrl_imagen_P20_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Ctrl_imagen_P20_01.Cursor = System.Windows.Forms.Cursors.Hand
       Me.Ctrl_imagen_P20_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P20_01.Imagen"), System.Drawing.Image)
       Me.Ctrl_imagen_P20_01.Location = New System.Drawing.Point(418, 28)
       Me.Ctrl_imagen_P20_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
       Me.Ctrl_imagen_P20_01.Name = "Ctrl_imagen_P20_01"
       Me.Ctrl_imagen_P20_01.Size = New System.Drawing.Size(378, 315)
       Me.Ctrl_imagen_P20_01.TabIndex = 190
       Me.Ctrl_imagen_P20_01.Titulo = "Figura 3.2 Ejemplos de tipos de ventilación en trasteros"
       Me.Ctrl_imagen_P20_01.ToolTip_mensaje = "Pulsa para ver la imagen"
       '
       'TransPanel3
       '
       Me.TransPanel3.Alto_fijo = 91
       Me.TransPanel3.Ancho_fijo = 378
       Me.TransPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.TransPanel3.Controls.Add(Me.Groupb103)
       Me.TransPanel3.DATO10 = Nothing
       Me.TransPanel3.DATO11 = Nothing
       Me.TransPanel3.DATO11a = Nothing
       Me.TransPanel3.DATO12 = Nothing
       Me.TransPanel3.DATO3 = Nothing
       Me.TransPanel3.DATO8 = Nothing
       Me.TransPanel3.DATO9 = Nothing
       Me.TransPanel3.Location = New System.Drawing.Point(5, 252)
       Me.TransPanel3.Name = "TransPanel3"
       Me.TransPanel3.Size = New System.Drawing.Size(378, 91)
       Me.TransPanel3.TabIndex = 188
       '
       'Groupb103
       '
       Me.Groupb103.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Groupb103.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
       Me.Groupb103.Controls.Add(Me.radio_P20_03_si)
       Me.Groupb103.Controls.Add(Me.Radio_P20_03_No)
       Me.Groupb103.Controls.Add(Me.Control_advertencia_P20_03)
       Me.Groupb103.Controls.Add(Me.Label91)
       Me.Groupb103.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Groupb103.Location = New System.Drawing.Point(-1, -8)
       Me.Groupb103.Name = "Groupb103"
       Me.Groupb103.Size = New System.Drawing.Size(380, 100)
       Me.Groupb103.TabIndex = 166
       Me.Groupb103.TabStop = False
       Me.Groupb103.Text = Nothing
       '
       'radio_P20_03_si
       '
       Me.radio_P20_03_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
       Me.radio_P20_03_si.ButtonColor = System.Drawing.SystemColors.Control
       Me.radio_P20_03_si.Checked = True
       Me.radio_P20_03_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.radio_P20_03_si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.radio_P20_03_si.Location = New System.Drawing.Point(16, 60)
       Me.radio_P20_03_si.Name = "radio_P20_03_si"
       Me.radio_P20_03_si.Size = New System.Drawing.Size(305, 19)
       Me.radio_P20_03_si.TabIndex = 75
       Me.radio_P20_03_si.TabStop = True
       Me.radio_P20_03_si.Tag = "1"
       Me.radio_P20_03_si.Text = "Si"
       '
       'Radio_P20_03_No
       '
       Me.Radio_P20_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
       Me.Radio_P20_03_No.ButtonColor = System.Drawing.SystemColors.Control
       Me.Radio_P20_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.Radio_P20_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Radio_P20_03_No.Location = New System.Drawing.Point(16, 76)
       Me.Radio_P20_03_No.Name = "Radio_P20_03_No"
       Me.Radio_P20_03_No.sAdvertencia = "Control_advertencia_P20_03"
       Me.Radio_P20_03_No.Size = New System.Drawing.Size(305, 19)
       Me.Radio_P20_03_No.TabIndex = 1
       Me.Radio_P20_03_No.Tag = "2"
       Me.Radio_P20_03_No.Text = "No"
       '
       'Control_advertencia_P20_03
       '
       Me.Control_advertencia_P20_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Control_advertencia_P20_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Control_advertencia_P20_03.Cursor = System.Windows.Forms.Cursors.Hand
       Me.Control_advertencia_P20_03.Location = New System.Drawing.Point(352, 72)
       Me.Control_advertencia_P20_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.1.3.2.5 del HS3)""."
       Me.Control_advertencia_P20_03.Name = "Control_advertencia_P20_03"
       Me.Control_advertencia_P20_03.Size = New System.Drawing.Size(24, 24)
       Me.Control_advertencia_P20_03.TabIndex = 74
       Me.Control_advertencia_P20_03.Visible = False
       '
       'Label91
       '
       Me.Label91.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label91.Location = New System.Drawing.Point(8, 12)
       Me.Label91.Name = "Label91"
       Me.Label91.Size = New System.Drawing.Size(342, 44)
       Me.Label91.TabIndex = 73
       Me.Label91.Text = "¿Las aberturas de paso de cada trastero se separarán verticalmente 1,5 m como míni" & _
           "mo? (apartado 3.1.3.2.4 del HS3) "
       '
       'TransPanel4
       '
       Me.TransPanel4.Alto_fijo = 107
       Me.TransPanel4.Ancho_fijo = 378
       Me.TransPanel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.TransPanel4.Controls.Add(Me.Groupb104)
       Me.TransPanel4.DATO10 = Nothing
       Me.TransPanel4.DATO11 = Nothing
       Me.TransPanel4.DATO11a = Nothing
       Me.TransPanel4.DATO12 = Nothing
       Me.TransPanel4.DATO3 = Nothing
       Me.TransPanel4.DATO8 = Nothing
       Me.TransPanel4.DATO9 = Nothing
       Me.TransPanel4.Location = New System.Drawing.Point(5, 140)
       Me.TransPanel4.Name = "TransPanel4"
       Me.TransPanel4.Size = New System.Drawing.Size(378, 107)
       Me.TransPanel4.TabIndex = 187
       '
       'Groupb104
       '
       Me.Groupb104.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Groupb104.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
       Me.Groupb104.Controls.Add(Me.Radio_P20_02_Si)
       Me.Groupb104.Controls.Add(Me.Radio_P20_02_No)
       Me.Groupb104.Controls.Add(Me.Control_advertencia_P20_02)
       Me.Groupb104.Controls.Add(Me.Label92)
       Me.Groupb104.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Groupb104.Location = New System.Drawing.Point(-1, -8)
       Me.Groupb104.Name = "Groupb104"
       Me.Groupb104.Size = New System.Drawing.Size(380, 116)
       Me.Groupb104.TabIndex = 166
       Me.Groupb104.TabStop = False
       Me.Groupb104.Text = Nothing
       '
       'Radio_P20_02_Si
       '
       Me.Radio_P20_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
       Me.Radio_P20_02_Si.ButtonColor = System.Drawing.SystemColors.Control
       Me.Radio_P20_02_Si.Checked = True
       Me.Radio_P20_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.Radio_P20_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Radio_P20_02_Si.Location = New System.Drawing.Point(16, 76)
       Me.Radio_P20_02_Si.Name = "Radio_P20_02_Si"
       Me.Radio_P20_02_Si.Size = New System.Drawing.Size(305, 19)
       Me.Radio_P20_02_Si.TabIndex = 0
       Me.Radio_P20_02_Si.TabStop = True
       Me.Radio_P20_02_Si.Tag = "1"
       Me.Radio_P20_02_Si.Text = "Si"
       '
       'Radio_P20_02_No
       '
       Me.Radio_P20_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
       Me.Radio_P20_02_No.ButtonColor = System.Drawing.SystemColors.Control
       Me.Radio_P20_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.Radio_P20_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Radio_P20_02_No.Location = New System.Drawing.Point(16, 92)
       Me.Radio_P20_02_No.Name = "Radio_P20_02_No"
       Me.Radio_P20_02_No.sAdvertencia = "Control_advertencia_P20_02"
       Me.Radio_P20_02_No.Size = New System.Drawing.Size(305, 19)
       Me.Radio_P20_02_No.TabIndex = 1
       Me.Radio_P20_02_No.Tag = "2"
       Me.Radio_P20_02_No.Text = "No"
       '
       'Control_advertencia_P20_02
       '
       Me.Control_advertencia_P20_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Control_advertencia_P20_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Control_advertencia_P20_02.Cursor = System.Windows.Forms.Cursors.Hand
       Me.Control_advertencia_P20_02.Location = New System.Drawing.Point(352, 88)
       Me.Control_advertencia_P20_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.1.3.2.4 del HS3)""."
       Me.Control_advertencia_P20_02.Name = "Control_advertencia_P20_02"
       Me.Control_advertencia_P20_02.Size = New System.Drawing.Size(24, 24)
       Me.Control_advertencia_P20_02.TabIndex = 74
       Me.Control_advertencia_P20_02.Visible = False
       '
       'Label92
       '
       Me.Label92.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label92.Location = New System.Drawing.Point(8, 12)
       Me.Label92.Name = "Label92"
       Me.Label92.Size = New System.Drawing.Size(344, 60)
       Me.Label92.TabIndex = 73
       Me.Label92.Text = "¿En las zonas comunes las aberturas de admisión y las de extracción se dispondrán" & _
           " de tal forma que ningún punto del local diste más de 15 m de la abertura más pr" & _
           "óxima? (apartado 3.1.3.2.4 del HS3) "
       '
       'TransPanel5
       '
       Me.TransPanel5.Alto_fijo = 107
       Me.TransPanel5.Ancho_fijo = 378
       Me.TransPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.TransPanel5.Controls.Add(Me.Groupb105)
       Me.TransPanel5.DATO10 = Nothing
       Me.TransPanel5.DATO11 = Nothing
       Me.TransPanel5.DATO11a = Nothing
       Me.TransPanel5.DATO12 = Nothing
       Me.TransPanel5.DATO3 = Nothing
       Me.TransPanel5.DATO8 = Nothing
       Me.TransPanel5.DATO9 = Nothing
       Me.TransPanel5.Location = New System.Drawing.Point(5, 28)
       Me.TransPanel5.Name = "TransPanel5"
       Me.TransPanel5.Size = New System.Drawing.Size(378, 107)
       Me.TransPanel5.TabIndex = 179
       '
       'Groupb105
       '
       Me.Groupb105.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Groupb105.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
       Me.Groupb105.Controls.Add(Me.Radio_P20_01_Si)
       Me.Groupb105.Controls.Add(Me.Control_informacion_P20_01)
       Me.Groupb105.Controls.Add(Me.Control_advertencia_P20_01)
       Me.Groupb105.Controls.Add(Me.Radio_P20_01_No)
       Me.Groupb105.Controls.Add(Me.Label93)
       Me.Groupb105.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Groupb105.Location = New System.Drawing.Point(-1, -8)
       Me.Groupb105.Name = "Groupb105"
       Me.Groupb105.Size = New System.Drawing.Size(380, 116)
       Me.Groupb105.TabIndex = 166
       Me.Groupb105.TabStop = False
       Me.Groupb105.Text = Nothing
       '
       'Radio_P20_01_Si
       '
       Me.Radio_P20_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
       Me.Radio_P20_01_Si.ButtonColor = System.Drawing.SystemColors.Control
       Me.Radio_P20_01_Si.Checked = True
       Me.Radio_P20_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.Radio_P20_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Radio_P20_01_Si.Location = New System.Drawing.Point(16, 76)
       Me.Radio_P20_01_Si.Name = "Radio_P20_01_Si"
       Me.Radio_P20_01_Si.Size = New System.Drawing.Size(305, 19)
       Me.Radio_P20_01_Si.TabIndex = 77
       Me.Radio_P20_01_Si.TabStop = True
       Me.Radio_P20_01_Si.Tag = "1"
       Me.Radio_P20_01_Si.Text = "Si"
       '
       'Control_informacion_P20_01
       '
       Me.Control_informacion_P20_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Control_informacion_P20_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Control_informacion_P20_01.Cursor = System.Windows.Forms.Cursors.Hand
       Me.Control_informacion_P20_01.Location = New System.Drawing.Point(350, 12)
       Me.Control_informacion_P20_01.Name = "Control_informacion_P20_01"
       Me.Control_informacion_P20_01.Size = New System.Drawing.Size(26, 26)
       Me.Control_informacion_P20_01.TabIndex = 76
       '
       'Control_advertencia_P20_01
       '
       Me.Control_advertencia_P20_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Control_advertencia_P20_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Control_advertencia_P20_01.Cursor = System.Windows.Forms.Cursors.Hand
       Me.Control_advertencia_P20_01.Location = New System.Drawing.Point(352, 88)
       Me.Control_advertencia_P20_01.mensaxe = "ADVERTENCIA: ""Deben cuplirse las condiciones (apartado 3.1.3.2.2 del HS3)""."
       Me.Control_advertencia_P20_01.Name = "Control_advertencia_P20_01"
       Me.Control_advertencia_P20_01.Size = New System.Drawing.Size(24, 24)
       Me.Control_advertencia_P20_01.TabIndex = 75
       Me.Control_advertencia_P20_01.Visible = False
       '
       'Radio_P20_01_No
       '
       Me.Radio_P20_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
       Me.Radio_P20_01_No.ButtonColor = System.Drawing.SystemColors.Control
       Me.Radio_P20_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.Radio_P20_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Radio_P20_01_No.Location = New System.Drawing.Point(16, 92)
       Me.Radio_P20_01_No.Name = "Radio_P20_01_No"
       Me.Radio_P20_01_No.sAdvertencia = "Control_advertencia_P20_01"
       Me.Radio_P20_01_No.Size = New System.Drawing.Size(305, 19)
       Me.Radio_P20_01_No.TabIndex = 1
       Me.Radio_P20_01_No.Tag = "2"
       Me.Radio_P20_01_No.Text = "No"
       '
       'Label93
       '
       Me.Label93.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label93.Location = New System.Drawing.Point(8, 12)
       Me.Label93.Name = "Label93"
       Me.Label93.Size = New System.Drawing.Size(342, 60)
       Me.Label93.TabIndex = 73
       Me.Label93.Text = "¿Las aberturas de admisión de los trasteros comunicarán directamente con el exter" & _
           "ior y las aberturas de extracción  estarán conectadas a un conducto de extracció" & _
           "n? (apartado 3.1.3.2.2 del HS3)"
       '
       'Panel_DB_HS3_21
       '
       Me.Panel_DB_HS3_21.BackColor = System.Drawing.Color.White
       Me.Panel_DB_HS3_21.Controls.Add(Me.Label94)
       Me.Panel_DB_HS3_21.Controls.Add(Me.Groupb106)
       Me.Panel_DB_HS3_21.Font = New System.Drawing.Font("Tahoma", 10.0!)
       Me.Panel_DB_HS3_21.Location = New System.Drawing.Point(8, 32)
       Me.Panel_DB_HS3_21.Name = "Panel_DB_HS3_21"
       Me.Panel_DB_HS3_21.Size = New System.Drawing.Size(817, 520)
       Me.Panel_DB_HS3_21.TabIndex = 530
       '
       'Label94
       '
       Me.Label94.BackColor = System.Drawing.Color.White
       Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Label94.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label94.ForeColor = System.Drawing.Color.Black
       Me.Label94.Location = New System.Drawing.Point(5, 8)
       Me.Label94.Name = "Label94"
       Me.Label94.Size = New System.Drawing.Size(807, 40)
       Me.Label94.TabIndex = 128
       Me.Label94.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
       Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       '
       'Groupb106
       '
       Me.Groupb106.BackColor = System.Drawing.Color.White
       Me.Groupb106.BorderColor = System.Drawing.Color.Black
       Me.Groupb106.Controls.Add(Me.Groupb107)
       Me.Groupb106.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Groupb106.Location = New System.Drawing.Point(4, 60)
   End Sub
End Class
