Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    Private Sub Inicio_Panel_DB_HS_63()

        Me.Panel_DB_HS_63 = New System.Windows.Forms.Panel
        Me.Lbl_P63_01 = New System.Windows.Forms.Label
        Me.Groupb_P63_01 = New controles.Groupb
        Me.Groupb_P63_02 = New controles.Groupb
        Me.Groupb_P63_03 = New controles.Groupb
        Me.TPanel_P63_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P63_01_01 = New controles.Groupb
        Me.Radio_P63_01_Si = New controles.control_radio_flat
        Me.Radio_P63_01_No = New controles.control_radio_flat
        Me.Label_P63_02 = New System.Windows.Forms.Label
        Me.TPanel_P63_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P63_01_02 = New controles.Groupb
        Me.Label_P63_15 = New System.Windows.Forms.Label
        Me.Label_P63_18 = New System.Windows.Forms.Label
        Me.Label_P63_17 = New System.Windows.Forms.Label
        Me.Label_P63_14 = New System.Windows.Forms.Label
        Me.Label_P63_13 = New System.Windows.Forms.Label
        Me.Label_P63_12 = New System.Windows.Forms.Label
        Me.Label_P63_11 = New System.Windows.Forms.Label
        Me.Label_P63_10 = New System.Windows.Forms.Label
        Me.Label_P63_09 = New System.Windows.Forms.Label
        Me.Label_P63_08 = New System.Windows.Forms.Label
        Me.Label_P63_07 = New System.Windows.Forms.Label
        Me.Label_P63_06 = New System.Windows.Forms.Label
        Me.Label_P63_05 = New System.Windows.Forms.Label
        Me.Label_P63_04 = New System.Windows.Forms.Label
        Me.Radio_P63_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P63_01_Si_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P63_01 = New controles.control_advertencia
        Me.Label_P63_03 = New System.Windows.Forms.Label
        Me.Panel_DB_HS_63.SuspendLayout()
        Me.Groupb_P63_01.SuspendLayout()
        Me.Groupb_P63_02.SuspendLayout()
        Me.Groupb_P63_03.SuspendLayout()
        Me.TPanel_P63_01.SuspendLayout()
        Me.Groupb_P63_01_01.SuspendLayout()
        Me.TPanel_P63_01_01.SuspendLayout()
        Me.Groupb_P63_01_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_63
        '
        Me.Panel_DB_HS_63.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_63.Controls.Add(Me.Lbl_P63_01)
        Me.Panel_DB_HS_63.Controls.Add(Me.Groupb_P63_01)
        Me.Panel_DB_HS_63.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_63.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_63.Name = "Panel_DB_HS_63"
        Me.Panel_DB_HS_63.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_63.TabIndex = 470
        '
        'Lbl_P63_01
        '
        Me.Lbl_P63_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P63_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P63_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P63_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P63_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P63_01.Name = "Lbl_P63_01"
        Me.Lbl_P63_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P63_01.TabIndex = 128
        Me.Lbl_P63_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P63_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P63_01
        '
        Me.Groupb_P63_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P63_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P63_01.Controls.Add(Me.Groupb_P63_02)
        Me.Groupb_P63_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P63_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P63_01.Name = "Groupb_P63_01"
        Me.Groupb_P63_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P63_01.TabIndex = 139
        Me.Groupb_P63_01.TabStop = False
        Me.Groupb_P63_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P63_02
        '
        Me.Groupb_P63_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P63_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P63_02.Controls.Add(Me.Groupb_P63_03)
        Me.Groupb_P63_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P63_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P63_02.Name = "Groupb_P63_02"
        Me.Groupb_P63_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P63_02.TabIndex = 167
        Me.Groupb_P63_02.TabStop = False
        Me.Groupb_P63_02.Text = "Muros (artículo 5.1.1)"
        '
        'Groupb_P63_03
        '
        Me.Groupb_P63_03.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P63_03.Controls.Add(Me.TPanel_P63_01)
        Me.Groupb_P63_03.Controls.Add(Me.TPanel_P63_01_01)
        Me.Groupb_P63_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P63_03.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P63_03.Name = "Groupb_P63_03"
        Me.Groupb_P63_03.Size = New System.Drawing.Size(792, 404)
        Me.Groupb_P63_03.TabIndex = 144
        Me.Groupb_P63_03.TabStop = False
        Me.Groupb_P63_03.Text = "Condiciones de los productos líquidos de impermeabilización (artículo 5.1.1.4)"
        '
        'TPanel_P63_01
        '
        Me.TPanel_P63_01.Alto_fijo = 77
        Me.TPanel_P63_01.Ancho_fijo = 379
        Me.TPanel_P63_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P63_01.Controls.Add(Me.Groupb_P63_01_01)
        Me.TPanel_P63_01.DATO10 = Nothing
        Me.TPanel_P63_01.DATO11 = Nothing
        Me.TPanel_P63_01.DATO11a = Nothing
        Me.TPanel_P63_01.DATO12 = Nothing
        Me.TPanel_P63_01.DATO3 = Nothing
        Me.TPanel_P63_01.DATO8 = Nothing
        Me.TPanel_P63_01.DATO9 = Nothing
        Me.TPanel_P63_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P63_01.Name = "TPanel_P63_01"
        Me.TPanel_P63_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P63_01.TabIndex = 178
        '
        'Groupb_P63_01_01
        '
        Me.Groupb_P63_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P63_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P63_01_01.Controls.Add(Me.Radio_P63_01_Si)
        Me.Groupb_P63_01_01.Controls.Add(Me.Radio_P63_01_No)
        Me.Groupb_P63_01_01.Controls.Add(Me.Label_P63_02)
        Me.Groupb_P63_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P63_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P63_01_01.Name = "Groupb_P63_01_01"
        Me.Groupb_P63_01_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P63_01_01.TabIndex = 166
        Me.Groupb_P63_01_01.TabStop = False
        Me.Groupb_P63_01_01.Text = Nothing
        '
        'Radio_P63_01_Si
        '
        Me.Radio_P63_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P63_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P63_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P63_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P63_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P63_01_Si.Name = "Radio_P63_01_Si"
        Me.Radio_P63_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P63_01_Si.sPanel = "TPanel_P63_01_01"
        Me.Radio_P63_01_Si.TabIndex = 0
        Me.Radio_P63_01_Si.Tag = "1"
        Me.Radio_P63_01_Si.Text = "Si"
        '
        'Radio_P63_01_No
        '
        Me.Radio_P63_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P63_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P63_01_No.Checked = True
        Me.Radio_P63_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P63_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P63_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P63_01_No.Name = "Radio_P63_01_No"
        Me.Radio_P63_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P63_01_No.TabIndex = 1
        Me.Radio_P63_01_No.TabStop = True
        Me.Radio_P63_01_No.Tag = "2"
        Me.Radio_P63_01_No.Text = "No"
        '
        'Label_P63_02
        '
        Me.Label_P63_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P63_02.Name = "Label_P63_02"
        Me.Label_P63_02.Size = New System.Drawing.Size(342, 30)
        Me.Label_P63_02.TabIndex = 73
        Me.Label_P63_02.Text = "¿Existen revestimientos sintéticos de resinas? "
        '
        'TPanel_P63_01_01
        '
        Me.TPanel_P63_01_01.Alto_fijo = 373
        Me.TPanel_P63_01_01.Ancho_fijo = 379
        Me.TPanel_P63_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P63_01_01.Controls.Add(Me.Groupb_P63_01_02)
        Me.TPanel_P63_01_01.DATO10 = Nothing
        Me.TPanel_P63_01_01.DATO11 = Nothing
        Me.TPanel_P63_01_01.DATO11a = Nothing
        Me.TPanel_P63_01_01.DATO12 = Nothing
        Me.TPanel_P63_01_01.DATO3 = Nothing
        Me.TPanel_P63_01_01.DATO8 = Nothing
        Me.TPanel_P63_01_01.DATO9 = Nothing
        Me.TPanel_P63_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P63_01_01.Name = "TPanel_P63_01_01"
        Me.TPanel_P63_01_01.Size = New System.Drawing.Size(379, 373)
        Me.TPanel_P63_01_01.TabIndex = 177
        Me.TPanel_P63_01_01.Visible = False
        '
        'Groupb_P63_01_02
        '
        Me.Groupb_P63_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P63_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_15)
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_18)
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_17)
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_14)
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_13)
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_12)
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_11)
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_10)
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_09)
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_08)
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_07)
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_06)
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_05)
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_04)
        Me.Groupb_P63_01_02.Controls.Add(Me.Radio_P63_01_Si_01_Si)
        Me.Groupb_P63_01_02.Controls.Add(Me.Radio_P63_01_Si_01_No)
        Me.Groupb_P63_01_02.Controls.Add(Me.Control_advertencia_P63_01)
        Me.Groupb_P63_01_02.Controls.Add(Me.Label_P63_03)
        Me.Groupb_P63_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P63_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P63_01_02.Name = "Groupb_P63_01_02"
        Me.Groupb_P63_01_02.Size = New System.Drawing.Size(380, 382)
        Me.Groupb_P63_01_02.TabIndex = 166
        Me.Groupb_P63_01_02.TabStop = False
        Me.Groupb_P63_01_02.Text = Nothing
        '
        'Label_P63_15
        '
        Me.Label_P63_15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_15.Location = New System.Drawing.Point(30, 210)
        Me.Label_P63_15.Name = "Label_P63_15"
        Me.Label_P63_15.Size = New System.Drawing.Size(348, 92)
        Me.Label_P63_15.TabIndex = 105
        Me.Label_P63_15.Text = "Cuando existan fisuras de espesor comprendido entre 100 y 250 µm debe aplicarse u" & _
            "na imprimación en torno a la fisura. Luego debe aplicarse una capa de resina a lo" & _
            " largo de toda la fisura, en un ancho mayor que 12 cm y de un espesor que no sea" & _
            " mayor que 50 µm. Finalmente deben aplicarse tres manos consecutivas, en interval" & _
            "os de seis horas como mínimo, hasta alcanzar un espesor total que no sea mayor qu" & _
            "e 1 mm."
        '
        'Label_P63_18
        '
        Me.Label_P63_18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_18.Location = New System.Drawing.Point(30, 304)
        Me.Label_P63_18.Name = "Label_P63_18"
        Me.Label_P63_18.Size = New System.Drawing.Size(348, 40)
        Me.Label_P63_18.TabIndex = 107
        Me.Label_P63_18.Text = "Cuando el revestimiento esté elaborado a partir de poliuretano y esté total o par" & _
            "cialmente expuesto a la intemperie debe cubrirse con una capa adecuada para prot" & _
            "egerlo de las radiaciones ultravioleta."
        '
        'Label_P63_17
        '
        Me.Label_P63_17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_17.Location = New System.Drawing.Point(22, 304)
        Me.Label_P63_17.Name = "Label_P63_17"
        Me.Label_P63_17.Size = New System.Drawing.Size(12, 16)
        Me.Label_P63_17.TabIndex = 106
        Me.Label_P63_17.Text = "-"
        '
        'Label_P63_14
        '
        Me.Label_P63_14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_14.Location = New System.Drawing.Point(22, 210)
        Me.Label_P63_14.Name = "Label_P63_14"
        Me.Label_P63_14.Size = New System.Drawing.Size(12, 16)
        Me.Label_P63_14.TabIndex = 104
        Me.Label_P63_14.Text = "-"
        '
        'Label_P63_13
        '
        Me.Label_P63_13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_13.Location = New System.Drawing.Point(30, 168)
        Me.Label_P63_13.Name = "Label_P63_13"
        Me.Label_P63_13.Size = New System.Drawing.Size(348, 40)
        Me.Label_P63_13.TabIndex = 103
        Me.Label_P63_13.Text = "El espesor de la capa de resina debe estar comprendido entre 300 y 500 de tal for" & _
            "ma que cubran una banda a partir del encuentro de 10cm de anchura como mínimo µm" & _
            "."
        '
        'Label_P63_12
        '
        Me.Label_P63_12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_12.Location = New System.Drawing.Point(22, 168)
        Me.Label_P63_12.Name = "Label_P63_12"
        Me.Label_P63_12.Size = New System.Drawing.Size(12, 16)
        Me.Label_P63_12.TabIndex = 102
        Me.Label_P63_12.Text = "-"
        '
        'Label_P63_11
        '
        Me.Label_P63_11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_11.Location = New System.Drawing.Point(30, 126)
        Me.Label_P63_11.Name = "Label_P63_11"
        Me.Label_P63_11.Size = New System.Drawing.Size(348, 40)
        Me.Label_P63_11.TabIndex = 101
        Me.Label_P63_11.Text = "No debe aplicarse el revestimiento cuando la temperatura sea menor que 5ºC o mayo" & _
            "r que 35ºC. Salvo que en las especificaciones de aplicación se fijen otros límite" & _
            "s."
        '
        'Label_P63_10
        '
        Me.Label_P63_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_10.Location = New System.Drawing.Point(22, 126)
        Me.Label_P63_10.Name = "Label_P63_10"
        Me.Label_P63_10.Size = New System.Drawing.Size(12, 16)
        Me.Label_P63_10.TabIndex = 100
        Me.Label_P63_10.Text = "-"
        '
        'Label_P63_09
        '
        Me.Label_P63_09.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_09.Location = New System.Drawing.Point(30, 98)
        Me.Label_P63_09.Name = "Label_P63_09"
        Me.Label_P63_09.Size = New System.Drawing.Size(348, 26)
        Me.Label_P63_09.TabIndex = 99
        Me.Label_P63_09.Text = "Antes de la aplicación de la imprimación debe limpiarse el paramento del muro."
        '
        'Label_P63_08
        '
        Me.Label_P63_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_08.Location = New System.Drawing.Point(22, 98)
        Me.Label_P63_08.Name = "Label_P63_08"
        Me.Label_P63_08.Size = New System.Drawing.Size(12, 16)
        Me.Label_P63_08.TabIndex = 98
        Me.Label_P63_08.Text = "-"
        '
        'Label_P63_07
        '
        Me.Label_P63_07.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_07.Location = New System.Drawing.Point(30, 70)
        Me.Label_P63_07.Name = "Label_P63_07"
        Me.Label_P63_07.Size = New System.Drawing.Size(348, 26)
        Me.Label_P63_07.TabIndex = 97
        Me.Label_P63_07.Text = "Las coqueras y las grietas deben rellenarse con masillas especiales compatibles c" & _
            "on la resina."
        '
        'Label_P63_06
        '
        Me.Label_P63_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_06.Location = New System.Drawing.Point(22, 70)
        Me.Label_P63_06.Name = "Label_P63_06"
        Me.Label_P63_06.Size = New System.Drawing.Size(12, 16)
        Me.Label_P63_06.TabIndex = 96
        Me.Label_P63_06.Text = "-"
        '
        'Label_P63_05
        '
        Me.Label_P63_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_05.Location = New System.Drawing.Point(30, 42)
        Me.Label_P63_05.Name = "Label_P63_05"
        Me.Label_P63_05.Size = New System.Drawing.Size(348, 26)
        Me.Label_P63_05.TabIndex = 95
        Me.Label_P63_05.Text = "Las fisuras grandes deben cajearse mediante rozas de 2 cm de profundidad y deben " & _
            "rellenarse éstas con mortero pobre."
        '
        'Label_P63_04
        '
        Me.Label_P63_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_04.Location = New System.Drawing.Point(22, 42)
        Me.Label_P63_04.Name = "Label_P63_04"
        Me.Label_P63_04.Size = New System.Drawing.Size(12, 16)
        Me.Label_P63_04.TabIndex = 94
        Me.Label_P63_04.Text = "-"
        '
        'Radio_P63_01_Si_01_Si
        '
        Me.Radio_P63_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P63_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P63_01_Si_01_Si.Checked = True
        Me.Radio_P63_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P63_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P63_01_Si_01_Si.Location = New System.Drawing.Point(16, 344)
        Me.Radio_P63_01_Si_01_Si.Name = "Radio_P63_01_Si_01_Si"
        Me.Radio_P63_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P63_01_Si_01_Si.TabIndex = 0
        Me.Radio_P63_01_Si_01_Si.TabStop = True
        Me.Radio_P63_01_Si_01_Si.Tag = "1"
        Me.Radio_P63_01_Si_01_Si.Text = "Si"
        '
        'Radio_P63_01_Si_01_No
        '
        Me.Radio_P63_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P63_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P63_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P63_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P63_01_Si_01_No.Location = New System.Drawing.Point(16, 360)
        Me.Radio_P63_01_Si_01_No.Name = "Radio_P63_01_Si_01_No"
        Me.Radio_P63_01_Si_01_No.sAdvertencia = "Control_advertencia_P63_01"
        Me.Radio_P63_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P63_01_Si_01_No.TabIndex = 1
        Me.Radio_P63_01_Si_01_No.Tag = "2"
        Me.Radio_P63_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P63_01
        '
        Me.Control_advertencia_P63_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P63_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P63_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P63_01.Location = New System.Drawing.Point(352, 356)
        Me.Control_advertencia_P63_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P63_01.Name = "Control_advertencia_P63_01"
        Me.Control_advertencia_P63_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P63_01.TabIndex = 74
        Me.Control_advertencia_P63_01.Visible = False
        '
        'Label_P63_03
        '
        Me.Label_P63_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P63_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P63_03.Name = "Label_P63_03"
        Me.Label_P63_03.Size = New System.Drawing.Size(342, 30)
        Me.Label_P63_03.TabIndex = 73
        Me.Label_P63_03.Text = "¿En la ejecución los revestimientos sintéticos de resinas cumplirán estas condici" & _
            "ones? (apartado 5.1.1.4.1)"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_63)

    End Sub
End Class
