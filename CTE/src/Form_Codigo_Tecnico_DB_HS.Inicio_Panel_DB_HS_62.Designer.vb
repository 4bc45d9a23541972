Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "


    Private Sub Inicio_Panel_DB_HS_62()
        Me.Panel_DB_HS_62 = New System.Windows.Forms.Panel
        Me.Lbl_P62_01 = New System.Windows.Forms.Label
        Me.Groupb_P62_01 = New controles.Groupb
        Me.Groupb_P62_02 = New controles.Groupb
        Me.Groupb_P62_03 = New controles.Groupb
        Me.TPanel_P62_01_02 = New controles.TransPanel(Me.components)
        Me.Groupb_P62_01_06 = New controles.Groupb
        Me.TPanel_P62_01_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P62_01_07 = New controles.Groupb
        Me.Control_advertencia_P62_02 = New controles.control_advertencia
        Me.Label_P62_14 = New System.Windows.Forms.Label
        Me.Label_P62_15 = New System.Windows.Forms.Label
        Me.Label_P62_13 = New System.Windows.Forms.Label
        Me.Radio_P62_01_Si_02_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P62_01_Si_02_Si_01_No = New controles.control_radio_flat
        Me.Radio_P62_01_Si_02_Si = New controles.control_radio_flat
        Me.Radio_P62_01_Si_02_No = New controles.control_radio_flat
        Me.Label_P62_12 = New System.Windows.Forms.Label
        Me.TPanel_P62_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P62_01_02 = New controles.Groupb
        Me.TPanel_P62_01_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P62_01_03 = New controles.Groupb
        Me.Control_advertencia_P62_01 = New controles.control_advertencia
        Me.Label_P62_08 = New System.Windows.Forms.Label
        Me.Label_P62_07 = New System.Windows.Forms.Label
        Me.Label_P62_05 = New System.Windows.Forms.Label
        Me.Label_P62_06 = New System.Windows.Forms.Label
        Me.Label_P62_04 = New System.Windows.Forms.Label
        Me.Radio_P62_01_Si_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P62_01_Si_01_Si_01_No = New controles.control_radio_flat
        Me.Radio_P62_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P62_01_Si_01_No = New controles.control_radio_flat
        Me.Label_P62_03 = New System.Windows.Forms.Label
        Me.TPanel_P62_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P62_01_01 = New controles.Groupb
        Me.Radio_P62_01_Si = New controles.control_radio_flat
        Me.Radio_P62_01_No = New controles.control_radio_flat
        Me.Label_P62_02 = New System.Windows.Forms.Label
        Me.Panel_DB_HS_62.SuspendLayout()
        Me.Groupb_P62_01.SuspendLayout()
        Me.Groupb_P62_02.SuspendLayout()
        Me.Groupb_P62_03.SuspendLayout()
        Me.TPanel_P62_01_02.SuspendLayout()
        Me.Groupb_P62_01_06.SuspendLayout()
        Me.TPanel_P62_01_02_01.SuspendLayout()
        Me.Groupb_P62_01_07.SuspendLayout()
        Me.TPanel_P62_01_01.SuspendLayout()
        Me.Groupb_P62_01_02.SuspendLayout()
        Me.TPanel_P62_01_01_01.SuspendLayout()
        Me.Groupb_P62_01_03.SuspendLayout()
        Me.TPanel_P62_01.SuspendLayout()
        Me.Groupb_P62_01_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_62
        '
        Me.Panel_DB_HS_62.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_62.Controls.Add(Me.Lbl_P62_01)
        Me.Panel_DB_HS_62.Controls.Add(Me.Groupb_P62_01)
        Me.Panel_DB_HS_62.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_62.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_62.Name = "Panel_DB_HS_62"
        Me.Panel_DB_HS_62.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_62.TabIndex = 470
        '
        'Lbl_P62_01
        '
        Me.Lbl_P62_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P62_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P62_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P62_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P62_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P62_01.Name = "Lbl_P62_01"
        Me.Lbl_P62_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P62_01.TabIndex = 128
        Me.Lbl_P62_01.Text = "Construción (artículo 5). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P62_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P62_01
        '
        Me.Groupb_P62_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P62_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P62_01.Controls.Add(Me.Groupb_P62_02)
        Me.Groupb_P62_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P62_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P62_01.Name = "Groupb_P62_01"
        Me.Groupb_P62_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P62_01.TabIndex = 139
        Me.Groupb_P62_01.TabStop = False
        Me.Groupb_P62_01.Text = "Ejecución  (artículo 5.1)"
        '
        'Groupb_P62_02
        '
        Me.Groupb_P62_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P62_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P62_02.Controls.Add(Me.Groupb_P62_03)
        Me.Groupb_P62_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P62_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P62_02.Name = "Groupb_P62_02"
        Me.Groupb_P62_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P62_02.TabIndex = 167
        Me.Groupb_P62_02.TabStop = False
        Me.Groupb_P62_02.Text = "Muros (artículo 5.1.1)"
        '
        'Groupb_P62_03
        '
        Me.Groupb_P62_03.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P62_03.Controls.Add(Me.TPanel_P62_01_02)
        Me.Groupb_P62_03.Controls.Add(Me.TPanel_P62_01_01)
        Me.Groupb_P62_03.Controls.Add(Me.TPanel_P62_01)
        Me.Groupb_P62_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P62_03.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P62_03.Name = "Groupb_P62_03"
        Me.Groupb_P62_03.Size = New System.Drawing.Size(792, 404)
        Me.Groupb_P62_03.TabIndex = 144
        Me.Groupb_P62_03.TabStop = False
        Me.Groupb_P62_03.Text = "Condiciones de los productos líquidos de impermeabilización (artículo 5.1.1.4)"
        '
        'TPanel_P62_01_02
        '
        Me.TPanel_P62_01_02.Alto_fijo = 167
        Me.TPanel_P62_01_02.Ancho_fijo = 379
        Me.TPanel_P62_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P62_01_02.Controls.Add(Me.Groupb_P62_01_06)
        Me.TPanel_P62_01_02.DATO10 = Nothing
        Me.TPanel_P62_01_02.DATO11 = Nothing
        Me.TPanel_P62_01_02.DATO11a = Nothing
        Me.TPanel_P62_01_02.DATO12 = Nothing
        Me.TPanel_P62_01_02.DATO3 = Nothing
        Me.TPanel_P62_01_02.DATO8 = Nothing
        Me.TPanel_P62_01_02.DATO9 = Nothing
        Me.TPanel_P62_01_02.Location = New System.Drawing.Point(409, 230)
        Me.TPanel_P62_01_02.Name = "TPanel_P62_01_02"
        Me.TPanel_P62_01_02.Size = New System.Drawing.Size(379, 167)
        Me.TPanel_P62_01_02.TabIndex = 180
        Me.TPanel_P62_01_02.Visible = False
        '
        'Groupb_P62_01_06
        '
        Me.Groupb_P62_01_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P62_01_06.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P62_01_06.Controls.Add(Me.TPanel_P62_01_02_01)
        Me.Groupb_P62_01_06.Controls.Add(Me.Radio_P62_01_Si_02_Si)
        Me.Groupb_P62_01_06.Controls.Add(Me.Radio_P62_01_Si_02_No)
        Me.Groupb_P62_01_06.Controls.Add(Me.Label_P62_12)
        Me.Groupb_P62_01_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P62_01_06.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P62_01_06.Name = "Groupb_P62_01_06"
        Me.Groupb_P62_01_06.Size = New System.Drawing.Size(380, 176)
        Me.Groupb_P62_01_06.TabIndex = 166
        Me.Groupb_P62_01_06.TabStop = False
        Me.Groupb_P62_01_06.Text = Nothing
        '
        'TPanel_P62_01_02_01
        '
        Me.TPanel_P62_01_02_01.Alto_fijo = 103
        Me.TPanel_P62_01_02_01.Ancho_fijo = 358
        Me.TPanel_P62_01_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P62_01_02_01.Controls.Add(Me.Groupb_P62_01_07)
        Me.TPanel_P62_01_02_01.DATO10 = Nothing
        Me.TPanel_P62_01_02_01.DATO11 = Nothing
        Me.TPanel_P62_01_02_01.DATO11a = Nothing
        Me.TPanel_P62_01_02_01.DATO12 = Nothing
        Me.TPanel_P62_01_02_01.DATO3 = Nothing
        Me.TPanel_P62_01_02_01.DATO8 = Nothing
        Me.TPanel_P62_01_02_01.DATO9 = Nothing
        Me.TPanel_P62_01_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P62_01_02_01.Location = New System.Drawing.Point(18, 50)
        Me.TPanel_P62_01_02_01.Name = "TPanel_P62_01_02_01"
        Me.TPanel_P62_01_02_01.Size = New System.Drawing.Size(358, 103)
        Me.TPanel_P62_01_02_01.TabIndex = 171
        Me.TPanel_P62_01_02_01.Visible = False
        '
        'Groupb_P62_01_07
        '
        Me.Groupb_P62_01_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P62_01_07.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P62_01_07.Controls.Add(Me.Control_advertencia_P62_02)
        Me.Groupb_P62_01_07.Controls.Add(Me.Label_P62_14)
        Me.Groupb_P62_01_07.Controls.Add(Me.Label_P62_15)
        Me.Groupb_P62_01_07.Controls.Add(Me.Label_P62_13)
        Me.Groupb_P62_01_07.Controls.Add(Me.Radio_P62_01_Si_02_Si_01_Si)
        Me.Groupb_P62_01_07.Controls.Add(Me.Radio_P62_01_Si_02_Si_01_No)
        Me.Groupb_P62_01_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P62_01_07.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P62_01_07.Name = "Groupb_P62_01_07"
        Me.Groupb_P62_01_07.Size = New System.Drawing.Size(360, 112)
        Me.Groupb_P62_01_07.TabIndex = 166
        Me.Groupb_P62_01_07.TabStop = False
        Me.Groupb_P62_01_07.Text = Nothing
        '
        'Control_advertencia_P62_02
        '
        Me.Control_advertencia_P62_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P62_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P62_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P62_02.Location = New System.Drawing.Point(332, 84)
        Me.Control_advertencia_P62_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P62_02.Name = "Control_advertencia_P62_02"
        Me.Control_advertencia_P62_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P62_02.TabIndex = 92
        Me.Control_advertencia_P62_02.Visible = False
        '
        'Label_P62_14
        '
        Me.Label_P62_14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P62_14.Location = New System.Drawing.Point(30, 44)
        Me.Label_P62_14.Name = "Label_P62_14"
        Me.Label_P62_14.Size = New System.Drawing.Size(318, 26)
        Me.Label_P62_14.TabIndex = 89
        Me.Label_P62_14.Text = "El soporte debe estar seco y exento de polvo, suciedad y lechadas superficiales."
        '
        'Label_P62_15
        '
        Me.Label_P62_15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P62_15.Location = New System.Drawing.Point(22, 44)
        Me.Label_P62_15.Name = "Label_P62_15"
        Me.Label_P62_15.Size = New System.Drawing.Size(12, 16)
        Me.Label_P62_15.TabIndex = 88
        Me.Label_P62_15.Text = "-"
        '
        'Label_P62_13
        '
        Me.Label_P62_13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P62_13.Location = New System.Drawing.Point(8, 12)
        Me.Label_P62_13.Name = "Label_P62_13"
        Me.Label_P62_13.Size = New System.Drawing.Size(332, 30)
        Me.Label_P62_13.TabIndex = 73
        Me.Label_P62_13.Text = "¿En la ejecución del Caucho acrílico y resinas acrílicas se cumplirán estas condi" & _
        "ciones? (apartado 5.1.1.4.3)"
        '
        'Radio_P62_01_Si_02_Si_01_Si
        '
        Me.Radio_P62_01_Si_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_01_Si_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_01_Si_02_Si_01_Si.Checked = True
        Me.Radio_P62_01_Si_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_01_Si_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_01_Si_02_Si_01_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P62_01_Si_02_Si_01_Si.Name = "Radio_P62_01_Si_02_Si_01_Si"
        Me.Radio_P62_01_Si_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_01_Si_02_Si_01_Si.TabIndex = 0
        Me.Radio_P62_01_Si_02_Si_01_Si.TabStop = True
        Me.Radio_P62_01_Si_02_Si_01_Si.Tag = "1"
        Me.Radio_P62_01_Si_02_Si_01_Si.Text = "Si"
        '
        'Radio_P62_01_Si_02_Si_01_No
        '
        Me.Radio_P62_01_Si_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_01_Si_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_01_Si_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_01_Si_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_01_Si_02_Si_01_No.Location = New System.Drawing.Point(16, 88)
        Me.Radio_P62_01_Si_02_Si_01_No.Name = "Radio_P62_01_Si_02_Si_01_No"
        Me.Radio_P62_01_Si_02_Si_01_No.sAdvertencia = "Control_advertencia_P62_02"
        Me.Radio_P62_01_Si_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_01_Si_02_Si_01_No.TabIndex = 1
        Me.Radio_P62_01_Si_02_Si_01_No.Tag = "2"
        Me.Radio_P62_01_Si_02_Si_01_No.Text = "No"
        '
        'Radio_P62_01_Si_02_Si
        '
        Me.Radio_P62_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_01_Si_02_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_P62_01_Si_02_Si.Name = "Radio_P62_01_Si_02_Si"
        Me.Radio_P62_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_01_Si_02_Si.TabIndex = 0
        Me.Radio_P62_01_Si_02_Si.Tag = "1"
        Me.Radio_P62_01_Si_02_Si.Text = "Si"
        '
        'Radio_P62_01_Si_02_No
        '
        Me.Radio_P62_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_01_Si_02_No.Checked = True
        Me.Radio_P62_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_01_Si_02_No.Location = New System.Drawing.Point(16, 154)
        Me.Radio_P62_01_Si_02_No.Name = "Radio_P62_01_Si_02_No"
        Me.Radio_P62_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_01_Si_02_No.TabIndex = 1
        Me.Radio_P62_01_Si_02_No.TabStop = True
        Me.Radio_P62_01_Si_02_No.Tag = "2"
        Me.Radio_P62_01_Si_02_No.Text = "No"
        '
        'Label_P62_12
        '
        Me.Label_P62_12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P62_12.Location = New System.Drawing.Point(8, 12)
        Me.Label_P62_12.Name = "Label_P62_12"
        Me.Label_P62_12.Size = New System.Drawing.Size(342, 16)
        Me.Label_P62_12.TabIndex = 73
        Me.Label_P62_12.Text = "¿Existe Caucho acrílico o resinas acrílicas? "
        '
        'TPanel_P62_01_01
        '
        Me.TPanel_P62_01_01.Alto_fijo = 197
        Me.TPanel_P62_01_01.Ancho_fijo = 379
        Me.TPanel_P62_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P62_01_01.Controls.Add(Me.Groupb_P62_01_02)
        Me.TPanel_P62_01_01.DATO10 = Nothing
        Me.TPanel_P62_01_01.DATO11 = Nothing
        Me.TPanel_P62_01_01.DATO11a = Nothing
        Me.TPanel_P62_01_01.DATO12 = Nothing
        Me.TPanel_P62_01_01.DATO3 = Nothing
        Me.TPanel_P62_01_01.DATO8 = Nothing
        Me.TPanel_P62_01_01.DATO9 = Nothing
        Me.TPanel_P62_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P62_01_01.Name = "TPanel_P62_01_01"
        Me.TPanel_P62_01_01.Size = New System.Drawing.Size(379, 197)
        Me.TPanel_P62_01_01.TabIndex = 179
        Me.TPanel_P62_01_01.Visible = False
        '
        'Groupb_P62_01_02
        '
        Me.Groupb_P62_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P62_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P62_01_02.Controls.Add(Me.TPanel_P62_01_01_01)
        Me.Groupb_P62_01_02.Controls.Add(Me.Radio_P62_01_Si_01_Si)
        Me.Groupb_P62_01_02.Controls.Add(Me.Radio_P62_01_Si_01_No)
        Me.Groupb_P62_01_02.Controls.Add(Me.Label_P62_03)
        Me.Groupb_P62_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P62_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P62_01_02.Name = "Groupb_P62_01_02"
        Me.Groupb_P62_01_02.Size = New System.Drawing.Size(380, 206)
        Me.Groupb_P62_01_02.TabIndex = 166
        Me.Groupb_P62_01_02.TabStop = False
        Me.Groupb_P62_01_02.Text = Nothing
        '
        'TPanel_P62_01_01_01
        '
        Me.TPanel_P62_01_01_01.Alto_fijo = 133
        Me.TPanel_P62_01_01_01.Ancho_fijo = 358
        Me.TPanel_P62_01_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P62_01_01_01.Controls.Add(Me.Groupb_P62_01_03)
        Me.TPanel_P62_01_01_01.DATO10 = Nothing
        Me.TPanel_P62_01_01_01.DATO11 = Nothing
        Me.TPanel_P62_01_01_01.DATO11a = Nothing
        Me.TPanel_P62_01_01_01.DATO12 = Nothing
        Me.TPanel_P62_01_01_01.DATO3 = Nothing
        Me.TPanel_P62_01_01_01.DATO8 = Nothing
        Me.TPanel_P62_01_01_01.DATO9 = Nothing
        Me.TPanel_P62_01_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P62_01_01_01.Location = New System.Drawing.Point(18, 50)
        Me.TPanel_P62_01_01_01.Name = "TPanel_P62_01_01_01"
        Me.TPanel_P62_01_01_01.Size = New System.Drawing.Size(358, 133)
        Me.TPanel_P62_01_01_01.TabIndex = 171
        Me.TPanel_P62_01_01_01.Visible = False
        '
        'Groupb_P62_01_03
        '
        Me.Groupb_P62_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P62_01_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P62_01_03.Controls.Add(Me.Control_advertencia_P62_01)
        Me.Groupb_P62_01_03.Controls.Add(Me.Label_P62_08)
        Me.Groupb_P62_01_03.Controls.Add(Me.Label_P62_07)
        Me.Groupb_P62_01_03.Controls.Add(Me.Label_P62_05)
        Me.Groupb_P62_01_03.Controls.Add(Me.Label_P62_06)
        Me.Groupb_P62_01_03.Controls.Add(Me.Label_P62_04)
        Me.Groupb_P62_01_03.Controls.Add(Me.Radio_P62_01_Si_01_Si_01_Si)
        Me.Groupb_P62_01_03.Controls.Add(Me.Radio_P62_01_Si_01_Si_01_No)
        Me.Groupb_P62_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P62_01_03.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P62_01_03.Name = "Groupb_P62_01_03"
        Me.Groupb_P62_01_03.Size = New System.Drawing.Size(360, 142)
        Me.Groupb_P62_01_03.TabIndex = 166
        Me.Groupb_P62_01_03.TabStop = False
        Me.Groupb_P62_01_03.Text = Nothing
        '
        'Control_advertencia_P62_01
        '
        Me.Control_advertencia_P62_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P62_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P62_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P62_01.Location = New System.Drawing.Point(332, 114)
        Me.Control_advertencia_P62_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia_P62_01.Name = "Control_advertencia_P62_01"
        Me.Control_advertencia_P62_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P62_01.TabIndex = 92
        Me.Control_advertencia_P62_01.Visible = False
        '
        'Label_P62_08
        '
        Me.Label_P62_08.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P62_08.Location = New System.Drawing.Point(30, 60)
        Me.Label_P62_08.Name = "Label_P62_08"
        Me.Label_P62_08.Size = New System.Drawing.Size(318, 40)
        Me.Label_P62_08.TabIndex = 91
        Me.Label_P62_08.Text = "El revestimiento debe aplicarse en capas sucesivas cada 12 horas aproximadamente." & _
        " El espesor no debe ser mayor que 100 µm."
        '
        'Label_P62_07
        '
        Me.Label_P62_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P62_07.Location = New System.Drawing.Point(22, 60)
        Me.Label_P62_07.Name = "Label_P62_07"
        Me.Label_P62_07.Size = New System.Drawing.Size(12, 16)
        Me.Label_P62_07.TabIndex = 90
        Me.Label_P62_07.Text = "-"
        '
        'Label_P62_05
        '
        Me.Label_P62_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P62_05.Location = New System.Drawing.Point(30, 42)
        Me.Label_P62_05.Name = "Label_P62_05"
        Me.Label_P62_05.Size = New System.Drawing.Size(318, 16)
        Me.Label_P62_05.TabIndex = 89
        Me.Label_P62_05.Text = "El soporte debe estar seco, sin restos de grasa y limpio."
        '
        'Label_P62_06
        '
        Me.Label_P62_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P62_06.Location = New System.Drawing.Point(22, 42)
        Me.Label_P62_06.Name = "Label_P62_06"
        Me.Label_P62_06.Size = New System.Drawing.Size(12, 16)
        Me.Label_P62_06.TabIndex = 88
        Me.Label_P62_06.Text = "-"
        '
        'Label_P62_04
        '
        Me.Label_P62_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P62_04.Location = New System.Drawing.Point(8, 12)
        Me.Label_P62_04.Name = "Label_P62_04"
        Me.Label_P62_04.Size = New System.Drawing.Size(332, 30)
        Me.Label_P62_04.TabIndex = 73
        Me.Label_P62_04.Text = "¿En la ejecución los Polímeros Acrílicos cumplirán estas condiciones? (apartado 5" & _
        ".1.1.4.2)"
        '
        'Radio_P62_01_Si_01_Si_01_Si
        '
        Me.Radio_P62_01_Si_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_01_Si_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_01_Si_01_Si_01_Si.Checked = True
        Me.Radio_P62_01_Si_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_01_Si_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_01_Si_01_Si_01_Si.Location = New System.Drawing.Point(16, 102)
        Me.Radio_P62_01_Si_01_Si_01_Si.Name = "Radio_P62_01_Si_01_Si_01_Si"
        Me.Radio_P62_01_Si_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_01_Si_01_Si_01_Si.TabIndex = 0
        Me.Radio_P62_01_Si_01_Si_01_Si.TabStop = True
        Me.Radio_P62_01_Si_01_Si_01_Si.Tag = "1"
        Me.Radio_P62_01_Si_01_Si_01_Si.Text = "Si"
        '
        'Radio_P62_01_Si_01_Si_01_No
        '
        Me.Radio_P62_01_Si_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_01_Si_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_01_Si_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_01_Si_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_01_Si_01_Si_01_No.Location = New System.Drawing.Point(16, 118)
        Me.Radio_P62_01_Si_01_Si_01_No.Name = "Radio_P62_01_Si_01_Si_01_No"
        Me.Radio_P62_01_Si_01_Si_01_No.sAdvertencia = "Control_advertencia_P62_01"
        Me.Radio_P62_01_Si_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_01_Si_01_Si_01_No.TabIndex = 1
        Me.Radio_P62_01_Si_01_Si_01_No.Tag = "2"
        Me.Radio_P62_01_Si_01_Si_01_No.Text = "No"
        '
        'Radio_P62_01_Si_01_Si
        '
        Me.Radio_P62_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_01_Si_01_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_P62_01_Si_01_Si.Name = "Radio_P62_01_Si_01_Si"
        Me.Radio_P62_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_01_Si_01_Si.TabIndex = 0
        Me.Radio_P62_01_Si_01_Si.Tag = "1"
        Me.Radio_P62_01_Si_01_Si.Text = "Si"
        '
        'Radio_P62_01_Si_01_No
        '
        Me.Radio_P62_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_01_Si_01_No.Checked = True
        Me.Radio_P62_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_01_Si_01_No.Location = New System.Drawing.Point(16, 184)
        Me.Radio_P62_01_Si_01_No.Name = "Radio_P62_01_Si_01_No"
        Me.Radio_P62_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_01_Si_01_No.TabIndex = 1
        Me.Radio_P62_01_Si_01_No.TabStop = True
        Me.Radio_P62_01_Si_01_No.Tag = "2"
        Me.Radio_P62_01_Si_01_No.Text = "No"
        '
        'Label_P62_03
        '
        Me.Label_P62_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P62_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P62_03.Name = "Label_P62_03"
        Me.Label_P62_03.Size = New System.Drawing.Size(342, 16)
        Me.Label_P62_03.TabIndex = 73
        Me.Label_P62_03.Text = "¿Existen Polímeros Acrílicos? "
        '
        'TPanel_P62_01
        '
        Me.TPanel_P62_01.Alto_fijo = 77
        Me.TPanel_P62_01.Ancho_fijo = 379
        Me.TPanel_P62_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P62_01.Controls.Add(Me.Groupb_P62_01_01)
        Me.TPanel_P62_01.DATO10 = Nothing
        Me.TPanel_P62_01.DATO11 = Nothing
        Me.TPanel_P62_01.DATO11a = Nothing
        Me.TPanel_P62_01.DATO12 = Nothing
        Me.TPanel_P62_01.DATO3 = Nothing
        Me.TPanel_P62_01.DATO8 = Nothing
        Me.TPanel_P62_01.DATO9 = Nothing
        Me.TPanel_P62_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P62_01.Name = "TPanel_P62_01"
        Me.TPanel_P62_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P62_01.TabIndex = 178
        '
        'Groupb_P62_01_01
        '
        Me.Groupb_P62_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P62_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P62_01_01.Controls.Add(Me.Radio_P62_01_Si)
        Me.Groupb_P62_01_01.Controls.Add(Me.Radio_P62_01_No)
        Me.Groupb_P62_01_01.Controls.Add(Me.Label_P62_02)
        Me.Groupb_P62_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P62_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P62_01_01.Name = "Groupb_P62_01_01"
        Me.Groupb_P62_01_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P62_01_01.TabIndex = 166
        Me.Groupb_P62_01_01.TabStop = False
        Me.Groupb_P62_01_01.Text = Nothing
        '
        'Radio_P62_01_Si
        '
        Me.Radio_P62_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P62_01_Si.Name = "Radio_P62_01_Si"
        Me.Radio_P62_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_01_Si.TabIndex = 0
        Me.Radio_P62_01_Si.Tag = "1"
        Me.Radio_P62_01_Si.Text = "Si"
        '
        'Radio_P62_01_No
        '
        Me.Radio_P62_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_01_No.Checked = True
        Me.Radio_P62_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P62_01_No.Name = "Radio_P62_01_No"
        Me.Radio_P62_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_01_No.TabIndex = 1
        Me.Radio_P62_01_No.TabStop = True
        Me.Radio_P62_01_No.Tag = "2"
        Me.Radio_P62_01_No.Text = "No"
        '
        'Label_P62_02
        '
        Me.Label_P62_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P62_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P62_02.Name = "Label_P62_02"
        Me.Label_P62_02.Size = New System.Drawing.Size(342, 30)
        Me.Label_P62_02.TabIndex = 73
        Me.Label_P62_02.Text = "¿Existen Productos líquidos de impermeabilización?"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_62)

    End Sub

#End Region

End Class
