Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Private components As System.ComponentModel.IContainer

    '------------ Definición del control PANEL_DB_HS4_80 CAPÍTULO 4: -----------------

    Friend WithEvents Panel_DB_HS4_80 As System.Windows.Forms.Panel
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Groupb410 As controles.Groupb
    Friend WithEvents Groupb412 As controles.Groupb
    Friend WithEvents TPanel_P80_01 As controles.TransPanel
    Friend WithEvents Groupb416 As controles.Groupb
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents Radio_P80_03_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P80_03_Si_01_No As controles.control_radio_flat
    Friend WithEvents Groupb413 As controles.Groupb
    Friend WithEvents Control_advertencia_P80_01 As controles.control_advertencia
    Friend WithEvents Radio_P80_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P80_01_No As controles.control_radio_flat
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Groupb414 As controles.Groupb
    Friend WithEvents Radio_P80_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P80_02_No As controles.control_radio_flat
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents Groupb415 As controles.Groupb
    Friend WithEvents Radio_P80_03_Si As controles.control_radio_flat
    Friend WithEvents Radio_P80_03_No As controles.control_radio_flat
    Friend WithEvents Label321 As System.Windows.Forms.Label



    Private Sub Definicion_panel_DB_HS4_80()
        Me.Panel_DB_HS4_80 = New System.Windows.Forms.Panel
        Me.Label317 = New System.Windows.Forms.Label
        Me.Groupb410 = New controles.Groupb
        Me.Groupb412 = New controles.Groupb
        Me.TPanel_P80_01 = New controles.TransPanel(Me.components)
        Me.Groupb416 = New controles.Groupb
        Me.Label322 = New System.Windows.Forms.Label
        Me.Radio_P80_03_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P80_03_Si_01_No = New controles.control_radio_flat
        Me.Groupb413 = New controles.Groupb
        Me.Control_advertencia_P80_01 = New controles.control_advertencia
        Me.Radio_P80_01_Si = New controles.control_radio_flat
        Me.Radio_P80_01_No = New controles.control_radio_flat
        Me.Label319 = New System.Windows.Forms.Label
        Me.Groupb414 = New controles.Groupb
        Me.Radio_P80_02_Si = New controles.control_radio_flat
        Me.Radio_P80_02_No = New controles.control_radio_flat
        Me.Label320 = New System.Windows.Forms.Label
        Me.Groupb415 = New controles.Groupb
        Me.Radio_P80_03_Si = New controles.control_radio_flat
        Me.Radio_P80_03_No = New controles.control_radio_flat
        Me.Label321 = New System.Windows.Forms.Label
        Me.Panel_DB_HS4_80.SuspendLayout()
        Me.Groupb410.SuspendLayout()
        Me.Groupb412.SuspendLayout()
        Me.TPanel_P80_01.SuspendLayout()
        Me.Groupb416.SuspendLayout()
        Me.Groupb413.SuspendLayout()
        Me.Groupb414.SuspendLayout()
        Me.Groupb415.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS4_80
        '
        Me.Panel_DB_HS4_80.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_80.Controls.Add(Me.Label317)
        Me.Panel_DB_HS4_80.Controls.Add(Me.Groupb410)
        Me.Panel_DB_HS4_80.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_80.ImeMode = System.Windows.Forms.ImeMode.[NoControl]
        Me.Panel_DB_HS4_80.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_80.Name = "Panel_DB_HS4_80"
        Me.Panel_DB_HS4_80.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_80.TabIndex = 585
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.Color.White
        Me.Label317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label317.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.ForeColor = System.Drawing.Color.Black
        Me.Label317.Location = New System.Drawing.Point(5, 8)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(807, 40)
        Me.Label317.TabIndex = 128
        Me.Label317.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb410
        '
        Me.Groupb410.BackColor = System.Drawing.Color.White
        Me.Groupb410.BorderColor = System.Drawing.Color.Black
        Me.Groupb410.Controls.Add(Me.Groupb412)
        Me.Groupb410.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb410.Location = New System.Drawing.Point(4, 60)
        Me.Groupb410.Name = "Groupb410"
        Me.Groupb410.Size = New System.Drawing.Size(809, 456)
        Me.Groupb410.TabIndex = 139
        Me.Groupb410.TabStop = False
        Me.Groupb410.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb412
        '
        Me.Groupb412.BackColor = System.Drawing.Color.White
        Me.Groupb412.BorderColor = System.Drawing.Color.Black
        Me.Groupb412.Controls.Add(Me.TPanel_P80_01)
        Me.Groupb412.Controls.Add(Me.Groupb413)
        Me.Groupb412.Controls.Add(Me.Groupb414)
        Me.Groupb412.Controls.Add(Me.Groupb415)
        Me.Groupb412.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb412.Location = New System.Drawing.Point(4, 22)
        Me.Groupb412.Name = "Groupb412"
        Me.Groupb412.Size = New System.Drawing.Size(801, 430)
        Me.Groupb412.TabIndex = 167
        Me.Groupb412.TabStop = False
        Me.Groupb412.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.2 Func" & _
            ". alternativo del grupo de presión conv.)"
        '
        'TPanel_P80_01
        '
        Me.TPanel_P80_01.Alto_fijo = 107
        Me.TPanel_P80_01.Ancho_fijo = 378
        Me.TPanel_P80_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P80_01.Controls.Add(Me.Groupb416)
        Me.TPanel_P80_01.DATO10 = Nothing
        Me.TPanel_P80_01.DATO11 = Nothing
        Me.TPanel_P80_01.DATO11a = Nothing
        Me.TPanel_P80_01.DATO12 = Nothing
        Me.TPanel_P80_01.DATO3 = Nothing
        Me.TPanel_P80_01.DATO8 = Nothing
        Me.TPanel_P80_01.DATO9 = Nothing
        Me.TPanel_P80_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P80_01.Location = New System.Drawing.Point(418, 222)
        Me.TPanel_P80_01.Name = "TPanel_P80_01"
        Me.TPanel_P80_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P80_01.TabIndex = 190
        Me.TPanel_P80_01.Visible = False
        '
        'Groupb416
        '
        Me.Groupb416.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb416.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb416.Controls.Add(Me.Label322)
        Me.Groupb416.Controls.Add(Me.Radio_P80_03_Si_01_Si)
        Me.Groupb416.Controls.Add(Me.Radio_P80_03_Si_01_No)
        Me.Groupb416.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb416.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb416.Name = "Groupb416"
        Me.Groupb416.Size = New System.Drawing.Size(380, 116)
        Me.Groupb416.TabIndex = 166
        Me.Groupb416.TabStop = False
        Me.Groupb416.Text = Nothing
        '
        'Label322
        '
        Me.Label322.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.Location = New System.Drawing.Point(8, 12)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(348, 60)
        Me.Label322.TabIndex = 73
        Me.Label322.Text = "¿Se optará por no duplicar dicho distribuidor y hacer funcionar la válvula de tre" & _
            "s vías con presiones máxima y/o mínima para cada situación? "
        '
        'Radio_P80_03_Si_01_Si
        '
        Me.Radio_P80_03_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P80_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P80_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P80_03_Si_01_Si.Checked = True
        Me.Radio_P80_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P80_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P80_03_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P80_03_Si_01_Si.Name = "Radio_P80_03_Si_01_Si"
        Me.Radio_P80_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P80_03_Si_01_Si.TabIndex = 0
        Me.Radio_P80_03_Si_01_Si.TabStop = True
        Me.Radio_P80_03_Si_01_Si.Tag = "1"
        Me.Radio_P80_03_Si_01_Si.Text = "Si"
        '
        'Radio_P80_03_Si_01_No
        '
        Me.Radio_P80_03_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P80_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P80_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P80_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P80_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P80_03_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P80_03_Si_01_No.Name = "Radio_P80_03_Si_01_No"
        Me.Radio_P80_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P80_03_Si_01_No.TabIndex = 1
        Me.Radio_P80_03_Si_01_No.Tag = "2"
        Me.Radio_P80_03_Si_01_No.Text = "No"
        '
        'Groupb413
        '
        Me.Groupb413.BackColor = System.Drawing.Color.White
        Me.Groupb413.BorderColor = System.Drawing.Color.Black
        Me.Groupb413.Controls.Add(Me.Control_advertencia_P80_01)
        Me.Groupb413.Controls.Add(Me.Radio_P80_01_Si)
        Me.Groupb413.Controls.Add(Me.Radio_P80_01_No)
        Me.Groupb413.Controls.Add(Me.Label319)
        Me.Groupb413.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb413.Location = New System.Drawing.Point(4, 20)
        Me.Groupb413.Name = "Groupb413"
        Me.Groupb413.Size = New System.Drawing.Size(793, 116)
        Me.Groupb413.TabIndex = 187
        Me.Groupb413.TabStop = False
        Me.Groupb413.Text = Nothing
        '
        'Control_advertencia_P80_01
        '
        Me.Control_advertencia_P80_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P80_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P80_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P80_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P80_01.Location = New System.Drawing.Point(764, 88)
        Me.Control_advertencia_P80_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.2.1 HS4)""."
        Me.Control_advertencia_P80_01.Name = "Control_advertencia_P80_01"
        Me.Control_advertencia_P80_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P80_01.TabIndex = 77
        Me.Control_advertencia_P80_01.Visible = False
        '
        'Radio_P80_01_Si
        '
        Me.Radio_P80_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P80_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P80_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P80_01_Si.Checked = True
        Me.Radio_P80_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P80_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P80_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P80_01_Si.Name = "Radio_P80_01_Si"
        Me.Radio_P80_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P80_01_Si.TabIndex = 0
        Me.Radio_P80_01_Si.TabStop = True
        Me.Radio_P80_01_Si.Tag = "1"
        Me.Radio_P80_01_Si.Text = "Si"
        '
        'Radio_P80_01_No
        '
        Me.Radio_P80_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P80_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P80_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P80_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P80_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P80_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P80_01_No.Name = "Radio_P80_01_No"
        Me.Radio_P80_01_No.sAdvertencia = "Control_advertencia_P80_01"
        Me.Radio_P80_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P80_01_No.TabIndex = 1
        Me.Radio_P80_01_No.Tag = "2"
        Me.Radio_P80_01_No.Text = "No"
        '
        'Label319
        '
        Me.Label319.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(8, 12)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(736, 60)
        Me.Label319.TabIndex = 73
        Me.Label319.Text = "¿Se preverá una derivación alternativa (by-pass) que una el tubo de alimentación " & _
            "con el tubo de salida del grupo hacia la red interior de suministro, de manera q" & _
            "ue no se produzca una interrupción total del abastecimiento por la parada de ést" & _
            "e y que se aproveche la presión de la red de distribución en aquellos momentos e" & _
            "n que ésta sea suficiente para abastecer nuestra instalación? (apartado 5.1.3.2." & _
            "1  HS4)"
        '
        'Groupb414
        '
        Me.Groupb414.BackColor = System.Drawing.Color.White
        Me.Groupb414.BorderColor = System.Drawing.Color.Black
        Me.Groupb414.Controls.Add(Me.Radio_P80_02_Si)
        Me.Groupb414.Controls.Add(Me.Radio_P80_02_No)
        Me.Groupb414.Controls.Add(Me.Label320)
        Me.Groupb414.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb414.Location = New System.Drawing.Point(4, 132)
        Me.Groupb414.Name = "Groupb414"
        Me.Groupb414.Size = New System.Drawing.Size(793, 85)
        Me.Groupb414.TabIndex = 188
        Me.Groupb414.TabStop = False
        Me.Groupb414.Text = Nothing
        '
        'Radio_P80_02_Si
        '
        Me.Radio_P80_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P80_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P80_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P80_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P80_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P80_02_Si.Location = New System.Drawing.Point(16, 45)
        Me.Radio_P80_02_Si.Name = "Radio_P80_02_Si"
        Me.Radio_P80_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P80_02_Si.TabIndex = 0
        Me.Radio_P80_02_Si.Tag = "1"
        Me.Radio_P80_02_Si.Text = "Si"
        '
        'Radio_P80_02_No
        '
        Me.Radio_P80_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P80_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P80_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P80_02_No.Checked = True
        Me.Radio_P80_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P80_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P80_02_No.Location = New System.Drawing.Point(16, 61)
        Me.Radio_P80_02_No.Name = "Radio_P80_02_No"
        Me.Radio_P80_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P80_02_No.TabIndex = 1
        Me.Radio_P80_02_No.TabStop = True
        Me.Radio_P80_02_No.Tag = "2"
        Me.Radio_P80_02_No.Text = "No"
        '
        'Label320
        '
        Me.Label320.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(8, 12)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(736, 30)
        Me.Label320.TabIndex = 73
        Me.Label320.Text = "Dadas las características de funcionamiento de los grupos de presión con acciona" & _
            "miento regulable ¿Se instalará algún  tipo de circuito alternativo? (apartado 5." & _
            "1.3.2.4  HS4)"
        '
        'Groupb415
        '
        Me.Groupb415.BackColor = System.Drawing.Color.White
        Me.Groupb415.BorderColor = System.Drawing.Color.Black
        Me.Groupb415.Controls.Add(Me.Radio_P80_03_Si)
        Me.Groupb415.Controls.Add(Me.Radio_P80_03_No)
        Me.Groupb415.Controls.Add(Me.Label321)
        Me.Groupb415.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb415.Location = New System.Drawing.Point(4, 214)
        Me.Groupb415.Name = "Groupb415"
        Me.Groupb415.Size = New System.Drawing.Size(380, 116)
        Me.Groupb415.TabIndex = 189
        Me.Groupb415.TabStop = False
        Me.Groupb415.Text = Nothing
        '
        'Radio_P80_03_Si
        '
        Me.Radio_P80_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P80_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P80_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P80_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P80_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P80_03_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P80_03_Si.Name = "Radio_P80_03_Si"
        Me.Radio_P80_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P80_03_Si.sPanel = "TPanel_P80_01"
        Me.Radio_P80_03_Si.TabIndex = 0
        Me.Radio_P80_03_Si.Tag = "1"
        Me.Radio_P80_03_Si.Text = "Si"
        '
        'Radio_P80_03_No
        '
        Me.Radio_P80_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P80_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P80_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P80_03_No.Checked = True
        Me.Radio_P80_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P80_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P80_03_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P80_03_No.Name = "Radio_P80_03_No"
        Me.Radio_P80_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P80_03_No.TabIndex = 1
        Me.Radio_P80_03_No.TabStop = True
        Me.Radio_P80_03_No.Tag = "2"
        Me.Radio_P80_03_No.Text = "No"
        '
        'Label321
        '
        Me.Label321.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.Location = New System.Drawing.Point(8, 12)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(348, 60)
        Me.Label321.TabIndex = 73
        Me.Label321.Text = "¿En el edificio se produce la circunstancia de tener que recurrir a un doble dist" & _
            "ribuidor principal para dar servicio a plantas con presión de red y servicio a pl" & _
            "antas mediante grupo de presión? (apartado 5.1.3.2.3  HS4)"
        '
        'Form_Codigo_Tecnico_DB_HS_S4
        '
        Me.Controls.Add(Me.Panel_DB_HS4_80)

    End Sub

End Class
