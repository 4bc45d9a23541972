Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

#Region "PROTECCIÓN FRENTE A LA HUMEDAD"

#Region "SECCION 1.1"
#Region "SUPERFICIES EN CONTACTO CON EL TERRENO"
#Region "P60 CONSTRUCCIÓN"
    Private Sub Inicio_Panel_DB_HS_60()

        Panel_DB_HS_60 = New System.Windows.Forms.Panel
        Lbl_P60_01 = New System.Windows.Forms.Label
        Groupb_P60_01 = New controles.Groupb
        Groupb_P60_02 = New controles.Groupb
        Groupb_P60_03 = New controles.Groupb
        TPanel_P60_01 = New controles.TransPanel(Me.components)
        Groupb_P60_01_01 = New controles.Groupb
        Radio_P60_01_Si = New controles.control_radio_flat
        Radio_P60_01_No = New controles.control_radio_flat
        Label_P60_02 = New System.Windows.Forms.Label
        TPanel_P60_01_01 = New controles.TransPanel(Me.components)
        Groupb_P60_01_02 = New controles.Groupb
        Label_P60_18 = New System.Windows.Forms.Label
        Label_P60_17 = New System.Windows.Forms.Label
        Label_P60_15 = New System.Windows.Forms.Label
        Label_P60_14 = New System.Windows.Forms.Label
        Label_P60_13 = New System.Windows.Forms.Label
        Label_P60_12 = New System.Windows.Forms.Label
        Label_P60_11 = New System.Windows.Forms.Label
        Label_P60_10 = New System.Windows.Forms.Label
        Label_P60_09 = New System.Windows.Forms.Label
        Label_P60_08 = New System.Windows.Forms.Label
        Label_P60_07 = New System.Windows.Forms.Label
        Label_P60_06 = New System.Windows.Forms.Label
        Label_P60_05 = New System.Windows.Forms.Label
        Label_P60_04 = New System.Windows.Forms.Label
        Radio_P60_01_Si_01_Si = New controles.control_radio_flat
        Radio_P60_01_Si_01_No = New controles.control_radio_flat
        Control_advertencia_P60_01 = New controles.control_advertencia
        Label_P60_03 = New System.Windows.Forms.Label
        Panel_DB_HS_60.SuspendLayout()
        Groupb_P60_01.SuspendLayout()
        Groupb_P60_02.SuspendLayout()
        Groupb_P60_03.SuspendLayout()
        TPanel_P60_01.SuspendLayout()
        Groupb_P60_01_01.SuspendLayout()
        TPanel_P60_01_01.SuspendLayout()
        Groupb_P60_01_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_60
        '
        Me.Panel_DB_HS_60.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_60.Controls.Add(Me.Lbl_P60_01)
        Me.Panel_DB_HS_60.Controls.Add(Me.Groupb_P60_01)
        Me.Panel_DB_HS_60.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_60.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_60.Name = "Panel_DB_HS_60"
        Me.Panel_DB_HS_60.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_60.TabIndex = 464
        '
        'Lbl_P60_01
        '
        Me.Lbl_P60_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P60_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P60_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P60_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P60_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P60_01.Name = "Lbl_P60_01"
        Me.Lbl_P60_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P60_01.TabIndex = 128
        Me.Lbl_P60_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P60_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P60_01
        '
        Me.Groupb_P60_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P60_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P60_01.Controls.Add(Me.Groupb_P60_02)
        Me.Groupb_P60_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P60_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P60_01.Name = "Groupb_P60_01"
        Me.Groupb_P60_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P60_01.TabIndex = 139
        Me.Groupb_P60_01.TabStop = False
        Me.Groupb_P60_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P60_02
        '
        Me.Groupb_P60_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P60_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P60_02.Controls.Add(Me.Groupb_P60_03)
        Me.Groupb_P60_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P60_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P60_02.Name = "Groupb_P60_02"
        Me.Groupb_P60_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P60_02.TabIndex = 167
        Me.Groupb_P60_02.TabStop = False
        Me.Groupb_P60_02.Text = "Muros (artículo 5.1.1)"
        '
        'Groupb_P60_03
        '
        Me.Groupb_P60_03.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P60_03.Controls.Add(Me.TPanel_P60_01)
        Me.Groupb_P60_03.Controls.Add(Me.TPanel_P60_01_01)
        Me.Groupb_P60_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P60_03.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P60_03.Name = "Groupb_P60_03"
        Me.Groupb_P60_03.Size = New System.Drawing.Size(792, 404)
        Me.Groupb_P60_03.TabIndex = 144
        Me.Groupb_P60_03.TabStop = False
        Me.Groupb_P60_03.Text = "Condiciones de las láminas impermeabilizantes (artículo 5.1.1.2)"
        '
        'TPanel_P60_01
        '
        Me.TPanel_P60_01.Alto_fijo = 77
        Me.TPanel_P60_01.Ancho_fijo = 379
        Me.TPanel_P60_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P60_01.Controls.Add(Me.Groupb_P60_01_01)
        Me.TPanel_P60_01.DATO10 = Nothing
        Me.TPanel_P60_01.DATO11 = Nothing
        Me.TPanel_P60_01.DATO11a = Nothing
        Me.TPanel_P60_01.DATO12 = Nothing
        Me.TPanel_P60_01.DATO3 = Nothing
        Me.TPanel_P60_01.DATO8 = Nothing
        Me.TPanel_P60_01.DATO9 = Nothing
        Me.TPanel_P60_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P60_01.Name = "TPanel_P60_01"
        Me.TPanel_P60_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P60_01.TabIndex = 178
        '
        'Groupb_P60_01_01
        '
        Me.Groupb_P60_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P60_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P60_01_01.Controls.Add(Me.Radio_P60_01_Si)
        Me.Groupb_P60_01_01.Controls.Add(Me.Radio_P60_01_No)
        Me.Groupb_P60_01_01.Controls.Add(Me.Label_P60_02)
        Me.Groupb_P60_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P60_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P60_01_01.Name = "Groupb_P60_01_01"
        Me.Groupb_P60_01_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P60_01_01.TabIndex = 166
        Me.Groupb_P60_01_01.TabStop = False
        Me.Groupb_P60_01_01.Text = Nothing
        '
        'Radio_P60_01_Si
        '
        Me.Radio_P60_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P60_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P60_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P60_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P60_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P60_01_Si.Name = "Radio_P60_01_Si"
        Me.Radio_P60_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P60_01_Si.sPanel = "TPanel_P60_01_01"
        Me.Radio_P60_01_Si.TabIndex = 0
        Me.Radio_P60_01_Si.Tag = "1"
        Me.Radio_P60_01_Si.Text = "Si"
        '
        'Radio_P60_01_No
        '
        Me.Radio_P60_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P60_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P60_01_No.Checked = True
        Me.Radio_P60_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P60_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P60_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P60_01_No.Name = "Radio_P60_01_No"
        Me.Radio_P60_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P60_01_No.TabIndex = 1
        Me.Radio_P60_01_No.TabStop = True
        Me.Radio_P60_01_No.Tag = "2"
        Me.Radio_P60_01_No.Text = "No"
        '
        'Label_P60_02
        '
        Me.Label_P60_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P60_02.Name = "Label_P60_02"
        Me.Label_P60_02.Size = New System.Drawing.Size(342, 30)
        Me.Label_P60_02.TabIndex = 73
        Me.Label_P60_02.Text = "¿Existen láminas impermeabilizantes? "
        '
        'TPanel_P60_01_01
        '
        Me.TPanel_P60_01_01.Alto_fijo = 357
        Me.TPanel_P60_01_01.Ancho_fijo = 379
        Me.TPanel_P60_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P60_01_01.Controls.Add(Me.Groupb_P60_01_02)
        Me.TPanel_P60_01_01.DATO10 = Nothing
        Me.TPanel_P60_01_01.DATO11 = Nothing
        Me.TPanel_P60_01_01.DATO11a = Nothing
        Me.TPanel_P60_01_01.DATO12 = Nothing
        Me.TPanel_P60_01_01.DATO3 = Nothing
        Me.TPanel_P60_01_01.DATO8 = Nothing
        Me.TPanel_P60_01_01.DATO9 = Nothing
        Me.TPanel_P60_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P60_01_01.Name = "TPanel_P60_01_01"
        Me.TPanel_P60_01_01.Size = New System.Drawing.Size(379, 357)
        Me.TPanel_P60_01_01.TabIndex = 177
        Me.TPanel_P60_01_01.Visible = False
        '
        'Groupb_P60_01_02
        '
        Me.Groupb_P60_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P60_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_18)
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_17)
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_15)
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_14)
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_13)
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_12)
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_11)
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_10)
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_09)
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_08)
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_07)
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_06)
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_05)
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_04)
        Me.Groupb_P60_01_02.Controls.Add(Me.Radio_P60_01_Si_01_Si)
        Me.Groupb_P60_01_02.Controls.Add(Me.Radio_P60_01_Si_01_No)
        Me.Groupb_P60_01_02.Controls.Add(Me.Control_advertencia_P60_01)
        Me.Groupb_P60_01_02.Controls.Add(Me.Label_P60_03)
        Me.Groupb_P60_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P60_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P60_01_02.Name = "Groupb_P60_01_02"
        Me.Groupb_P60_01_02.Size = New System.Drawing.Size(380, 366)
        Me.Groupb_P60_01_02.TabIndex = 166
        Me.Groupb_P60_01_02.TabStop = False
        Me.Groupb_P60_01_02.Text = Nothing
        '
        'Label_P60_18
        '
        Me.Label_P60_18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_18.Location = New System.Drawing.Point(36, 294)
        Me.Label_P60_18.Name = "Label_P60_18"
        Me.Label_P60_18.Size = New System.Drawing.Size(340, 28)
        Me.Label_P60_18.TabIndex = 107
        Me.Label_P60_18.Text = "Cuando la impermeabilización se haga por el interior, deben colocarse bandas de r" & _
            "efuerzo en los cambios de dirección."
        '
        'Label_P60_17
        '
        Me.Label_P60_17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_17.Location = New System.Drawing.Point(22, 294)
        Me.Label_P60_17.Name = "Label_P60_17"
        Me.Label_P60_17.Size = New System.Drawing.Size(12, 16)
        Me.Label_P60_17.TabIndex = 106
        Me.Label_P60_17.Text = "-"
        '
        'Label_P60_15
        '
        Me.Label_P60_15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_15.Location = New System.Drawing.Point(36, 250)
        Me.Label_P60_15.Name = "Label_P60_15"
        Me.Label_P60_15.Size = New System.Drawing.Size(340, 42)
        Me.Label_P60_15.TabIndex = 105
        Me.Label_P60_15.Text = "Cuando se utilice una lámina impermeabilizante adherida deben aplicarse imprimaci" & _
            "ones previas y cuando se utilice una lámina impermeabilizante no adherida deben " & _
            "sellarse los solapos. "
        '
        'Label_P60_14
        '
        Me.Label_P60_14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_14.Location = New System.Drawing.Point(22, 250)
        Me.Label_P60_14.Name = "Label_P60_14"
        Me.Label_P60_14.Size = New System.Drawing.Size(12, 16)
        Me.Label_P60_14.TabIndex = 104
        Me.Label_P60_14.Text = "-"
        '
        'Label_P60_13
        '
        Me.Label_P60_13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_13.Location = New System.Drawing.Point(36, 206)
        Me.Label_P60_13.Name = "Label_P60_13"
        Me.Label_P60_13.Size = New System.Drawing.Size(340, 42)
        Me.Label_P60_13.TabIndex = 103
        Me.Label_P60_13.Text = "El paramento donde se va aplicar la lámina no debe tener rebabas de mortero en la" & _
            "s fábricas de ladrillo o bloques ni ningún resalto de material que pueda suponer" & _
            " riesgo de punzonamiento. "
        '
        'Label_P60_12
        '
        Me.Label_P60_12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_12.Location = New System.Drawing.Point(22, 206)
        Me.Label_P60_12.Name = "Label_P60_12"
        Me.Label_P60_12.Size = New System.Drawing.Size(12, 16)
        Me.Label_P60_12.TabIndex = 102
        Me.Label_P60_12.Text = "-"
        '
        'Label_P60_11
        '
        Me.Label_P60_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_11.Location = New System.Drawing.Point(36, 162)
        Me.Label_P60_11.Name = "Label_P60_11"
        Me.Label_P60_11.Size = New System.Drawing.Size(340, 42)
        Me.Label_P60_11.TabIndex = 101
        Me.Label_P60_11.Text = "En las uniones de las láminas deben respetarse los solapos mínimos prescritos en l" & _
            "as correspondientes especificaciones de aplicación."
        '
        'Label_P60_10
        '
        Me.Label_P60_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_10.Location = New System.Drawing.Point(22, 162)
        Me.Label_P60_10.Name = "Label_P60_10"
        Me.Label_P60_10.Size = New System.Drawing.Size(12, 16)
        Me.Label_P60_10.TabIndex = 100
        Me.Label_P60_10.Text = "-"
        '
        'Label_P60_09
        '
        Me.Label_P60_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_09.Location = New System.Drawing.Point(36, 132)
        Me.Label_P60_09.Name = "Label_P60_09"
        Me.Label_P60_09.Size = New System.Drawing.Size(340, 28)
        Me.Label_P60_09.TabIndex = 99
        Me.Label_P60_09.Text = "Las láminas deben aplicarse de tal forma que no entren en contacto materiales inco" & _
            "mpatibles químicamente. "
        '
        'Label_P60_08
        '
        Me.Label_P60_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_08.Location = New System.Drawing.Point(22, 132)
        Me.Label_P60_08.Name = "Label_P60_08"
        Me.Label_P60_08.Size = New System.Drawing.Size(12, 16)
        Me.Label_P60_08.TabIndex = 98
        Me.Label_P60_08.Text = "-"
        '
        'Label_P60_07
        '
        Me.Label_P60_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_07.Location = New System.Drawing.Point(36, 88)
        Me.Label_P60_07.Name = "Label_P60_07"
        Me.Label_P60_07.Size = New System.Drawing.Size(340, 42)
        Me.Label_P60_07.TabIndex = 97
        Me.Label_P60_07.Text = "Las láminas deben aplicarse cuando el muro esté suficientemente seco de acuerdo co" & _
            "n las correspondientes especificaciones de aplicación."
        '
        'Label_P60_06
        '
        Me.Label_P60_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_06.Location = New System.Drawing.Point(22, 88)
        Me.Label_P60_06.Name = "Label_P60_06"
        Me.Label_P60_06.Size = New System.Drawing.Size(12, 16)
        Me.Label_P60_06.TabIndex = 96
        Me.Label_P60_06.Text = "-"
        '
        'Label_P60_05
        '
        Me.Label_P60_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_05.Location = New System.Drawing.Point(36, 44)
        Me.Label_P60_05.Name = "Label_P60_05"
        Me.Label_P60_05.Size = New System.Drawing.Size(340, 42)
        Me.Label_P60_05.TabIndex = 95
        Me.Label_P60_05.Text = "Las láminas deben aplicarse en unas condiciones ambientales que se encuentren dent" & _
            "ro de los márgenes prescritos en las correspondientes especificaciones de aplica" & _
            "ción."
        '
        'Label_P60_04
        '
        Me.Label_P60_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_04.Location = New System.Drawing.Point(22, 44)
        Me.Label_P60_04.Name = "Label_P60_04"
        Me.Label_P60_04.Size = New System.Drawing.Size(12, 16)
        Me.Label_P60_04.TabIndex = 94
        Me.Label_P60_04.Text = "-"
        '
        'Radio_P60_01_Si_01_Si
        '
        Me.Radio_P60_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P60_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P60_01_Si_01_Si.Checked = True
        Me.Radio_P60_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P60_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P60_01_Si_01_Si.Location = New System.Drawing.Point(16, 326)
        Me.Radio_P60_01_Si_01_Si.Name = "Radio_P60_01_Si_01_Si"
        Me.Radio_P60_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P60_01_Si_01_Si.TabIndex = 0
        Me.Radio_P60_01_Si_01_Si.TabStop = True
        Me.Radio_P60_01_Si_01_Si.Tag = "1"
        Me.Radio_P60_01_Si_01_Si.Text = "Si"
        '
        'Radio_P60_01_Si_01_No
        '
        Me.Radio_P60_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P60_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P60_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P60_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P60_01_Si_01_No.Location = New System.Drawing.Point(16, 342)
        Me.Radio_P60_01_Si_01_No.Name = "Radio_P60_01_Si_01_No"
        Me.Radio_P60_01_Si_01_No.sAdvertencia = "Control_advertencia_P60_01"
        Me.Radio_P60_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P60_01_Si_01_No.TabIndex = 1
        Me.Radio_P60_01_Si_01_No.Tag = "2"
        Me.Radio_P60_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P60_01
        '
        Me.Control_advertencia_P60_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P60_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P60_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P60_01.Location = New System.Drawing.Point(352, 338)
        Me.Control_advertencia_P60_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P60_01.Name = "Control_advertencia_P60_01"
        Me.Control_advertencia_P60_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P60_01.TabIndex = 74
        Me.Control_advertencia_P60_01.Visible = False
        '
        'Label_P60_03
        '
        Me.Label_P60_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P60_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P60_03.Name = "Label_P60_03"
        Me.Label_P60_03.Size = New System.Drawing.Size(342, 30)
        Me.Label_P60_03.TabIndex = 73
        Me.Label_P60_03.Text = "¿En la ejecución las láminas cumplirán estas condiciones? (apartado 5.1.1.2)"
        '
        'Me
        '
        Me.Controls.Add(Me.Panel_DB_HS_60)

    End Sub

#End Region
#End Region
#End Region

#End Region

End Class
