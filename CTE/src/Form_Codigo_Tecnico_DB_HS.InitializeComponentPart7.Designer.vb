Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        'IMPORTANTE: Para modificar usar la interface gráfica del diseñador, en caso de usar el editor de código tener en cuenta que en el designer.vb solo se debe incluir el nombre del control (NO se debe poner ningún valor)

        '
        'Groupb42
        '
        Me.Groupb42.Text = "Muros (artículo 2.1)"
        '
        'Groupb43
        '
        Me.Groupb43.BackColor = System.Drawing.Color.White
        Me.Groupb43.BorderColor = System.Drawing.Color.Black
        Me.Groupb43.Controls.Add(Me.Groupb44)
        Me.Groupb43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb43.Location = New System.Drawing.Point(4, 22)
        Me.Groupb43.Name = "Groupb43"
        Me.Groupb43.Size = New System.Drawing.Size(801, 430)
        Me.Groupb43.TabIndex = 142
        Me.Groupb43.TabStop = False
        Me.Groupb43.Text = "Condiciones de los puntos singulares (artículo 2.1.3)"
        '
        'Groupb44
        '
        Me.Groupb44.BorderColor = System.Drawing.Color.Black
        Me.Groupb44.Controls.Add(Me.TPanel_P04_07_02)
        Me.Groupb44.Controls.Add(Me.TPanel_P04_07_01)
        Me.Groupb44.Controls.Add(Me.Groupb48)
        Me.Groupb44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb44.Location = New System.Drawing.Point(4, 22)
        Me.Groupb44.Name = "Groupb44"
        Me.Groupb44.Size = New System.Drawing.Size(792, 404)
        Me.Groupb44.TabIndex = 143
        Me.Groupb44.TabStop = False
        Me.Groupb44.Text = "Juntas (artículo 2.1.3.6)"
        '
        'TPanel_P04_07_02
        '
        Me.TPanel_P04_07_02.Alto_fijo = 261
        Me.TPanel_P04_07_02.Ancho_fijo = 378
        Me.TPanel_P04_07_02.BackColor = System.Drawing.Color.White
        Me.TPanel_P04_07_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_P04_07_02.Controls.Add(Me.Ctrl_imagen_P04_07_01)
        Me.TPanel_P04_07_02.DATO10 = Nothing
        Me.TPanel_P04_07_02.DATO11 = Nothing
        Me.TPanel_P04_07_02.DATO11a = Nothing
        Me.TPanel_P04_07_02.DATO12 = Nothing
        Me.TPanel_P04_07_02.DATO3 = Nothing
        Me.TPanel_P04_07_02.DATO8 = Nothing
        Me.TPanel_P04_07_02.DATO9 = Nothing
        Me.TPanel_P04_07_02.Location = New System.Drawing.Point(5, 138)
        Me.TPanel_P04_07_02.Name = "TPanel_P04_07_02"
        Me.TPanel_P04_07_02.Size = New System.Drawing.Size(378, 261)
        Me.TPanel_P04_07_02.TabIndex = 149
        '
        'Ctrl_imagen_P04_07_01
        '
        Me.Ctrl_imagen_P04_07_01.BordeEstilo = System.Windows.Forms.BorderStyle.None
        Me.Ctrl_imagen_P04_07_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P04_07_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P04_07_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P04_07_01.Location = New System.Drawing.Point(0, 0)
        Me.Ctrl_imagen_P04_07_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P04_07_01.Name = "Ctrl_imagen_P04_07_01"
        Me.Ctrl_imagen_P04_07_01.Size = New System.Drawing.Size(377, 261)
        Me.Ctrl_imagen_P04_07_01.TabIndex = 173
        Me.Ctrl_imagen_P04_07_01.Titulo = "Figura 2.2 Ejemplo de junta estructural"
        Me.Ctrl_imagen_P04_07_01.ToolTip_mensaje = "Pulse para ver la imagen"
        '
        'TPanel_P04_07_01
        '
        Me.TPanel_P04_07_01.Alto_fijo = 371
        Me.TPanel_P04_07_01.Ancho_fijo = 378
        Me.TPanel_P04_07_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P04_07_01.Controls.Add(Me.Groupb79)
        Me.TPanel_P04_07_01.DATO10 = Nothing
        Me.TPanel_P04_07_01.DATO11 = Nothing
        Me.TPanel_P04_07_01.DATO11a = Nothing
        Me.TPanel_P04_07_01.DATO12 = Nothing
        Me.TPanel_P04_07_01.DATO3 = Nothing
        Me.TPanel_P04_07_01.DATO8 = Nothing
        Me.TPanel_P04_07_01.DATO9 = Nothing
        Me.TPanel_P04_07_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P04_07_01.Name = "TPanel_P04_07_01"
        Me.TPanel_P04_07_01.Size = New System.Drawing.Size(378, 371)
        Me.TPanel_P04_07_01.TabIndex = 148
        Me.TPanel_P04_07_01.Visible = False
        '
        'Groupb79
        '
        Me.Groupb79.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb79.BorderColor = System.Drawing.Color.Black
        Me.Groupb79.Controls.Add(Me.Label39)
        Me.Groupb79.Controls.Add(Me.Label40)
        Me.Groupb79.Controls.Add(Me.Label41)
        Me.Groupb79.Controls.Add(Me.Label42)
        Me.Groupb79.Controls.Add(Me.Label33)
        Me.Groupb79.Controls.Add(Me.Label38)
        Me.Groupb79.Controls.Add(Me.Control_advertencia_P04_07_01)
        Me.Groupb79.Controls.Add(Me.Lbl_P23_05)
        Me.Groupb79.Controls.Add(Me.Lbl_P23_08)
        Me.Groupb79.Controls.Add(Me.Lbl_P23_04)
        Me.Groupb79.Controls.Add(Me.Lbl_P23_07)
        Me.Groupb79.Controls.Add(Me.Lbl_P23_03)
        Me.Groupb79.Controls.Add(Me.Lbl_P23_06)
        Me.Groupb79.Controls.Add(Me.Lbl_P23_01)
        Me.Groupb79.Controls.Add(Me.Radio_P04_07_01_Si_01_Si)
        Me.Groupb79.Controls.Add(Me.Radio_P04_07_01_Si_01_No)
        Me.Groupb79.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb79.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb79.Name = "Groupb79"
        Me.Groupb79.Size = New System.Drawing.Size(380, 380)
        Me.Groupb79.TabIndex = 166
        Me.Groupb79.TabStop = False
        Me.Groupb79.Text = Nothing
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(34, 276)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(336, 48)
        Me.Label39.TabIndex = 95
        Me.Label39.Text = "Una banda de terminación de 45 cm de anchura como mínimo centrada en la junta, de" & _
            "l mismo material que la de refuerzo y adherida a la lámina."
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(16, 276)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(18, 16)
        Me.Label40.TabIndex = 94
        Me.Label40.Text = "f)"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(34, 252)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(336, 20)
        Me.Label41.TabIndex = 93
        Me.Label41.Text = "El impermeabilizante del muro hasta el borde de la junta."
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(16, 252)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(18, 16)
        Me.Label42.TabIndex = 92
        Me.Label42.Text = "e)"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(32, 190)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(338, 58)
        Me.Label33.TabIndex = 89
        Me.Label33.Text = "Una banda de refuerzo del mismo material que el impermeabilizante con una armadur" & _
            "a de fibra de poliéster y de una anchura de 30 cm como mínimo centrada en la jun" & _
            "ta."
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(14, 190)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(18, 16)
        Me.Label38.TabIndex = 88
        Me.Label38.Text = "d)"
        '
        'Control_advertencia_P04_07_01
        '
        Me.Control_advertencia_P04_07_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_07_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_07_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_07_01.Location = New System.Drawing.Point(348, 350)
        Me.Control_advertencia_P04_07_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P04_07_01.Name = "Control_advertencia_P04_07_01"
        Me.Control_advertencia_P04_07_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P04_07_01.TabIndex = 87
        Me.Control_advertencia_P04_07_01.Visible = False
        '
        'Lbl_P23_05
        '
        Me.Lbl_P23_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_05.Location = New System.Drawing.Point(30, 140)
        Me.Lbl_P23_05.Name = "Lbl_P23_05"
        Me.Lbl_P23_05.Size = New System.Drawing.Size(334, 46)
        Me.Lbl_P23_05.TabIndex = 79
        Me.Lbl_P23_05.Text = "Pintura de imprimación en la superficie del muro extendida en una anchura de 25 c" & _
            "m como mínimo centrada en la junta."
        '
        'Lbl_P23_08
        '
        Me.Lbl_P23_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_08.Location = New System.Drawing.Point(12, 140)
        Me.Lbl_P23_08.Name = "Lbl_P23_08"
        Me.Lbl_P23_08.Size = New System.Drawing.Size(18, 16)
        Me.Lbl_P23_08.TabIndex = 78
        Me.Lbl_P23_08.Text = "c)"
        '
        'Lbl_P23_04
        '
        Me.Lbl_P23_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_04.Location = New System.Drawing.Point(30, 118)
        Me.Lbl_P23_04.Name = "Lbl_P23_04"
        Me.Lbl_P23_04.Size = New System.Drawing.Size(340, 18)
        Me.Lbl_P23_04.TabIndex = 77
        Me.Lbl_P23_04.Text = "Sellado de la junta con una masilla elástica."
        '
        'Lbl_P23_07
        '
        Me.Lbl_P23_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_07.Location = New System.Drawing.Point(12, 118)
        Me.Lbl_P23_07.Name = "Lbl_P23_07"
        Me.Lbl_P23_07.Size = New System.Drawing.Size(18, 16)
        Me.Lbl_P23_07.TabIndex = 76
        Me.Lbl_P23_07.Text = "b)"
        '
        'Lbl_P23_03
        '
        Me.Lbl_P23_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_03.Location = New System.Drawing.Point(30, 68)
        Me.Lbl_P23_03.Name = "Lbl_P23_03"
        Me.Lbl_P23_03.Size = New System.Drawing.Size(340, 46)
        Me.Lbl_P23_03.TabIndex = 75
        Me.Lbl_P23_03.Text = "Cuando la junta sea estructural, un cordón de relleno compresible y compatible qu" & _
            "ímicamente con la impermeabilización."
        '
        'Lbl_P23_06
        '
        Me.Lbl_P23_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_06.Location = New System.Drawing.Point(12, 68)
        Me.Lbl_P23_06.Name = "Lbl_P23_06"
        Me.Lbl_P23_06.Size = New System.Drawing.Size(18, 16)
        Me.Lbl_P23_06.TabIndex = 74
        Me.Lbl_P23_06.Text = "a)"
        '
        'Lbl_P23_01
        '
        Me.Lbl_P23_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P23_01.Name = "Lbl_P23_01"
        Me.Lbl_P23_01.Size = New System.Drawing.Size(352, 44)
        Me.Lbl_P23_01.TabIndex = 73
        Me.Lbl_P23_01.Text = "¿En las juntas verticales de los muros de hormigón prefabricado o de fábrica impe" & _
            "rmeabilizados con lámina se dispondrán los siguientes elementos?"
        '
        'Radio_P04_07_01_Si_01_Si
        '
        Me.Radio_P04_07_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_07_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_07_01_Si_01_Si.Checked = True
        Me.Radio_P04_07_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_07_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P04_07_01_Si_01_Si.Location = New System.Drawing.Point(16, 340)
        Me.Radio_P04_07_01_Si_01_Si.Name = "Radio_P04_07_01_Si_01_Si"
        Me.Radio_P04_07_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P04_07_01_Si_01_Si.TabIndex = 0
        Me.Radio_P04_07_01_Si_01_Si.TabStop = True
        Me.Radio_P04_07_01_Si_01_Si.Tag = "1"
        Me.Radio_P04_07_01_Si_01_Si.Text = "Si"
        '
        'Radio_P04_07_01_Si_01_No
        '
        Me.Radio_P04_07_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_07_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_07_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_07_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P04_07_01_Si_01_No.Location = New System.Drawing.Point(16, 356)
        Me.Radio_P04_07_01_Si_01_No.Name = "Radio_P04_07_01_Si_01_No"
        Me.Radio_P04_07_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P04_07_01_Si_01_No.TabIndex = 1
        Me.Radio_P04_07_01_Si_01_No.Tag = "2"
        Me.Radio_P04_07_01_Si_01_No.Text = "No"
        '
        'Groupb48
        '
        Me.Groupb48.BorderColor = System.Drawing.Color.Black
        Me.Groupb48.Controls.Add(Me.Label37)
        Me.Groupb48.Controls.Add(Me.Radio_P04_07_01_Si)
        Me.Groupb48.Controls.Add(Me.Radio_P04_07_01_No)
        Me.Groupb48.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb48.Location = New System.Drawing.Point(4, 20)
        Me.Groupb48.Name = "Groupb48"
        Me.Groupb48.Size = New System.Drawing.Size(380, 114)
        Me.Groupb48.TabIndex = 136
        Me.Groupb48.TabStop = False
        Me.Groupb48.Text = Nothing
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(8, 12)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(354, 34)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "¿Existen juntas verticales de los muros de hormigón prefabricado o de fábrica imp" & _
            "ermeabilizados con LÁMINA?"
        '
        'Radio_P04_07_01_Si
        '
        Me.Radio_P04_07_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_07_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_07_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_07_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P04_07_01_Si.Name = "Radio_P04_07_01_Si"
        Me.Radio_P04_07_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_07_01_Si.TabIndex = 3
        Me.Radio_P04_07_01_Si.Tag = "1"
        Me.Radio_P04_07_01_Si.Text = "Si"
        '
        'Radio_P04_07_01_No
        '
        Me.Radio_P04_07_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_07_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_07_01_No.Checked = True
        Me.Radio_P04_07_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_07_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P04_07_01_No.Name = "Radio_P04_07_01_No"
        Me.Radio_P04_07_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_07_01_No.TabIndex = 2
        Me.Radio_P04_07_01_No.TabStop = True
        Me.Radio_P04_07_01_No.Tag = "2"
        Me.Radio_P04_07_01_No.Text = "No"
        '
        'Panel_DB_HS_04_08
        '
        Me.Panel_DB_HS_04_08.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_04_08.Controls.Add(Me.Label35)
        Me.Panel_DB_HS_04_08.Controls.Add(Me.Groupb45)
        Me.Panel_DB_HS_04_08.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_04_08.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_04_08.Name = "Panel_DB_HS_04_08"
        Me.Panel_DB_HS_04_08.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_04_08.TabIndex = 406
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(5, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(807, 40)
        Me.Label35.TabIndex = 128
        Me.Label35.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb45
        '
        Me.Groupb45.BackColor = System.Drawing.Color.White
        Me.Groupb45.BorderColor = System.Drawing.Color.Black
        Me.Groupb45.Controls.Add(Me.Groupb46)
        Me.Groupb45.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb45.Location = New System.Drawing.Point(4, 60)
        Me.Groupb45.Name = "Groupb45"
        Me.Groupb45.Size = New System.Drawing.Size(809, 456)
        Me.Groupb45.TabIndex = 139
        Me.Groupb45.TabStop = False
        Me.Groupb45.Text = "Muros (artículo 2.1)"
        '
        'Groupb46
        '
        Me.Groupb46.BackColor = System.Drawing.Color.White
        Me.Groupb46.BorderColor = System.Drawing.Color.Black
        Me.Groupb46.Controls.Add(Me.Groupb47)
        Me.Groupb46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb46.Location = New System.Drawing.Point(4, 22)
        Me.Groupb46.Name = "Groupb46"
        Me.Groupb46.Size = New System.Drawing.Size(801, 430)
        Me.Groupb46.TabIndex = 142
        Me.Groupb46.TabStop = False
        Me.Groupb46.Text = "Condiciones de los puntos singulares (artículo 2.1.3)"
        '
        'Groupb47
        '
        Me.Groupb47.BorderColor = System.Drawing.Color.Black
        Me.Groupb47.Controls.Add(Me.TPanel_P04_08_01)
        Me.Groupb47.Controls.Add(Me.Groupb50)
        Me.Groupb47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb47.Location = New System.Drawing.Point(4, 22)
        Me.Groupb47.Name = "Groupb47"
        Me.Groupb47.Size = New System.Drawing.Size(792, 404)
        Me.Groupb47.TabIndex = 143
        Me.Groupb47.TabStop = False
        Me.Groupb47.Text = "Juntas (artículo 2.1.3.6)"
        '
        'TPanel_P04_08_01
        '
        Me.TPanel_P04_08_01.Alto_fijo = 287
        Me.TPanel_P04_08_01.Ancho_fijo = 378
        Me.TPanel_P04_08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P04_08_01.Controls.Add(Me.Groupb49)
        Me.TPanel_P04_08_01.DATO10 = Nothing
        Me.TPanel_P04_08_01.DATO11 = Nothing
        Me.TPanel_P04_08_01.DATO11a = Nothing
        Me.TPanel_P04_08_01.DATO12 = Nothing
        Me.TPanel_P04_08_01.DATO3 = Nothing
        Me.TPanel_P04_08_01.DATO8 = Nothing
        Me.TPanel_P04_08_01.DATO9 = Nothing
        Me.TPanel_P04_08_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P04_08_01.Name = "TPanel_P04_08_01"
        Me.TPanel_P04_08_01.Size = New System.Drawing.Size(378, 287)
        Me.TPanel_P04_08_01.TabIndex = 148
        Me.TPanel_P04_08_01.Visible = False
        '
        'Groupb49
        '
        Me.Groupb49.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb49.BorderColor = System.Drawing.Color.Black
        Me.Groupb49.Controls.Add(Me.Label46)
        Me.Groupb49.Controls.Add(Me.Label47)
        Me.Groupb49.Controls.Add(Me.Control_advertencia_P04_08_01)
        Me.Groupb49.Controls.Add(Me.Label48)
        Me.Groupb49.Controls.Add(Me.Label49)
        Me.Groupb49.Controls.Add(Me.Label50)
        Me.Groupb49.Controls.Add(Me.Label51)
        Me.Groupb49.Controls.Add(Me.Label52)
        Me.Groupb49.Controls.Add(Me.Label53)
        Me.Groupb49.Controls.Add(Me.Label54)
        Me.Groupb49.Controls.Add(Me.Radio_P04_08_01_Si_01_Si)
        Me.Groupb49.Controls.Add(Me.Radio_P04_08_01_Si_01_No)
        Me.Groupb49.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb49.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb49.Name = "Groupb49"
        Me.Groupb49.Size = New System.Drawing.Size(380, 296)
        Me.Groupb49.TabIndex = 166
        Me.Groupb49.TabStop = False
        Me.Groupb49.Text = Nothing
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(32, 168)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(330, 80)
        Me.Label46.TabIndex = 89
        Me.Label46.Text = "Una banda de refuerzo de una anchura de 30 cm como mínimo centrada en la junta y " & _
            "del mismo material que el impermeabilizante con una armadura de fibra de poliést" & _
            "er o una banda de lámina impermeable."
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(14, 168)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(18, 16)
        Me.Label47.TabIndex = 88
        Me.Label47.Text = "d)"
        '
        'Control_advertencia_P04_08_01
        '
        Me.Control_advertencia_P04_08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_08_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_08_01.Location = New System.Drawing.Point(350, 266)
        Me.Control_advertencia_P04_08_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P04_08_01.Name = "Control_advertencia_P04_08_01"
        Me.Control_advertencia_P04_08_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P04_08_01.TabIndex = 87
        Me.Control_advertencia_P04_08_01.Visible = False
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(30, 134)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(330, 34)
        Me.Label48.TabIndex = 79
        Me.Label48.Text = "La impermeabilización del muro hasta el borde de la junta."
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(12, 134)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(18, 16)
        Me.Label49.TabIndex = 78
        Me.Label49.Text = "c)"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(30, 114)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(330, 20)
        Me.Label50.TabIndex = 77
        Me.Label50.Text = "Sellado de la junta con una masilla elástica."
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(12, 114)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(18, 16)
        Me.Label51.TabIndex = 76
        Me.Label51.Text = "b)"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(30, 64)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(330, 50)
        Me.Label52.TabIndex = 75
        Me.Label52.Text = "Cuando la junta sea estructural, un cordón de relleno compresible y compatible qu" & _
            "ímicamente con la impermeabilización."
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(12, 64)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(18, 16)
        Me.Label53.TabIndex = 74
        Me.Label53.Text = "a)"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(8, 12)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(352, 50)
        Me.Label54.TabIndex = 73
        Me.Label54.Text = "¿En las juntas verticales de los muros de hormigón prefabricado o de fábrica impe" & _
            "rmeabilizados con lámina se dispondrán los siguientes elementos?"
        '
        'Radio_P04_08_01_Si_01_Si
        '
        Me.Radio_P04_08_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_08_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_08_01_Si_01_Si.Checked = True
        Me.Radio_P04_08_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_08_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P04_08_01_Si_01_Si.Location = New System.Drawing.Point(16, 256)
        Me.Radio_P04_08_01_Si_01_Si.Name = "Radio_P04_08_01_Si_01_Si"
        Me.Radio_P04_08_01_Si_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P04_08_01_Si_01_Si.TabIndex = 0
        Me.Radio_P04_08_01_Si_01_Si.TabStop = True
        Me.Radio_P04_08_01_Si_01_Si.Tag = "1"
        Me.Radio_P04_08_01_Si_01_Si.Text = "Si"
        '
        'Radio_P04_08_01_Si_01_No
        '
        Me.Radio_P04_08_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_08_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_08_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_08_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P04_08_01_Si_01_No.Location = New System.Drawing.Point(16, 272)
        Me.Radio_P04_08_01_Si_01_No.Name = "Radio_P04_08_01_Si_01_No"
        Me.Radio_P04_08_01_Si_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P04_08_01_Si_01_No.TabIndex = 1
        Me.Radio_P04_08_01_Si_01_No.Tag = "2"
        Me.Radio_P04_08_01_Si_01_No.Text = "No"
        '
        'Groupb50
        '
        Me.Groupb50.BorderColor = System.Drawing.Color.Black
        Me.Groupb50.Controls.Add(Me.Label55)
        Me.Groupb50.Controls.Add(Me.Radio_P04_08_01_Si)
        Me.Groupb50.Controls.Add(Me.Radio_P04_08_01_No)
        Me.Groupb50.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb50.Location = New System.Drawing.Point(4, 20)
        Me.Groupb50.Name = "Groupb50"
        Me.Groupb50.Size = New System.Drawing.Size(380, 114)
        Me.Groupb50.TabIndex = 136
        Me.Groupb50.TabStop = False
        Me.Groupb50.Text = Nothing
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(8, 12)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(354, 48)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "¿Existen juntas verticales de los muros de hormigón prefabricado o de fábrica imp" & _
            "ermeabilizados con PRODUCTOS LÍQUIDOS?"
        '
        'Radio_P04_08_01_Si
        '
        Me.Radio_P04_08_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_08_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_08_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_08_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P04_08_01_Si.Name = "Radio_P04_08_01_Si"
        Me.Radio_P04_08_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_08_01_Si.TabIndex = 3
        Me.Radio_P04_08_01_Si.Tag = "1"
        Me.Radio_P04_08_01_Si.Text = "Si"
        '
        'Radio_P04_08_01_No
        '
        Me.Radio_P04_08_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_08_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_08_01_No.Checked = True
        Me.Radio_P04_08_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_08_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P04_08_01_No.Name = "Radio_P04_08_01_No"
        Me.Radio_P04_08_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_08_01_No.TabIndex = 2
        Me.Radio_P04_08_01_No.TabStop = True
        Me.Radio_P04_08_01_No.Tag = "2"
        Me.Radio_P04_08_01_No.Text = "No"
        '
        'Panel_DB_HS_05_01
        '
        Me.Panel_DB_HS_05_01.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_05_01.Controls.Add(Me.Label36)
        Me.Panel_DB_HS_05_01.Controls.Add(Me.Groupb51)
        Me.Panel_DB_HS_05_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_05_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_05_01.Name = "Panel_DB_HS_05_01"
        Me.Panel_DB_HS_05_01.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_05_01.TabIndex = 407
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(5, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(807, 40)
        Me.Label36.TabIndex = 128
        Me.Label36.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb51
        '
        Me.Groupb51.BackColor = System.Drawing.Color.White
        Me.Groupb51.BorderColor = System.Drawing.Color.Black
        Me.Groupb51.Controls.Add(Me.Groupb52)
        Me.Groupb51.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb51.Location = New System.Drawing.Point(4, 60)
        Me.Groupb51.Name = "Groupb51"
        Me.Groupb51.Size = New System.Drawing.Size(809, 456)
        Me.Groupb51.TabIndex = 139
        Me.Groupb51.TabStop = False
        Me.Groupb51.Text = "Suelos (artículo 2.2)"
        '
        'Groupb52
        '
        Me.Groupb52.BackColor = System.Drawing.Color.White
        Me.Groupb52.BorderColor = System.Drawing.Color.Black
        Me.Groupb52.Controls.Add(Me.Groupb55)
        Me.Groupb52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb52.Location = New System.Drawing.Point(4, 22)
        Me.Groupb52.Name = "Groupb52"
        Me.Groupb52.Size = New System.Drawing.Size(801, 430)
        Me.Groupb52.TabIndex = 142
        Me.Groupb52.TabStop = False
        Me.Groupb52.Text = "Condiciones de los puntos singulares (artículo 2.2.3)"
        '
        'Groupb55
        '
        Me.Groupb55.BorderColor = System.Drawing.Color.Black
        Me.Groupb55.Controls.Add(Me.Control_advertencia_P05_01_01)
        Me.Groupb55.Controls.Add(Me.Label66)
        Me.Groupb55.Controls.Add(Me.Radio_P05_01_01_Si)
        Me.Groupb55.Controls.Add(Me.Radio_P05_01_01_No)
        Me.Groupb55.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb55.Location = New System.Drawing.Point(4, 20)
        Me.Groupb55.Name = "Groupb55"
        Me.Groupb55.Size = New System.Drawing.Size(380, 114)
        Me.Groupb55.TabIndex = 136
        Me.Groupb55.TabStop = False
        Me.Groupb55.Text = Nothing
        '
        'Control_advertencia_P05_01_01
        '
        Me.Control_advertencia_P05_01_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P05_01_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P05_01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P05_01_01.Location = New System.Drawing.Point(350, 84)
        Me.Control_advertencia_P05_01_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P05_01_01.Name = "Control_advertencia_P05_01_01"
        Me.Control_advertencia_P05_01_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P05_01_01.TabIndex = 88
        Me.Control_advertencia_P05_01_01.Visible = False
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(8, 12)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(354, 60)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "¿Se respetan las condiciones de disposición de bandas de refuerzo y de terminació" & _
            "n, las de continuidad o discontinuidad, así como cualquier otra que afecte al di" & _
            "seño, relativas al sistema de impermeabilización que se emplee?"
        '
        'Radio_P05_01_01_Si
        '
        Me.Radio_P05_01_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_01_Si.Checked = True
        Me.Radio_P05_01_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P05_01_01_Si.Name = "Radio_P05_01_01_Si"
        Me.Radio_P05_01_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_01_01_Si.TabIndex = 3
        Me.Radio_P05_01_01_Si.TabStop = True
        Me.Radio_P05_01_01_Si.Tag = "1"
        Me.Radio_P05_01_01_Si.Text = "Si"
        '
        'Radio_P05_01_01_No
        '
        Me.Radio_P05_01_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P05_01_01_No.Name = "Radio_P05_01_01_No"
        Me.Radio_P05_01_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_01_01_No.TabIndex = 2
        Me.Radio_P05_01_01_No.Tag = "2"
        Me.Radio_P05_01_01_No.Text = "No"
        '
        'Panel_DB_HS_05_02
        '
        Me.Panel_DB_HS_05_02.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_05_02.Controls.Add(Me.Label45)
        Me.Panel_DB_HS_05_02.Controls.Add(Me.Groupb58)
        Me.Panel_DB_HS_05_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_05_02.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_05_02.Name = "Panel_DB_HS_05_02"
        Me.Panel_DB_HS_05_02.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_05_02.TabIndex = 408
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(5, 8)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(807, 40)
        Me.Label45.TabIndex = 128
        Me.Label45.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
