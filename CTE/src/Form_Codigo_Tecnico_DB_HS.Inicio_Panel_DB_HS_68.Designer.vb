Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

#Region "Metodos Generador automatico de codigo"

    Private Sub Inicio_Panel_DB_HS_68()
        Me.Panel_DB_HS_68 = New System.Windows.Forms.Panel
        Me.Lbl_P68_01 = New System.Windows.Forms.Label
        Me.Groupb_P68_01 = New controles.Groupb
        Me.Groupb_P68_02 = New controles.Groupb
        Me.Groupb_P68_03 = New controles.Groupb
        Me.TPanel_P68_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P68_01_01 = New controles.Groupb
        Me.Radio_P68_01_Si = New controles.control_radio_flat
        Me.Radio_P68_01_No = New controles.control_radio_flat
        Me.Label_P68_02 = New System.Windows.Forms.Label
        Me.TPanel_P68_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P68_01_02 = New controles.Groupb
        Me.Label_P68_20 = New System.Windows.Forms.Label
        Me.Label_P68_19 = New System.Windows.Forms.Label
        Me.Label_P68_15 = New System.Windows.Forms.Label
        Me.Label_P68_18 = New System.Windows.Forms.Label
        Me.Label_P68_17 = New System.Windows.Forms.Label
        Me.Label_P68_14 = New System.Windows.Forms.Label
        Me.Label_P68_13 = New System.Windows.Forms.Label
        Me.Label_P68_12 = New System.Windows.Forms.Label
        Me.Label_P68_11 = New System.Windows.Forms.Label
        Me.Label_P68_10 = New System.Windows.Forms.Label
        Me.Label_P68_09 = New System.Windows.Forms.Label
        Me.Label_P68_08 = New System.Windows.Forms.Label
        Me.Label_P68_07 = New System.Windows.Forms.Label
        Me.Label_P68_06 = New System.Windows.Forms.Label
        Me.Label_P68_05 = New System.Windows.Forms.Label
        Me.Label_P68_04 = New System.Windows.Forms.Label
        Me.Radio_P68_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P68_01_Si_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P68_01 = New controles.control_advertencia
        Me.Label_P68_03 = New System.Windows.Forms.Label
        Me.Panel_DB_HS_68.SuspendLayout()
        Me.Groupb_P68_01.SuspendLayout()
        Me.Groupb_P68_02.SuspendLayout()
        Me.Groupb_P68_03.SuspendLayout()
        Me.TPanel_P68_01.SuspendLayout()
        Me.Groupb_P68_01_01.SuspendLayout()
        Me.TPanel_P68_01_01.SuspendLayout()
        Me.Groupb_P68_01_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_68
        '
        Me.Panel_DB_HS_68.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_68.Controls.Add(Me.Lbl_P68_01)
        Me.Panel_DB_HS_68.Controls.Add(Me.Groupb_P68_01)
        Me.Panel_DB_HS_68.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_68.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_68.Name = "Panel_DB_HS_68"
        Me.Panel_DB_HS_68.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_68.TabIndex = 472
        '
        'Lbl_P68_01
        '
        Me.Lbl_P68_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P68_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P68_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P68_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P68_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P68_01.Name = "Lbl_P68_01"
        Me.Lbl_P68_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P68_01.TabIndex = 128
        Me.Lbl_P68_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P68_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P68_01
        '
        Me.Groupb_P68_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P68_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P68_01.Controls.Add(Me.Groupb_P68_02)
        Me.Groupb_P68_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P68_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P68_01.Name = "Groupb_P68_01"
        Me.Groupb_P68_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P68_01.TabIndex = 139
        Me.Groupb_P68_01.TabStop = False
        Me.Groupb_P68_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P68_02
        '
        Me.Groupb_P68_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P68_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P68_02.Controls.Add(Me.Groupb_P68_03)
        Me.Groupb_P68_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P68_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P68_02.Name = "Groupb_P68_02"
        Me.Groupb_P68_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P68_02.TabIndex = 167
        Me.Groupb_P68_02.TabStop = False
        Me.Groupb_P68_02.Text = "Suelos (artículo 5.1.2)"
        '
        'Groupb_P68_03
        '
        Me.Groupb_P68_03.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P68_03.Controls.Add(Me.TPanel_P68_01)
        Me.Groupb_P68_03.Controls.Add(Me.TPanel_P68_01_01)
        Me.Groupb_P68_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P68_03.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P68_03.Name = "Groupb_P68_03"
        Me.Groupb_P68_03.Size = New System.Drawing.Size(792, 404)
        Me.Groupb_P68_03.TabIndex = 144
        Me.Groupb_P68_03.TabStop = False
        Me.Groupb_P68_03.Text = "Condiciones de las láminas impermeabilizantes (artículo 5.1.2.2)"
        '
        'TPanel_P68_01
        '
        Me.TPanel_P68_01.Alto_fijo = 77
        Me.TPanel_P68_01.Ancho_fijo = 379
        Me.TPanel_P68_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P68_01.Controls.Add(Me.Groupb_P68_01_01)
        Me.TPanel_P68_01.DATO10 = Nothing
        Me.TPanel_P68_01.DATO11 = Nothing
        Me.TPanel_P68_01.DATO11a = Nothing
        Me.TPanel_P68_01.DATO12 = Nothing
        Me.TPanel_P68_01.DATO3 = Nothing
        Me.TPanel_P68_01.DATO8 = Nothing
        Me.TPanel_P68_01.DATO9 = Nothing
        Me.TPanel_P68_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P68_01.Name = "TPanel_P68_01"
        Me.TPanel_P68_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P68_01.TabIndex = 178
        '
        'Groupb_P68_01_01
        '
        Me.Groupb_P68_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P68_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P68_01_01.Controls.Add(Me.Radio_P68_01_Si)
        Me.Groupb_P68_01_01.Controls.Add(Me.Radio_P68_01_No)
        Me.Groupb_P68_01_01.Controls.Add(Me.Label_P68_02)
        Me.Groupb_P68_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P68_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P68_01_01.Name = "Groupb_P68_01_01"
        Me.Groupb_P68_01_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P68_01_01.TabIndex = 166
        Me.Groupb_P68_01_01.TabStop = False
        Me.Groupb_P68_01_01.Text = Nothing
        '
        'Radio_P68_01_Si
        '
        Me.Radio_P68_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P68_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P68_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P68_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P68_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P68_01_Si.Name = "Radio_P68_01_Si"
        Me.Radio_P68_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P68_01_Si.sPanel = "TPanel_P68_01_01"
        Me.Radio_P68_01_Si.TabIndex = 0
        Me.Radio_P68_01_Si.Tag = "1"
        Me.Radio_P68_01_Si.Text = "Si"
        '
        'Radio_P68_01_No
        '
        Me.Radio_P68_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P68_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P68_01_No.Checked = True
        Me.Radio_P68_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P68_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P68_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P68_01_No.Name = "Radio_P68_01_No"
        Me.Radio_P68_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P68_01_No.TabIndex = 1
        Me.Radio_P68_01_No.TabStop = True
        Me.Radio_P68_01_No.Tag = "2"
        Me.Radio_P68_01_No.Text = "No"
        '
        'Label_P68_02
        '
        Me.Label_P68_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P68_02.Name = "Label_P68_02"
        Me.Label_P68_02.Size = New System.Drawing.Size(342, 30)
        Me.Label_P68_02.TabIndex = 73
        Me.Label_P68_02.Text = "¿Existen láminas impermeabilizantes? "
        '
        'TPanel_P68_01_01
        '
        Me.TPanel_P68_01_01.Alto_fijo = 373
        Me.TPanel_P68_01_01.Ancho_fijo = 379
        Me.TPanel_P68_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P68_01_01.Controls.Add(Me.Groupb_P68_01_02)
        Me.TPanel_P68_01_01.DATO10 = Nothing
        Me.TPanel_P68_01_01.DATO11 = Nothing
        Me.TPanel_P68_01_01.DATO11a = Nothing
        Me.TPanel_P68_01_01.DATO12 = Nothing
        Me.TPanel_P68_01_01.DATO3 = Nothing
        Me.TPanel_P68_01_01.DATO8 = Nothing
        Me.TPanel_P68_01_01.DATO9 = Nothing
        Me.TPanel_P68_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P68_01_01.Name = "TPanel_P68_01_01"
        Me.TPanel_P68_01_01.Size = New System.Drawing.Size(379, 373)
        Me.TPanel_P68_01_01.TabIndex = 177
        Me.TPanel_P68_01_01.Visible = False
        '
        'Groupb_P68_01_02
        '
        Me.Groupb_P68_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P68_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_18)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_20)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_19)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_15)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_17)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_14)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_13)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_12)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_11)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_10)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_09)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_08)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_07)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_06)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_05)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_04)
        Me.Groupb_P68_01_02.Controls.Add(Me.Radio_P68_01_Si_01_Si)
        Me.Groupb_P68_01_02.Controls.Add(Me.Radio_P68_01_Si_01_No)
        Me.Groupb_P68_01_02.Controls.Add(Me.Control_advertencia_P68_01)
        Me.Groupb_P68_01_02.Controls.Add(Me.Label_P68_03)
        Me.Groupb_P68_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P68_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P68_01_02.Name = "Groupb_P68_01_02"
        Me.Groupb_P68_01_02.Size = New System.Drawing.Size(380, 382)
        Me.Groupb_P68_01_02.TabIndex = 166
        Me.Groupb_P68_01_02.TabStop = False
        Me.Groupb_P68_01_02.Text = Nothing
        '
        'Label_P68_20
        '
        Me.Label_P68_20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_20.Location = New System.Drawing.Point(30, 316)
        Me.Label_P68_20.Name = "Label_P68_20"
        Me.Label_P68_20.Size = New System.Drawing.Size(348, 26)
        Me.Label_P68_20.TabIndex = 109
        Me.Label_P68_20.Text = "En la aplicación de las láminas impermeabilizantes deben colocarse bandas de refu" & _
            "erzo en los cambios de dirección."
        '
        'Label_P68_19
        '
        Me.Label_P68_19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_19.Location = New System.Drawing.Point(22, 316)
        Me.Label_P68_19.Name = "Label_P68_19"
        Me.Label_P68_19.Size = New System.Drawing.Size(12, 16)
        Me.Label_P68_19.TabIndex = 108
        Me.Label_P68_19.Text = "-"
        '
        'Label_P68_15
        '
        Me.Label_P68_15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_15.Location = New System.Drawing.Point(30, 218)
        Me.Label_P68_15.Name = "Label_P68_15"
        Me.Label_P68_15.Size = New System.Drawing.Size(348, 42)
        Me.Label_P68_15.TabIndex = 105
        Me.Label_P68_15.Text = "La superficie donde va a aplicarse la impermeabilización no debe presentar algún " & _
            "tipo de resaltos de materiales que puedan suponer un riesgo de punzonamiento."
        '
        'Label_P68_18
        '
        Me.Label_P68_18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_18.Location = New System.Drawing.Point(30, 260)
        Me.Label_P68_18.Name = "Label_P68_18"
        Me.Label_P68_18.Size = New System.Drawing.Size(348, 54)
        Me.Label_P68_18.TabIndex = 107
        Me.Label_P68_18.Text = "Deben aplicarse imprimaciones sobre los hormigones de regulación o limpieza y las " & _
            "cimentaciones en el caso de aplicar láminas adheridas y en el perímetro de fijaci" & _
            "ón en el caso de aplicar láminas no adheridas."
        '
        'Label_P68_17
        '
        Me.Label_P68_17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_17.Location = New System.Drawing.Point(22, 260)
        Me.Label_P68_17.Name = "Label_P68_17"
        Me.Label_P68_17.Size = New System.Drawing.Size(12, 16)
        Me.Label_P68_17.TabIndex = 106
        Me.Label_P68_17.Text = "-"
        '
        'Label_P68_14
        '
        Me.Label_P68_14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_14.Location = New System.Drawing.Point(22, 218)
        Me.Label_P68_14.Name = "Label_P68_14"
        Me.Label_P68_14.Size = New System.Drawing.Size(12, 16)
        Me.Label_P68_14.TabIndex = 104
        Me.Label_P68_14.Text = "-"
        '
        'Label_P68_13
        '
        Me.Label_P68_13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_13.Location = New System.Drawing.Point(30, 188)
        Me.Label_P68_13.Name = "Label_P68_13"
        Me.Label_P68_13.Size = New System.Drawing.Size(348, 28)
        Me.Label_P68_13.TabIndex = 103
        Me.Label_P68_13.Text = "Deben respetarse en las uniones de las láminas los solapos mínimos prescritos en " & _
            "las correspondientes especificaciones de aplicación."
        '
        'Label_P68_12
        '
        Me.Label_P68_12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_12.Location = New System.Drawing.Point(22, 188)
        Me.Label_P68_12.Name = "Label_P68_12"
        Me.Label_P68_12.Size = New System.Drawing.Size(12, 16)
        Me.Label_P68_12.TabIndex = 102
        Me.Label_P68_12.Text = "-"
        '
        'Label_P68_11
        '
        Me.Label_P68_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_11.Location = New System.Drawing.Point(30, 158)
        Me.Label_P68_11.Name = "Label_P68_11"
        Me.Label_P68_11.Size = New System.Drawing.Size(348, 28)
        Me.Label_P68_11.TabIndex = 101
        Me.Label_P68_11.Text = "Las láminas deben aplicarse de tal forma que no entren en contacto materiales inco" & _
            "mpatibles químicamente. "
        '
        'Label_P68_10
        '
        Me.Label_P68_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_10.Location = New System.Drawing.Point(22, 158)
        Me.Label_P68_10.Name = "Label_P68_10"
        Me.Label_P68_10.Size = New System.Drawing.Size(12, 16)
        Me.Label_P68_10.TabIndex = 100
        Me.Label_P68_10.Text = "-"
        '
        'Label_P68_09
        '
        Me.Label_P68_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_09.Location = New System.Drawing.Point(30, 114)
        Me.Label_P68_09.Name = "Label_P68_09"
        Me.Label_P68_09.Size = New System.Drawing.Size(348, 42)
        Me.Label_P68_09.TabIndex = 99
        Me.Label_P68_09.Text = "Las láminas deben aplicarse cuando el suelo esté suficientemente seco de acuerdo c" & _
            "on las correspondientes especificaciones de aplicación."
        '
        'Label_P68_08
        '
        Me.Label_P68_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_08.Location = New System.Drawing.Point(22, 114)
        Me.Label_P68_08.Name = "Label_P68_08"
        Me.Label_P68_08.Size = New System.Drawing.Size(12, 16)
        Me.Label_P68_08.TabIndex = 98
        Me.Label_P68_08.Text = "-"
        '
        'Label_P68_07
        '
        Me.Label_P68_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_07.Location = New System.Drawing.Point(30, 86)
        Me.Label_P68_07.Name = "Label_P68_07"
        Me.Label_P68_07.Size = New System.Drawing.Size(348, 26)
        Me.Label_P68_07.TabIndex = 97
        Me.Label_P68_07.Text = "Las coqueras y las grietas deben rellenarse con masillas especiales compatibles c" & _
            "on la resina."
        '
        'Label_P68_06
        '
        Me.Label_P68_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_06.Location = New System.Drawing.Point(22, 86)
        Me.Label_P68_06.Name = "Label_P68_06"
        Me.Label_P68_06.Size = New System.Drawing.Size(12, 16)
        Me.Label_P68_06.TabIndex = 96
        Me.Label_P68_06.Text = "-"
        '
        'Label_P68_05
        '
        Me.Label_P68_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_05.Location = New System.Drawing.Point(30, 44)
        Me.Label_P68_05.Name = "Label_P68_05"
        Me.Label_P68_05.Size = New System.Drawing.Size(348, 42)
        Me.Label_P68_05.TabIndex = 95
        Me.Label_P68_05.Text = "Las láminas deben aplicarse en unas condiciones térmicas ambientales que se encuen" & _
            "tren dentro de los márgenes prescritos en las correspondientes especificaciones " & _
            "de aplicación."
        '
        'Label_P68_04
        '
        Me.Label_P68_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_04.Location = New System.Drawing.Point(22, 44)
        Me.Label_P68_04.Name = "Label_P68_04"
        Me.Label_P68_04.Size = New System.Drawing.Size(12, 16)
        Me.Label_P68_04.TabIndex = 94
        Me.Label_P68_04.Text = "-"
        '
        'Radio_P68_01_Si_01_Si
        '
        Me.Radio_P68_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P68_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P68_01_Si_01_Si.Checked = True
        Me.Radio_P68_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P68_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P68_01_Si_01_Si.Location = New System.Drawing.Point(16, 344)
        Me.Radio_P68_01_Si_01_Si.Name = "Radio_P68_01_Si_01_Si"
        Me.Radio_P68_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P68_01_Si_01_Si.TabIndex = 0
        Me.Radio_P68_01_Si_01_Si.TabStop = True
        Me.Radio_P68_01_Si_01_Si.Tag = "1"
        Me.Radio_P68_01_Si_01_Si.Text = "Si"
        '
        'Radio_P68_01_Si_01_No
        '
        Me.Radio_P68_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P68_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P68_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P68_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P68_01_Si_01_No.Location = New System.Drawing.Point(16, 360)
        Me.Radio_P68_01_Si_01_No.Name = "Radio_P68_01_Si_01_No"
        Me.Radio_P68_01_Si_01_No.sAdvertencia = "Control_advertencia_P68_01"
        Me.Radio_P68_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P68_01_Si_01_No.TabIndex = 1
        Me.Radio_P68_01_Si_01_No.Tag = "2"
        Me.Radio_P68_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P68_01
        '
        Me.Control_advertencia_P68_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P68_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P68_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P68_01.Location = New System.Drawing.Point(352, 356)
        Me.Control_advertencia_P68_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P68_01.Name = "Control_advertencia_P68_01"
        Me.Control_advertencia_P68_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P68_01.TabIndex = 74
        Me.Control_advertencia_P68_01.Visible = False
        '
        'Label_P68_03
        '
        Me.Label_P68_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P68_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P68_03.Name = "Label_P68_03"
        Me.Label_P68_03.Size = New System.Drawing.Size(342, 30)
        Me.Label_P68_03.TabIndex = 73
        Me.Label_P68_03.Text = "¿En la ejecución las láminas impermeabilizantescumplirán estas condiciones? (apar" & _
            "tado 5.1.2.2)"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_68)

    End Sub

#End Region

End Class
