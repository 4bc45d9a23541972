Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        '
        'Control_informacion_P06_03_03
        '
        Me.Control_informacion_P06_03_03.Location = New System.Drawing.Point(330, 14)
        Me.Control_informacion_P06_03_03.Name = "Control_informacion_P06_03_03"
        Me.Control_informacion_P06_03_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_03_03.TabIndex = 154
        '
        'Control_advertencia_P06_03_02
        '
        Me.Control_advertencia_P06_03_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_03_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_03_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_03_02.Location = New System.Drawing.Point(330, 112)
        Me.Control_advertencia_P06_03_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_03_02.Name = "Control_advertencia_P06_03_02"
        Me.Control_advertencia_P06_03_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_03_02.TabIndex = 87
        Me.Control_advertencia_P06_03_02.Visible = False
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(8, 12)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(324, 88)
        Me.Label78.TabIndex = 73
        Me.Label78.Text = "¿En fachadas enfoscadas con chapas metálicas en las juntas de dilatación se dispon" & _
            "drán las mismas de tal forma que éstas cubran a ambos lados de la junta una band" & _
            "a de muro de 5 cm como mínimo y cada chapa debe fijarse mecánicamente en dicha b" & _
            "anda y sellarse su extremo correspondiente (Véase la figura 2.6 en la info)?"
        '
        'Radio_P06_03_01_Si_02_Si_01_Si
        '
        Me.Radio_P06_03_01_Si_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_03_01_Si_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_03_01_Si_02_Si_01_Si.Checked = True
        Me.Radio_P06_03_01_Si_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_03_01_Si_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_03_01_Si_02_Si_01_Si.Location = New System.Drawing.Point(16, 102)
        Me.Radio_P06_03_01_Si_02_Si_01_Si.Name = "Radio_P06_03_01_Si_02_Si_01_Si"
        Me.Radio_P06_03_01_Si_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_03_01_Si_02_Si_01_Si.TabIndex = 0
        Me.Radio_P06_03_01_Si_02_Si_01_Si.TabStop = True
        Me.Radio_P06_03_01_Si_02_Si_01_Si.Tag = "1"
        Me.Radio_P06_03_01_Si_02_Si_01_Si.Text = "Si"
        '
        'Radio_P06_03_01_Si_02_Si_01_No
        '
        Me.Radio_P06_03_01_Si_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_03_01_Si_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_03_01_Si_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_03_01_Si_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_03_01_Si_02_Si_01_No.Location = New System.Drawing.Point(16, 118)
        Me.Radio_P06_03_01_Si_02_Si_01_No.Name = "Radio_P06_03_01_Si_02_Si_01_No"
        Me.Radio_P06_03_01_Si_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_03_01_Si_02_Si_01_No.TabIndex = 1
        Me.Radio_P06_03_01_Si_02_Si_01_No.Tag = "2"
        Me.Radio_P06_03_01_Si_02_Si_01_No.Text = "No"
        '
        'TPanel_P06_03_01
        '
        Me.TPanel_P06_03_01.Alto_fijo = 79
        Me.TPanel_P06_03_01.Ancho_fijo = 378
        Me.TPanel_P06_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_03_01.Controls.Add(Me.Groupb81)
        Me.TPanel_P06_03_01.DATO10 = Nothing
        Me.TPanel_P06_03_01.DATO11 = Nothing
        Me.TPanel_P06_03_01.DATO11a = Nothing
        Me.TPanel_P06_03_01.DATO12 = Nothing
        Me.TPanel_P06_03_01.DATO3 = Nothing
        Me.TPanel_P06_03_01.DATO8 = Nothing
        Me.TPanel_P06_03_01.DATO9 = Nothing
        Me.TPanel_P06_03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P06_03_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P06_03_01.Name = "TPanel_P06_03_01"
        Me.TPanel_P06_03_01.Size = New System.Drawing.Size(378, 79)
        Me.TPanel_P06_03_01.TabIndex = 150
        Me.TPanel_P06_03_01.Visible = False
        '
        'Groupb81
        '
        Me.Groupb81.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb81.BorderColor = System.Drawing.Color.Black
        Me.Groupb81.Controls.Add(Me.Control_advertencia_P06_03_01)
        Me.Groupb81.Controls.Add(Me.Control_informacion_P06_03_01)
        Me.Groupb81.Controls.Add(Me.Radio_P06_03_01_Si_01_Si)
        Me.Groupb81.Controls.Add(Me.Label74)
        Me.Groupb81.Controls.Add(Me.Radio_P06_03_01_Si_01_No)
        Me.Groupb81.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb81.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb81.Name = "Groupb81"
        Me.Groupb81.Size = New System.Drawing.Size(380, 88)
        Me.Groupb81.TabIndex = 166
        Me.Groupb81.TabStop = False
        Me.Groupb81.Text = Nothing
        '
        'Control_advertencia_P06_03_01
        '
        Me.Control_advertencia_P06_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_03_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_03_01.Location = New System.Drawing.Point(350, 58)
        Me.Control_advertencia_P06_03_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_03_01.Name = "Control_advertencia_P06_03_01"
        Me.Control_advertencia_P06_03_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_03_01.TabIndex = 154
        Me.Control_advertencia_P06_03_01.Visible = False
        '
        'Control_informacion_P06_03_01
        '
        Me.Control_informacion_P06_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_03_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_03_01.Location = New System.Drawing.Point(350, 16)
        Me.Control_informacion_P06_03_01.Name = "Control_informacion_P06_03_01"
        Me.Control_informacion_P06_03_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_03_01.TabIndex = 153
        '
        'Radio_P06_03_01_Si_01_Si
        '
        Me.Radio_P06_03_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_03_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_03_01_Si_01_Si.Checked = True
        Me.Radio_P06_03_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_03_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_03_01_Si_01_Si.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P06_03_01_Si_01_Si.Name = "Radio_P06_03_01_Si_01_Si"
        Me.Radio_P06_03_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_03_01_Si_01_Si.TabIndex = 152
        Me.Radio_P06_03_01_Si_01_Si.TabStop = True
        Me.Radio_P06_03_01_Si_01_Si.Tag = "1"
        Me.Radio_P06_03_01_Si_01_Si.Text = "Si"
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(8, 12)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(340, 32)
        Me.Label74.TabIndex = 73
        Me.Label74.Text = "¿En las fachadas enfoscadas las juntas de dilatación se enrasarán con el parament" & _
            "o de la hoja principal sin enfoscar?"
        '
        'Radio_P06_03_01_Si_01_No
        '
        Me.Radio_P06_03_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_03_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_03_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_03_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_03_01_Si_01_No.Location = New System.Drawing.Point(16, 64)
        Me.Radio_P06_03_01_Si_01_No.Name = "Radio_P06_03_01_Si_01_No"
        Me.Radio_P06_03_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_03_01_Si_01_No.TabIndex = 1
        Me.Radio_P06_03_01_Si_01_No.Tag = "2"
        Me.Radio_P06_03_01_Si_01_No.Text = "No"
        '
        'Panel_DB_HS_06_04
        '
        Me.Panel_DB_HS_06_04.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_06_04.Controls.Add(Me.Label79)
        Me.Panel_DB_HS_06_04.Controls.Add(Me.Groupb85)
        Me.Panel_DB_HS_06_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_06_04.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_06_04.Name = "Panel_DB_HS_06_04"
        Me.Panel_DB_HS_06_04.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_06_04.TabIndex = 413
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.White
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(5, 8)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(807, 40)
        Me.Label79.TabIndex = 128
        Me.Label79.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb85
        '
        Me.Groupb85.BackColor = System.Drawing.Color.White
        Me.Groupb85.BorderColor = System.Drawing.Color.Black
        Me.Groupb85.Controls.Add(Me.Groupb86)
        Me.Groupb85.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb85.Location = New System.Drawing.Point(4, 60)
        Me.Groupb85.Name = "Groupb85"
        Me.Groupb85.Size = New System.Drawing.Size(809, 456)
        Me.Groupb85.TabIndex = 139
        Me.Groupb85.TabStop = False
        Me.Groupb85.Text = "Fachadas (artículo 2.3)"
        '
        'Groupb86
        '
        Me.Groupb86.BackColor = System.Drawing.Color.White
        Me.Groupb86.BorderColor = System.Drawing.Color.Black
        Me.Groupb86.Controls.Add(Me.Groupb87)
        Me.Groupb86.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb86.Location = New System.Drawing.Point(4, 22)
        Me.Groupb86.Name = "Groupb86"
        Me.Groupb86.Size = New System.Drawing.Size(801, 430)
        Me.Groupb86.TabIndex = 142
        Me.Groupb86.TabStop = False
        Me.Groupb86.Text = "Condiciones de los puntos singulares (artículo 2.3.3)"
        '
        'Groupb87
        '
        Me.Groupb87.BorderColor = System.Drawing.Color.Black
        Me.Groupb87.Controls.Add(Me.Ctrl_imagen_P06_04_01)
        Me.Groupb87.Controls.Add(Me.TPanel_P06_04_01)
        Me.Groupb87.Controls.Add(Me.Groupb90)
        Me.Groupb87.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb87.Location = New System.Drawing.Point(4, 22)
        Me.Groupb87.Name = "Groupb87"
        Me.Groupb87.Size = New System.Drawing.Size(792, 404)
        Me.Groupb87.TabIndex = 144
        Me.Groupb87.TabStop = False
        Me.Groupb87.Text = "Arranque de la fachada desde la cimentación (artículo 2.3.3.2)"
        '
        'Ctrl_imagen_P06_04_01
        '
        Me.Ctrl_imagen_P06_04_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P06_04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P06_04_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P06_04_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P06_04_01.Location = New System.Drawing.Point(5, 154)
        Me.Ctrl_imagen_P06_04_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P06_04_01.Name = "Ctrl_imagen_P06_04_01"
        Me.Ctrl_imagen_P06_04_01.Size = New System.Drawing.Size(378, 245)
        Me.Ctrl_imagen_P06_04_01.TabIndex = 172
        Me.Ctrl_imagen_P06_04_01.Titulo = "Figura 2.7 Ejemplo de arranque de la fachada desde la cimentación"
        Me.Ctrl_imagen_P06_04_01.ToolTip_mensaje = "Pulse para ver la imagen"
        '
        'TPanel_P06_04_01
        '
        Me.TPanel_P06_04_01.Alto_fijo = 121
        Me.TPanel_P06_04_01.Ancho_fijo = 378
        Me.TPanel_P06_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_04_01.Controls.Add(Me.Groupb89)
        Me.TPanel_P06_04_01.DATO10 = Nothing
        Me.TPanel_P06_04_01.DATO11 = Nothing
        Me.TPanel_P06_04_01.DATO11a = Nothing
        Me.TPanel_P06_04_01.DATO12 = Nothing
        Me.TPanel_P06_04_01.DATO3 = Nothing
        Me.TPanel_P06_04_01.DATO8 = Nothing
        Me.TPanel_P06_04_01.DATO9 = Nothing
        Me.TPanel_P06_04_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P06_04_01.Name = "TPanel_P06_04_01"
        Me.TPanel_P06_04_01.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P06_04_01.TabIndex = 150
        Me.TPanel_P06_04_01.Visible = False
        '
        'Groupb89
        '
        Me.Groupb89.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb89.BorderColor = System.Drawing.Color.Black
        Me.Groupb89.Controls.Add(Me.Control_advertencia_P06_04_01)
        Me.Groupb89.Controls.Add(Me.Radio_P06_04_01_Si_01_Si)
        Me.Groupb89.Controls.Add(Me.Label81)
        Me.Groupb89.Controls.Add(Me.Radio_P06_04_01_Si_01_No)
        Me.Groupb89.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb89.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb89.Name = "Groupb89"
        Me.Groupb89.Size = New System.Drawing.Size(380, 130)
        Me.Groupb89.TabIndex = 166
        Me.Groupb89.TabStop = False
        Me.Groupb89.Text = Nothing
        '
        'Control_advertencia_P06_04_01
        '
        Me.Control_advertencia_P06_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_04_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_04_01.Location = New System.Drawing.Point(348, 100)
        Me.Control_advertencia_P06_04_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_04_01.Name = "Control_advertencia_P06_04_01"
        Me.Control_advertencia_P06_04_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_04_01.TabIndex = 155
        Me.Control_advertencia_P06_04_01.Visible = False
        '
        'Radio_P06_04_01_Si_01_Si
        '
        Me.Radio_P06_04_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_04_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_04_01_Si_01_Si.Checked = True
        Me.Radio_P06_04_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_04_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_04_01_Si_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P06_04_01_Si_01_Si.Name = "Radio_P06_04_01_Si_01_Si"
        Me.Radio_P06_04_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_04_01_Si_01_Si.TabIndex = 152
        Me.Radio_P06_04_01_Si_01_Si.TabStop = True
        Me.Radio_P06_04_01_Si_01_Si.Tag = "1"
        Me.Radio_P06_04_01_Si_01_Si.Text = "Si"
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(8, 12)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(342, 76)
        Me.Label81.TabIndex = 73
        Me.Label81.Text = "¿Se dispondrá una barrera impermeable que cubra todo el espesor de la fachada a má" & _
            "s de 15cm por encima del nivel del suelo exterior para evitar el ascenso de agua" & _
            " por capilaridad o se adoptará otra solución que produzca el mismo efecto?"
        '
        'Radio_P06_04_01_Si_01_No
        '
        Me.Radio_P06_04_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_04_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_04_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_04_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_04_01_Si_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P06_04_01_Si_01_No.Name = "Radio_P06_04_01_Si_01_No"
        Me.Radio_P06_04_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_04_01_Si_01_No.TabIndex = 1
        Me.Radio_P06_04_01_Si_01_No.Tag = "2"
        Me.Radio_P06_04_01_Si_01_No.Text = "No"
        '
        'Groupb90
        '
        Me.Groupb90.BorderColor = System.Drawing.Color.Black
        Me.Groupb90.Controls.Add(Me.Label83)
        Me.Groupb90.Controls.Add(Me.Radio_P06_04_01_Si)
        Me.Groupb90.Controls.Add(Me.Radio_P06_04_01_No)
        Me.Groupb90.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb90.Location = New System.Drawing.Point(4, 20)
        Me.Groupb90.Name = "Groupb90"
        Me.Groupb90.Size = New System.Drawing.Size(380, 130)
        Me.Groupb90.TabIndex = 144
        Me.Groupb90.TabStop = False
        Me.Groupb90.Text = Nothing
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(8, 12)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(332, 40)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "¿En el proyecto existe arranque de fachada desde la cimentación?"
        '
        'Radio_P06_04_01_Si
        '
        Me.Radio_P06_04_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_04_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_04_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_04_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P06_04_01_Si.Name = "Radio_P06_04_01_Si"
        Me.Radio_P06_04_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_04_01_Si.TabIndex = 3
        Me.Radio_P06_04_01_Si.Tag = "1"
        Me.Radio_P06_04_01_Si.Text = "Si"
        '
        'Radio_P06_04_01_No
        '
        Me.Radio_P06_04_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_04_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_04_01_No.Checked = True
        Me.Radio_P06_04_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_04_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P06_04_01_No.Name = "Radio_P06_04_01_No"
        Me.Radio_P06_04_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_04_01_No.TabIndex = 2
        Me.Radio_P06_04_01_No.TabStop = True
        Me.Radio_P06_04_01_No.Tag = "2"
        Me.Radio_P06_04_01_No.Text = "No"
        '
        'Panel_DB_HS_06_05
        '
        Me.Panel_DB_HS_06_05.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_06_05.Controls.Add(Me.Label85)
        Me.Panel_DB_HS_06_05.Controls.Add(Me.Groupb92)
        Me.Panel_DB_HS_06_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_06_05.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_06_05.Name = "Panel_DB_HS_06_05"
        Me.Panel_DB_HS_06_05.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_06_05.TabIndex = 414
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.White
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(5, 8)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(807, 40)
        Me.Label85.TabIndex = 128
        Me.Label85.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb92
        '
        Me.Groupb92.BackColor = System.Drawing.Color.White
        Me.Groupb92.BorderColor = System.Drawing.Color.Black
        Me.Groupb92.Controls.Add(Me.Groupb93)
        Me.Groupb92.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb92.Location = New System.Drawing.Point(4, 60)
        Me.Groupb92.Name = "Groupb92"
        Me.Groupb92.Size = New System.Drawing.Size(809, 456)
        Me.Groupb92.TabIndex = 139
        Me.Groupb92.TabStop = False
        Me.Groupb92.Text = "Fachadas (artículo 2.3)"
        '
        'Groupb93
        '
        Me.Groupb93.BackColor = System.Drawing.Color.White
        Me.Groupb93.BorderColor = System.Drawing.Color.Black
        Me.Groupb93.Controls.Add(Me.Groupb94)
        Me.Groupb93.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb93.Location = New System.Drawing.Point(4, 22)
        Me.Groupb93.Name = "Groupb93"
        Me.Groupb93.Size = New System.Drawing.Size(801, 430)
        Me.Groupb93.TabIndex = 142
        Me.Groupb93.TabStop = False
        Me.Groupb93.Text = "Condiciones de los puntos singulares (artículo 2.3.3)"
        '
        'Groupb94
        '
        Me.Groupb94.BorderColor = System.Drawing.Color.Black
        Me.Groupb94.Controls.Add(Me.TPanel_P06_05_01_01)
        Me.Groupb94.Controls.Add(Me.Groupb95)
        Me.Groupb94.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb94.Location = New System.Drawing.Point(4, 22)
        Me.Groupb94.Name = "Groupb94"
        Me.Groupb94.Size = New System.Drawing.Size(792, 404)
        Me.Groupb94.TabIndex = 144
        Me.Groupb94.TabStop = False
        Me.Groupb94.Text = "Arranque de la fachada desde la cimentación (artículo 2.3.3.2)"
        '
        'TPanel_P06_05_01_01
        '
        Me.TPanel_P06_05_01_01.Alto_fijo = 291
        Me.TPanel_P06_05_01_01.Ancho_fijo = 378
        Me.TPanel_P06_05_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_05_01_01.Controls.Add(Me.Groupb97)
        Me.TPanel_P06_05_01_01.DATO10 = Nothing
        Me.TPanel_P06_05_01_01.DATO11 = Nothing
        Me.TPanel_P06_05_01_01.DATO11a = Nothing
        Me.TPanel_P06_05_01_01.DATO12 = Nothing
        Me.TPanel_P06_05_01_01.DATO3 = Nothing
        Me.TPanel_P06_05_01_01.DATO8 = Nothing
        Me.TPanel_P06_05_01_01.DATO9 = Nothing
        Me.TPanel_P06_05_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P06_05_01_01.Name = "TPanel_P06_05_01_01"
        Me.TPanel_P06_05_01_01.Size = New System.Drawing.Size(378, 291)
        Me.TPanel_P06_05_01_01.TabIndex = 167
        Me.TPanel_P06_05_01_01.Visible = False
        '
        'Groupb97
        '
        Me.Groupb97.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb97.BorderColor = System.Drawing.Color.Black
        Me.Groupb97.Controls.Add(Me.Control_informacion_P06_05_02)
        Me.Groupb97.Controls.Add(Me.Label89)
        Me.Groupb97.Controls.Add(Me.Radio_P06_05_01_Si_01_No_01_Si)
        Me.Groupb97.Controls.Add(Me.Radio_P06_05_01_Si_01_No_01_No)
        Me.Groupb97.Controls.Add(Me.TPanel_P06_05_01_01_01)
        Me.Groupb97.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb97.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb97.Name = "Groupb97"
        Me.Groupb97.Size = New System.Drawing.Size(380, 300)
        Me.Groupb97.TabIndex = 166
        Me.Groupb97.TabStop = False
        Me.Groupb97.Text = Nothing
        '
        'Control_informacion_P06_05_02
        '
        Me.Control_informacion_P06_05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_05_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_05_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_05_02.Location = New System.Drawing.Point(350, 14)
        Me.Control_informacion_P06_05_02.Name = "Control_informacion_P06_05_02"
        Me.Control_informacion_P06_05_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_05_02.TabIndex = 169
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(8, 12)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(350, 108)
        Me.Label89.TabIndex = 73
        Me.Label89.Text = "¿Se dispondrá un zócalo de un material cuyo coeficiente de succión sea menor que " & _
            "el 3%, de más de 30 cm de altura sobre el nivel del suelo exterior que cubra el i" & _
            "mpermeabilizante del muro o la barrera impermeable dispuesta entre el muro y la " & _
            "fachada, y se sellará la unión con la fachada en su parte superior. O bien se ad" & _
            "optará otra solución que produzca el mismo efecto (Véase la figura 2.7 en la inf" & _
            "o)?"
        '
        'Radio_P06_05_01_Si_01_No_01_Si
        '
        Me.Radio_P06_05_01_Si_01_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_05_01_Si_01_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_05_01_Si_01_No_01_Si.Checked = True
        Me.Radio_P06_05_01_Si_01_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_05_01_Si_01_No_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_05_01_Si_01_No_01_Si.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P06_05_01_Si_01_No_01_Si.Name = "Radio_P06_05_01_Si_01_No_01_Si"
        Me.Radio_P06_05_01_Si_01_No_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P06_05_01_Si_01_No_01_Si.TabIndex = 0
        Me.Radio_P06_05_01_Si_01_No_01_Si.TabStop = True
        Me.Radio_P06_05_01_Si_01_No_01_Si.Tag = "1"
        Me.Radio_P06_05_01_Si_01_No_01_Si.Text = "Si"
        '
        'Radio_P06_05_01_Si_01_No_01_No
        '
        Me.Radio_P06_05_01_Si_01_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_05_01_Si_01_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_05_01_Si_01_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_05_01_Si_01_No_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_05_01_Si_01_No_01_No.Location = New System.Drawing.Point(16, 136)
        Me.Radio_P06_05_01_Si_01_No_01_No.Name = "Radio_P06_05_01_Si_01_No_01_No"
        Me.Radio_P06_05_01_Si_01_No_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P06_05_01_Si_01_No_01_No.TabIndex = 1
        Me.Radio_P06_05_01_Si_01_No_01_No.Tag = "2"
        Me.Radio_P06_05_01_Si_01_No_01_No.Text = "No"
        '
        'TPanel_P06_05_01_01_01
        '
        Me.TPanel_P06_05_01_01_01.Alto_fijo = 135
        Me.TPanel_P06_05_01_01_01.Ancho_fijo = 359
        Me.TPanel_P06_05_01_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_05_01_01_01.Controls.Add(Me.Groupb98)
        Me.TPanel_P06_05_01_01_01.DATO10 = Nothing
        Me.TPanel_P06_05_01_01_01.DATO11 = Nothing
        Me.TPanel_P06_05_01_01_01.DATO11a = Nothing
        Me.TPanel_P06_05_01_01_01.DATO12 = Nothing
        Me.TPanel_P06_05_01_01_01.DATO3 = Nothing
        Me.TPanel_P06_05_01_01_01.DATO8 = Nothing
        Me.TPanel_P06_05_01_01_01.DATO9 = Nothing
        Me.TPanel_P06_05_01_01_01.Location = New System.Drawing.Point(18, 162)
        Me.TPanel_P06_05_01_01_01.Name = "TPanel_P06_05_01_01_01"
        Me.TPanel_P06_05_01_01_01.Size = New System.Drawing.Size(359, 135)
        Me.TPanel_P06_05_01_01_01.TabIndex = 168
        Me.TPanel_P06_05_01_01_01.Visible = False
        '
        'Groupb98
        '
        Me.Groupb98.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb98.BorderColor = System.Drawing.Color.Black
        Me.Groupb98.Controls.Add(Me.Control_informacion_P06_05_03)
        Me.Groupb98.Controls.Add(Me.Control_advertencia_P06_05_01)
        Me.Groupb98.Controls.Add(Me.Label90)
        Me.Groupb98.Controls.Add(Me.Radio_P06_05_01_Si_01_No_01_No_01_Si)
        Me.Groupb98.Controls.Add(Me.Radio_P06_05_01_Si_01_No_01_No_01_No)
        Me.Groupb98.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb98.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb98.Name = "Groupb98"
        Me.Groupb98.Size = New System.Drawing.Size(360, 144)
        Me.Groupb98.TabIndex = 166
        Me.Groupb98.TabStop = False
        Me.Groupb98.Text = Nothing
        '
        'Control_informacion_P06_05_03
        '
        Me.Control_informacion_P06_05_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_05_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_05_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_05_03.Location = New System.Drawing.Point(330, 14)
        Me.Control_informacion_P06_05_03.Name = "Control_informacion_P06_05_03"
        Me.Control_informacion_P06_05_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_05_03.TabIndex = 155
        '
        'Control_advertencia_P06_05_01
        '
        Me.Control_advertencia_P06_05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_05_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_05_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P06_05_01.Location = New System.Drawing.Point(328, 112)
        Me.Control_advertencia_P06_05_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_05_01.Name = "Control_advertencia_P06_05_01"
        Me.Control_advertencia_P06_05_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_05_01.TabIndex = 87
        Me.Control_advertencia_P06_05_01.Visible = False
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(8, 12)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(326, 92)
        Me.Label90.TabIndex = 73
        Me.Label90.Text = "¿Cuando no es necesaria la disposición del zócalo (caso actual porque la fachada " & _
            "no está constituida por un material poroso o tiene un revestimiento poroso), el " & _
            "remate de la barrera impermeable en el exterior de la fachada se realizará según" & _
            " lo descrito en el apartado 2.4.4.1.2 (ver info) o disponiendo un sellado?"
        '
        'Radio_P06_05_01_Si_01_No_01_No_01_Si
        '
        Me.Radio_P06_05_01_Si_01_No_01_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_05_01_Si_01_No_01_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_05_01_Si_01_No_01_No_01_Si.Checked = True
        Me.Radio_P06_05_01_Si_01_No_01_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_05_01_Si_01_No_01_No_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_05_01_Si_01_No_01_No_01_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P06_05_01_Si_01_No_01_No_01_Si.Name = "Radio_P06_05_01_Si_01_No_01_No_01_Si"
        Me.Radio_P06_05_01_Si_01_No_01_No_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P06_05_01_Si_01_No_01_No_01_Si.TabIndex = 0
        Me.Radio_P06_05_01_Si_01_No_01_No_01_Si.TabStop = True
        Me.Radio_P06_05_01_Si_01_No_01_No_01_Si.Tag = "1"
        Me.Radio_P06_05_01_Si_01_No_01_No_01_Si.Text = "Si"
        '
        'Radio_P06_05_01_Si_01_No_01_No_01_No
        '
        Me.Radio_P06_05_01_Si_01_No_01_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_05_01_Si_01_No_01_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_05_01_Si_01_No_01_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_05_01_Si_01_No_01_No_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_05_01_Si_01_No_01_No_01_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P06_05_01_Si_01_No_01_No_01_No.Name = "Radio_P06_05_01_Si_01_No_01_No_01_No"
        Me.Radio_P06_05_01_Si_01_No_01_No_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P06_05_01_Si_01_No_01_No_01_No.TabIndex = 1
        Me.Radio_P06_05_01_Si_01_No_01_No_01_No.Tag = "2"
        Me.Radio_P06_05_01_Si_01_No_01_No_01_No.Text = "No"
        '
        'Groupb95
        '
        Me.Groupb95.BackColor = System.Drawing.Color.White
        Me.Groupb95.BorderColor = System.Drawing.Color.Black
        Me.Groupb95.Controls.Add(Me.Radio_P06_05_01_Si)
        Me.Groupb95.Controls.Add(Me.Label86)
        Me.Groupb95.Controls.Add(Me.Radio_P06_05_01_No)
        Me.Groupb95.Controls.Add(Me.TPanel_P06_05_01)
        Me.Groupb95.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb95.Location = New System.Drawing.Point(4, 20)
        Me.Groupb95.Name = "Groupb95"
        Me.Groupb95.Size = New System.Drawing.Size(380, 300)
        Me.Groupb95.TabIndex = 166
        Me.Groupb95.TabStop = False
        Me.Groupb95.Text = Nothing
        '
        'Radio_P06_05_01_Si
        '
        Me.Radio_P06_05_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_05_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_05_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_05_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_05_01_Si.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P06_05_01_Si.Name = "Radio_P06_05_01_Si"
        Me.Radio_P06_05_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P06_05_01_Si.TabIndex = 152
        Me.Radio_P06_05_01_Si.Tag = "1"
        Me.Radio_P06_05_01_Si.Text = "Si"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(8, 12)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(330, 34)
        Me.Label86.TabIndex = 73
        Me.Label86.Text = "¿La fachada está constituida por un material poroso o tiene un revestimiento poros" & _
            "o? "
        '
        'Radio_P06_05_01_No
        '
        Me.Radio_P06_05_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_05_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_05_01_No.Checked = True
        Me.Radio_P06_05_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_05_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_05_01_No.Location = New System.Drawing.Point(18, 278)
        Me.Radio_P06_05_01_No.Name = "Radio_P06_05_01_No"
        Me.Radio_P06_05_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P06_05_01_No.TabIndex = 1
        Me.Radio_P06_05_01_No.TabStop = True
        Me.Radio_P06_05_01_No.Tag = "2"
        Me.Radio_P06_05_01_No.Text = "No"
        '
        'TPanel_P06_05_01
        '
        Me.TPanel_P06_05_01.Alto_fijo = 195
        Me.TPanel_P06_05_01.Ancho_fijo = 359
        Me.TPanel_P06_05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_05_01.Controls.Add(Me.Groupb96)
        Me.TPanel_P06_05_01.DATO10 = Nothing
        Me.TPanel_P06_05_01.DATO11 = Nothing
        Me.TPanel_P06_05_01.DATO11a = Nothing
        Me.TPanel_P06_05_01.DATO12 = Nothing
        Me.TPanel_P06_05_01.DATO3 = Nothing
        Me.TPanel_P06_05_01.DATO8 = Nothing
        Me.TPanel_P06_05_01.DATO9 = Nothing
        Me.TPanel_P06_05_01.Location = New System.Drawing.Point(18, 72)
        Me.TPanel_P06_05_01.Name = "TPanel_P06_05_01"
        Me.TPanel_P06_05_01.Size = New System.Drawing.Size(359, 195)
        Me.TPanel_P06_05_01.TabIndex = 150
        Me.TPanel_P06_05_01.Visible = False
        '
        'Groupb96
        '
        Me.Groupb96.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb96.BorderColor = System.Drawing.Color.Black
        Me.Groupb96.Controls.Add(Me.Control_informacion_P06_05_01)
        Me.Groupb96.Controls.Add(Me.Label88)
        Me.Groupb96.Controls.Add(Me.Radio_P06_05_01_Si_01_Si)
        Me.Groupb96.Controls.Add(Me.Radio_P06_05_01_Si_01_No)
        Me.Groupb96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb96.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb96.Name = "Groupb96"
        Me.Groupb96.Size = New System.Drawing.Size(360, 204)
        Me.Groupb96.TabIndex = 166
        Me.Groupb96.TabStop = False
        Me.Groupb96.Text = Nothing
    End Sub
End Class
