Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    Private Sub Inicio_Panel_DB_HS_53()
        Me.Panel_DB_HS_53 = New System.Windows.Forms.Panel
        Me.Lbl_P53_01 = New System.Windows.Forms.Label
        Me.Groupb_P53_01 = New controles.Groupb
        Me.TPanel_P53_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P53_03 = New controles.Groupb
        Me.Control_advertencia_P53_01 = New controles.control_advertencia
        Me.Radio_P53_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P53_01_Si_01_No = New controles.control_radio_flat
        Me.Label_P53_03 = New System.Windows.Forms.Label
        Me.TPanel_P53_02 = New controles.TransPanel(Me.components)
        Me.Groupb_P53_04 = New controles.Groupb
        Me.Control_advertencia_P53_02 = New controles.control_advertencia
        Me.Radio_P53_01_Si_02_Si = New controles.control_radio_flat
        Me.Radio_P53_01_Si_02_No = New controles.control_radio_flat
        Me.Label_P53_04 = New System.Windows.Forms.Label
        Me.TPanel_P53_03 = New controles.TransPanel(Me.components)
        Me.Pctb_P53_01 = New System.Windows.Forms.PictureBox
        Me.Groupb_P53_01_01 = New controles.Groupb
        Me.Radio_P53_01_Si = New controles.control_radio_flat
        Me.Radio_P53_01_No = New controles.control_radio_flat
        Me.Label_P53_02 = New System.Windows.Forms.Label
        Me.Control_informacion_P53_01 = New controles.Control_informacion
        Me.Control_interrogacion_P53_01 = New controles.Control_interrogacion
        Me.Panel_DB_HS_53.SuspendLayout()
        Me.Groupb_P53_01.SuspendLayout()
        Me.TPanel_P53_01.SuspendLayout()
        Me.Groupb_P53_03.SuspendLayout()
        Me.TPanel_P53_02.SuspendLayout()
        Me.Groupb_P53_04.SuspendLayout()
        Me.TPanel_P53_03.SuspendLayout()
        Me.Groupb_P53_01_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_53
        '
        Me.Panel_DB_HS_53.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_53.Controls.Add(Me.Lbl_P53_01)
        Me.Panel_DB_HS_53.Controls.Add(Me.Groupb_P53_01)
        Me.Panel_DB_HS_53.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_53.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_53.Name = "Panel_DB_HS_53"
        Me.Panel_DB_HS_53.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_53.TabIndex = 464
        '
        'Lbl_P53_01
        '
        Me.Lbl_P53_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P53_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P53_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P53_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P53_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P53_01.Name = "Lbl_P53_01"
        Me.Lbl_P53_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P53_01.TabIndex = 128
        Me.Lbl_P53_01.Text = "Dimensionado (artículo 3). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P53_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P53_01
        '
        Me.Groupb_P53_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P53_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P53_01.Controls.Add(Me.TPanel_P53_01)
        Me.Groupb_P53_01.Controls.Add(Me.TPanel_P53_02)
        Me.Groupb_P53_01.Controls.Add(Me.TPanel_P53_03)
        Me.Groupb_P53_01.Controls.Add(Me.Groupb_P53_01_01)
        Me.Groupb_P53_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P53_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P53_01.Name = "Groupb_P53_01"
        Me.Groupb_P53_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P53_01.TabIndex = 139
        Me.Groupb_P53_01.TabStop = False
        Me.Groupb_P53_01.Text = "Bombas de achique (artículo 3.3)"
        '
        'TPanel_P53_01
        '
        Me.TPanel_P53_01.Alto_fijo = 91
        Me.TPanel_P53_01.Ancho_fijo = 379
        Me.TPanel_P53_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P53_01.Controls.Add(Me.Groupb_P53_03)
        Me.TPanel_P53_01.DATO10 = Nothing
        Me.TPanel_P53_01.DATO11 = Nothing
        Me.TPanel_P53_01.DATO11a = Nothing
        Me.TPanel_P53_01.DATO12 = Nothing
        Me.TPanel_P53_01.DATO3 = Nothing
        Me.TPanel_P53_01.DATO8 = Nothing
        Me.TPanel_P53_01.DATO9 = Nothing
        Me.TPanel_P53_01.Location = New System.Drawing.Point(426, 28)
        Me.TPanel_P53_01.Name = "TPanel_P53_01"
        Me.TPanel_P53_01.Size = New System.Drawing.Size(379, 91)
        Me.TPanel_P53_01.TabIndex = 179
        Me.TPanel_P53_01.Visible = False
        '
        'Groupb_P53_03
        '
        Me.Groupb_P53_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P53_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P53_03.Controls.Add(Me.Control_informacion_P53_01)
        Me.Groupb_P53_03.Controls.Add(Me.Control_advertencia_P53_01)
        Me.Groupb_P53_03.Controls.Add(Me.Radio_P53_01_Si_01_Si)
        Me.Groupb_P53_03.Controls.Add(Me.Radio_P53_01_Si_01_No)
        Me.Groupb_P53_03.Controls.Add(Me.Label_P53_03)
        Me.Groupb_P53_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P53_03.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P53_03.Name = "Groupb_P53_03"
        Me.Groupb_P53_03.Size = New System.Drawing.Size(380, 100)
        Me.Groupb_P53_03.TabIndex = 166
        Me.Groupb_P53_03.TabStop = False
        Me.Groupb_P53_03.Text = Nothing
        '
        'Control_advertencia_P53_01
        '
        Me.Control_advertencia_P53_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P53_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P53_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P53_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P53_01.mensaxe = "ADVERTENCIA: ""Deben cumplir las condiciones""."
        Me.Control_advertencia_P53_01.Name = "Control_advertencia_P53_01"
        Me.Control_advertencia_P53_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P53_01.TabIndex = 74
        Me.Control_advertencia_P53_01.Visible = False
        '
        'Radio_P53_01_Si_01_Si
        '
        Me.Radio_P53_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_01_Si_01_Si.Checked = True
        Me.Radio_P53_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P53_01_Si_01_Si.Name = "Radio_P53_01_Si_01_Si"
        Me.Radio_P53_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_01_Si_01_Si.TabIndex = 0
        Me.Radio_P53_01_Si_01_Si.TabStop = True
        Me.Radio_P53_01_Si_01_Si.Tag = "1"
        Me.Radio_P53_01_Si_01_Si.Text = "Si"
        '
        'Radio_P53_01_Si_01_No
        '
        Me.Radio_P53_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P53_01_Si_01_No.Name = "Radio_P53_01_Si_01_No"
        Me.Radio_P53_01_Si_01_No.sAdvertencia = "Control_advertencia_P53_01"
        Me.Radio_P53_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_01_Si_01_No.TabIndex = 1
        Me.Radio_P53_01_Si_01_No.Tag = "2"
        Me.Radio_P53_01_Si_01_No.Text = "No"
        '
        'Label_P53_03
        '
        Me.Label_P53_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P53_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P53_03.Name = "Label_P53_03"
        Me.Label_P53_03.Size = New System.Drawing.Size(342, 44)
        Me.Label_P53_03.TabIndex = 73
        Me.Label_P53_03.Text = "¿Cada una de las bombas de achique de una misma cámara se dimensionará para el ca" & _
            "udal total de agua a evacuar? (apartado 3.3.1)"
        '
        'TPanel_P53_02
        '
        Me.TPanel_P53_02.Alto_fijo = 77
        Me.TPanel_P53_02.Ancho_fijo = 379
        Me.TPanel_P53_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P53_02.Controls.Add(Me.Groupb_P53_04)
        Me.TPanel_P53_02.DATO10 = Nothing
        Me.TPanel_P53_02.DATO11 = Nothing
        Me.TPanel_P53_02.DATO11a = Nothing
        Me.TPanel_P53_02.DATO12 = Nothing
        Me.TPanel_P53_02.DATO3 = Nothing
        Me.TPanel_P53_02.DATO8 = Nothing
        Me.TPanel_P53_02.DATO9 = Nothing
        Me.TPanel_P53_02.Location = New System.Drawing.Point(426, 124)
        Me.TPanel_P53_02.Name = "TPanel_P53_02"
        Me.TPanel_P53_02.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P53_02.TabIndex = 178
        Me.TPanel_P53_02.Visible = False
        '
        'Groupb_P53_04
        '
        Me.Groupb_P53_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P53_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P53_04.Controls.Add(Me.Control_interrogacion_P53_01)
        Me.Groupb_P53_04.Controls.Add(Me.Control_advertencia_P53_02)
        Me.Groupb_P53_04.Controls.Add(Me.Radio_P53_01_Si_02_Si)
        Me.Groupb_P53_04.Controls.Add(Me.Radio_P53_01_Si_02_No)
        Me.Groupb_P53_04.Controls.Add(Me.Label_P53_04)
        Me.Groupb_P53_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P53_04.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P53_04.Name = "Groupb_P53_04"
        Me.Groupb_P53_04.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P53_04.TabIndex = 166
        Me.Groupb_P53_04.TabStop = False
        Me.Groupb_P53_04.Text = Nothing
        '
        'Control_advertencia_P53_02
        '
        Me.Control_advertencia_P53_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P53_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P53_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P53_02.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P53_02.mensaxe = "ADVERTENCIA: ""Deben cumplir las condiciones""."
        Me.Control_advertencia_P53_02.Name = "Control_advertencia_P53_02"
        Me.Control_advertencia_P53_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P53_02.TabIndex = 75
        Me.Control_advertencia_P53_02.Visible = False
        '
        'Radio_P53_01_Si_02_Si
        '
        Me.Radio_P53_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_01_Si_02_Si.Checked = True
        Me.Radio_P53_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_01_Si_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P53_01_Si_02_Si.Name = "Radio_P53_01_Si_02_Si"
        Me.Radio_P53_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_01_Si_02_Si.TabIndex = 0
        Me.Radio_P53_01_Si_02_Si.TabStop = True
        Me.Radio_P53_01_Si_02_Si.Tag = "1"
        Me.Radio_P53_01_Si_02_Si.Text = "Si"
        '
        'Radio_P53_01_Si_02_No
        '
        Me.Radio_P53_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_01_Si_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P53_01_Si_02_No.Name = "Radio_P53_01_Si_02_No"
        Me.Radio_P53_01_Si_02_No.sAdvertencia = "Control_advertencia_P53_02"
        Me.Radio_P53_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_01_Si_02_No.TabIndex = 1
        Me.Radio_P53_01_Si_02_No.Tag = "2"
        Me.Radio_P53_01_Si_02_No.Text = "No"
        '
        'Label_P53_04
        '
        Me.Label_P53_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P53_04.Location = New System.Drawing.Point(8, 12)
        Me.Label_P53_04.Name = "Label_P53_04"
        Me.Label_P53_04.Size = New System.Drawing.Size(342, 30)
        Me.Label_P53_04.TabIndex = 73
        Me.Label_P53_04.Text = "¿El volumen de cada cámara de bombeo será como mínimo igual al obtenido de la tab" & _
            "la 3.4? (apartado 3.3.2)"
        '
        'TPanel_P53_03
        '
        Me.TPanel_P53_03.Alto_fijo = 246
        Me.TPanel_P53_03.Ancho_fijo = 800
        Me.TPanel_P53_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P53_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_P53_03.Controls.Add(Me.Pctb_P53_01)
        Me.TPanel_P53_03.DATO10 = Nothing
        Me.TPanel_P53_03.DATO11 = Nothing
        Me.TPanel_P53_03.DATO11a = Nothing
        Me.TPanel_P53_03.DATO12 = Nothing
        Me.TPanel_P53_03.DATO3 = Nothing
        Me.TPanel_P53_03.DATO8 = Nothing
        Me.TPanel_P53_03.DATO9 = Nothing
        Me.TPanel_P53_03.Location = New System.Drawing.Point(5, 206)
        Me.TPanel_P53_03.Name = "TPanel_P53_03"
        Me.TPanel_P53_03.Size = New System.Drawing.Size(800, 246)
        Me.TPanel_P53_03.TabIndex = 177
        Me.TPanel_P53_03.Visible = False
        '
        'Pctb_P53_01
        '
        Me.Pctb_P53_01.Image = Funciones_Instalaciones.Cargar_Imaxe_Dun_Recurso_Incrustado("DB_HS_Bombas_de_achique_taboa_3_4_rgb.png")
        Me.Pctb_P53_01.Location = New System.Drawing.Point(98, 0)
        Me.Pctb_P53_01.Name = "Pctb_P53_01"
        Me.Pctb_P53_01.Size = New System.Drawing.Size(604, 248)
        Me.Pctb_P53_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pctb_P53_01.TabIndex = 0
        Me.Pctb_P53_01.TabStop = False
        '
        'Groupb_P53_01_01
        '
        Me.Groupb_P53_01_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P53_01_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P53_01_01.Controls.Add(Me.Radio_P53_01_Si)
        Me.Groupb_P53_01_01.Controls.Add(Me.Radio_P53_01_No)
        Me.Groupb_P53_01_01.Controls.Add(Me.Label_P53_02)
        Me.Groupb_P53_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P53_01_01.Location = New System.Drawing.Point(4, 20)
        Me.Groupb_P53_01_01.Name = "Groupb_P53_01_01"
        Me.Groupb_P53_01_01.Size = New System.Drawing.Size(380, 100)
        Me.Groupb_P53_01_01.TabIndex = 166
        Me.Groupb_P53_01_01.TabStop = False
        Me.Groupb_P53_01_01.Text = Nothing
        '
        'Radio_P53_01_Si
        '
        Me.Radio_P53_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P53_01_Si.Name = "Radio_P53_01_Si"
        Me.Radio_P53_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_01_Si.TabIndex = 0
        Me.Radio_P53_01_Si.Tag = "1"
        Me.Radio_P53_01_Si.Text = "Si"
        '
        'Radio_P53_01_No
        '
        Me.Radio_P53_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P53_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_01_No.Checked = True
        Me.Radio_P53_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P53_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P53_01_No.Name = "Radio_P53_01_No"
        Me.Radio_P53_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_01_No.TabIndex = 1
        Me.Radio_P53_01_No.TabStop = True
        Me.Radio_P53_01_No.Tag = "2"
        Me.Radio_P53_01_No.Text = "No"
        '
        'Label_P53_02
        '
        Me.Label_P53_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P53_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P53_02.Name = "Label_P53_02"
        Me.Label_P53_02.Size = New System.Drawing.Size(342, 42)
        Me.Label_P53_02.TabIndex = 73
        Me.Label_P53_02.Text = "¿Existen bombas de achique?"
        '
        'Control_informacion_P53_01
        '
        Me.Control_informacion_P53_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P53_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P53_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P53_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P53_01.Name = "Control_informacion_P53_01"
        Me.Control_informacion_P53_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P53_01.TabIndex = 75
        '
        'Control_interrogacion_P53_01
        '
        Me.Control_interrogacion_P53_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P53_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P53_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P53_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P53_01.mensaxe = "Para caudales mayores debe colocarse una segunda cámara."
        Me.Control_interrogacion_P53_01.Name = "Control_interrogacion_P53_01"
        Me.Control_interrogacion_P53_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P53_01.TabIndex = 76
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_53)

    End Sub

End Class
