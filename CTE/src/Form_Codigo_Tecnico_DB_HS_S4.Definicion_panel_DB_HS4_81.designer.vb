Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    Private Sub Definicion_panel_DB_HS4_81()
        Me.Panel_DB_HS4_81 = New System.Windows.Forms.Panel
        Me.Label323 = New System.Windows.Forms.Label
        Me.Groupb417 = New controles.Groupb
        Me.Groupb418 = New controles.Groupb
        Me.TPanel_P81_02 = New controles.TransPanel(Me.components)
        Me.Groupb420 = New controles.Groupb
        Me.Label325 = New System.Windows.Forms.Label
        Me.Radio_P81_02_Si = New controles.control_radio_flat
        Me.Radio_P81_02_No = New controles.control_radio_flat
        Me.Control_advertencia_P81_02 = New controles.control_advertencia
        Me.TPanel_P81_01 = New controles.TransPanel(Me.components)
        Me.Groupb419 = New controles.Groupb
        Me.Label324 = New System.Windows.Forms.Label
        Me.Radio_P81_01_Si = New controles.control_radio_flat
        Me.Radio_P81_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P81_01 = New controles.control_advertencia
        Me.Panel_DB_HS4_81.SuspendLayout()
        Me.Groupb417.SuspendLayout()
        Me.Groupb418.SuspendLayout()
        Me.TPanel_P81_02.SuspendLayout()
        Me.Groupb420.SuspendLayout()
        Me.TPanel_P81_01.SuspendLayout()
        Me.Groupb419.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS4_81
        '
        Me.Panel_DB_HS4_81.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_81.Controls.Add(Me.Label323)
        Me.Panel_DB_HS4_81.Controls.Add(Me.Groupb417)
        Me.Panel_DB_HS4_81.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_81.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_81.Name = "Panel_DB_HS4_81"
        Me.Panel_DB_HS4_81.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_81.TabIndex = 586
        '
        'Label323
        '
        Me.Label323.BackColor = System.Drawing.Color.White
        Me.Label323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label323.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.ForeColor = System.Drawing.Color.Black
        Me.Label323.Location = New System.Drawing.Point(5, 8)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(807, 40)
        Me.Label323.TabIndex = 128
        Me.Label323.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb417
        '
        Me.Groupb417.BackColor = System.Drawing.Color.White
        Me.Groupb417.BorderColor = System.Drawing.Color.Black
        Me.Groupb417.Controls.Add(Me.Groupb418)
        Me.Groupb417.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb417.Location = New System.Drawing.Point(4, 60)
        Me.Groupb417.Name = "Groupb417"
        Me.Groupb417.Size = New System.Drawing.Size(809, 456)
        Me.Groupb417.TabIndex = 139
        Me.Groupb417.TabStop = False
        Me.Groupb417.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb418
        '
        Me.Groupb418.BackColor = System.Drawing.Color.White
        Me.Groupb418.BorderColor = System.Drawing.Color.Black
        Me.Groupb418.Controls.Add(Me.TPanel_P81_02)
        Me.Groupb418.Controls.Add(Me.TPanel_P81_01)
        Me.Groupb418.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb418.Location = New System.Drawing.Point(4, 22)
        Me.Groupb418.Name = "Groupb418"
        Me.Groupb418.Size = New System.Drawing.Size(801, 430)
        Me.Groupb418.TabIndex = 167
        Me.Groupb418.TabStop = False
        Me.Groupb418.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.2 Func." & _
            " alternativo del grupo de presión conv.)"
        '
        'TPanel_P81_02
        '
        Me.TPanel_P81_02.Alto_fijo = 77
        Me.TPanel_P81_02.Ancho_fijo = 789
        Me.TPanel_P81_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P81_02.Controls.Add(Me.Groupb420)
        Me.TPanel_P81_02.DATO10 = Nothing
        Me.TPanel_P81_02.DATO11 = Nothing
        Me.TPanel_P81_02.DATO11a = Nothing
        Me.TPanel_P81_02.DATO12 = Nothing
        Me.TPanel_P81_02.DATO3 = Nothing
        Me.TPanel_P81_02.DATO8 = Nothing
        Me.TPanel_P81_02.DATO9 = Nothing
        Me.TPanel_P81_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P81_02.Location = New System.Drawing.Point(5, 154)
        Me.TPanel_P81_02.Name = "TPanel_P81_02"
        Me.TPanel_P81_02.Size = New System.Drawing.Size(789, 77)
        Me.TPanel_P81_02.TabIndex = 191
        '
        'Groupb420
        '
        Me.Groupb420.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb420.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb420.Controls.Add(Me.Label325)
        Me.Groupb420.Controls.Add(Me.Radio_P81_02_Si)
        Me.Groupb420.Controls.Add(Me.Radio_P81_02_No)
        Me.Groupb420.Controls.Add(Me.Control_advertencia_P81_02)
        Me.Groupb420.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb420.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb420.Name = "Groupb420"
        Me.Groupb420.Size = New System.Drawing.Size(791, 86)
        Me.Groupb420.TabIndex = 166
        Me.Groupb420.TabStop = False
        Me.Groupb420.Text = Nothing
        '
        'Label325
        '
        Me.Label325.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(8, 12)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(746, 30)
        Me.Label325.TabIndex = 73
        Me.Label325.Text = "¿Esta derivación llevará incluidas una válvula de tres vías motorizada y " & _
            "una válvula antirretorno posterior a ésta? (apartado 5.1.3.2.2  HS4)"
        '
        'Radio_P81_02_Si
        '
        Me.Radio_P81_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P81_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P81_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P81_02_Si.Checked = True
        Me.Radio_P81_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P81_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P81_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P81_02_Si.Name = "Radio_P81_02_Si"
        Me.Radio_P81_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P81_02_Si.TabIndex = 0
        Me.Radio_P81_02_Si.TabStop = True
        Me.Radio_P81_02_Si.Tag = "1"
        Me.Radio_P81_02_Si.Text = "Si"
        '
        'Radio_P81_02_No
        '
        Me.Radio_P81_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P81_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P81_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P81_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P81_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P81_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P81_02_No.Name = "Radio_P81_02_No"
        Me.Radio_P81_02_No.sAdvertencia = "Control_advertencia_P81_02"
        Me.Radio_P81_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P81_02_No.TabIndex = 1
        Me.Radio_P81_02_No.Tag = "2"
        Me.Radio_P81_02_No.Text = "No"
        '
        'Control_advertencia_P81_02
        '
        Me.Control_advertencia_P81_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P81_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P81_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P81_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P81_02.Location = New System.Drawing.Point(762, 58)
        Me.Control_advertencia_P81_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.2.2 HS4)""."
        Me.Control_advertencia_P81_02.Name = "Control_advertencia_P81_02"
        Me.Control_advertencia_P81_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P81_02.TabIndex = 74
        Me.Control_advertencia_P81_02.Visible = False
        '
        'TPanel_P81_01
        '
        Me.TPanel_P81_01.Alto_fijo = 121
        Me.TPanel_P81_01.Ancho_fijo = 789
        Me.TPanel_P81_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P81_01.Controls.Add(Me.Groupb419)
        Me.TPanel_P81_01.DATO10 = Nothing
        Me.TPanel_P81_01.DATO11 = Nothing
        Me.TPanel_P81_01.DATO11a = Nothing
        Me.TPanel_P81_01.DATO12 = Nothing
        Me.TPanel_P81_01.DATO3 = Nothing
        Me.TPanel_P81_01.DATO8 = Nothing
        Me.TPanel_P81_01.DATO9 = Nothing
        Me.TPanel_P81_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P81_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P81_01.Name = "TPanel_P81_01"
        Me.TPanel_P81_01.Size = New System.Drawing.Size(789, 121)
        Me.TPanel_P81_01.TabIndex = 190
        '
        'Groupb419
        '
        Me.Groupb419.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb419.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb419.Controls.Add(Me.Label324)
        Me.Groupb419.Controls.Add(Me.Radio_P81_01_Si)
        Me.Groupb419.Controls.Add(Me.Radio_P81_01_No)
        Me.Groupb419.Controls.Add(Me.Control_advertencia_P81_01)
        Me.Groupb419.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb419.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb419.Name = "Groupb419"
        Me.Groupb419.Size = New System.Drawing.Size(791, 130)
        Me.Groupb419.TabIndex = 166
        Me.Groupb419.TabStop = False
        Me.Groupb419.Text = Nothing
        '
        'Label324
        '
        Me.Label324.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.Location = New System.Drawing.Point(8, 12)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(748, 74)
        Me.Label324.TabIndex = 73
        Me.Label324.Text = "¿La válvula de tres vías estará accionada automáticamente por un manómetro y su " & _
            "correspondiente presostato, en función de la presión de la red de suministro, da" & _
            "ndo paso al agua cuando ésta tome valor suficiente de abastecimiento y cerrando " & _
            "el paso al grupo de presión, de manera que éste sólo funcione cuando sea impresc" & _
            "indible. O el accionamiento de la válvula será manual para discriminar el sentid" & _
            "o de circulación del agua en base a otras causas tales cómo avería, interrupción" & _
            " del suministro eléctrico, etc? (apartado 5.1.3.2.2  HS4)"
        '
        'Radio_P81_01_Si
        '
        Me.Radio_P81_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P81_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P81_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P81_01_Si.Checked = True
        Me.Radio_P81_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P81_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P81_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P81_01_Si.Name = "Radio_P81_01_Si"
        Me.Radio_P81_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P81_01_Si.TabIndex = 0
        Me.Radio_P81_01_Si.TabStop = True
        Me.Radio_P81_01_Si.Tag = "1"
        Me.Radio_P81_01_Si.Text = "Si"
        '
        'Radio_P81_01_No
        '
        Me.Radio_P81_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P81_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P81_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P81_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P81_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P81_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P81_01_No.Name = "Radio_P81_01_No"
        Me.Radio_P81_01_No.sAdvertencia = "Control_advertencia_P81_01"
        Me.Radio_P81_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P81_01_No.TabIndex = 1
        Me.Radio_P81_01_No.Tag = "2"
        Me.Radio_P81_01_No.Text = "No"
        '
        'Control_advertencia_P81_01
        '
        Me.Control_advertencia_P81_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P81_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P81_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P81_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P81_01.Location = New System.Drawing.Point(762, 102)
        Me.Control_advertencia_P81_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.2.2 HS4)""."
        Me.Control_advertencia_P81_01.Name = "Control_advertencia_P81_01"
        Me.Control_advertencia_P81_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P81_01.TabIndex = 74
        Me.Control_advertencia_P81_01.Visible = False
        '
        'Form_Codigo_Tecnico_DB_HS_S4
        '
        Me.Controls.Add(Me.Panel_DB_HS4_81)

    End Sub
    Friend WithEvents Panel_DB_HS4_81 As System.Windows.Forms.Panel
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents Groupb417 As controles.Groupb
    Friend WithEvents Groupb418 As controles.Groupb
    Friend WithEvents TPanel_P81_02 As controles.TransPanel
    Friend WithEvents Groupb420 As controles.Groupb
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents Radio_P81_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P81_02_No As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P81_02 As controles.control_advertencia
    Friend WithEvents TPanel_P81_01 As controles.TransPanel
    Friend WithEvents Groupb419 As controles.Groupb
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents Radio_P81_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P81_01_No As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P81_01 As controles.control_advertencia
End Class
