Partial Public Class Form_Codigo_Tecnico_DB_HS_S2
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S2))
        '
        'Control_advertencia_P13_02
        '
        Me.Control_advertencia_P13_02.Location = New System.Drawing.Point(352, 222)
        Me.Control_advertencia_P13_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P13_02.Name = "Control_advertencia_P13_02"
        Me.Control_advertencia_P13_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P13_02.TabIndex = 74
        Me.Control_advertencia_P13_02.Visible = False
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(8, 12)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(342, 30)
        Me.Label41.TabIndex = 73
        Me.Label41.Text = "¿Las estaciones de carga se situará en un recinto que tenga las siguientes caract" & _
            "erísticas? (apartado 2.2.4.2)"
        '
        'TPanel_P13_01
        '
        Me.TPanel_P13_01.Alto_fijo = 121
        Me.TPanel_P13_01.Ancho_fijo = 379
        Me.TPanel_P13_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_01.Controls.Add(Me.Groupb31)
        Me.TPanel_P13_01.DATO10 = Nothing
        Me.TPanel_P13_01.DATO11 = Nothing
        Me.TPanel_P13_01.DATO11a = Nothing
        Me.TPanel_P13_01.DATO12 = Nothing
        Me.TPanel_P13_01.DATO3 = Nothing
        Me.TPanel_P13_01.DATO8 = Nothing
        Me.TPanel_P13_01.DATO9 = Nothing
        Me.TPanel_P13_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P13_01.Name = "TPanel_P13_01"
        Me.TPanel_P13_01.Size = New System.Drawing.Size(379, 121)
        Me.TPanel_P13_01.TabIndex = 179
        '
        'Groupb31
        '
        Me.Groupb31.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb31.Controls.Add(Me.Control_informacion_P13_01)
        Me.Groupb31.Controls.Add(Me.Radio_P13_01_Si)
        Me.Groupb31.Controls.Add(Me.Radio_P13_01_No)
        Me.Groupb31.Controls.Add(Me.Control_advertencia_P13_01)
        Me.Groupb31.Controls.Add(Me.Label44)
        Me.Groupb31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb31.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb31.Name = "Groupb31"
        Me.Groupb31.Size = New System.Drawing.Size(380, 130)
        Me.Groupb31.TabIndex = 166
        Me.Groupb31.TabStop = False
        Me.Groupb31.Text = Nothing
        '
        'Control_informacion_P13_01
        '
        Me.Control_informacion_P13_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P13_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P13_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P13_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P13_01.Name = "Control_informacion_P13_01"
        Me.Control_informacion_P13_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P13_01.TabIndex = 176
        '
        'Radio_P13_01_Si
        '
        Me.Radio_P13_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Si.Checked = True
        Me.Radio_P13_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P13_01_Si.Name = "Radio_P13_01_Si"
        Me.Radio_P13_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_01_Si.TabIndex = 0
        Me.Radio_P13_01_Si.TabStop = True
        Me.Radio_P13_01_Si.Tag = "1"
        Me.Radio_P13_01_Si.Text = "Si"
        '
        'Radio_P13_01_No
        '
        Me.Radio_P13_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P13_01_No.Name = "Radio_P13_01_No"
        Me.Radio_P13_01_No.sAdvertencia = "Control_advertencia_P13_01"
        Me.Radio_P13_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_01_No.TabIndex = 1
        Me.Radio_P13_01_No.Tag = "2"
        Me.Radio_P13_01_No.Text = "No"
        '
        'Control_advertencia_P13_01
        '
        Me.Control_advertencia_P13_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P13_01.Location = New System.Drawing.Point(352, 102)
        Me.Control_advertencia_P13_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P13_01.Name = "Control_advertencia_P13_01"
        Me.Control_advertencia_P13_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P13_01.TabIndex = 74
        Me.Control_advertencia_P13_01.Visible = False
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(8, 12)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(338, 74)
        Me.Label44.TabIndex = 73
        Me.Label44.Text = "¿La estación de carga dispondrá de un tramo vertical de 2,5 m de bajante para alm" & _
            "acenamiento de los residuos, una válvula de residuos situada en el extremo infer" & _
            "ior del tramo vertical y una válvula de aire situada a la misma altura que la vá" & _
            "lvula de residuos? (apartado 2.2.4.1)"
        '
        'Panel_DB_HS2_14
        '
        Me.Panel_DB_HS2_14.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_14.Controls.Add(Me.Label48)
        Me.Panel_DB_HS2_14.Controls.Add(Me.Groupb28)
        Me.Panel_DB_HS2_14.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_14.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_14.Name = "Panel_DB_HS2_14"
        Me.Panel_DB_HS2_14.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_14.TabIndex = 511
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(5, 8)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(807, 40)
        Me.Label48.TabIndex = 128
        Me.Label48.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residuos" & _
            ""
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb28
        '
        Me.Groupb28.BackColor = System.Drawing.Color.White
        Me.Groupb28.BorderColor = System.Drawing.Color.Black
        Me.Groupb28.Controls.Add(Me.Ctrl_imagen_P24_01)
        Me.Groupb28.Controls.Add(Me.TPanel_P14_02)
        Me.Groupb28.Controls.Add(Me.Groupb29)
        Me.Groupb28.Controls.Add(Me.TPanel_P14_01)
        Me.Groupb28.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb28.Location = New System.Drawing.Point(4, 60)
        Me.Groupb28.Name = "Groupb28"
        Me.Groupb28.Size = New System.Drawing.Size(809, 456)
        Me.Groupb28.TabIndex = 139
        Me.Groupb28.TabStop = False
        Me.Groupb28.Text = "Espacios de almacenamiento inmediato en las viviendas (artículo 2.3)"
        '
        'Ctrl_imagen_P24_01
        '
        Me.Ctrl_imagen_P24_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P24_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P24_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P24_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P24_01.Location = New System.Drawing.Point(8, 124)
        Me.Ctrl_imagen_P24_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P24_01.Name = "Ctrl_imagen_P24_01"
        Me.Ctrl_imagen_P24_01.Size = New System.Drawing.Size(378, 324)
        Me.Ctrl_imagen_P24_01.TabIndex = 190
        Me.Ctrl_imagen_P24_01.Titulo = "Tabla A.3 Fracciones y componentes principales de los residuos ordinarios"
        Me.Ctrl_imagen_P24_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'TPanel_P14_02
        '
        Me.TPanel_P14_02.Alto_fijo = 91
        Me.TPanel_P14_02.Ancho_fijo = 378
        Me.TPanel_P14_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P14_02.Controls.Add(Me.Groupb33)
        Me.TPanel_P14_02.DATO10 = Nothing
        Me.TPanel_P14_02.DATO11 = Nothing
        Me.TPanel_P14_02.DATO11a = Nothing
        Me.TPanel_P14_02.DATO12 = Nothing
        Me.TPanel_P14_02.DATO3 = Nothing
        Me.TPanel_P14_02.DATO8 = Nothing
        Me.TPanel_P14_02.DATO9 = Nothing
        Me.TPanel_P14_02.Location = New System.Drawing.Point(422, 28)
        Me.TPanel_P14_02.Name = "TPanel_P14_02"
        Me.TPanel_P14_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P14_02.TabIndex = 189
        Me.TPanel_P14_02.Visible = False
        '
        'Groupb33
        '
        Me.Groupb33.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb33.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb33.Controls.Add(Me.Control_informacion_P14_04)
        Me.Groupb33.Controls.Add(Me.Radio_P14_01_No_01_Si)
        Me.Groupb33.Controls.Add(Me.Radio_P14_01_No_01_No)
        Me.Groupb33.Controls.Add(Me.Control_advertencia_P14_03)
        Me.Groupb33.Controls.Add(Me.Label51)
        Me.Groupb33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb33.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb33.Name = "Groupb33"
        Me.Groupb33.Size = New System.Drawing.Size(380, 100)
        Me.Groupb33.TabIndex = 166
        Me.Groupb33.TabStop = False
        Me.Groupb33.Text = Nothing
        '
        'Control_informacion_P14_04
        '
        Me.Control_informacion_P14_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P14_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P14_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P14_04.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P14_04.Name = "Control_informacion_P14_04"
        Me.Control_informacion_P14_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P14_04.TabIndex = 175
        '
        'Radio_P14_01_No_01_Si
        '
        Me.Radio_P14_01_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_No_01_Si.Checked = True
        Me.Radio_P14_01_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_No_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_No_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P14_01_No_01_Si.Name = "Radio_P14_01_No_01_Si"
        Me.Radio_P14_01_No_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_No_01_Si.TabIndex = 0
        Me.Radio_P14_01_No_01_Si.TabStop = True
        Me.Radio_P14_01_No_01_Si.Tag = "1"
        Me.Radio_P14_01_No_01_Si.Text = "Si"
        '
        'Radio_P14_01_No_01_No
        '
        Me.Radio_P14_01_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_No_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_No_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P14_01_No_01_No.Name = "Radio_P14_01_No_01_No"
        Me.Radio_P14_01_No_01_No.sAdvertencia = "Control_advertencia_P14_03"
        Me.Radio_P14_01_No_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_No_01_No.TabIndex = 1
        Me.Radio_P14_01_No_01_No.Tag = "2"
        Me.Radio_P14_01_No_01_No.Text = "No"
        '
        'Control_advertencia_P14_03
        '
        Me.Control_advertencia_P14_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P14_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P14_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P14_03.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P14_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P14_03.Name = "Control_advertencia_P14_03"
        Me.Control_advertencia_P14_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P14_03.TabIndex = 74
        Me.Control_advertencia_P14_03.Visible = False
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(8, 12)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(342, 44)
        Me.Label51.TabIndex = 73
        Me.Label51.Text = "¿Se dispondrán en cada vivienda espacios para almacenar cada una de las cinco fra" & _
            "cciones de los residuos ordinarios generados en ella? (apartado 2.3.1)"
        '
        'Groupb29
        '
        Me.Groupb29.BackColor = System.Drawing.Color.White
        Me.Groupb29.BorderColor = System.Drawing.Color.Black
        Me.Groupb29.Controls.Add(Me.Radio_P14_01_Si)
        Me.Groupb29.Controls.Add(Me.Radio_P14_01_No)
        Me.Groupb29.Controls.Add(Me.Label49)
        Me.Groupb29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb29.Location = New System.Drawing.Point(7, 20)
        Me.Groupb29.Name = "Groupb29"
        Me.Groupb29.Size = New System.Drawing.Size(380, 100)
        Me.Groupb29.TabIndex = 166
        Me.Groupb29.TabStop = False
        Me.Groupb29.Text = Nothing
        '
        'Radio_P14_01_Si
        '
        Me.Radio_P14_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si.Checked = True
        Me.Radio_P14_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_Si.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P14_01_Si.Name = "Radio_P14_01_Si"
        Me.Radio_P14_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_Si.sPanel = "TPanel_P14_01"
        Me.Radio_P14_01_Si.TabIndex = 0
        Me.Radio_P14_01_Si.TabStop = True
        Me.Radio_P14_01_Si.Tag = "1"
        Me.Radio_P14_01_Si.Text = "Si"
        '
        'Radio_P14_01_No
        '
        Me.Radio_P14_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_No.Location = New System.Drawing.Point(16, 78)
        Me.Radio_P14_01_No.Name = "Radio_P14_01_No"
        Me.Radio_P14_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_No.sPanel = "TPanel_P14_02"
        Me.Radio_P14_01_No.TabIndex = 1
        Me.Radio_P14_01_No.Tag = "2"
        Me.Radio_P14_01_No.Text = "No"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(8, 12)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(342, 30)
        Me.Label49.TabIndex = 73
        Me.Label49.Text = "¿Se trata de viviendas aisladas o agrupadas horizontalmente?"
        '
        'TPanel_P14_01
        '
        Me.TPanel_P14_01.Alto_fijo = 287
        Me.TPanel_P14_01.Ancho_fijo = 378
        Me.TPanel_P14_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P14_01.Controls.Add(Me.Groupb375)
        Me.TPanel_P14_01.DATO10 = Nothing
        Me.TPanel_P14_01.DATO11 = Nothing
        Me.TPanel_P14_01.DATO11a = Nothing
        Me.TPanel_P14_01.DATO12 = Nothing
        Me.TPanel_P14_01.DATO3 = Nothing
        Me.TPanel_P14_01.DATO8 = Nothing
        Me.TPanel_P14_01.DATO9 = Nothing
        Me.TPanel_P14_01.Location = New System.Drawing.Point(422, 28)
        Me.TPanel_P14_01.Name = "TPanel_P14_01"
        Me.TPanel_P14_01.Size = New System.Drawing.Size(378, 287)
        Me.TPanel_P14_01.TabIndex = 188
        '
        'Groupb375
        '
        Me.Groupb375.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb375.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb375.Controls.Add(Me.Control_informacion_P14_01)
        Me.Groupb375.Controls.Add(Me.TPanel_P14_01_02)
        Me.Groupb375.Controls.Add(Me.TPanel_P14_01_01)
        Me.Groupb375.Controls.Add(Me.Radio_P14_01_Si_01_Si)
        Me.Groupb375.Controls.Add(Me.Radio_P14_01_Si_01_No)
        Me.Groupb375.Controls.Add(Me.Label372)
        Me.Groupb375.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb375.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb375.Name = "Groupb375"
        Me.Groupb375.Size = New System.Drawing.Size(380, 296)
        Me.Groupb375.TabIndex = 166
        Me.Groupb375.TabStop = False
        Me.Groupb375.Text = Nothing
        '
        'Control_informacion_P14_01
        '
        Me.Control_informacion_P14_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P14_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P14_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P14_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P14_01.Name = "Control_informacion_P14_01"
        Me.Control_informacion_P14_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P14_01.TabIndex = 173
        '
        'TPanel_P14_01_02
        '
        Me.TPanel_P14_01_02.Alto_fijo = 91
        Me.TPanel_P14_01_02.Ancho_fijo = 358
        Me.TPanel_P14_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P14_01_02.Controls.Add(Me.Groupb32)
        Me.TPanel_P14_01_02.DATO10 = Nothing
        Me.TPanel_P14_01_02.DATO11 = Nothing
        Me.TPanel_P14_01_02.DATO11a = Nothing
        Me.TPanel_P14_01_02.DATO12 = Nothing
        Me.TPanel_P14_01_02.DATO3 = Nothing
        Me.TPanel_P14_01_02.DATO8 = Nothing
        Me.TPanel_P14_01_02.DATO9 = Nothing
        Me.TPanel_P14_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P14_01_02.Location = New System.Drawing.Point(18, 200)
        Me.TPanel_P14_01_02.Name = "TPanel_P14_01_02"
        Me.TPanel_P14_01_02.Size = New System.Drawing.Size(358, 91)
        Me.TPanel_P14_01_02.TabIndex = 172
        Me.TPanel_P14_01_02.Visible = False
        '
        'Groupb32
        '
        Me.Groupb32.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb32.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb32.Controls.Add(Me.Control_informacion_P14_03)
        Me.Groupb32.Controls.Add(Me.Control_advertencia_P14_02)
        Me.Groupb32.Controls.Add(Me.Label50)
        Me.Groupb32.Controls.Add(Me.Radio_P14_01_Si_01_No_01_Si)
        Me.Groupb32.Controls.Add(Me.Radio_P14_01_Si_01_No_01_No)
        Me.Groupb32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb32.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb32.Name = "Groupb32"
        Me.Groupb32.Size = New System.Drawing.Size(360, 100)
        Me.Groupb32.TabIndex = 166
        Me.Groupb32.TabStop = False
        Me.Groupb32.Text = Nothing
        '
        'Control_informacion_P14_03
        '
        Me.Control_informacion_P14_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P14_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P14_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P14_03.Location = New System.Drawing.Point(330, 12)
        Me.Control_informacion_P14_03.Name = "Control_informacion_P14_03"
        Me.Control_informacion_P14_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P14_03.TabIndex = 174
        '
        'Control_advertencia_P14_02
        '
        Me.Control_advertencia_P14_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P14_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P14_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P14_02.Location = New System.Drawing.Point(332, 72)
        Me.Control_advertencia_P14_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P14_02.Name = "Control_advertencia_P14_02"
        Me.Control_advertencia_P14_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P14_02.TabIndex = 75
        Me.Control_advertencia_P14_02.Visible = False
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(8, 12)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(328, 44)
        Me.Label50.TabIndex = 73
        Me.Label50.Text = "¿Se dispondrán en cada vivienda espacios para almacenar cada una de las cinco fra" & _
            "cciones de los residuos ordinarios generados en ella? (apartado 2.3.1)"
        '
        'Radio_P14_01_Si_01_No_01_Si
        '
        Me.Radio_P14_01_Si_01_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_No_01_Si.Checked = True
        Me.Radio_P14_01_Si_01_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_No_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_Si_01_No_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P14_01_Si_01_No_01_Si.Name = "Radio_P14_01_Si_01_No_01_Si"
        Me.Radio_P14_01_Si_01_No_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_Si_01_No_01_Si.TabIndex = 0
        Me.Radio_P14_01_Si_01_No_01_Si.TabStop = True
        Me.Radio_P14_01_Si_01_No_01_Si.Tag = "1"
        Me.Radio_P14_01_Si_01_No_01_Si.Text = "Si"
        '
        'Radio_P14_01_Si_01_No_01_No
        '
        Me.Radio_P14_01_Si_01_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_No_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_Si_01_No_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P14_01_Si_01_No_01_No.Name = "Radio_P14_01_Si_01_No_01_No"
        Me.Radio_P14_01_Si_01_No_01_No.sAdvertencia = "Control_advertencia_P14_02"
        Me.Radio_P14_01_Si_01_No_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_Si_01_No_01_No.TabIndex = 1
        Me.Radio_P14_01_Si_01_No_01_No.Tag = "2"
        Me.Radio_P14_01_Si_01_No_01_No.Text = "No"
        '
        'TPanel_P14_01_01
        '
        Me.TPanel_P14_01_01.Alto_fijo = 91
        Me.TPanel_P14_01_01.Ancho_fijo = 358
        Me.TPanel_P14_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P14_01_01.Controls.Add(Me.Groupb376)
        Me.TPanel_P14_01_01.DATO10 = Nothing
        Me.TPanel_P14_01_01.DATO11 = Nothing
        Me.TPanel_P14_01_01.DATO11a = Nothing
        Me.TPanel_P14_01_01.DATO12 = Nothing
        Me.TPanel_P14_01_01.DATO3 = Nothing
        Me.TPanel_P14_01_01.DATO8 = Nothing
        Me.TPanel_P14_01_01.DATO9 = Nothing
        Me.TPanel_P14_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P14_01_01.Location = New System.Drawing.Point(18, 82)
        Me.TPanel_P14_01_01.Name = "TPanel_P14_01_01"
        Me.TPanel_P14_01_01.Size = New System.Drawing.Size(358, 91)
        Me.TPanel_P14_01_01.TabIndex = 171
        '
        'Groupb376
        '
        Me.Groupb376.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb376.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb376.Controls.Add(Me.Control_informacion_P14_02)
        Me.Groupb376.Controls.Add(Me.Control_advertencia_P14_01)
        Me.Groupb376.Controls.Add(Me.Label371)
        Me.Groupb376.Controls.Add(Me.Radio_P14_01_Si_01_Si_01_Si)
        Me.Groupb376.Controls.Add(Me.Radio_P14_01_Si_01_Si_01_No)
        Me.Groupb376.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb376.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb376.Name = "Groupb376"
        Me.Groupb376.Size = New System.Drawing.Size(360, 100)
        Me.Groupb376.TabIndex = 166
        Me.Groupb376.TabStop = False
        Me.Groupb376.Text = Nothing
        '
        'Control_informacion_P14_02
        '
        Me.Control_informacion_P14_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P14_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P14_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P14_02.Location = New System.Drawing.Point(330, 12)
        Me.Control_informacion_P14_02.Name = "Control_informacion_P14_02"
        Me.Control_informacion_P14_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P14_02.TabIndex = 174
        '
        'Control_advertencia_P14_01
        '
        Me.Control_advertencia_P14_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P14_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P14_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P14_01.Location = New System.Drawing.Point(332, 72)
        Me.Control_advertencia_P14_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P14_01.Name = "Control_advertencia_P14_01"
        Me.Control_advertencia_P14_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P14_01.TabIndex = 75
        Me.Control_advertencia_P14_01.Visible = False
        '
        'Label371
        '
        Me.Label371.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(8, 12)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(328, 44)
        Me.Label371.TabIndex = 73
        Me.Label371.Text = "¿Se dispondrán en cada vivienda espacios para almacenar el resto de las cinco fra" & _
            "cciones de los residuos ordinarios generados en ella? (apartado 2.3.2)"
        '
        'Radio_P14_01_Si_01_Si_01_Si
        '
        Me.Radio_P14_01_Si_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_Si_01_Si.Checked = True
        Me.Radio_P14_01_Si_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_Si_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P14_01_Si_01_Si_01_Si.Name = "Radio_P14_01_Si_01_Si_01_Si"
        Me.Radio_P14_01_Si_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_Si_01_Si_01_Si.TabIndex = 0
        Me.Radio_P14_01_Si_01_Si_01_Si.TabStop = True
        Me.Radio_P14_01_Si_01_Si_01_Si.Tag = "1"
        Me.Radio_P14_01_Si_01_Si_01_Si.Text = "Si"
        '
        'Radio_P14_01_Si_01_Si_01_No
        '
        Me.Radio_P14_01_Si_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_Si_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P14_01_Si_01_Si_01_No.Name = "Radio_P14_01_Si_01_Si_01_No"
        Me.Radio_P14_01_Si_01_Si_01_No.sAdvertencia = "Control_advertencia_P14_01"
        Me.Radio_P14_01_Si_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_Si_01_Si_01_No.TabIndex = 1
        Me.Radio_P14_01_Si_01_Si_01_No.Tag = "2"
        Me.Radio_P14_01_Si_01_Si_01_No.Text = "No"
        '
        'Radio_P14_01_Si_01_Si
        '
        Me.Radio_P14_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_Si.Checked = True
        Me.Radio_P14_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P14_01_Si_01_Si.Name = "Radio_P14_01_Si_01_Si"
        Me.Radio_P14_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_Si_01_Si.sPanel = "TPanel_P14_01_01"
        Me.Radio_P14_01_Si_01_Si.TabIndex = 0
        Me.Radio_P14_01_Si_01_Si.TabStop = True
        Me.Radio_P14_01_Si_01_Si.Tag = "1"
        Me.Radio_P14_01_Si_01_Si.Text = "Si"
        '
        'Radio_P14_01_Si_01_No
        '
        Me.Radio_P14_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_Si_01_No.Location = New System.Drawing.Point(16, 178)
        Me.Radio_P14_01_Si_01_No.Name = "Radio_P14_01_Si_01_No"
        Me.Radio_P14_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_Si_01_No.sPanel = "TPanel_P14_01_02"
        Me.Radio_P14_01_Si_01_No.TabIndex = 1
        Me.Radio_P14_01_Si_01_No.Tag = "2"
        Me.Radio_P14_01_Si_01_No.Text = "No"
        '
        'Label372
        '
        Me.Label372.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.Location = New System.Drawing.Point(8, 12)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(342, 44)
        Me.Label372.TabIndex = 73
        Me.Label372.Text = "¿Para las fracciones de papel / cartón y vidrio, se utilizará como espacio de alm" & _
            "acenamiento inmediato el almacén de contenedores de edificio?  (apartado 2.3.2)"
        '
        'Panel_DB_HS2_16
        '
        Me.Panel_DB_HS2_16.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_16.Controls.Add(Me.Label52)
        Me.Panel_DB_HS2_16.Controls.Add(Me.Groupb34)
        Me.Panel_DB_HS2_16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_16.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_16.Name = "Panel_DB_HS2_16"
        Me.Panel_DB_HS2_16.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_16.TabIndex = 512
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(5, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(807, 40)
        Me.Label52.TabIndex = 128
        Me.Label52.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residuos" & _
            ""
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb34
        '
        Me.Groupb34.BackColor = System.Drawing.Color.White
        Me.Groupb34.BorderColor = System.Drawing.Color.Black
        Me.Groupb34.Controls.Add(Me.Groupb39)
        Me.Groupb34.Controls.Add(Me.Groupb35)
        Me.Groupb34.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb34.Location = New System.Drawing.Point(4, 60)
        Me.Groupb34.Name = "Groupb34"
        Me.Groupb34.Size = New System.Drawing.Size(809, 456)
        Me.Groupb34.TabIndex = 139
        Me.Groupb34.TabStop = False
        Me.Groupb34.Text = "Espacios de almacenamiento inmediato en las viviendas (artículo 2.3)"
        '
        'Groupb39
        '
        Me.Groupb39.BackColor = System.Drawing.Color.White
        Me.Groupb39.BorderColor = System.Drawing.Color.Black
        Me.Groupb39.Controls.Add(Me.Radio_P16_01_Si)
        Me.Groupb39.Controls.Add(Me.Radio_P16_01_No)
        Me.Groupb39.Controls.Add(Me.Label57)
        Me.Groupb39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb39.Location = New System.Drawing.Point(7, 20)
        Me.Groupb39.Name = "Groupb39"
        Me.Groupb39.Size = New System.Drawing.Size(380, 130)
        Me.Groupb39.TabIndex = 166
        Me.Groupb39.TabStop = False
        Me.Groupb39.Text = Nothing
        '
        'Radio_P16_01_Si
        '
        Me.Radio_P16_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_01_Si.Checked = True
        Me.Radio_P16_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P16_01_Si.Name = "Radio_P16_01_Si"
        Me.Radio_P16_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_01_Si.sPanel = "TPanel_P14_01"
        Me.Radio_P16_01_Si.TabIndex = 0
        Me.Radio_P16_01_Si.TabStop = True
        Me.Radio_P16_01_Si.Tag = "1"
        Me.Radio_P16_01_Si.Text = "Si"
        '
        'Radio_P16_01_No
        '
        Me.Radio_P16_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P16_01_No.Name = "Radio_P16_01_No"
        Me.Radio_P16_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_01_No.sPanel = "TPanel_P14_02"
        Me.Radio_P16_01_No.TabIndex = 1
        Me.Radio_P16_01_No.Tag = "2"
        Me.Radio_P16_01_No.Text = "No"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(8, 12)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(342, 74)
        Me.Label57.TabIndex = 73
        Me.Label57.Text = "¿Los espacios de almacenamiento se dispondrán de tal forma que el acceso a ellos " & _
            "pueda realizarse sin que haya necesidad de recurrir a elementos auxiliares y que " & _
            "el punto más alto esté situado a una altura no mayor que 1,20 m por encima del n" & _
            "ivel del suelo? (apartado 2.3.6)"
        '
        'Groupb35
        '
        Me.Groupb35.BackColor = System.Drawing.Color.White
        Me.Groupb35.BorderColor = System.Drawing.Color.Black
        Me.Groupb35.Controls.Add(Me.Radio_P16_02_Si)
        Me.Groupb35.Controls.Add(Me.Radio_P16_02_No)
        Me.Groupb35.Controls.Add(Me.Label53)
        Me.Groupb35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb35.Location = New System.Drawing.Point(7, 148)
        Me.Groupb35.Name = "Groupb35"
        Me.Groupb35.Size = New System.Drawing.Size(380, 116)
        Me.Groupb35.TabIndex = 167
        Me.Groupb35.TabStop = False
        Me.Groupb35.Text = Nothing
        '
        'Radio_P16_02_Si
        '
        Me.Radio_P16_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_02_Si.Checked = True
        Me.Radio_P16_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
