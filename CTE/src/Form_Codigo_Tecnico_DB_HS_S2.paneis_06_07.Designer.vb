Partial Public Class Form_Codigo_Tecnico_DB_HS_S2
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CTE.Form_Codigo_Tecnico_DB_HS_S2))
        '
        'Lbl_P79_01
        '
        Me.Lbl_P79_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P79_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P79_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P79_01.Name = "Lbl_P79_01"
        Me.Lbl_P79_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P79_01.TabIndex = 128
        Me.Lbl_P79_01.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residu" & _
            "os"
        Me.Lbl_P79_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P79_01
        '
        Me.Groupb_P79_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P79_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P79_01.Controls.Add(Me.TPanel_P03_01)
        Me.Groupb_P79_01.Controls.Add(Me.Groupb_P79_01_01)
        Me.Groupb_P79_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P79_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P79_01.Name = "Groupb_P79_01"
        Me.Groupb_P79_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P79_01.TabIndex = 139
        Me.Groupb_P79_01.TabStop = False
        Me.Groupb_P79_01.Text = "Almacén de contenedores de edificio y espacio de reserva  (artículo 2.1)"
        '
        'TPanel_P03_01
        '
        Me.TPanel_P03_01.Alto_fijo = 83
        Me.TPanel_P03_01.Ancho_fijo = 379
        Me.TPanel_P03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P03_01.Controls.Add(Me.Groupb_P79_01_01_01)
        Me.TPanel_P03_01.DATO10 = Nothing
        Me.TPanel_P03_01.DATO11 = Nothing
        Me.TPanel_P03_01.DATO11a = Nothing
        Me.TPanel_P03_01.DATO12 = Nothing
        Me.TPanel_P03_01.DATO3 = Nothing
        Me.TPanel_P03_01.DATO8 = Nothing
        Me.TPanel_P03_01.DATO9 = Nothing
        Me.TPanel_P03_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P03_01.Location = New System.Drawing.Point(422, 22)
        Me.TPanel_P03_01.Name = "TPanel_P03_01"
        Me.TPanel_P03_01.Size = New System.Drawing.Size(379, 83)
        Me.TPanel_P03_01.TabIndex = 180
        Me.TPanel_P03_01.Tag = "1"
        Me.TPanel_P03_01.Visible = False
        '
        'Groupb_P79_01_01_01
        '
        Me.Groupb_P79_01_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P79_01_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P79_01_01_01.Controls.Add(Me.Control_interrogacion_P03_01)
        Me.Groupb_P79_01_01_01.Controls.Add(Me.Txt_ocupacion)
        Me.Groupb_P79_01_01_01.Controls.Add(Me.Label_P79_031)
        Me.Groupb_P79_01_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P79_01_01_01.Location = New System.Drawing.Point(-1, 0)
        Me.Groupb_P79_01_01_01.Name = "Groupb_P79_01_01_01"
        Me.Groupb_P79_01_01_01.Size = New System.Drawing.Size(380, 84)
        Me.Groupb_P79_01_01_01.TabIndex = 166
        Me.Groupb_P79_01_01_01.TabStop = False
        Me.Groupb_P79_01_01_01.Tag = "1"
        Me.Groupb_P79_01_01_01.Text = "Ocupación"
        '
        'Control_interrogacion_P03_01
        '
        Me.Control_interrogacion_P03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P03_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P03_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P03_01.mensaxe = "P: Equivale a la suma del número total de dormitorios sencillos y el doble de núm" & _
            "ero total de dormitorios dobles."
        Me.Control_interrogacion_P03_01.Name = "Control_interrogacion_P03_01"
        Me.Control_interrogacion_P03_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P03_01.TabIndex = 75
        '
        'Txt_ocupacion
        '
        Me.Txt_ocupacion.AutoSize = False
        Me.Txt_ocupacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_ocupacion.Location = New System.Drawing.Point(106, 56)
        Me.Txt_ocupacion.Name = "Txt_ocupacion"
        Me.Txt_ocupacion.Size = New System.Drawing.Size(166, 20)
        Me.Txt_ocupacion.TabIndex = 74
        Me.Txt_ocupacion.Tag = "1"
        Me.Txt_ocupacion.Text = "0"
        Me.Txt_ocupacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_P79_031
        '
        Me.Label_P79_031.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P79_031.Location = New System.Drawing.Point(8, 20)
        Me.Label_P79_031.Name = "Label_P79_031"
        Me.Label_P79_031.Size = New System.Drawing.Size(342, 16)
        Me.Label_P79_031.TabIndex = 73
        Me.Label_P79_031.Text = "¿Número estimado de ocupantes habituales del edificio (P)?"
        '
        'Groupb_P79_01_01
        '
        Me.Groupb_P79_01_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P79_01_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P79_01_01.Controls.Add(Me.Radio_P03_01_Si)
        Me.Groupb_P79_01_01.Controls.Add(Me.Radio_P03_01_No)
        Me.Groupb_P79_01_01.Controls.Add(Me.Label_P79_02)
        Me.Groupb_P79_01_01.Controls.Add(Me.Control_informacion_P03_01)
        Me.Groupb_P79_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P79_01_01.Location = New System.Drawing.Point(7, 20)
        Me.Groupb_P79_01_01.Name = "Groupb_P79_01_01"
        Me.Groupb_P79_01_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P79_01_01.TabIndex = 166
        Me.Groupb_P79_01_01.TabStop = False
        Me.Groupb_P79_01_01.Text = Nothing
        '
        'Radio_P03_01_Si
        '
        Me.Radio_P03_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P03_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P03_01_Si.Name = "Radio_P03_01_Si"
        Me.Radio_P03_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P03_01_Si.TabIndex = 0
        Me.Radio_P03_01_Si.Tag = "1"
        Me.Radio_P03_01_Si.Text = "Si"
        '
        'Radio_P03_01_No
        '
        Me.Radio_P03_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_No.Checked = True
        Me.Radio_P03_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P03_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P03_01_No.Name = "Radio_P03_01_No"
        Me.Radio_P03_01_No.sAdvertencia = "Control_advertencia_P79_01"
        Me.Radio_P03_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P03_01_No.TabIndex = 1
        Me.Radio_P03_01_No.TabStop = True
        Me.Radio_P03_01_No.Tag = "2"
        Me.Radio_P03_01_No.Text = "No"
        '
        'Label_P79_02
        '
        Me.Label_P79_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P79_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P79_02.Name = "Label_P79_02"
        Me.Label_P79_02.Size = New System.Drawing.Size(340, 30)
        Me.Label_P79_02.TabIndex = 73
        Me.Label_P79_02.Text = "¿En el proyecto se diseña algún Almacén de contenedores de edificio o un espacio" & _
            " de reserva?"
        '
        'Control_informacion_P03_01
        '
        Me.Control_informacion_P03_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P03_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P03_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P03_01.Name = "Control_informacion_P03_01"
        Me.Control_informacion_P03_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P03_01.TabIndex = 99
        '
        'Panel_DB_HS2_07
        '
        Me.Panel_DB_HS2_07.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_07.Controls.Add(Me.Lbl_P86_01)
        Me.Panel_DB_HS2_07.Controls.Add(Me.Groupb_P86_01)
        Me.Panel_DB_HS2_07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_07.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS2_07.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_07.Name = "Panel_DB_HS2_07"
        Me.Panel_DB_HS2_07.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_07.TabIndex = 496
        '
        'Lbl_P86_01
        '
        Me.Lbl_P86_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P86_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P86_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P86_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P86_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P86_01.Name = "Lbl_P86_01"
        Me.Lbl_P86_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P86_01.TabIndex = 128
        Me.Lbl_P86_01.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residu" & _
            "os"
        Me.Lbl_P86_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P86_01
        '
        Me.Groupb_P86_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P86_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P86_01.Controls.Add(Me.Groupb_P86_02)
        Me.Groupb_P86_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P86_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P86_01.Name = "Groupb_P86_01"
        Me.Groupb_P86_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P86_01.TabIndex = 139
        Me.Groupb_P86_01.TabStop = False
        Me.Groupb_P86_01.Text = "Instalaciones de traslado por bajantes (artículo 2.2)"
        '
        'Groupb_P86_02
        '
        Me.Groupb_P86_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P86_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P86_02.Controls.Add(Me.Ctrl_imagen_P07_01)
        Me.Groupb_P86_02.Controls.Add(Me.TPanel_P07_03)
        Me.Groupb_P86_02.Controls.Add(Me.TPanel_P86_02_01)
        Me.Groupb_P86_02.Controls.Add(Me.TPanel_P86_02)
        Me.Groupb_P86_02.Controls.Add(Me.TPanel_P86_01)
        Me.Groupb_P86_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P86_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P86_02.Name = "Groupb_P86_02"
        Me.Groupb_P86_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P86_02.TabIndex = 167
        Me.Groupb_P86_02.TabStop = False
        Me.Groupb_P86_02.Text = "Condiciones particulares de las bajantes (artículo 2.2.2)"
        '
        'Ctrl_imagen_P07_01
        '
        Me.Ctrl_imagen_P07_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P07_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P07_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P07_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P07_01.Location = New System.Drawing.Point(418, 240)
        Me.Ctrl_imagen_P07_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P07_01.Name = "Ctrl_imagen_P07_01"
        Me.Ctrl_imagen_P07_01.Size = New System.Drawing.Size(378, 186)
        Me.Ctrl_imagen_P07_01.TabIndex = 192
        Me.Ctrl_imagen_P07_01.Titulo = "Figura 2.1 Acodadura de bajante"
        Me.Ctrl_imagen_P07_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'TPanel_P07_03
        '
        Me.TPanel_P07_03.Alto_fijo = 186
        Me.TPanel_P07_03.Ancho_fijo = 378
        Me.TPanel_P07_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P07_03.Controls.Add(Me.Groupb_P86_01_02_01)
        Me.TPanel_P07_03.DATO10 = Nothing
        Me.TPanel_P07_03.DATO11 = Nothing
        Me.TPanel_P07_03.DATO11a = Nothing
        Me.TPanel_P07_03.DATO12 = Nothing
        Me.TPanel_P07_03.DATO3 = Nothing
        Me.TPanel_P07_03.DATO8 = Nothing
        Me.TPanel_P07_03.DATO9 = Nothing
        Me.TPanel_P07_03.Location = New System.Drawing.Point(5, 240)
        Me.TPanel_P07_03.Name = "TPanel_P07_03"
        Me.TPanel_P07_03.Size = New System.Drawing.Size(378, 186)
        Me.TPanel_P07_03.TabIndex = 183
        '
        'Groupb_P86_01_02_01
        '
        Me.Groupb_P86_01_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P86_01_02_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P86_01_02_01.Controls.Add(Me.Label_P86_075)
        Me.Groupb_P86_01_02_01.Controls.Add(Me.Label_P86_06)
        Me.Groupb_P86_01_02_01.Controls.Add(Me.Label_P86_055)
        Me.Groupb_P86_01_02_01.Controls.Add(Me.Label_P86_045)
        Me.Groupb_P86_01_02_01.Controls.Add(Me.Radio_P86_03_Si)
        Me.Groupb_P86_01_02_01.Controls.Add(Me.Radio_P86_03_No)
        Me.Groupb_P86_01_02_01.Controls.Add(Me.Control_advertencia_P86_03)
        Me.Groupb_P86_01_02_01.Controls.Add(Me.Lbl_P86_09)
        Me.Groupb_P86_01_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P86_01_02_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P86_01_02_01.Name = "Groupb_P86_01_02_01"
        Me.Groupb_P86_01_02_01.Size = New System.Drawing.Size(380, 194)
        Me.Groupb_P86_01_02_01.TabIndex = 166
        Me.Groupb_P86_01_02_01.TabStop = False
        Me.Groupb_P86_01_02_01.Text = Nothing
        '
        'Label_P86_075
        '
        Me.Label_P86_075.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P86_075.Location = New System.Drawing.Point(20, 76)
        Me.Label_P86_075.Name = "Label_P86_075"
        Me.Label_P86_075.Size = New System.Drawing.Size(354, 66)
        Me.Label_P86_075.TabIndex = 103
        Me.Label_P86_075.Text = "Para evitar los ruidos producidos por una velocidad excesiva en la caída de los r" & _
            "esiduos, cada 10 m de conducto debe disponerse una acodadura con cuatro codos de" & _
            " 15º cada uno como máximo según la figura 2.1, o adoptarse otra solución que pro" & _
            "duzca el mismo efecto."
        '
        'Label_P86_06
        '
        Me.Label_P86_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P86_06.Location = New System.Drawing.Point(12, 76)
        Me.Label_P86_06.Name = "Label_P86_06"
        Me.Label_P86_06.Size = New System.Drawing.Size(12, 16)
        Me.Label_P86_06.TabIndex = 102
        Me.Label_P86_06.Text = "-"
        '
        'Label_P86_055
        '
        Me.Label_P86_055.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P86_055.Location = New System.Drawing.Point(20, 46)
        Me.Label_P86_055.Name = "Label_P86_055"
        Me.Label_P86_055.Size = New System.Drawing.Size(354, 26)
        Me.Label_P86_055.TabIndex = 101
        Me.Label_P86_055.Text = "Pueden realizarse cambios de dirección respecto a la vertical no mayores que 30º." & _
            ""
        '
        'Label_P86_045
        '
        Me.Label_P86_045.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P86_045.Location = New System.Drawing.Point(12, 46)
        Me.Label_P86_045.Name = "Label_P86_045"
        Me.Label_P86_045.Size = New System.Drawing.Size(12, 16)
        Me.Label_P86_045.TabIndex = 100
        Me.Label_P86_045.Text = "-"
        '
        'Radio_P86_03_Si
        '
        Me.Radio_P86_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_03_Si.Checked = True
        Me.Radio_P86_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_03_Si.Location = New System.Drawing.Point(16, 156)
        Me.Radio_P86_03_Si.Name = "Radio_P86_03_Si"
        Me.Radio_P86_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_03_Si.TabIndex = 0
        Me.Radio_P86_03_Si.TabStop = True
        Me.Radio_P86_03_Si.Tag = "1"
        Me.Radio_P86_03_Si.Text = "Si"
        '
        'Radio_P86_03_No
        '
        Me.Radio_P86_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_03_No.Location = New System.Drawing.Point(16, 172)
        Me.Radio_P86_03_No.Name = "Radio_P86_03_No"
        Me.Radio_P86_03_No.sAdvertencia = "Control_advertencia_P86_03"
        Me.Radio_P86_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_03_No.TabIndex = 1
        Me.Radio_P86_03_No.Tag = "2"
        Me.Radio_P86_03_No.Text = "No"
        '
        'Control_advertencia_P86_03
        '
        Me.Control_advertencia_P86_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P86_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P86_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P86_03.Location = New System.Drawing.Point(352, 168)
        Me.Control_advertencia_P86_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P86_03.Name = "Control_advertencia_P86_03"
        Me.Control_advertencia_P86_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P86_03.TabIndex = 74
        Me.Control_advertencia_P86_03.Visible = False
        '
        'Lbl_P86_09
        '
        Me.Lbl_P86_09.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P86_09.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P86_09.Name = "Lbl_P86_09"
        Me.Lbl_P86_09.Size = New System.Drawing.Size(342, 30)
        Me.Lbl_P86_09.TabIndex = 73
        Me.Lbl_P86_09.Text = "¿Las bajantes se dispondrán verticalmente con estas condiciones? (apartado 2.2.2." & _
            "4)"
        '
        'TPanel_P86_02_01
        '
        Me.TPanel_P86_02_01.Alto_fijo = 115
        Me.TPanel_P86_02_01.Ancho_fijo = 378
        Me.TPanel_P86_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P86_02_01.Controls.Add(Me.Groupb_P86_02_02_01_01)
        Me.TPanel_P86_02_01.DATO10 = Nothing
        Me.TPanel_P86_02_01.DATO11 = Nothing
        Me.TPanel_P86_02_01.DATO11a = Nothing
        Me.TPanel_P86_02_01.DATO12 = Nothing
        Me.TPanel_P86_02_01.DATO3 = Nothing
        Me.TPanel_P86_02_01.DATO8 = Nothing
        Me.TPanel_P86_02_01.DATO9 = Nothing
        Me.TPanel_P86_02_01.Location = New System.Drawing.Point(418, 120)
        Me.TPanel_P86_02_01.Name = "TPanel_P86_02_01"
        Me.TPanel_P86_02_01.Size = New System.Drawing.Size(378, 115)
        Me.TPanel_P86_02_01.TabIndex = 182
        Me.TPanel_P86_02_01.Visible = False
        '
        'Groupb_P86_02_02_01_01
        '
        Me.Groupb_P86_02_02_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P86_02_02_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P86_02_02_01_01.Controls.Add(Me.Radio_P86_02_Si_01_Si)
        Me.Groupb_P86_02_02_01_01.Controls.Add(Me.Radio_P86_02_Si_01_No)
        Me.Groupb_P86_02_02_01_01.Controls.Add(Me.Control_advertencia_P86_02)
        Me.Groupb_P86_02_02_01_01.Controls.Add(Me.Lbl_P86_123)
        Me.Groupb_P86_02_02_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P86_02_02_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P86_02_02_01_01.Name = "Groupb_P86_02_02_01_01"
        Me.Groupb_P86_02_02_01_01.Size = New System.Drawing.Size(380, 124)
        Me.Groupb_P86_02_02_01_01.TabIndex = 166
        Me.Groupb_P86_02_02_01_01.TabStop = False
        Me.Groupb_P86_02_02_01_01.Text = Nothing
        '
        'Radio_P86_02_Si_01_Si
        '
        Me.Radio_P86_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_02_Si_01_Si.Checked = True
        Me.Radio_P86_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_02_Si_01_Si.Location = New System.Drawing.Point(16, 86)
        Me.Radio_P86_02_Si_01_Si.Name = "Radio_P86_02_Si_01_Si"
        Me.Radio_P86_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_02_Si_01_Si.TabIndex = 0
        Me.Radio_P86_02_Si_01_Si.TabStop = True
        Me.Radio_P86_02_Si_01_Si.Tag = "1"
        Me.Radio_P86_02_Si_01_Si.Text = "Si"
        '
        'Radio_P86_02_Si_01_No
        '
        Me.Radio_P86_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_02_Si_01_No.Location = New System.Drawing.Point(16, 102)
        Me.Radio_P86_02_Si_01_No.Name = "Radio_P86_02_Si_01_No"
        Me.Radio_P86_02_Si_01_No.sAdvertencia = "Control_advertencia_P86_02"
        Me.Radio_P86_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_02_Si_01_No.TabIndex = 1
        Me.Radio_P86_02_Si_01_No.Tag = "2"
        Me.Radio_P86_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P86_02
        '
        Me.Control_advertencia_P86_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P86_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P86_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P86_02.Location = New System.Drawing.Point(352, 98)
        Me.Control_advertencia_P86_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P86_02.Name = "Control_advertencia_P86_02"
        Me.Control_advertencia_P86_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P86_02.TabIndex = 74
        Me.Control_advertencia_P86_02.Visible = False
        '
        'Lbl_P86_123
        '
        Me.Lbl_P86_123.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P86_123.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P86_123.Name = "Lbl_P86_123"
        Me.Lbl_P86_123.Size = New System.Drawing.Size(342, 72)
        Me.Lbl_P86_123.TabIndex = 73
        Me.Lbl_P86_123.Text = "¿Los conductos prefabricados de las bajantes se sujetarán a los elementos estruct" & _
            "urales o a los muros mediante bridas o abrazaderas de tal modo que la frecuencia" & _
            " de resonancia al conjunto sea 30 Hz como máximo calculada según el método descri" & _
            "to en el DBHR?"
        '
        'TPanel_P86_02
        '
        Me.TPanel_P86_02.Alto_fijo = 115
        Me.TPanel_P86_02.Ancho_fijo = 379
        Me.TPanel_P86_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P86_02.Controls.Add(Me.Groupb_P86_02_02_01)
        Me.TPanel_P86_02.DATO10 = Nothing
        Me.TPanel_P86_02.DATO11 = Nothing
        Me.TPanel_P86_02.DATO11a = Nothing
        Me.TPanel_P86_02.DATO12 = Nothing
        Me.TPanel_P86_02.DATO3 = Nothing
        Me.TPanel_P86_02.DATO8 = Nothing
        Me.TPanel_P86_02.DATO9 = Nothing
        Me.TPanel_P86_02.Location = New System.Drawing.Point(5, 120)
        Me.TPanel_P86_02.Name = "TPanel_P86_02"
        Me.TPanel_P86_02.Size = New System.Drawing.Size(379, 115)
        Me.TPanel_P86_02.TabIndex = 181
        '
        'Groupb_P86_02_02_01
        '
        Me.Groupb_P86_02_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P86_02_02_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P86_02_02_01.Controls.Add(Me.Radio_P86_02_Si)
        Me.Groupb_P86_02_02_01.Controls.Add(Me.Radio_P86_02_No)
        Me.Groupb_P86_02_02_01.Controls.Add(Me.Label_P86_05)
        Me.Groupb_P86_02_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P86_02_02_01.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P86_02_02_01.Name = "Groupb_P86_02_02_01"
        Me.Groupb_P86_02_02_01.Size = New System.Drawing.Size(380, 124)
        Me.Groupb_P86_02_02_01.TabIndex = 166
        Me.Groupb_P86_02_02_01.TabStop = False
        Me.Groupb_P86_02_02_01.Text = Nothing
        '
        'Radio_P86_02_Si
        '
        Me.Radio_P86_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_02_Si.Location = New System.Drawing.Point(16, 86)
        Me.Radio_P86_02_Si.Name = "Radio_P86_02_Si"
        Me.Radio_P86_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_02_Si.sPanel = "TPanel_P86_02_01"
        Me.Radio_P86_02_Si.TabIndex = 0
        Me.Radio_P86_02_Si.Tag = "1"
        Me.Radio_P86_02_Si.Text = "Si"
        '
        'Radio_P86_02_No
        '
        Me.Radio_P86_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_02_No.Checked = True
        Me.Radio_P86_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_02_No.Location = New System.Drawing.Point(16, 102)
        Me.Radio_P86_02_No.Name = "Radio_P86_02_No"
        Me.Radio_P86_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_02_No.TabIndex = 1
        Me.Radio_P86_02_No.TabStop = True
        Me.Radio_P86_02_No.Tag = "2"
        Me.Radio_P86_02_No.Text = "No"
        '
        'Label_P86_05
        '
        Me.Label_P86_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P86_05.Location = New System.Drawing.Point(8, 12)
        Me.Label_P86_05.Name = "Label_P86_05"
        Me.Label_P86_05.Size = New System.Drawing.Size(342, 58)
        Me.Label_P86_05.TabIndex = 73
        Me.Label_P86_05.Text = "¿Se utilizan conductos prefabricados?(apartado 2.2.2.3)"
        '
        'TPanel_P86_01
        '
        Me.TPanel_P86_01.Alto_fijo = 87
        Me.TPanel_P86_01.Ancho_fijo = 379
        Me.TPanel_P86_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P86_01.Controls.Add(Me.Groupb_P86_01_02)
        Me.TPanel_P86_01.DATO10 = Nothing
        Me.TPanel_P86_01.DATO11 = Nothing
        Me.TPanel_P86_01.DATO11a = Nothing
        Me.TPanel_P86_01.DATO12 = Nothing
        Me.TPanel_P86_01.DATO3 = Nothing
        Me.TPanel_P86_01.DATO8 = Nothing
        Me.TPanel_P86_01.DATO9 = Nothing
        Me.TPanel_P86_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P86_01.Name = "TPanel_P86_01"
        Me.TPanel_P86_01.Size = New System.Drawing.Size(379, 87)
        Me.TPanel_P86_01.TabIndex = 179
        '
        'Groupb_P86_01_02
        '
        Me.Groupb_P86_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P86_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P86_01_02.Controls.Add(Me.Radio_P86_01_Si)
        Me.Groupb_P86_01_02.Controls.Add(Me.Radio_P86_01_No)
        Me.Groupb_P86_01_02.Controls.Add(Me.Control_advertencia_P86_01)
        Me.Groupb_P86_01_02.Controls.Add(Me.Label_P86_03)
        Me.Groupb_P86_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P86_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P86_01_02.Name = "Groupb_P86_01_02"
        Me.Groupb_P86_01_02.Size = New System.Drawing.Size(380, 96)
        Me.Groupb_P86_01_02.TabIndex = 166
        Me.Groupb_P86_01_02.TabStop = False
        Me.Groupb_P86_01_02.Text = Nothing
        '
        'Radio_P86_01_Si
        '
        Me.Radio_P86_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_01_Si.Checked = True
        Me.Radio_P86_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_01_Si.Location = New System.Drawing.Point(16, 58)
        Me.Radio_P86_01_Si.Name = "Radio_P86_01_Si"
        Me.Radio_P86_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_01_Si.TabIndex = 0
        Me.Radio_P86_01_Si.TabStop = True
        Me.Radio_P86_01_Si.Tag = "1"
        Me.Radio_P86_01_Si.Text = "Si"
        '
        'Radio_P86_01_No
        '
        Me.Radio_P86_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_01_No.Location = New System.Drawing.Point(16, 74)
        Me.Radio_P86_01_No.Name = "Radio_P86_01_No"
        Me.Radio_P86_01_No.sAdvertencia = "Control_advertencia_P86_01"
        Me.Radio_P86_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_01_No.TabIndex = 1
        Me.Radio_P86_01_No.Tag = "2"
        Me.Radio_P86_01_No.Text = "No"
        '
        'Control_advertencia_P86_01
        '
        Me.Control_advertencia_P86_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P86_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P86_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P86_01.Location = New System.Drawing.Point(352, 70)
        Me.Control_advertencia_P86_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P86_01.Name = "Control_advertencia_P86_01"
        Me.Control_advertencia_P86_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P86_01.TabIndex = 74
        Me.Control_advertencia_P86_01.Visible = False
        '
        'Label_P86_03
        '
        Me.Label_P86_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P86_03.Location = New System.Drawing.Point(8, 12)
        Me.Label_P86_03.Name = "Label_P86_03"
        Me.Label_P86_03.Size = New System.Drawing.Size(356, 44)
        Me.Label_P86_03.TabIndex = 73
        Me.Label_P86_03.Text = "¿Las bajantes se separarán  del resto de los recintos del edificio mediante mu" & _
            "ros que en función de las características de resistencia a fuego sean de clase " & _
            "EI-120? (apartado 2.2.2.2)"
        '
        'Panel_DB_HS2_06
        '
        Me.Panel_DB_HS2_06.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_06.Controls.Add(Me.Lbl_P82_01)
        Me.Panel_DB_HS2_06.Controls.Add(Me.Groupb_P82_01)
        Me.Panel_DB_HS2_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_06.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS2_06.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_06.Name = "Panel_DB_HS2_06"
        Me.Panel_DB_HS2_06.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_06.TabIndex = 497
        '
        'Lbl_P82_01
        '
        Me.Lbl_P82_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P82_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P82_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P82_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P82_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P82_01.Name = "Lbl_P82_01"
        Me.Lbl_P82_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P82_01.TabIndex = 128
        Me.Lbl_P82_01.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residu" & _
            "os"
        Me.Lbl_P82_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P82_01
        '
        Me.Groupb_P82_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P82_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P82_01.Controls.Add(Me.Groupb_P82_01_022)
        Me.Groupb_P82_01.Controls.Add(Me.Groupb_P82_02)
        Me.Groupb_P82_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P82_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P82_01.Name = "Groupb_P82_01"
        Me.Groupb_P82_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P82_01.TabIndex = 139
        Me.Groupb_P82_01.TabStop = False
        Me.Groupb_P82_01.Text = "Instalaciones de traslado por bajantes (artículo 2.2)"
        '
        'Groupb_P82_01_022
        '
        Me.Groupb_P82_01_022.BackColor = System.Drawing.Color.White
        Me.Groupb_P82_01_022.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P82_01_022.Controls.Add(Me.TPanel_P82_04)
        Me.Groupb_P82_01_022.Controls.Add(Me.TPanel_P82_03)
        Me.Groupb_P82_01_022.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P82_01_022.Location = New System.Drawing.Point(4, 232)
        Me.Groupb_P82_01_022.Name = "Groupb_P82_01_022"
        Me.Groupb_P82_01_022.Size = New System.Drawing.Size(801, 220)
        Me.Groupb_P82_01_022.TabIndex = 168
        Me.Groupb_P82_01_022.TabStop = False
        Me.Groupb_P82_01_022.Text = "Condiciones particulares de las bajantes (artículo 2.2.2)"
        '
        'TPanel_P82_04
        '
        Me.TPanel_P82_04.Alto_fijo = 75
        Me.TPanel_P82_04.Ancho_fijo = 379
        Me.TPanel_P82_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P82_04.Controls.Add(Me.Groupb_P82_01_02_02)
        Me.TPanel_P82_04.DATO10 = Nothing
        Me.TPanel_P82_04.DATO11 = Nothing
        Me.TPanel_P82_04.DATO11a = Nothing
        Me.TPanel_P82_04.DATO12 = Nothing
        Me.TPanel_P82_04.DATO3 = Nothing
        Me.TPanel_P82_04.DATO8 = Nothing
        Me.TPanel_P82_04.DATO9 = Nothing
        Me.TPanel_P82_04.Location = New System.Drawing.Point(5, 124)
        Me.TPanel_P82_04.Name = "TPanel_P82_04"
        Me.TPanel_P82_04.Size = New System.Drawing.Size(379, 75)
        Me.TPanel_P82_04.TabIndex = 181
        '
        'Groupb_P82_01_02_02
        '
        Me.Groupb_P82_01_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb_P82_01_02_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_P82_01_02_02.Controls.Add(Me.Radio_P82_04_Si)
        Me.Groupb_P82_01_02_02.Controls.Add(Me.Radio_P82_04_No)
        Me.Groupb_P82_01_02_02.Controls.Add(Me.Control_advertencia_P82_04)
        Me.Groupb_P82_01_02_02.Controls.Add(Me.Lbl_P82_10)
        Me.Groupb_P82_01_02_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P82_01_02_02.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb_P82_01_02_02.Name = "Groupb_P82_01_02_02"
        Me.Groupb_P82_01_02_02.Size = New System.Drawing.Size(380, 84)
        Me.Groupb_P82_01_02_02.TabIndex = 166
        Me.Groupb_P82_01_02_02.TabStop = False
        Me.Groupb_P82_01_02_02.Text = Nothing
        '
        'Radio_P82_04_Si
        '
        Me.Radio_P82_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P82_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P82_04_Si.Checked = True
        Me.Radio_P82_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P82_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P82_04_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P82_04_Si.Name = "Radio_P82_04_Si"
        Me.Radio_P82_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P82_04_Si.TabIndex = 0
        Me.Radio_P82_04_Si.TabStop = True
        Me.Radio_P82_04_Si.Tag = "1"
        Me.Radio_P82_04_Si.Text = "Si"
        '
        'Radio_P82_04_No
        '
        Me.Radio_P82_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P82_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P82_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P82_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P82_04_No.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P82_04_No.Name = "Radio_P82_04_No"
        Me.Radio_P82_04_No.sAdvertencia = "Control_advertencia_P82_04"
        Me.Radio_P82_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P82_04_No.TabIndex = 1
    End Sub
End Class
