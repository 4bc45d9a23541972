Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'Requerido por el Diseñador de Windows Forms

    Friend WithEvents Panel_DB_HS4_82 As System.Windows.Forms.Panel
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Groupb421 As controles.Groupb
    Friend WithEvents Groupb423 As controles.Groupb
    Friend WithEvents TPanel_P82_02 As controles.TransPanel
    Friend WithEvents Groupb425 As controles.Groupb
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents Radio_P82_01_Si_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P82_01_Si_02_No As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P82_02 As controles.control_advertencia
    Friend WithEvents TPanel_P82_01 As controles.TransPanel
    Friend WithEvents Groupb426 As controles.Groupb
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents Radio_P82_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P82_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P82_01 As controles.control_advertencia
    Friend WithEvents Groupb424 As controles.Groupb
    Friend WithEvents Radio_P82_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P82_01_No As controles.control_radio_flat
    Friend WithEvents Label328 As System.Windows.Forms.Label

    Private Sub Definicion_panel_DB_HS4_82()

        Panel_DB_HS4_82 = New System.Windows.Forms.Panel
        Label326 = New System.Windows.Forms.Label
        Groupb421 = New controles.Groupb
        Groupb423 = New controles.Groupb
        TPanel_P82_02 = New controles.TransPanel(components)
        Groupb425 = New controles.Groupb
        Label329 = New System.Windows.Forms.Label
        Radio_P82_01_Si_02_Si = New controles.control_radio_flat
        Radio_P82_01_Si_02_No = New controles.control_radio_flat
        Control_advertencia_P82_02 = New controles.control_advertencia
        TPanel_P82_01 = New controles.TransPanel(components)
        Groupb426 = New controles.Groupb
        Label330 = New System.Windows.Forms.Label
        Radio_P82_01_Si_01_Si = New controles.control_radio_flat
        Radio_P82_01_Si_01_No = New controles.control_radio_flat
        Control_advertencia_P82_01 = New controles.control_advertencia
        Groupb424 = New controles.Groupb
        Radio_P82_01_Si = New controles.control_radio_flat
        Radio_P82_01_No = New controles.control_radio_flat
        Label328 = New System.Windows.Forms.Label
        Panel_DB_HS4_82.SuspendLayout()
        Groupb421.SuspendLayout()
        Groupb423.SuspendLayout()
        TPanel_P82_02.SuspendLayout()
        Groupb425.SuspendLayout()
        TPanel_P82_01.SuspendLayout()
        Groupb426.SuspendLayout()
        Groupb424.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS4_82
        '
        Panel_DB_HS4_82.BackColor = System.Drawing.Color.White
        Panel_DB_HS4_82.Controls.Add(Label326)
        Panel_DB_HS4_82.Controls.Add(Groupb421)
        Panel_DB_HS4_82.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_HS4_82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Panel_DB_HS4_82.Location = New System.Drawing.Point(8, 32)
        Panel_DB_HS4_82.Name = "Panel_DB_HS4_82"
        Panel_DB_HS4_82.Size = New System.Drawing.Size(817, 520)
        Panel_DB_HS4_82.TabIndex = 587
        '
        'Label326
        '
        Label326.BackColor = System.Drawing.Color.White
        Label326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label326.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label326.ForeColor = System.Drawing.Color.Black
        Label326.Location = New System.Drawing.Point(5, 8)
        Label326.Name = "Label326"
        Label326.Size = New System.Drawing.Size(807, 40)
        Label326.TabIndex = 128
        Label326.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Label326.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb421
        '
        Groupb421.BackColor = System.Drawing.Color.White
        Groupb421.BorderColor = System.Drawing.Color.Black
        Groupb421.Controls.Add(Groupb423)
        Groupb421.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb421.Location = New System.Drawing.Point(4, 60)
        Groupb421.Name = "Groupb421"
        Groupb421.Size = New System.Drawing.Size(809, 456)
        Groupb421.TabIndex = 139
        Groupb421.TabStop = False
        Groupb421.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb423
        '
        Groupb423.BackColor = System.Drawing.Color.White
        Groupb423.BorderColor = System.Drawing.Color.Black
        Groupb423.Controls.Add(TPanel_P82_02)
        Groupb423.Controls.Add(TPanel_P82_01)
        Groupb423.Controls.Add(Groupb424)
        Groupb423.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb423.Location = New System.Drawing.Point(4, 22)
        Groupb423.Name = "Groupb423"
        Groupb423.Size = New System.Drawing.Size(801, 430)
        Groupb423.TabIndex = 167
        Groupb423.TabStop = False
        Groupb423.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.3 Ejec" & _
            "ución y montaje del reductor de presión)"
        '
        'TPanel_P82_02
        '
        TPanel_P82_02.Alto_fijo = 121
        TPanel_P82_02.Ancho_fijo = 378
        TPanel_P82_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P82_02.Controls.Add(Groupb425)
        TPanel_P82_02.DATO10 = Nothing
        TPanel_P82_02.DATO11 = Nothing
        TPanel_P82_02.DATO11a = Nothing
        TPanel_P82_02.DATO12 = Nothing
        TPanel_P82_02.DATO3 = Nothing
        TPanel_P82_02.DATO8 = Nothing
        TPanel_P82_02.DATO9 = Nothing
        TPanel_P82_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P82_02.Location = New System.Drawing.Point(418, 124)
        TPanel_P82_02.Name = "TPanel_P82_02"
        TPanel_P82_02.Size = New System.Drawing.Size(378, 121)
        TPanel_P82_02.TabIndex = 193
        TPanel_P82_02.Visible = False
        '
        'Groupb425
        '
        Groupb425.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb425.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb425.Controls.Add(Label329)
        Groupb425.Controls.Add(Radio_P82_01_Si_02_Si)
        Groupb425.Controls.Add(Radio_P82_01_Si_02_No)
        Groupb425.Controls.Add(Control_advertencia_P82_02)
        Groupb425.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb425.Location = New System.Drawing.Point(-1, -8)
        Groupb425.Name = "Groupb425"
        Groupb425.Size = New System.Drawing.Size(380, 130)
        Groupb425.TabIndex = 166
        Groupb425.TabStop = False
        Groupb425.Text = Nothing
        '
        'Label329
        '
        Label329.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label329.Location = New System.Drawing.Point(8, 12)
        Label329.Name = "Label329"
        Label329.Size = New System.Drawing.Size(348, 74)
        Label329.TabIndex = 73
        Label329.Text = "¿Para impedir reacciones sobre el reductor de presión se dispondrá en su lado de " & _
            "salida como tramo de retardo con la misma medida nominal, un tramo de tubo de un" & _
            "a longitud mínima de cinco veces el diámetro interior? (apartado 5.1.3.3.4  HS4)"
        '
        'Radio_P82_01_Si_02_Si
        '
        Radio_P82_01_Si_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P82_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P82_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P82_01_Si_02_Si.Checked = True
        Radio_P82_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P82_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P82_01_Si_02_Si.Location = New System.Drawing.Point(16, 90)
        Radio_P82_01_Si_02_Si.Name = "Radio_P82_01_Si_02_Si"
        Radio_P82_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P82_01_Si_02_Si.TabIndex = 0
        Radio_P82_01_Si_02_Si.TabStop = True
        Radio_P82_01_Si_02_Si.Tag = "1"
        Radio_P82_01_Si_02_Si.Text = "Si"
        '
        'Radio_P82_01_Si_02_No
        '
        Radio_P82_01_Si_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P82_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P82_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P82_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P82_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P82_01_Si_02_No.Location = New System.Drawing.Point(16, 106)
        Radio_P82_01_Si_02_No.Name = "Radio_P82_01_Si_02_No"
        Radio_P82_01_Si_02_No.sAdvertencia = "Control_advertencia_P82_02"
        Radio_P82_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Radio_P82_01_Si_02_No.TabIndex = 1
        Radio_P82_01_Si_02_No.Tag = "2"
        Radio_P82_01_Si_02_No.Text = "No"
        '
        'Control_advertencia_P82_02
        '
        Control_advertencia_P82_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Control_advertencia_P82_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P82_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P82_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P82_02.Location = New System.Drawing.Point(351, 102)
        Control_advertencia_P82_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 5.1.3.3.4  HS4)""."
        Control_advertencia_P82_02.Name = "Control_advertencia_P82_02"
        Control_advertencia_P82_02.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P82_02.TabIndex = 74
        Control_advertencia_P82_02.Visible = False
        '
        'TPanel_P82_01
        '
        TPanel_P82_01.Alto_fijo = 91
        TPanel_P82_01.Ancho_fijo = 378
        TPanel_P82_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P82_01.Controls.Add(Groupb426)
        TPanel_P82_01.DATO10 = Nothing
        TPanel_P82_01.DATO11 = Nothing
        TPanel_P82_01.DATO11a = Nothing
        TPanel_P82_01.DATO12 = Nothing
        TPanel_P82_01.DATO3 = Nothing
        TPanel_P82_01.DATO8 = Nothing
        TPanel_P82_01.DATO9 = Nothing
        TPanel_P82_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P82_01.Location = New System.Drawing.Point(418, 28)
        TPanel_P82_01.Name = "TPanel_P82_01"
        TPanel_P82_01.Size = New System.Drawing.Size(378, 91)
        TPanel_P82_01.TabIndex = 192
        TPanel_P82_01.Visible = False
        '
        'Groupb426
        '
        Groupb426.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb426.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb426.Controls.Add(Label330)
        Groupb426.Controls.Add(Radio_P82_01_Si_01_Si)
        Groupb426.Controls.Add(Radio_P82_01_Si_01_No)
        Groupb426.Controls.Add(Control_advertencia_P82_01)
        Groupb426.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb426.Location = New System.Drawing.Point(-1, -8)
        Groupb426.Name = "Groupb426"
        Groupb426.Size = New System.Drawing.Size(380, 100)
        Groupb426.TabIndex = 166
        Groupb426.TabStop = False
        Groupb426.Text = Nothing
        '
        'Label330
        '
        Label330.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label330.Location = New System.Drawing.Point(8, 12)
        Label330.Name = "Label330"
        Label330.Size = New System.Drawing.Size(348, 44)
        Label330.TabIndex = 73
        Label330.Text = "¿Se dispondrá de un racor de conexión para la instalación de un aparato de medici" & _
            "ón de presión o un puente de presión diferencial? (apartado 5.1.3.3.4  HS4)"
        '
        'Radio_P82_01_Si_01_Si
        '
        Radio_P82_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P82_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P82_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P82_01_Si_01_Si.Checked = True
        Radio_P82_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P82_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P82_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Radio_P82_01_Si_01_Si.Name = "Radio_P82_01_Si_01_Si"
        Radio_P82_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P82_01_Si_01_Si.TabIndex = 0
        Radio_P82_01_Si_01_Si.TabStop = True
        Radio_P82_01_Si_01_Si.Tag = "1"
        Radio_P82_01_Si_01_Si.Text = "Si"
        '
        'Radio_P82_01_Si_01_No
        '
        Radio_P82_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P82_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P82_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P82_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P82_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P82_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Radio_P82_01_Si_01_No.Name = "Radio_P82_01_Si_01_No"
        Radio_P82_01_Si_01_No.sAdvertencia = "Control_advertencia_P82_01"
        Radio_P82_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P82_01_Si_01_No.TabIndex = 1
        Radio_P82_01_Si_01_No.Tag = "2"
        Radio_P82_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P82_01
        '
        Control_advertencia_P82_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Control_advertencia_P82_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P82_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P82_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P82_01.Location = New System.Drawing.Point(351, 72)
        Control_advertencia_P82_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 5.1.3.3.4  HS4)""."
        Control_advertencia_P82_01.Name = "Control_advertencia_P82_01"
        Control_advertencia_P82_01.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P82_01.TabIndex = 74
        Control_advertencia_P82_01.Visible = False
        '
        'Groupb424
        '
        Groupb424.BackColor = System.Drawing.Color.White
        Groupb424.BorderColor = System.Drawing.Color.Black
        Groupb424.Controls.Add(Radio_P82_01_Si)
        Groupb424.Controls.Add(Radio_P82_01_No)
        Groupb424.Controls.Add(Label328)
        Groupb424.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb424.Location = New System.Drawing.Point(4, 20)
        Groupb424.Name = "Groupb424"
        Groupb424.Size = New System.Drawing.Size(380, 100)
        Groupb424.TabIndex = 187
        Groupb424.TabStop = False
        Groupb424.Text = Nothing
        '
        'Radio_P82_01_Si
        '
        Radio_P82_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P82_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P82_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P82_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P82_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P82_01_Si.Location = New System.Drawing.Point(16, 60)
        Radio_P82_01_Si.Name = "Radio_P82_01_Si"
        Radio_P82_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P82_01_Si.TabIndex = 0
        Radio_P82_01_Si.Tag = "1"
        Radio_P82_01_Si.Text = "Si"
        '
        'Radio_P82_01_No
        '
        Radio_P82_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Radio_P82_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P82_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P82_01_No.Checked = True
        Radio_P82_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P82_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P82_01_No.Location = New System.Drawing.Point(16, 76)
        Radio_P82_01_No.Name = "Radio_P82_01_No"
        Radio_P82_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P82_01_No.TabIndex = 1
        Radio_P82_01_No.TabStop = True
        Radio_P82_01_No.Tag = "2"
        Radio_P82_01_No.Text = "No"
        '
        'Label328
        '
        Label328.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label328.Location = New System.Drawing.Point(8, 12)
        Label328.Name = "Label328"
        Label328.Size = New System.Drawing.Size(336, 44)
        Label328.TabIndex = 73
        Label328.Text = "¿Existe reductor de presión? (apartado 5.1.3  HS4)"
        '
        'Form_Codigo_Tecnico_DB_HS_S4
        '
        Controls.Add(Panel_DB_HS4_82)

    End Sub
End Class
