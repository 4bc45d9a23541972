Partial Public Class Form_Codigo_Tecnico_DB_HS_S2
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S2))
        '
        'TPanel_P01_01_01
        '
        Me.TPanel_P01_01_01.Name = "TPanel_P01_01_01"
        Me.TPanel_P01_01_01.Size = New System.Drawing.Size(725, 374)
        Me.TPanel_P01_01_01.TabIndex = 319
        Me.TPanel_P01_01_01.Visible = False
        '
        'TextControl_011
        '
        Me.TextControl_011.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 374)
        Me.TextControl_011.TabIndex = 0
        '
        'Pnl_08_invisible
        '
        Me.Pnl_08_invisible.Controls.Add(Me.TextControl_09_invisible)
        Me.Pnl_08_invisible.Controls.Add(Me.TextControl_08_invisible)
        Me.Pnl_08_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_08_invisible.Location = New System.Drawing.Point(8, 188)
        Me.Pnl_08_invisible.Name = "Pnl_08_invisible"
        Me.Pnl_08_invisible.Size = New System.Drawing.Size(817, 324)
        Me.Pnl_08_invisible.TabIndex = 504
        '
        'TextControl_09_invisible
        '
        Me.TextControl_09_invisible.Location = New System.Drawing.Point(46, 38)
        Me.TextControl_09_invisible.Name = "TextControl_09_invisible"
        Me.TextControl_09_invisible.Size = New System.Drawing.Size(725, 250)
        Me.TextControl_09_invisible.TabIndex = 1
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(46, 6)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(725, 250)
        Me.TextControl_08_invisible.TabIndex = 0
        '
        'Panel_DB_HS2_08
        '
        Me.Panel_DB_HS2_08.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_08.Controls.Add(Me.Label1)
        Me.Panel_DB_HS2_08.Controls.Add(Me.Groupb1)
        Me.Panel_DB_HS2_08.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_08.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS2_08.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_08.Name = "Panel_DB_HS2_08"
        Me.Panel_DB_HS2_08.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_08.TabIndex = 505
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(5, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(807, 40)
        Me.Label1.TabIndex = 128
        Me.Label1.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residuo" & _
            "s"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb1
        '
        Me.Groupb1.BackColor = System.Drawing.Color.White
        Me.Groupb1.BorderColor = System.Drawing.Color.Black
        Me.Groupb1.Controls.Add(Me.Groupb2)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb1.Location = New System.Drawing.Point(4, 60)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(809, 456)
        Me.Groupb1.TabIndex = 139
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = "Instalaciones de traslado por bajantes (artículo 2.2)"
        '
        'Groupb2
        '
        Me.Groupb2.BackColor = System.Drawing.Color.White
        Me.Groupb2.BorderColor = System.Drawing.Color.Black
        Me.Groupb2.Controls.Add(Me.TPanel_P08_01_01)
        Me.Groupb2.Controls.Add(Me.TPanel_P08_01)
        Me.Groupb2.Controls.Add(Me.TPanel_P08_01_02)
        Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb2.Location = New System.Drawing.Point(4, 22)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(801, 430)
        Me.Groupb2.TabIndex = 167
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = "Condiciones particulares de las bajantes (artículo 2.2.2)"
        '
        'TPanel_P08_01_01
        '
        Me.TPanel_P08_01_01.Alto_fijo = 115
        Me.TPanel_P08_01_01.Ancho_fijo = 379
        Me.TPanel_P08_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_01_01.Controls.Add(Me.Groupb4)
        Me.TPanel_P08_01_01.DATO10 = Nothing
        Me.TPanel_P08_01_01.DATO11 = Nothing
        Me.TPanel_P08_01_01.DATO11a = Nothing
        Me.TPanel_P08_01_01.DATO12 = Nothing
        Me.TPanel_P08_01_01.DATO3 = Nothing
        Me.TPanel_P08_01_01.DATO8 = Nothing
        Me.TPanel_P08_01_01.DATO9 = Nothing
        Me.TPanel_P08_01_01.Location = New System.Drawing.Point(419, 28)
        Me.TPanel_P08_01_01.Name = "TPanel_P08_01_01"
        Me.TPanel_P08_01_01.Size = New System.Drawing.Size(379, 115)
        Me.TPanel_P08_01_01.TabIndex = 182
        Me.TPanel_P08_01_01.Visible = False
        '
        'Groupb4
        '
        Me.Groupb4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb4.Controls.Add(Me.Radio_P08_01_Si_01_Si)
        Me.Groupb4.Controls.Add(Me.Radio_P08_01_Si_01_No)
        Me.Groupb4.Controls.Add(Me.Control_advertencia_P08_01)
        Me.Groupb4.Controls.Add(Me.Label8)
        Me.Groupb4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb4.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb4.Name = "Groupb4"
        Me.Groupb4.Size = New System.Drawing.Size(380, 124)
        Me.Groupb4.TabIndex = 166
        Me.Groupb4.TabStop = False
        Me.Groupb4.Text = Nothing
        '
        'Radio_P08_01_Si_01_Si
        '
        Me.Radio_P08_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_Si_01_Si.Checked = True
        Me.Radio_P08_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_Si_01_Si.Location = New System.Drawing.Point(16, 86)
        Me.Radio_P08_01_Si_01_Si.Name = "Radio_P08_01_Si_01_Si"
        Me.Radio_P08_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_Si_01_Si.TabIndex = 0
        Me.Radio_P08_01_Si_01_Si.TabStop = True
        Me.Radio_P08_01_Si_01_Si.Tag = "1"
        Me.Radio_P08_01_Si_01_Si.Text = "Si"
        '
        'Radio_P08_01_Si_01_No
        '
        Me.Radio_P08_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_Si_01_No.Location = New System.Drawing.Point(16, 102)
        Me.Radio_P08_01_Si_01_No.Name = "Radio_P08_01_Si_01_No"
        Me.Radio_P08_01_Si_01_No.sAdvertencia = "Control_advertencia_P08_01"
        Me.Radio_P08_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_Si_01_No.TabIndex = 1
        Me.Radio_P08_01_Si_01_No.Tag = "2"
        Me.Radio_P08_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P08_01
        '
        Me.Control_advertencia_P08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_01.Location = New System.Drawing.Point(352, 98)
        Me.Control_advertencia_P08_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P08_01.Name = "Control_advertencia_P08_01"
        Me.Control_advertencia_P08_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P08_01.TabIndex = 74
        Me.Control_advertencia_P08_01.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(342, 72)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "¿Las bajantes de los sistemas de traslado por gravedad se ventilarán ventilarse p" & _
            "or el extremo superior con un aspirador estático y disponiendo en dicho extremo " & _
            "una toma de agua con racor para manguera y una compuerta para limpieza dotada de" & _
            " cierre hermético y cerradura? (apartado 2.2.2.6)"
        '
        'TPanel_P08_01
        '
        Me.TPanel_P08_01.Alto_fijo = 115
        Me.TPanel_P08_01.Ancho_fijo = 379
        Me.TPanel_P08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_01.Controls.Add(Me.Groupb5)
        Me.TPanel_P08_01.DATO10 = Nothing
        Me.TPanel_P08_01.DATO11 = Nothing
        Me.TPanel_P08_01.DATO11a = Nothing
        Me.TPanel_P08_01.DATO12 = Nothing
        Me.TPanel_P08_01.DATO3 = Nothing
        Me.TPanel_P08_01.DATO8 = Nothing
        Me.TPanel_P08_01.DATO9 = Nothing
        Me.TPanel_P08_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P08_01.Name = "TPanel_P08_01"
        Me.TPanel_P08_01.Size = New System.Drawing.Size(379, 115)
        Me.TPanel_P08_01.TabIndex = 181
        '
        'Groupb5
        '
        Me.Groupb5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb5.Controls.Add(Me.Radio_P08_01_Si)
        Me.Groupb5.Controls.Add(Me.Radio_P08_01_No)
        Me.Groupb5.Controls.Add(Me.Label9)
        Me.Groupb5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb5.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb5.Name = "Groupb5"
        Me.Groupb5.Size = New System.Drawing.Size(380, 124)
        Me.Groupb5.TabIndex = 166
        Me.Groupb5.TabStop = False
        Me.Groupb5.Text = Nothing
        '
        'Radio_P08_01_Si
        '
        Me.Radio_P08_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_Si.Location = New System.Drawing.Point(16, 84)
        Me.Radio_P08_01_Si.Name = "Radio_P08_01_Si"
        Me.Radio_P08_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_Si.TabIndex = 0
        Me.Radio_P08_01_Si.Tag = "1"
        Me.Radio_P08_01_Si.Text = "Si"
        '
        'Radio_P08_01_No
        '
        Me.Radio_P08_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_No.Checked = True
        Me.Radio_P08_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_No.Location = New System.Drawing.Point(16, 100)
        Me.Radio_P08_01_No.Name = "Radio_P08_01_No"
        Me.Radio_P08_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_No.TabIndex = 1
        Me.Radio_P08_01_No.TabStop = True
        Me.Radio_P08_01_No.Tag = "2"
        Me.Radio_P08_01_No.Text = "No"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(342, 30)
        Me.Label9.TabIndex = 73
        Me.Label9.Text = "¿Existen sistemas de traslado por gravedad?"
        '
        'TPanel_P08_01_02
        '
        Me.TPanel_P08_01_02.Alto_fijo = 135
        Me.TPanel_P08_01_02.Ancho_fijo = 379
        Me.TPanel_P08_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_01_02.Controls.Add(Me.Groupb6)
        Me.TPanel_P08_01_02.DATO10 = Nothing
        Me.TPanel_P08_01_02.DATO11 = Nothing
        Me.TPanel_P08_01_02.DATO11a = Nothing
        Me.TPanel_P08_01_02.DATO12 = Nothing
        Me.TPanel_P08_01_02.DATO3 = Nothing
        Me.TPanel_P08_01_02.DATO8 = Nothing
        Me.TPanel_P08_01_02.DATO9 = Nothing
        Me.TPanel_P08_01_02.Location = New System.Drawing.Point(419, 148)
        Me.TPanel_P08_01_02.Name = "TPanel_P08_01_02"
        Me.TPanel_P08_01_02.Size = New System.Drawing.Size(379, 135)
        Me.TPanel_P08_01_02.TabIndex = 179
        Me.TPanel_P08_01_02.Visible = False
        '
        'Groupb6
        '
        Me.Groupb6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb6.Controls.Add(Me.Radio_P08_01_Si_02_Si)
        Me.Groupb6.Controls.Add(Me.Radio_P08_01_Si_02_No)
        Me.Groupb6.Controls.Add(Me.Control_advertencia_P08_02)
        Me.Groupb6.Controls.Add(Me.Label10)
        Me.Groupb6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb6.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb6.Name = "Groupb6"
        Me.Groupb6.Size = New System.Drawing.Size(380, 144)
        Me.Groupb6.TabIndex = 166
        Me.Groupb6.TabStop = False
        Me.Groupb6.Text = Nothing
        '
        'Radio_P08_01_Si_02_Si
        '
        Me.Radio_P08_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_Si_02_Si.Checked = True
        Me.Radio_P08_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_Si_02_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P08_01_Si_02_Si.Name = "Radio_P08_01_Si_02_Si"
        Me.Radio_P08_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_Si_02_Si.TabIndex = 0
        Me.Radio_P08_01_Si_02_Si.TabStop = True
        Me.Radio_P08_01_Si_02_Si.Tag = "1"
        Me.Radio_P08_01_Si_02_Si.Text = "Si"
        '
        'Radio_P08_01_Si_02_No
        '
        Me.Radio_P08_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_Si_02_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P08_01_Si_02_No.Name = "Radio_P08_01_Si_02_No"
        Me.Radio_P08_01_Si_02_No.sAdvertencia = "Control_advertencia_P08_02"
        Me.Radio_P08_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_Si_02_No.TabIndex = 1
        Me.Radio_P08_01_Si_02_No.Tag = "2"
        Me.Radio_P08_01_Si_02_No.Text = "No"
        '
        'Control_advertencia_P08_02
        '
        Me.Control_advertencia_P08_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_02.Location = New System.Drawing.Point(352, 116)
        Me.Control_advertencia_P08_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P08_02.Name = "Control_advertencia_P08_02"
        Me.Control_advertencia_P08_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P08_02.TabIndex = 74
        Me.Control_advertencia_P08_02.Visible = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(356, 88)
        Me.Label10.TabIndex = 73
        Me.Label10.Text = "¿En el extremo inferior de la bajante en los sistemas de traslado por gravedad se" & _
            " dispondrá una compuerta de cierre y un sistema que impida que, como consecuenci" & _
            "a de la acumulación de los residuos en el tramo de la bajante inmediatamente sup" & _
            "erior a la compuerta de cierre, los residuos alcancen la compuerta de vertido má" & _
            "s baja? (apartado 2.2.2.9)"
        '
        'Panel_DB_HS2_09
        '
        Me.Panel_DB_HS2_09.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_09.Controls.Add(Me.Label11)
        Me.Panel_DB_HS2_09.Controls.Add(Me.Groupb7)
        Me.Panel_DB_HS2_09.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_09.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS2_09.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_09.Name = "Panel_DB_HS2_09"
        Me.Panel_DB_HS2_09.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_09.TabIndex = 506
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(5, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(807, 40)
        Me.Label11.TabIndex = 128
        Me.Label11.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residuo" & _
            "s"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb7
        '
        Me.Groupb7.BackColor = System.Drawing.Color.White
        Me.Groupb7.BorderColor = System.Drawing.Color.Black
        Me.Groupb7.Controls.Add(Me.Groupb8)
        Me.Groupb7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb7.Location = New System.Drawing.Point(4, 60)
        Me.Groupb7.Name = "Groupb7"
        Me.Groupb7.Size = New System.Drawing.Size(809, 456)
        Me.Groupb7.TabIndex = 139
        Me.Groupb7.TabStop = False
        Me.Groupb7.Text = "Instalaciones de traslado por bajantes (artículo 2.2)"
        '
        'Groupb8
        '
        Me.Groupb8.BackColor = System.Drawing.Color.White
        Me.Groupb8.BorderColor = System.Drawing.Color.Black
        Me.Groupb8.Controls.Add(Me.Ctrl_imagen_P09_01)
        Me.Groupb8.Controls.Add(Me.TPanel_P09_01)
        Me.Groupb8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb8.Location = New System.Drawing.Point(4, 22)
        Me.Groupb8.Name = "Groupb8"
        Me.Groupb8.Size = New System.Drawing.Size(801, 430)
        Me.Groupb8.TabIndex = 167
        Me.Groupb8.TabStop = False
        Me.Groupb8.Text = "Condiciones particulares de las bajantes (artículo 2.2.2)"
        '
        'Ctrl_imagen_P09_01
        '
        Me.Ctrl_imagen_P09_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P09_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P09_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P09_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P09_01.Location = New System.Drawing.Point(5, 226)
        Me.Ctrl_imagen_P09_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P09_01.Name = "Ctrl_imagen_P09_01"
        Me.Ctrl_imagen_P09_01.Size = New System.Drawing.Size(791, 200)
        Me.Ctrl_imagen_P09_01.TabIndex = 194
        Me.Ctrl_imagen_P09_01.Titulo = "Figura 2.2 Ejemplos de altura libre del extremo superior de la bajante sobre la cu" & _
            "bierta"
        Me.Ctrl_imagen_P09_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'TPanel_P09_01
        '
        Me.TPanel_P09_01.Alto_fijo = 193
        Me.TPanel_P09_01.Ancho_fijo = 791
        Me.TPanel_P09_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P09_01.Controls.Add(Me.Groupb9)
        Me.TPanel_P09_01.DATO10 = Nothing
        Me.TPanel_P09_01.DATO11 = Nothing
        Me.TPanel_P09_01.DATO11a = Nothing
        Me.TPanel_P09_01.DATO12 = Nothing
        Me.TPanel_P09_01.DATO3 = Nothing
        Me.TPanel_P09_01.DATO8 = Nothing
        Me.TPanel_P09_01.DATO9 = Nothing
        Me.TPanel_P09_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P09_01.Name = "TPanel_P09_01"
        Me.TPanel_P09_01.Size = New System.Drawing.Size(791, 193)
        Me.TPanel_P09_01.TabIndex = 183
        '
        'Groupb9
        '
        Me.Groupb9.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb9.Controls.Add(Me.Label14)
        Me.Groupb9.Controls.Add(Me.Label15)
        Me.Groupb9.Controls.Add(Me.Label16)
        Me.Groupb9.Controls.Add(Me.Label17)
        Me.Groupb9.Controls.Add(Me.Radio_P09_01_Si)
        Me.Groupb9.Controls.Add(Me.Radio_P09_01_No)
        Me.Groupb9.Controls.Add(Me.Control_advertencia_P09_01)
        Me.Groupb9.Controls.Add(Me.Label18)
        Me.Groupb9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb9.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb9.Name = "Groupb9"
        Me.Groupb9.Size = New System.Drawing.Size(791, 202)
        Me.Groupb9.TabIndex = 166
        Me.Groupb9.TabStop = False
        Me.Groupb9.Text = Nothing
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(26, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(730, 28)
        Me.Label14.TabIndex = 103
        Me.Label14.Text = "1,3 veces la altura de cualquier obstáculo que esté a una distancia menor o igual" & _
            " que 2 m? (apartado 2.2.2.8)"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(12, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 16)
        Me.Label15.TabIndex = 102
        Me.Label15.Text = "b)"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(28, 68)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(728, 26)
        Me.Label16.TabIndex = 101
        Me.Label16.Text = "la altura de cualquier obstáculo que esté a una distancia comprendida entre 2 y 1" & _
            "0 m;"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(12, 68)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 16)
        Me.Label17.TabIndex = 100
        Me.Label17.Text = "a)"
        '
        'Radio_P09_01_Si
        '
        Me.Radio_P09_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_01_Si.Checked = True
        Me.Radio_P09_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_01_Si.Location = New System.Drawing.Point(16, 162)
        Me.Radio_P09_01_Si.Name = "Radio_P09_01_Si"
        Me.Radio_P09_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P09_01_Si.TabIndex = 0
        Me.Radio_P09_01_Si.TabStop = True
        Me.Radio_P09_01_Si.Tag = "1"
        Me.Radio_P09_01_Si.Text = "Si"
        '
        'Radio_P09_01_No
        '
        Me.Radio_P09_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_01_No.Location = New System.Drawing.Point(16, 178)
        Me.Radio_P09_01_No.Name = "Radio_P09_01_No"
        Me.Radio_P09_01_No.sAdvertencia = "Control_advertencia_P09_01"
        Me.Radio_P09_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P09_01_No.TabIndex = 1
        Me.Radio_P09_01_No.Tag = "2"
        Me.Radio_P09_01_No.Text = "No"
        '
        'Control_advertencia_P09_01
        '
        Me.Control_advertencia_P09_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P09_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P09_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P09_01.Location = New System.Drawing.Point(764, 174)
        Me.Control_advertencia_P09_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P09_01.Name = "Control_advertencia_P09_01"
        Me.Control_advertencia_P09_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P09_01.TabIndex = 74
        Me.Control_advertencia_P09_01.Visible = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 12)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(754, 52)
        Me.Label18.TabIndex = 73
        Me.Label18.Text = "¿El extremo superior de la bajante en los sistemas de traslado por gravedad desem" & _
            "bocará en un espacio exterior adecuado de tal manera que (véase la figura 2.2) e" & _
            "l tramo exterior sobre la cubierta tenga una altura de 1 m como mínimo y supere " & _
            "las siguientes alturas en función de su emplazamiento:"
        '
        'Panel_DB_HS2_10
        '
        Me.Panel_DB_HS2_10.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_10.Controls.Add(Me.Label2)
        Me.Panel_DB_HS2_10.Controls.Add(Me.Groupb3)
        Me.Panel_DB_HS2_10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS2_10.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_10.Name = "Panel_DB_HS2_10"
        Me.Panel_DB_HS2_10.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_10.TabIndex = 507
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(5, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(807, 40)
        Me.Label2.TabIndex = 128
        Me.Label2.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residuo" & _
            "s"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb3
        '
        Me.Groupb3.BackColor = System.Drawing.Color.White
        Me.Groupb3.BorderColor = System.Drawing.Color.Black
        Me.Groupb3.Controls.Add(Me.Groupb13)
        Me.Groupb3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb3.Location = New System.Drawing.Point(4, 60)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(809, 456)
        Me.Groupb3.TabIndex = 139
        Me.Groupb3.TabStop = False
        Me.Groupb3.Text = "Instalaciones de traslado por bajantes (artículo 2.2)"
        '
        'Groupb13
        '
        Me.Groupb13.BackColor = System.Drawing.Color.White
        Me.Groupb13.BorderColor = System.Drawing.Color.Black
        Me.Groupb13.Controls.Add(Me.TPanel_P10_03)
        Me.Groupb13.Controls.Add(Me.TPanel_P10_02_02)
        Me.Groupb13.Controls.Add(Me.TPanel_P10_02_01)
        Me.Groupb13.Controls.Add(Me.TPanel_P10_02)
        Me.Groupb13.Controls.Add(Me.TPanel_P10_01)
        Me.Groupb13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb13.Location = New System.Drawing.Point(4, 22)
        Me.Groupb13.Name = "Groupb13"
        Me.Groupb13.Size = New System.Drawing.Size(801, 430)
        Me.Groupb13.TabIndex = 167
        Me.Groupb13.TabStop = False
        Me.Groupb13.Text = "Condiciones particulares de las bajantes (artículo 2.2.2)"
        '
        'TPanel_P10_03
        '
        Me.TPanel_P10_03.Alto_fijo = 192
        Me.TPanel_P10_03.Ancho_fijo = 378
        Me.TPanel_P10_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_03.Controls.Add(Me.Ctrl_imagen_P10_01)
        Me.TPanel_P10_03.DATO10 = Nothing
        Me.TPanel_P10_03.DATO11 = Nothing
        Me.TPanel_P10_03.DATO11a = Nothing
        Me.TPanel_P10_03.DATO12 = Nothing
        Me.TPanel_P10_03.DATO3 = Nothing
        Me.TPanel_P10_03.DATO8 = Nothing
        Me.TPanel_P10_03.DATO9 = Nothing
        Me.TPanel_P10_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P10_03.Location = New System.Drawing.Point(5, 208)
        Me.TPanel_P10_03.Name = "TPanel_P10_03"
        Me.TPanel_P10_03.Size = New System.Drawing.Size(378, 193)
        Me.TPanel_P10_03.TabIndex = 194
        '
        'Ctrl_imagen_P10_01
        '
        Me.Ctrl_imagen_P10_01.BackColor = System.Drawing.Color.White
        Me.Ctrl_imagen_P10_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P10_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P10_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P10_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P10_01.Location = New System.Drawing.Point(0, 0)
        Me.Ctrl_imagen_P10_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P10_01.Name = "Ctrl_imagen_P10_01"
        Me.Ctrl_imagen_P10_01.Size = New System.Drawing.Size(378, 192)
        Me.Ctrl_imagen_P10_01.TabIndex = 193
        Me.Ctrl_imagen_P10_01.Titulo = "Figura 2.2 Ejemplos de altura libre del extremo superior de la bajante sobre la cu" & _
            "bierta"
        Me.Ctrl_imagen_P10_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'TPanel_P10_02_02
        '
        Me.TPanel_P10_02_02.Alto_fijo = 193
        Me.TPanel_P10_02_02.Ancho_fijo = 379
        Me.TPanel_P10_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_02_02.Controls.Add(Me.Groupb14)
        Me.TPanel_P10_02_02.DATO10 = Nothing
        Me.TPanel_P10_02_02.DATO11 = Nothing
        Me.TPanel_P10_02_02.DATO11a = Nothing
        Me.TPanel_P10_02_02.DATO12 = Nothing
        Me.TPanel_P10_02_02.DATO3 = Nothing
        Me.TPanel_P10_02_02.DATO8 = Nothing
        Me.TPanel_P10_02_02.DATO9 = Nothing
        Me.TPanel_P10_02_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P10_02_02.Location = New System.Drawing.Point(418, 208)
        Me.TPanel_P10_02_02.Name = "TPanel_P10_02_02"
        Me.TPanel_P10_02_02.Size = New System.Drawing.Size(379, 193)
        Me.TPanel_P10_02_02.TabIndex = 183
        Me.TPanel_P10_02_02.Visible = False
        '
        'Groupb14
        '
        Me.Groupb14.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb14.Controls.Add(Me.Label4)
        Me.Groupb14.Controls.Add(Me.Label5)
        Me.Groupb14.Controls.Add(Me.Label6)
        Me.Groupb14.Controls.Add(Me.Label7)
        Me.Groupb14.Controls.Add(Me.Radio_P10_02_Si_02_Si)
        Me.Groupb14.Controls.Add(Me.Radio_P10_02_Si_02_No)
        Me.Groupb14.Controls.Add(Me.Control_advertencia_P10_03)
        Me.Groupb14.Controls.Add(Me.Label22)
        Me.Groupb14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb14.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb14.Name = "Groupb14"
        Me.Groupb14.Size = New System.Drawing.Size(380, 202)
        Me.Groupb14.TabIndex = 166
        Me.Groupb14.TabStop = False
        Me.Groupb14.Text = Nothing
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(26, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(348, 28)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "1,3 veces la altura de cualquier obstáculo que esté a una distancia menor o igual" & _
            " que 2 m? (apartado 2.2.2.8)"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 102
        Me.Label5.Text = "b)"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(28, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(346, 26)
        Me.Label6.TabIndex = 101
        Me.Label6.Text = "la altura de cualquier obstáculo que esté a una distancia comprendida entre 2 y 1" & _
            "0 m;"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 16)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "a)"
        '
        'Radio_P10_02_Si_02_Si
        '
        Me.Radio_P10_02_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_02_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_02_Si_02_Si.Checked = True
        Me.Radio_P10_02_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_02_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_02_Si_02_Si.Location = New System.Drawing.Point(16, 162)
        Me.Radio_P10_02_Si_02_Si.Name = "Radio_P10_02_Si_02_Si"
        Me.Radio_P10_02_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_02_Si_02_Si.TabIndex = 0
        Me.Radio_P10_02_Si_02_Si.TabStop = True
        Me.Radio_P10_02_Si_02_Si.Tag = "1"
        Me.Radio_P10_02_Si_02_Si.Text = "Si"
        '
        'Radio_P10_02_Si_02_No
        '
        Me.Radio_P10_02_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_02_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_02_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_02_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_02_Si_02_No.Location = New System.Drawing.Point(16, 178)
        Me.Radio_P10_02_Si_02_No.Name = "Radio_P10_02_Si_02_No"
        Me.Radio_P10_02_Si_02_No.sAdvertencia = "Control_advertencia_P10_03"
        Me.Radio_P10_02_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_02_Si_02_No.TabIndex = 1
        Me.Radio_P10_02_Si_02_No.Tag = "2"
        Me.Radio_P10_02_Si_02_No.Text = "No"
        '
        'Control_advertencia_P10_03
        '
        Me.Control_advertencia_P10_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P10_03.Location = New System.Drawing.Point(352, 174)
        Me.Control_advertencia_P10_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P10_03.Name = "Control_advertencia_P10_03"
    End Sub
End Class
