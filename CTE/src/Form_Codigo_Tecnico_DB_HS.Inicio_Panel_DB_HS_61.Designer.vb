Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'Requerido por el Diseñador de Windows Forms

#Region " Inicio_Panel_DB_HS_61 "

    Private Sub Inicio_Panel_DB_HS_61()
        Me.Panel_DB_HS_61 = New System.Windows.Forms.Panel
        Me.Lbl_P61_01 = New System.Windows.Forms.Label
        Me.Groupb_P61_01 = New controles.Groupb
        Me.Groupb_P61_02 = New controles.Groupb
        Me.Groupb_P61_03 = New controles.Groupb
        Me.TPanel_P61_01 = New controles.TransPanel(components)
        Me.Groupb_P61_01_01 = New controles.Groupb
        Me.Radio_P61_01_Si = New controles.control_radio_flat
        Me.Radio_P61_01_No = New controles.control_radio_flat
        Me.Label_P61_02 = New System.Windows.Forms.Label
        Me.TPanel_P61_01_01 = New controles.TransPanel(components)
        Me.Groupb_P61_01_02 = New controles.Groupb
        Me.Label_P61_11 = New System.Windows.Forms.Label
        Me.Label_P61_10 = New System.Windows.Forms.Label
        Me.Label_P61_09 = New System.Windows.Forms.Label
        Me.Label_P61_08 = New System.Windows.Forms.Label
        Me.Label_P61_07 = New System.Windows.Forms.Label
        Me.Label_P61_06 = New System.Windows.Forms.Label
        Me.Label_P61_05 = New System.Windows.Forms.Label
        Me.Label_P61_04 = New System.Windows.Forms.Label
        Me.Radio_P61_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P61_01_Si_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P61_01 = New controles.control_advertencia
        Me.Label_P61_03 = New System.Windows.Forms.Label
        Me.Panel_DB_HS_61.SuspendLayout()
        Me.Groupb_P61_01.SuspendLayout()
        Me.Groupb_P61_02.SuspendLayout()
        Me.Groupb_P61_03.SuspendLayout()
        Me.TPanel_P61_01.SuspendLayout()
        Me.Groupb_P61_01_01.SuspendLayout()
        Me.TPanel_P61_01_01.SuspendLayout()
        Me.Groupb_P61_01_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_61
        '
        Me.Panel_DB_HS_61.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_61.Controls.Add(Me.Lbl_P61_01)
        Me.Panel_DB_HS_61.Controls.Add(Me.Groupb_P61_01)
        Me.Panel_DB_HS_61.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_61.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_61.Name = "Panel_DB_HS_61"
        Me.Panel_DB_HS_61.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_61.TabIndex = 464
        '
        'Lbl_P61_01
        '
        Me.Lbl_P61_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P61_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P61_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P61_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P61_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P61_01.Name = "Lbl_P61_01"
        Me.Lbl_P61_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P61_01.TabIndex = 128
        Me.Lbl_P61_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P61_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P61_01
        '
        Me.Groupb_P61_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P61_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P61_01.Controls.Add(Me.Groupb_P61_02)
        Me.Groupb_P61_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P61_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P61_01.Name = "Groupb_P61_01"
        Me.Groupb_P61_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P61_01.TabIndex = 139
        Me.Groupb_P61_01.TabStop = False
        Me.Groupb_P61_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P61_02
        '
        Me.Groupb_P61_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P61_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P61_02.Controls.Add(Me.Groupb_P61_03)
        Me.Groupb_P61_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P61_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P61_02.Name = "Groupb_P61_02"
        Me.Groupb_P61_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P61_02.TabIndex = 167
        Me.Groupb_P61_02.TabStop = False
        Me.Groupb_P61_02.Text = "Muros (artículo 5.1.1)"
        '
        'Groupb_P61_03
        '
        Me.Groupb_P61_03.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P61_03.Controls.Add(Me.TPanel_P61_01)
        Me.Groupb_P61_03.Controls.Add(Me.TPanel_P61_01_01)
        Me.Groupb_P61_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P61_03.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P61_03.Name = "Groupb_P61_03"
        Me.Groupb_P61_03.Size = New System.Drawing.Size(792, 404)
        Me.Groupb_P61_03.TabIndex = 144
        Me.Groupb_P61_03.TabStop = False
        Me.Groupb_P61_03.Text = "Condiciones del revestimiento hidrófugo de mortero (artículo 5.1.1.3)"
        '
        'TPanel_P61_01
        '
        Me.TPanel_P61_01.Alto_fijo = 77
        Me.TPanel_P61_01.Ancho_fijo = 379
        Me.TPanel_P61_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P61_01.Controls.Add(Me.Groupb_P61_01_01)
        Me.TPanel_P61_01.DATO10 = Nothing
        Me.TPanel_P61_01.DATO11 = Nothing
        Me.TPanel_P61_01.DATO11a = Nothing
        Me.TPanel_P61_01.DATO12 = Nothing
        Me.TPanel_P61_01.DATO3 = Nothing
        Me.TPanel_P61_01.DATO8 = Nothing
        Me.TPanel_P61_01.DATO9 = Nothing
        Me.TPanel_P61_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P61_01.Name = "TPanel_P61_01"
        Me.TPanel_P61_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P61_01.TabIndex = 178
        '
        'Groupb_P61_01_01
        '
        Me.Groupb_P61_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P61_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P61_01_01.Controls.Add(Me.Radio_P61_01_Si)
        Me.Groupb_P61_01_01.Controls.Add(Me.Radio_P61_01_No)
        Me.Groupb_P61_01_01.Controls.Add(Me.Label_P61_02)
        Me.Groupb_P61_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P61_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P61_01_01.Name = "Groupb_P61_01_01"
        Me.Groupb_P61_01_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P61_01_01.TabIndex = 166
        Me.Groupb_P61_01_01.TabStop = False
        Me.Groupb_P61_01_01.Text = Nothing
        '
        'Radio_P61_01_Si
        '
        Me.Radio_P61_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P61_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P61_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P61_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P61_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P61_01_Si.Name = "Radio_P61_01_Si"
        Me.Radio_P61_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P61_01_Si.sPanel = "TPanel_P61_01_01"
        Me.Radio_P61_01_Si.TabIndex = 0
        Me.Radio_P61_01_Si.Tag = "1"
        Me.Radio_P61_01_Si.Text = "Si"
        '
        'Radio_P61_01_No
        '
        Me.Radio_P61_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P61_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P61_01_No.Checked = True
        Me.Radio_P61_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P61_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P61_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P61_01_No.Name = "Radio_P61_01_No"
        Me.Radio_P61_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P61_01_No.TabIndex = 1
        Me.Radio_P61_01_No.TabStop = True
        Me.Radio_P61_01_No.Tag = "2"
        Me.Radio_P61_01_No.Text = "No"
        '
        'Label_P61_02
        '
        Me.Label_P61_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P61_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P61_02.Name = "Label_P61_02"
        Me.Label_P61_02.Size = New System.Drawing.Size(342, 30)
        Me.Label_P61_02.TabIndex = 73
        Me.Label_P61_02.Text = "¿Existe revestimiento hidrófugo de mortero?"
        '
        'TPanel_P61_01_01
        '
        Me.TPanel_P61_01_01.Alto_fijo = 225
        Me.TPanel_P61_01_01.Ancho_fijo = 379
        Me.TPanel_P61_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P61_01_01.Controls.Add(Me.Groupb_P61_01_02)
        Me.TPanel_P61_01_01.DATO10 = Nothing
        Me.TPanel_P61_01_01.DATO11 = Nothing
        Me.TPanel_P61_01_01.DATO11a = Nothing
        Me.TPanel_P61_01_01.DATO12 = Nothing
        Me.TPanel_P61_01_01.DATO3 = Nothing
        Me.TPanel_P61_01_01.DATO8 = Nothing
        Me.TPanel_P61_01_01.DATO9 = Nothing
        Me.TPanel_P61_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P61_01_01.Name = "TPanel_P61_01_01"
        Me.TPanel_P61_01_01.Size = New System.Drawing.Size(379, 225)
        Me.TPanel_P61_01_01.TabIndex = 177
        Me.TPanel_P61_01_01.Visible = False
        '
        'Groupb_P61_01_02
        '
        Me.Groupb_P61_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P61_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P61_01_02.Controls.Add(Me.Label_P61_11)
        Me.Groupb_P61_01_02.Controls.Add(Me.Label_P61_10)
        Me.Groupb_P61_01_02.Controls.Add(Me.Label_P61_09)
        Me.Groupb_P61_01_02.Controls.Add(Me.Label_P61_08)
        Me.Groupb_P61_01_02.Controls.Add(Me.Label_P61_07)
        Me.Groupb_P61_01_02.Controls.Add(Me.Label_P61_06)
        Me.Groupb_P61_01_02.Controls.Add(Me.Label_P61_05)
        Me.Groupb_P61_01_02.Controls.Add(Me.Label_P61_04)
        Me.Groupb_P61_01_02.Controls.Add(Me.Radio_P61_01_Si_01_Si)
        Me.Groupb_P61_01_02.Controls.Add(Me.Radio_P61_01_Si_01_No)
        Me.Groupb_P61_01_02.Controls.Add(Me.Control_advertencia_P61_01)
        Me.Groupb_P61_01_02.Controls.Add(Me.Label_P61_03)
        Me.Groupb_P61_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P61_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P61_01_02.Name = "Groupb_P61_01_02"
        Me.Groupb_P61_01_02.Size = New System.Drawing.Size(380, 234)
        Me.Groupb_P61_01_02.TabIndex = 166
        Me.Groupb_P61_01_02.TabStop = False
        Me.Groupb_P61_01_02.Text = Nothing
        '
        'Label_P61_11
        '
        Me.Label_P61_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P61_11.Location = New System.Drawing.Point(36, 162)
        Me.Label_P61_11.Name = "Label_P61_11"
        Me.Label_P61_11.Size = New System.Drawing.Size(340, 28)
        Me.Label_P61_11.TabIndex = 101
        Me.Label_P61_11.Text = "En los encuentros deben solaparse las capas del revestimiento al menos 25 cm."
        '
        'Label_P61_10
        '
        Me.Label_P61_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P61_10.Location = New System.Drawing.Point(22, 162)
        Me.Label_P61_10.Name = "Label_P61_10"
        Me.Label_P61_10.Size = New System.Drawing.Size(12, 16)
        Me.Label_P61_10.TabIndex = 100
        Me.Label_P61_10.Text = "-"
        '
        'Label_P61_09
        '
        Me.Label_P61_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P61_09.Location = New System.Drawing.Point(36, 104)
        Me.Label_P61_09.Name = "Label_P61_09"
        Me.Label_P61_09.Size = New System.Drawing.Size(340, 56)
        Me.Label_P61_09.TabIndex = 99
        Me.Label_P61_09.Text = "No debe aplicarse el revestimiento cuando la temperatura ambiente sea menor que 0" & _
        "ºC ni cuando se prevea un descenso de la misma por debajo de dicho valor en las " & _
        "24 horas posteriores a su aplicación."
        '
        'Label_P61_08
        '
        Me.Label_P61_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P61_08.Location = New System.Drawing.Point(22, 104)
        Me.Label_P61_08.Name = "Label_P61_08"
        Me.Label_P61_08.Size = New System.Drawing.Size(12, 16)
        Me.Label_P61_08.TabIndex = 98
        Me.Label_P61_08.Text = "-"
        '
        'Label_P61_07
        '
        Me.Label_P61_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P61_07.Location = New System.Drawing.Point(36, 74)
        Me.Label_P61_07.Name = "Label_P61_07"
        Me.Label_P61_07.Size = New System.Drawing.Size(340, 28)
        Me.Label_P61_07.TabIndex = 97
        Me.Label_P61_07.Text = "Deben aplicarse al menos cuatro capas de revestimiento de espesor uniforme y el e" & _
        "spesor total no debe ser mayor que 2 cm."
        '
        'Label_P61_06
        '
        Me.Label_P61_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P61_06.Location = New System.Drawing.Point(22, 74)
        Me.Label_P61_06.Name = "Label_P61_06"
        Me.Label_P61_06.Size = New System.Drawing.Size(12, 16)
        Me.Label_P61_06.TabIndex = 96
        Me.Label_P61_06.Text = "-"
        '
        'Label_P61_05
        '
        Me.Label_P61_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P61_05.Location = New System.Drawing.Point(36, 44)
        Me.Label_P61_05.Name = "Label_P61_05"
        Me.Label_P61_05.Size = New System.Drawing.Size(340, 28)
        Me.Label_P61_05.TabIndex = 95
        Me.Label_P61_05.Text = "El paramento donde se va aplicar el revestimiento debe estar limpio."
        '
        'Label_P61_04
        '
        Me.Label_P61_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P61_04.Location = New System.Drawing.Point(22, 44)
        Me.Label_P61_04.Name = "Label_P61_04"
        Me.Label_P61_04.Size = New System.Drawing.Size(12, 16)
        Me.Label_P61_04.TabIndex = 94
        Me.Label_P61_04.Text = "-"
        '
        'Radio_P61_01_Si_01_Si
        '
        Me.Radio_P61_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P61_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P61_01_Si_01_Si.Checked = True
        Me.Radio_P61_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P61_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P61_01_Si_01_Si.Location = New System.Drawing.Point(16, 194)
        Me.Radio_P61_01_Si_01_Si.Name = "Radio_P61_01_Si_01_Si"
        Me.Radio_P61_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P61_01_Si_01_Si.TabIndex = 0
        Me.Radio_P61_01_Si_01_Si.TabStop = True
        Me.Radio_P61_01_Si_01_Si.Tag = "1"
        Me.Radio_P61_01_Si_01_Si.Text = "Si"
        '
        'Radio_P61_01_Si_01_No
        '
        Me.Radio_P61_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P61_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P61_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P61_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P61_01_Si_01_No.Location = New System.Drawing.Point(16, 210)
        Me.Radio_P61_01_Si_01_No.Name = "Radio_P61_01_Si_01_No"
        Me.Radio_P61_01_Si_01_No.sAdvertencia = "Control_advertencia_P61_01"
        Me.Radio_P61_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P61_01_Si_01_No.TabIndex = 1
        Me.Radio_P61_01_Si_01_No.Tag = "2"
        Me.Radio_P61_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P61_01
        '
        Me.Control_advertencia_P61_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P61_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P61_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P61_01.Location = New System.Drawing.Point(352, 206)
        Me.Control_advertencia_P61_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P61_01.Name = "Control_advertencia_P61_01"
        Me.Control_advertencia_P61_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P61_01.TabIndex = 74
        Me.Control_advertencia_P61_01.Visible = False
        '
        'Label_P61_03
        '
        Me.Label_P61_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P61_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P61_03.Name = "Label_P61_03"
        Me.Label_P61_03.Size = New System.Drawing.Size(342, 30)
        Me.Label_P61_03.TabIndex = 73
        Me.Label_P61_03.Text = "¿En la ejecución  el revestimiento hidrófugo de mortero cumplirá estas condicione" & _
        "s? (apartado 5.1.1.3)"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_61)

    End Sub

#End Region
End Class
