Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        'TPanel_P23_03
        '
        Me.TPanel_P23_03.DATO11a = Nothing
        Me.TPanel_P23_03.DATO12 = Nothing
        Me.TPanel_P23_03.DATO3 = Nothing
        Me.TPanel_P23_03.DATO8 = Nothing
        Me.TPanel_P23_03.DATO9 = Nothing
        Me.TPanel_P23_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P23_03.Location = New System.Drawing.Point(5, 178)
        Me.TPanel_P23_03.Name = "TPanel_P23_03"
        Me.TPanel_P23_03.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P23_03.TabIndex = 181
        '
        'Groupb94
        '
        Me.Groupb94.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb94.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb94.Controls.Add(Me.Control_advertencia_P23_03)
        Me.Groupb94.Controls.Add(Me.Control_informacion_P23_01)
        Me.Groupb94.Controls.Add(Me.Radio_P23_03_Si)
        Me.Groupb94.Controls.Add(Me.Radio_P23_03_No)
        Me.Groupb94.Controls.Add(Me.Lbl_P23_03)
        Me.Groupb94.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb94.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb94.Name = "Groupb94"
        Me.Groupb94.Size = New System.Drawing.Size(793, 86)
        Me.Groupb94.TabIndex = 166
        Me.Groupb94.TabStop = False
        Me.Groupb94.Text = Nothing
        '
        'Control_advertencia_P23_03
        '
        Me.Control_advertencia_P23_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P23_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P23_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P23_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P23_03.Location = New System.Drawing.Point(765, 58)
        Me.Control_advertencia_P23_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.2.7.3 HS4)""."
        Me.Control_advertencia_P23_03.Name = "Control_advertencia_P23_03"
        Me.Control_advertencia_P23_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P23_03.TabIndex = 183
        Me.Control_advertencia_P23_03.Visible = False
        '
        'Control_informacion_P23_01
        '
        Me.Control_informacion_P23_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_informacion_P23_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P23_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P23_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P23_01.Location = New System.Drawing.Point(763, 12)
        Me.Control_informacion_P23_01.Name = "Control_informacion_P23_01"
        Me.Control_informacion_P23_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P23_01.TabIndex = 178
        '
        'Radio_P23_03_Si
        '
        Me.Radio_P23_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P23_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_03_Si.Checked = True
        Me.Radio_P23_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P23_03_Si.Name = "Radio_P23_03_Si"
        Me.Radio_P23_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P23_03_Si.TabIndex = 0
        Me.Radio_P23_03_Si.TabStop = True
        Me.Radio_P23_03_Si.Tag = "1"
        Me.Radio_P23_03_Si.Text = "Si"
        '
        'Radio_P23_03_No
        '
        Me.Radio_P23_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P23_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P23_03_No.Name = "Radio_P23_03_No"
        Me.Radio_P23_03_No.sAdvertencia = "Control_advertencia_P23_03"
        Me.Radio_P23_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P23_03_No.TabIndex = 1
        Me.Radio_P23_03_No.Tag = "2"
        Me.Radio_P23_03_No.Text = "No"
        '
        'Lbl_P23_03
        '
        Me.Lbl_P23_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P23_03.Name = "Lbl_P23_03"
        Me.Lbl_P23_03.Size = New System.Drawing.Size(750, 30)
        Me.Lbl_P23_03.TabIndex = 73
        Me.Lbl_P23_03.Text = "¿Antes de cada contador divisionario se dispondrá una llave de corte y después de" & _
            " cada contador se dispondrá una válvula de retención? (apartado 3.2.1.2.7.3 HS4)"
        '
        'TPanel_P23_02
        '
        Me.TPanel_P23_02.Alto_fijo = 77
        Me.TPanel_P23_02.Ancho_fijo = 791
        Me.TPanel_P23_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P23_02.Controls.Add(Me.Groupb92)
        Me.TPanel_P23_02.DATO10 = Nothing
        Me.TPanel_P23_02.DATO11 = Nothing
        Me.TPanel_P23_02.DATO11a = Nothing
        Me.TPanel_P23_02.DATO12 = Nothing
        Me.TPanel_P23_02.DATO3 = Nothing
        Me.TPanel_P23_02.DATO8 = Nothing
        Me.TPanel_P23_02.DATO9 = Nothing
        Me.TPanel_P23_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P23_02.Location = New System.Drawing.Point(5, 96)
        Me.TPanel_P23_02.Name = "TPanel_P23_02"
        Me.TPanel_P23_02.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P23_02.TabIndex = 180
        '
        'Groupb92
        '
        Me.Groupb92.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb92.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb92.Controls.Add(Me.Control_interrogacion_P23_02)
        Me.Groupb92.Controls.Add(Me.Control_advertencia_P23_02)
        Me.Groupb92.Controls.Add(Me.Radio_P23_02_Si)
        Me.Groupb92.Controls.Add(Me.Radio_P23_02_No)
        Me.Groupb92.Controls.Add(Me.Lbl_P23_02)
        Me.Groupb92.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb92.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb92.Name = "Groupb92"
        Me.Groupb92.Size = New System.Drawing.Size(793, 86)
        Me.Groupb92.TabIndex = 166
        Me.Groupb92.TabStop = False
        Me.Groupb92.Text = Nothing
        '
        'Control_interrogacion_P23_02
        '
        Me.Control_interrogacion_P23_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_interrogacion_P23_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P23_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P23_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P23_02.Location = New System.Drawing.Point(763, 12)
        Me.Control_interrogacion_P23_02.mensaxe = "Contadores divisionarios: aparatos que miden los consumos particulares de cada ab" & _
            "onado y el de cada servicio que así lo requiera en el edificio. En general se in" & _
            "stalarán sobre las baterías."
        Me.Control_interrogacion_P23_02.Name = "Control_interrogacion_P23_02"
        Me.Control_interrogacion_P23_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P23_02.TabIndex = 187
        '
        'Control_advertencia_P23_02
        '
        Me.Control_advertencia_P23_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P23_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P23_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P23_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P23_02.Location = New System.Drawing.Point(765, 58)
        Me.Control_advertencia_P23_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P23_02.Name = "Control_advertencia_P23_02"
        Me.Control_advertencia_P23_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P23_02.TabIndex = 183
        Me.Control_advertencia_P23_02.Visible = False
        '
        'Radio_P23_02_Si
        '
        Me.Radio_P23_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P23_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_02_Si.Checked = True
        Me.Radio_P23_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P23_02_Si.Name = "Radio_P23_02_Si"
        Me.Radio_P23_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P23_02_Si.TabIndex = 0
        Me.Radio_P23_02_Si.TabStop = True
        Me.Radio_P23_02_Si.Tag = "1"
        Me.Radio_P23_02_Si.Text = "Si"
        '
        'Radio_P23_02_No
        '
        Me.Radio_P23_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P23_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P23_02_No.Name = "Radio_P23_02_No"
        Me.Radio_P23_02_No.sAdvertencia = "Control_advertencia_P23_02"
        Me.Radio_P23_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P23_02_No.TabIndex = 1
        Me.Radio_P23_02_No.Tag = "2"
        Me.Radio_P23_02_No.Text = "No"
        '
        'Lbl_P23_02
        '
        Me.Lbl_P23_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P23_02.Name = "Lbl_P23_02"
        Me.Lbl_P23_02.Size = New System.Drawing.Size(750, 30)
        Me.Lbl_P23_02.TabIndex = 73
        Me.Lbl_P23_02.Text = "¿Los contadores divisionarios contarán con pre-instalación adecuada para una con" & _
            "exión de envío de señales para lectura a distancia del contador? (apartado 3.2.1" & _
            ".2.7.2 HS4)"
        '
        'TPanel_P23_01
        '
        Me.TPanel_P23_01.Alto_fijo = 63
        Me.TPanel_P23_01.Ancho_fijo = 791
        Me.TPanel_P23_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P23_01.Controls.Add(Me.Groupb93)
        Me.TPanel_P23_01.DATO10 = Nothing
        Me.TPanel_P23_01.DATO11 = Nothing
        Me.TPanel_P23_01.DATO11a = Nothing
        Me.TPanel_P23_01.DATO12 = Nothing
        Me.TPanel_P23_01.DATO3 = Nothing
        Me.TPanel_P23_01.DATO8 = Nothing
        Me.TPanel_P23_01.DATO9 = Nothing
        Me.TPanel_P23_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P23_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P23_01.Name = "TPanel_P23_01"
        Me.TPanel_P23_01.Size = New System.Drawing.Size(791, 63)
        Me.TPanel_P23_01.TabIndex = 179
        '
        'Groupb93
        '
        Me.Groupb93.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb93.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb93.Controls.Add(Me.Control_interrogacion_P23_01)
        Me.Groupb93.Controls.Add(Me.Control_advertencia_P23_01)
        Me.Groupb93.Controls.Add(Me.Radio_P23_01_Si)
        Me.Groupb93.Controls.Add(Me.Radio_P23_01_No)
        Me.Groupb93.Controls.Add(Me.Lbl_P23_01)
        Me.Groupb93.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb93.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb93.Name = "Groupb93"
        Me.Groupb93.Size = New System.Drawing.Size(793, 72)
        Me.Groupb93.TabIndex = 166
        Me.Groupb93.TabStop = False
        Me.Groupb93.Text = Nothing
        '
        'Control_interrogacion_P23_01
        '
        Me.Control_interrogacion_P23_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_interrogacion_P23_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P23_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P23_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P23_01.Location = New System.Drawing.Point(763, 12)
        Me.Control_interrogacion_P23_01.mensaxe = "Contadores divisionarios: aparatos que miden los consumos particulares de cada ab" & _
            "onado y el de cada servicio que así lo requiera en el edificio. En general se in" & _
            "stalarán sobre las baterías."
        Me.Control_interrogacion_P23_01.Name = "Control_interrogacion_P23_01"
        Me.Control_interrogacion_P23_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P23_01.TabIndex = 186
        '
        'Control_advertencia_P23_01
        '
        Me.Control_advertencia_P23_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P23_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P23_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P23_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P23_01.Location = New System.Drawing.Point(765, 44)
        Me.Control_advertencia_P23_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.2.7.1 HS4)""."
        Me.Control_advertencia_P23_01.Name = "Control_advertencia_P23_01"
        Me.Control_advertencia_P23_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P23_01.TabIndex = 183
        Me.Control_advertencia_P23_01.Visible = False
        '
        'Radio_P23_01_Si
        '
        Me.Radio_P23_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P23_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_01_Si.Checked = True
        Me.Radio_P23_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P23_01_Si.Name = "Radio_P23_01_Si"
        Me.Radio_P23_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P23_01_Si.TabIndex = 0
        Me.Radio_P23_01_Si.TabStop = True
        Me.Radio_P23_01_Si.Tag = "1"
        Me.Radio_P23_01_Si.Text = "Si"
        '
        'Radio_P23_01_No
        '
        Me.Radio_P23_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P23_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P23_01_No.Name = "Radio_P23_01_No"
        Me.Radio_P23_01_No.sAdvertencia = "Control_advertencia_P23_01"
        Me.Radio_P23_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P23_01_No.TabIndex = 1
        Me.Radio_P23_01_No.Tag = "2"
        Me.Radio_P23_01_No.Text = "No"
        '
        'Lbl_P23_01
        '
        Me.Lbl_P23_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P23_01.Name = "Lbl_P23_01"
        Me.Lbl_P23_01.Size = New System.Drawing.Size(750, 16)
        Me.Lbl_P23_01.TabIndex = 73
        Me.Lbl_P23_01.Text = "¿Los contadores divisionarios se situarán en zonas de uso común del edificio, de " & _
            "fácil y libre acceso? (apartado 3.2.1.2.7.1 HS4)"
        '
        'Panel_DB_HS4_24
        '
        Me.Panel_DB_HS4_24.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_24.Controls.Add(Me.Lbl_P24_titulo)
        Me.Panel_DB_HS4_24.Controls.Add(Me.Groupb95)
        Me.Panel_DB_HS4_24.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_24.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_24.Name = "Panel_DB_HS4_24"
        Me.Panel_DB_HS4_24.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_24.TabIndex = 528
        '
        'Lbl_P24_titulo
        '
        Me.Lbl_P24_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P24_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P24_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P24_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P24_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P24_titulo.Name = "Lbl_P24_titulo"
        Me.Lbl_P24_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P24_titulo.TabIndex = 128
        Me.Lbl_P24_titulo.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Lbl_P24_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb95
        '
        Me.Groupb95.BackColor = System.Drawing.Color.White
        Me.Groupb95.BorderColor = System.Drawing.Color.Black
        Me.Groupb95.Controls.Add(Me.Groupb96)
        Me.Groupb95.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb95.Location = New System.Drawing.Point(4, 60)
        Me.Groupb95.Name = "Groupb95"
        Me.Groupb95.Size = New System.Drawing.Size(809, 456)
        Me.Groupb95.TabIndex = 139
        Me.Groupb95.TabStop = False
        Me.Groupb95.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb96
        '
        Me.Groupb96.BackColor = System.Drawing.Color.White
        Me.Groupb96.BorderColor = System.Drawing.Color.Black
        Me.Groupb96.Controls.Add(Me.TPanel_P24_01)
        Me.Groupb96.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb96.Location = New System.Drawing.Point(4, 22)
        Me.Groupb96.Name = "Groupb96"
        Me.Groupb96.Size = New System.Drawing.Size(801, 430)
        Me.Groupb96.TabIndex = 167
        Me.Groupb96.TabStop = False
        Me.Groupb96.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.3 Instalaciones particulares) "
        '
        'TPanel_P24_01
        '
        Me.TPanel_P24_01.Alto_fijo = 179
        Me.TPanel_P24_01.Ancho_fijo = 791
        Me.TPanel_P24_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P24_01.Controls.Add(Me.Groupb99)
        Me.TPanel_P24_01.DATO10 = Nothing
        Me.TPanel_P24_01.DATO11 = Nothing
        Me.TPanel_P24_01.DATO11a = Nothing
        Me.TPanel_P24_01.DATO12 = Nothing
        Me.TPanel_P24_01.DATO3 = Nothing
        Me.TPanel_P24_01.DATO8 = Nothing
        Me.TPanel_P24_01.DATO9 = Nothing
        Me.TPanel_P24_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P24_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P24_01.Name = "TPanel_P24_01"
        Me.TPanel_P24_01.Size = New System.Drawing.Size(791, 179)
        Me.TPanel_P24_01.TabIndex = 179
        '
        'Groupb99
        '
        Me.Groupb99.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb99.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb99.Controls.Add(Me.Lbl_P24_01d)
        Me.Groupb99.Controls.Add(Me.Label24)
        Me.Groupb99.Controls.Add(Me.Lbl_P24_01c)
        Me.Groupb99.Controls.Add(Me.Label32)
        Me.Groupb99.Controls.Add(Me.Lbl_P24_01b)
        Me.Groupb99.Controls.Add(Me.Label34)
        Me.Groupb99.Controls.Add(Me.Lbl_P24_01a)
        Me.Groupb99.Controls.Add(Me.Label36)
        Me.Groupb99.Controls.Add(Me.Control_informacion_P24_01)
        Me.Groupb99.Controls.Add(Me.Radio_P24_01_Si)
        Me.Groupb99.Controls.Add(Me.Radio_P24_01_No)
        Me.Groupb99.Controls.Add(Me.Control_advertencia_P24_01)
        Me.Groupb99.Controls.Add(Me.Lbl_P24_01)
        Me.Groupb99.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb99.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb99.Name = "Groupb99"
        Me.Groupb99.Size = New System.Drawing.Size(793, 188)
        Me.Groupb99.TabIndex = 166
        Me.Groupb99.TabStop = False
        Me.Groupb99.Text = Nothing
        '
        'Lbl_P24_01d
        '
        Me.Lbl_P24_01d.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P24_01d.Location = New System.Drawing.Point(40, 100)
        Me.Lbl_P24_01d.Name = "Lbl_P24_01d"
        Me.Lbl_P24_01d.Size = New System.Drawing.Size(720, 44)
        Me.Lbl_P24_01d.TabIndex = 186
        Me.Lbl_P24_01d.Text = "puntos de consumo, de los cuales, todos los aparatos de descarga, tanto depósitos" & _
            " como grifos, los calentadores de agua instantáneos, los acumuladores, las calde" & _
            "ras individuales de producción de ACS y calefacción y, en general, los aparatos " & _
            "sanitarios, llevarán una llave de corte individual."
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(24, 100)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 185
        Me.Label24.Text = "d)"
        '
        'Lbl_P24_01c
        '
        Me.Lbl_P24_01c.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P24_01c.Location = New System.Drawing.Point(40, 82)
        Me.Lbl_P24_01c.Name = "Lbl_P24_01c"
        Me.Lbl_P24_01c.Size = New System.Drawing.Size(720, 16)
        Me.Lbl_P24_01c.TabIndex = 184
        Me.Lbl_P24_01c.Text = "ramales de enlace;"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(24, 82)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 16)
        Me.Label32.TabIndex = 183
        Me.Label32.Text = "c)"
        '
        'Lbl_P24_01b
        '
        Me.Lbl_P24_01b.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P24_01b.Location = New System.Drawing.Point(40, 50)
        Me.Lbl_P24_01b.Name = "Lbl_P24_01b"
        Me.Lbl_P24_01b.Size = New System.Drawing.Size(720, 30)
        Me.Lbl_P24_01b.TabIndex = 182
        Me.Lbl_P24_01b.Text = "derivaciones particulares, cuyo trazado se realizará de forma tal que las derivaci" & _
            "ones a los cuartos húmedos sean independientes. Cada una de estas derivaciones c" & _
            "ontará con una llave de corte, tanto para agua fría como para agua caliente;"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(24, 50)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 16)
        Me.Label34.TabIndex = 181
        Me.Label34.Text = "b)"
        '
        'Lbl_P24_01a
        '
        Me.Lbl_P24_01a.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P24_01a.Location = New System.Drawing.Point(40, 32)
        Me.Lbl_P24_01a.Name = "Lbl_P24_01a"
        Me.Lbl_P24_01a.Size = New System.Drawing.Size(720, 16)
        Me.Lbl_P24_01a.TabIndex = 180
        Me.Lbl_P24_01a.Text = "una llave de paso situada en el interior de la propiedad particular en lugar acces" & _
            "ible para su manipulación;"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(24, 32)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 16)
        Me.Label36.TabIndex = 179
        Me.Label36.Text = "a)"
        '
        'Control_informacion_P24_01
        '
        Me.Control_informacion_P24_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_informacion_P24_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P24_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P24_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P24_01.Location = New System.Drawing.Point(763, 12)
        Me.Control_informacion_P24_01.Name = "Control_informacion_P24_01"
        Me.Control_informacion_P24_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P24_01.TabIndex = 178
        '
        'Radio_P24_01_Si
        '
        Me.Radio_P24_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P24_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_Si.Checked = True
        Me.Radio_P24_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_Si.Location = New System.Drawing.Point(16, 148)
        Me.Radio_P24_01_Si.Name = "Radio_P24_01_Si"
        Me.Radio_P24_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_01_Si.TabIndex = 0
        Me.Radio_P24_01_Si.TabStop = True
        Me.Radio_P24_01_Si.Tag = "1"
        Me.Radio_P24_01_Si.Text = "Si"
        '
        'Radio_P24_01_No
        '
        Me.Radio_P24_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P24_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_No.Location = New System.Drawing.Point(16, 164)
        Me.Radio_P24_01_No.Name = "Radio_P24_01_No"
        Me.Radio_P24_01_No.sAdvertencia = "Control_advertencia_P24_01"
        Me.Radio_P24_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_01_No.TabIndex = 1
        Me.Radio_P24_01_No.Tag = "2"
        Me.Radio_P24_01_No.Text = "No"
        '
        'Control_advertencia_P24_01
        '
        Me.Control_advertencia_P24_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P24_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P24_01.Location = New System.Drawing.Point(765, 160)
        Me.Control_advertencia_P24_01.mensaxe = "ADVERTENCIA: ""Las instalaciones deben estar compuestas de los elementos indicado" & _
            "s (apartado 3.2.1.3 HS4)""."
        Me.Control_advertencia_P24_01.Name = "Control_advertencia_P24_01"
        Me.Control_advertencia_P24_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P24_01.TabIndex = 74
        Me.Control_advertencia_P24_01.Visible = False
        '
        'Lbl_P24_01
        '
        Me.Lbl_P24_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P24_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P24_01.Name = "Lbl_P24_01"
        Me.Lbl_P24_01.Size = New System.Drawing.Size(750, 16)
        Me.Lbl_P24_01.TabIndex = 73
        Me.Lbl_P24_01.Text = "¿Las instalaciones particulares estarán compuestas de los elementos siguientes: ?" & _
            " (apartado 3.2.1.3 HS4)"
        '
        'Panel_DB_HS4_25
        '
        Me.Panel_DB_HS4_25.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_25.Controls.Add(Me.Lbl_P25_titulo)
        Me.Panel_DB_HS4_25.Controls.Add(Me.Groupb97)
        Me.Panel_DB_HS4_25.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_25.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_25.Name = "Panel_DB_HS4_25"
        Me.Panel_DB_HS4_25.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_25.TabIndex = 529
        '
        'Lbl_P25_titulo
        '
        Me.Lbl_P25_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P25_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P25_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P25_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P25_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P25_titulo.Name = "Lbl_P25_titulo"
        Me.Lbl_P25_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P25_titulo.TabIndex = 128
        Me.Lbl_P25_titulo.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Lbl_P25_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb97
        '
        Me.Groupb97.BackColor = System.Drawing.Color.White
        Me.Groupb97.BorderColor = System.Drawing.Color.Black
        Me.Groupb97.Controls.Add(Me.Groupb103)
        Me.Groupb97.Controls.Add(Me.Groupb98)
        Me.Groupb97.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb97.Location = New System.Drawing.Point(4, 60)
        Me.Groupb97.Name = "Groupb97"
        Me.Groupb97.Size = New System.Drawing.Size(809, 456)
        Me.Groupb97.TabIndex = 139
        Me.Groupb97.TabStop = False
        Me.Groupb97.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb103
        '
        Me.Groupb103.BackColor = System.Drawing.Color.White
        Me.Groupb103.BorderColor = System.Drawing.Color.Black
        Me.Groupb103.Controls.Add(Me.TPanel_P25_02_01)
        Me.Groupb103.Controls.Add(Me.TPanel_P25_02)
        Me.Groupb103.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb103.Location = New System.Drawing.Point(4, 242)
        Me.Groupb103.Name = "Groupb103"
        Me.Groupb103.Size = New System.Drawing.Size(801, 210)
        Me.Groupb103.TabIndex = 168
        Me.Groupb103.TabStop = False
        Me.Groupb103.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.5 Sistemas de control y regulación de la" & _
            " presión)"
        '
        'TPanel_P25_02_01
        '
        Me.TPanel_P25_02_01.Alto_fijo = 107
        Me.TPanel_P25_02_01.Ancho_fijo = 378
        Me.TPanel_P25_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P25_02_01.Controls.Add(Me.Groupb104)
        Me.TPanel_P25_02_01.DATO10 = Nothing
        Me.TPanel_P25_02_01.DATO11 = Nothing
        Me.TPanel_P25_02_01.DATO11a = Nothing
        Me.TPanel_P25_02_01.DATO12 = Nothing
        Me.TPanel_P25_02_01.DATO3 = Nothing
        Me.TPanel_P25_02_01.DATO8 = Nothing
        Me.TPanel_P25_02_01.DATO9 = Nothing
        Me.TPanel_P25_02_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P25_02_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P25_02_01.Name = "TPanel_P25_02_01"
        Me.TPanel_P25_02_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P25_02_01.TabIndex = 180
        Me.TPanel_P25_02_01.Visible = False
        '
        'Groupb104
        '
        Me.Groupb104.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb104.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb104.Controls.Add(Me.Control_interrogacion_P25_01)
        Me.Groupb104.Controls.Add(Me.Radio_P25_02_Si_01_Si)
        Me.Groupb104.Controls.Add(Me.Radio_P25_02_Si_01_No)
        Me.Groupb104.Controls.Add(Me.Control_advertencia_P25_02)
        Me.Groupb104.Controls.Add(Me.Label29)
        Me.Groupb104.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb104.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb104.Name = "Groupb104"
        Me.Groupb104.Size = New System.Drawing.Size(380, 116)
        Me.Groupb104.TabIndex = 166
        Me.Groupb104.TabStop = False
        Me.Groupb104.Text = Nothing
        '
        'Control_interrogacion_P25_01
        '
        Me.Control_interrogacion_P25_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P25_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P25_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P25_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P25_01.mensaxe = "Grupo de sobreelevación: equipo que permite disponer de una presión mayor que la q" & _
            "ue proporciona la red de distribución."
        Me.Control_interrogacion_P25_01.Name = "Control_interrogacion_P25_01"
        Me.Control_interrogacion_P25_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P25_01.TabIndex = 75
        '
        'Radio_P25_02_Si_01_Si
        '
        Me.Radio_P25_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P25_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_02_Si_01_Si.Checked = True
        Me.Radio_P25_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_02_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P25_02_Si_01_Si.Name = "Radio_P25_02_Si_01_Si"
        Me.Radio_P25_02_Si_01_Si.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P25_02_Si_01_Si.TabIndex = 0
        Me.Radio_P25_02_Si_01_Si.TabStop = True
        Me.Radio_P25_02_Si_01_Si.Tag = "1"
        Me.Radio_P25_02_Si_01_Si.Text = "Si"
        '
        'Radio_P25_02_Si_01_No
        '
        Me.Radio_P25_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P25_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_02_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P25_02_Si_01_No.Name = "Radio_P25_02_Si_01_No"
        Me.Radio_P25_02_Si_01_No.sAdvertencia = "Control_advertencia_P25_02"
        Me.Radio_P25_02_Si_01_No.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P25_02_Si_01_No.TabIndex = 1
        Me.Radio_P25_02_Si_01_No.Tag = "2"
        Me.Radio_P25_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P25_02
        '
        Me.Control_advertencia_P25_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P25_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P25_02.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P25_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.5.1.1 HS4)""."
        Me.Control_advertencia_P25_02.Name = "Control_advertencia_P25_02"
        Me.Control_advertencia_P25_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P25_02.TabIndex = 74
        Me.Control_advertencia_P25_02.Visible = False
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(8, 12)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(342, 60)
        Me.Label29.TabIndex = 73
        Me.Label29.Text = "¿El sistema de sobreelevación se diseña de tal manera que se pueda suministrar a " & _
            "zonas del edificio alimentables con presión de red, sin necesidad de la puesta e" & _
            "n marcha del grupo? (apartado 3.2.1.5.1.1 HS4)"
        '
        'TPanel_P25_02
        '
        Me.TPanel_P25_02.Alto_fijo = 107
        Me.TPanel_P25_02.Ancho_fijo = 378
        Me.TPanel_P25_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P25_02.Controls.Add(Me.Groupb105)

    End Sub

End Class
