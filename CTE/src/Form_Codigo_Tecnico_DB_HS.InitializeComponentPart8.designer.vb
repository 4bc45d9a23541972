Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        '
        'Groupb58
        '
        Me.Groupb58.BackColor = System.Drawing.Color.White
        Me.Groupb58.BorderColor = System.Drawing.Color.Black
        Me.Groupb58.Controls.Add(Me.Groupb59)
        Me.Groupb58.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb58.Location = New System.Drawing.Point(4, 60)
        Me.Groupb58.Name = "Groupb58"
        Me.Groupb58.Size = New System.Drawing.Size(809, 456)
        Me.Groupb58.TabIndex = 139
        Me.Groupb58.TabStop = False
        Me.Groupb58.Text = "Suelos (artículo 2.2)"
        '
        'Groupb59
        '
        Me.Groupb59.BackColor = System.Drawing.Color.White
        Me.Groupb59.BorderColor = System.Drawing.Color.Black
        Me.Groupb59.Controls.Add(Me.Groupb53)
        Me.Groupb59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb59.Location = New System.Drawing.Point(4, 22)
        Me.Groupb59.Name = "Groupb59"
        Me.Groupb59.Size = New System.Drawing.Size(801, 430)
        Me.Groupb59.TabIndex = 142
        Me.Groupb59.TabStop = False
        Me.Groupb59.Text = "Condiciones de los puntos singulares (artículo 2.2.3)"
        '
        'Groupb53
        '
        Me.Groupb53.BorderColor = System.Drawing.Color.Black
        Me.Groupb53.Controls.Add(Me.TransPanel3)
        Me.Groupb53.Controls.Add(Me.TPanel_P05_02_01)
        Me.Groupb53.Controls.Add(Me.Groupb54)
        Me.Groupb53.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb53.Location = New System.Drawing.Point(4, 22)
        Me.Groupb53.Name = "Groupb53"
        Me.Groupb53.Size = New System.Drawing.Size(792, 404)
        Me.Groupb53.TabIndex = 144
        Me.Groupb53.TabStop = False
        Me.Groupb53.Text = "Encuentros del suelo con los muros (artículo 2.2.3.1)"
        '
        'TransPanel3
        '
        Me.TransPanel3.Alto_fijo = 307
        Me.TransPanel3.Ancho_fijo = 378
        Me.TransPanel3.BackColor = System.Drawing.Color.White
        Me.TransPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel3.Controls.Add(Me.Ctrl_imagen_P05_02_01)
        Me.TransPanel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TransPanel3.DATO10 = Nothing
        Me.TransPanel3.DATO11 = Nothing
        Me.TransPanel3.DATO11a = Nothing
        Me.TransPanel3.DATO12 = Nothing
        Me.TransPanel3.DATO3 = Nothing
        Me.TransPanel3.DATO8 = Nothing
        Me.TransPanel3.DATO9 = Nothing
        Me.TransPanel3.Location = New System.Drawing.Point(5, 92)
        Me.TransPanel3.Name = "TransPanel3"
        Me.TransPanel3.Size = New System.Drawing.Size(378, 307)
        Me.TransPanel3.TabIndex = 155
        Me.TransPanel3.Visible = False
        '
        'Ctrl_imagen_P05_02_01
        '
        Me.Ctrl_imagen_P05_02_01.BordeEstilo = System.Windows.Forms.BorderStyle.None
        Me.Ctrl_imagen_P05_02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P05_02_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P05_02_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P05_02_01.Location = New System.Drawing.Point(0, 0)
        Me.Ctrl_imagen_P05_02_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P05_02_01.Name = "Ctrl_imagen_P05_02_01"
        Me.Ctrl_imagen_P05_02_01.Size = New System.Drawing.Size(378, 307)
        Me.Ctrl_imagen_P05_02_01.TabIndex = 175
        Me.Ctrl_imagen_P05_02_01.Titulo = "Figura 2.3 Ejemplos de encuentro del suelo con un muro"
        Me.Ctrl_imagen_P05_02_01.ToolTip_mensaje = "Pulse para ver la imagen"
        '
        'TPanel_P05_02_01
        '
        Me.TPanel_P05_02_01.Alto_fijo = 371
        Me.TPanel_P05_02_01.Ancho_fijo = 378
        Me.TPanel_P05_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P05_02_01.Controls.Add(Me.Groupb56)
        Me.TPanel_P05_02_01.DATO10 = Nothing
        Me.TPanel_P05_02_01.DATO11 = Nothing
        Me.TPanel_P05_02_01.DATO11a = Nothing
        Me.TPanel_P05_02_01.DATO12 = Nothing
        Me.TPanel_P05_02_01.DATO3 = Nothing
        Me.TPanel_P05_02_01.DATO8 = Nothing
        Me.TPanel_P05_02_01.DATO9 = Nothing
        Me.TPanel_P05_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P05_02_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P05_02_01.Name = "TPanel_P05_02_01"
        Me.TPanel_P05_02_01.Size = New System.Drawing.Size(378, 371)
        Me.TPanel_P05_02_01.TabIndex = 149
        Me.TPanel_P05_02_01.Visible = False
        '
        'Groupb56
        '
        Me.Groupb56.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb56.BorderColor = System.Drawing.Color.Black
        Me.Groupb56.Controls.Add(Me.Control_informacion_P05_02_01)
        Me.Groupb56.Controls.Add(Me.Ckb_P05_01_01)
        Me.Groupb56.Controls.Add(Me.Label62)
        Me.Groupb56.Controls.Add(Me.TPanel_P05_02_01_01)
        Me.Groupb56.Controls.Add(Me.TPanel_P05_02_01_02)
        Me.Groupb56.Controls.Add(Me.Ckb_P05_01_02)
        Me.Groupb56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb56.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb56.Name = "Groupb56"
        Me.Groupb56.Size = New System.Drawing.Size(380, 380)
        Me.Groupb56.TabIndex = 166
        Me.Groupb56.TabStop = False
        Me.Groupb56.Text = Nothing
        '
        'Control_informacion_P05_02_01
        '
        Me.Control_informacion_P05_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_02_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P05_02_01.Location = New System.Drawing.Point(350, 14)
        Me.Control_informacion_P05_02_01.Name = "Control_informacion_P05_02_01"
        Me.Control_informacion_P05_02_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P05_02_01.TabIndex = 152
        '
        'Ckb_P05_01_01
        '
        Me.Ckb_P05_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P05_01_01.Location = New System.Drawing.Point(16, 50)
        Me.Ckb_P05_01_01.Name = "Ckb_P05_01_01"
        Me.Ckb_P05_01_01.Size = New System.Drawing.Size(336, 22)
        Me.Ckb_P05_01_01.TabIndex = 88
        Me.Ckb_P05_01_01.Tag = "1"
        Me.Ckb_P05_01_01.Text = "Suelo y el muro hormigonados in situ"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(8, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(330, 34)
        Me.Label62.TabIndex = 73
        Me.Label62.Text = "En los casos establecidos en la tabla 2.4 (ver info). ¿Cómo se hormigonan suelo y " & _
            "muro?"
        '
        'TPanel_P05_02_01_01
        '
        Me.TPanel_P05_02_01_01.Alto_fijo = 87
        Me.TPanel_P05_02_01_01.Ancho_fijo = 358
        Me.TPanel_P05_02_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P05_02_01_01.Controls.Add(Me.Groupb57)
        Me.TPanel_P05_02_01_01.DATO10 = Nothing
        Me.TPanel_P05_02_01_01.DATO11 = Nothing
        Me.TPanel_P05_02_01_01.DATO11a = Nothing
        Me.TPanel_P05_02_01_01.DATO12 = Nothing
        Me.TPanel_P05_02_01_01.DATO3 = Nothing
        Me.TPanel_P05_02_01_01.DATO8 = Nothing
        Me.TPanel_P05_02_01_01.DATO9 = Nothing
        Me.TPanel_P05_02_01_01.Location = New System.Drawing.Point(18, 72)
        Me.TPanel_P05_02_01_01.Name = "TPanel_P05_02_01_01"
        Me.TPanel_P05_02_01_01.Size = New System.Drawing.Size(358, 87)
        Me.TPanel_P05_02_01_01.TabIndex = 150
        Me.TPanel_P05_02_01_01.Visible = False
        '
        'Groupb57
        '
        Me.Groupb57.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb57.BorderColor = System.Drawing.Color.Black
        Me.Groupb57.Controls.Add(Me.Control_advertencia_P05_02_01)
        Me.Groupb57.Controls.Add(Me.Label44)
        Me.Groupb57.Controls.Add(Me.Radio_P05_02_01_Si_01_Si)
        Me.Groupb57.Controls.Add(Me.Radio_P05_02_01_Si_01_No)
        Me.Groupb57.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb57.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb57.Name = "Groupb57"
        Me.Groupb57.Size = New System.Drawing.Size(360, 96)
        Me.Groupb57.TabIndex = 166
        Me.Groupb57.TabStop = False
        Me.Groupb57.Text = Nothing
        '
        'Control_advertencia_P05_02_01
        '
        Me.Control_advertencia_P05_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_02_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P05_02_01.Location = New System.Drawing.Point(330, 68)
        Me.Control_advertencia_P05_02_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P05_02_01.Name = "Control_advertencia_P05_02_01"
        Me.Control_advertencia_P05_02_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P05_02_01.TabIndex = 87
        Me.Control_advertencia_P05_02_01.Visible = False
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(8, 12)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(338, 44)
        Me.Label44.TabIndex = 73
        Me.Label44.Text = "Excepto en el caso de muros pantalla, ¿Se sellará la junta entre ambos con una ba" & _
            "nda elástica embebida en la masa del hormigón a ambos lados de la junta?"
        '
        'Radio_P05_02_01_Si_01_Si
        '
        Me.Radio_P05_02_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_01_Si_01_Si.Checked = True
        Me.Radio_P05_02_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_02_01_Si_01_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P05_02_01_Si_01_Si.Name = "Radio_P05_02_01_Si_01_Si"
        Me.Radio_P05_02_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_02_01_Si_01_Si.TabIndex = 0
        Me.Radio_P05_02_01_Si_01_Si.TabStop = True
        Me.Radio_P05_02_01_Si_01_Si.Tag = "1"
        Me.Radio_P05_02_01_Si_01_Si.Text = "Si"
        '
        'Radio_P05_02_01_Si_01_No
        '
        Me.Radio_P05_02_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_02_01_Si_01_No.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P05_02_01_Si_01_No.Name = "Radio_P05_02_01_Si_01_No"
        Me.Radio_P05_02_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_02_01_Si_01_No.TabIndex = 1
        Me.Radio_P05_02_01_Si_01_No.Tag = "2"
        Me.Radio_P05_02_01_Si_01_No.Text = "No"
        '
        'TPanel_P05_02_01_02
        '
        Me.TPanel_P05_02_01_02.Alto_fijo = 177
        Me.TPanel_P05_02_01_02.Ancho_fijo = 358
        Me.TPanel_P05_02_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P05_02_01_02.Controls.Add(Me.Groupb60)
        Me.TPanel_P05_02_01_02.DATO10 = Nothing
        Me.TPanel_P05_02_01_02.DATO11 = Nothing
        Me.TPanel_P05_02_01_02.DATO11a = Nothing
        Me.TPanel_P05_02_01_02.DATO12 = Nothing
        Me.TPanel_P05_02_01_02.DATO3 = Nothing
        Me.TPanel_P05_02_01_02.DATO8 = Nothing
        Me.TPanel_P05_02_01_02.DATO9 = Nothing
        Me.TPanel_P05_02_01_02.Location = New System.Drawing.Point(18, 199)
        Me.TPanel_P05_02_01_02.Name = "TPanel_P05_02_01_02"
        Me.TPanel_P05_02_01_02.Size = New System.Drawing.Size(358, 177)
        Me.TPanel_P05_02_01_02.TabIndex = 150
        Me.TPanel_P05_02_01_02.Visible = False
        '
        'Groupb60
        '
        Me.Groupb60.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb60.BorderColor = System.Drawing.Color.Black
        Me.Groupb60.Controls.Add(Me.Control_informacion_P05_02_02)
        Me.Groupb60.Controls.Add(Me.Control_advertencia_P05_02_02)
        Me.Groupb60.Controls.Add(Me.Label60)
        Me.Groupb60.Controls.Add(Me.Label61)
        Me.Groupb60.Controls.Add(Me.Label63)
        Me.Groupb60.Controls.Add(Me.Label64)
        Me.Groupb60.Controls.Add(Me.Label65)
        Me.Groupb60.Controls.Add(Me.Radio_P05_02_01_Si_02_Si)
        Me.Groupb60.Controls.Add(Me.Radio_P05_02_01_Si_02_No)
        Me.Groupb60.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb60.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb60.Name = "Groupb60"
        Me.Groupb60.Size = New System.Drawing.Size(360, 186)
        Me.Groupb60.TabIndex = 166
        Me.Groupb60.TabStop = False
        Me.Groupb60.Text = Nothing
        '
        'Control_informacion_P05_02_02
        '
        Me.Control_informacion_P05_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_02_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_02_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P05_02_02.Location = New System.Drawing.Point(330, 14)
        Me.Control_informacion_P05_02_02.Name = "Control_informacion_P05_02_02"
        Me.Control_informacion_P05_02_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P05_02_02.TabIndex = 153
        '
        'Control_advertencia_P05_02_02
        '
        Me.Control_advertencia_P05_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_02_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_02_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P05_02_02.Location = New System.Drawing.Point(328, 156)
        Me.Control_advertencia_P05_02_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P05_02_02.Name = "Control_advertencia_P05_02_02"
        Me.Control_advertencia_P05_02_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P05_02_02.TabIndex = 87
        Me.Control_advertencia_P05_02_02.Visible = False
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(30, 98)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(320, 44)
        Me.Label60.TabIndex = 77
        Me.Label60.Text = "Debe hormigonarse el suelo macizando la roza excepto su borde superior que debe s" & _
            "ellarse con un perfil expansivo."
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(12, 100)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(18, 16)
        Me.Label61.TabIndex = 76
        Me.Label61.Text = "b)"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(30, 48)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(320, 46)
        Me.Label63.TabIndex = 75
        Me.Label63.Text = "Debe abrirse una roza horizontal en el intradós del muro de 3 cm de profundidad c" & _
            "omo máximo que dé cabida al suelo más 3 cm de anchura como mínimo."
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(12, 48)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(18, 16)
        Me.Label64.TabIndex = 74
        Me.Label64.Text = "a)"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(8, 12)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(318, 30)
        Me.Label65.TabIndex = 73
        Me.Label65.Text = "El suelo se encastrará y sellará en el intradós del muro de la siguiente forma (V" & _
            "éase en la info la figura 2.3):"
        '
        'Radio_P05_02_01_Si_02_Si
        '
        Me.Radio_P05_02_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_01_Si_02_Si.Checked = True
        Me.Radio_P05_02_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_02_01_Si_02_Si.Location = New System.Drawing.Point(16, 146)
        Me.Radio_P05_02_01_Si_02_Si.Name = "Radio_P05_02_01_Si_02_Si"
        Me.Radio_P05_02_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_02_01_Si_02_Si.TabIndex = 0
        Me.Radio_P05_02_01_Si_02_Si.TabStop = True
        Me.Radio_P05_02_01_Si_02_Si.Tag = "1"
        Me.Radio_P05_02_01_Si_02_Si.Text = "Si"
        '
        'Radio_P05_02_01_Si_02_No
        '
        Me.Radio_P05_02_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_02_01_Si_02_No.Location = New System.Drawing.Point(16, 162)
        Me.Radio_P05_02_01_Si_02_No.Name = "Radio_P05_02_01_Si_02_No"
        Me.Radio_P05_02_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_02_01_Si_02_No.TabIndex = 1
        Me.Radio_P05_02_01_Si_02_No.Tag = "2"
        Me.Radio_P05_02_01_Si_02_No.Text = "No"
        '
        'Ckb_P05_01_02
        '
        Me.Ckb_P05_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P05_01_02.Location = New System.Drawing.Point(16, 164)
        Me.Ckb_P05_01_02.Name = "Ckb_P05_01_02"
        Me.Ckb_P05_01_02.Size = New System.Drawing.Size(336, 34)
        Me.Ckb_P05_01_02.TabIndex = 151
        Me.Ckb_P05_01_02.Tag = "1"
        Me.Ckb_P05_01_02.Text = "Muro pantalla hormigonado in situ y suelo encastrado y sellado en el intradós del" & _
            " muro"
        '
        'Groupb54
        '
        Me.Groupb54.BorderColor = System.Drawing.Color.Black
        Me.Groupb54.Controls.Add(Me.Label43)
        Me.Groupb54.Controls.Add(Me.Radio_P05_02_01_Si)
        Me.Groupb54.Controls.Add(Me.Radio_P05_02_01_No)
        Me.Groupb54.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb54.Location = New System.Drawing.Point(4, 20)
        Me.Groupb54.Name = "Groupb54"
        Me.Groupb54.Size = New System.Drawing.Size(380, 68)
        Me.Groupb54.TabIndex = 144
        Me.Groupb54.TabStop = False
        Me.Groupb54.Text = Nothing
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(8, 12)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(354, 16)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "¿En el proyecto existen encuentros del suelo con los muros?"
        '
        'Radio_P05_02_01_Si
        '
        Me.Radio_P05_02_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_01_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_P05_02_01_Si.Name = "Radio_P05_02_01_Si"
        Me.Radio_P05_02_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_02_01_Si.TabIndex = 3
        Me.Radio_P05_02_01_Si.Tag = "1"
        Me.Radio_P05_02_01_Si.Text = "Si"
        '
        'Radio_P05_02_01_No
        '
        Me.Radio_P05_02_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_01_No.Checked = True
        Me.Radio_P05_02_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_01_No.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P05_02_01_No.Name = "Radio_P05_02_01_No"
        Me.Radio_P05_02_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_02_01_No.TabIndex = 2
        Me.Radio_P05_02_01_No.TabStop = True
        Me.Radio_P05_02_01_No.Tag = "2"
        Me.Radio_P05_02_01_No.Text = "No"
        '
        'Panel_DB_HS_05_03
        '
        Me.Panel_DB_HS_05_03.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_05_03.Controls.Add(Me.Label56)
        Me.Panel_DB_HS_05_03.Controls.Add(Me.Groupb61)
        Me.Panel_DB_HS_05_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_05_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_05_03.Name = "Panel_DB_HS_05_03"
        Me.Panel_DB_HS_05_03.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_05_03.TabIndex = 409
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(5, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(807, 40)
        Me.Label56.TabIndex = 128
        Me.Label56.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb61
        '
        Me.Groupb61.BackColor = System.Drawing.Color.White
        Me.Groupb61.BorderColor = System.Drawing.Color.Black
        Me.Groupb61.Controls.Add(Me.Groupb62)
        Me.Groupb61.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb61.Location = New System.Drawing.Point(4, 60)
        Me.Groupb61.Name = "Groupb61"
        Me.Groupb61.Size = New System.Drawing.Size(809, 456)
        Me.Groupb61.TabIndex = 139
        Me.Groupb61.TabStop = False
        Me.Groupb61.Text = "Suelos (artículo 2.2)"
        '
        'Groupb62
        '
        Me.Groupb62.BackColor = System.Drawing.Color.White
        Me.Groupb62.BorderColor = System.Drawing.Color.Black
        Me.Groupb62.Controls.Add(Me.Groupb63)
        Me.Groupb62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb62.Location = New System.Drawing.Point(4, 22)
        Me.Groupb62.Name = "Groupb62"
        Me.Groupb62.Size = New System.Drawing.Size(801, 430)
        Me.Groupb62.TabIndex = 142
        Me.Groupb62.TabStop = False
        Me.Groupb62.Text = "Condiciones de los puntos singulares (artículo 2.2.3)"
        '
        'Groupb63
        '
        Me.Groupb63.BorderColor = System.Drawing.Color.Black
        Me.Groupb63.Controls.Add(Me.TPanel_P05_03_01)
        Me.Groupb63.Controls.Add(Me.Groupb67)
        Me.Groupb63.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb63.Location = New System.Drawing.Point(4, 22)
        Me.Groupb63.Name = "Groupb63"
        Me.Groupb63.Size = New System.Drawing.Size(792, 404)
        Me.Groupb63.TabIndex = 144
        Me.Groupb63.TabStop = False
        Me.Groupb63.Text = "Encuentros entre suelos y particiones interiores (artículo 2.2.3.2)"
        '
        'TPanel_P05_03_01
        '
        Me.TPanel_P05_03_01.Alto_fijo = 169
        Me.TPanel_P05_03_01.Ancho_fijo = 378
        Me.TPanel_P05_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P05_03_01.Controls.Add(Me.Groupb64)
        Me.TPanel_P05_03_01.DATO10 = Nothing
        Me.TPanel_P05_03_01.DATO11 = Nothing
        Me.TPanel_P05_03_01.DATO11a = Nothing
        Me.TPanel_P05_03_01.DATO12 = Nothing
        Me.TPanel_P05_03_01.DATO3 = Nothing
        Me.TPanel_P05_03_01.DATO8 = Nothing
        Me.TPanel_P05_03_01.DATO9 = Nothing
        Me.TPanel_P05_03_01.Location = New System.Drawing.Point(408, 28)
        Me.TPanel_P05_03_01.Name = "TPanel_P05_03_01"
        Me.TPanel_P05_03_01.Size = New System.Drawing.Size(378, 169)
        Me.TPanel_P05_03_01.TabIndex = 149
        Me.TPanel_P05_03_01.Visible = False
        '
        'Groupb64
        '
        Me.Groupb64.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb64.BorderColor = System.Drawing.Color.Black
        Me.Groupb64.Controls.Add(Me.Radio_P05_03_01_Si_01_Si)
        Me.Groupb64.Controls.Add(Me.Label57)
        Me.Groupb64.Controls.Add(Me.TPanel_P05_03_01_01)
        Me.Groupb64.Controls.Add(Me.Radio_P05_03_01_Si_01_No)
        Me.Groupb64.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb64.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb64.Name = "Groupb64"
        Me.Groupb64.Size = New System.Drawing.Size(380, 178)
        Me.Groupb64.TabIndex = 166
        Me.Groupb64.TabStop = False
        Me.Groupb64.Text = Nothing
        '
        'Radio_P05_03_01_Si_01_Si
        '
        Me.Radio_P05_03_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_03_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_03_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_03_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_03_01_Si_01_Si.Location = New System.Drawing.Point(16, 36)
        Me.Radio_P05_03_01_Si_01_Si.Name = "Radio_P05_03_01_Si_01_Si"
        Me.Radio_P05_03_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_03_01_Si_01_Si.TabIndex = 152
        Me.Radio_P05_03_01_Si_01_Si.Tag = "1"
        Me.Radio_P05_03_01_Si_01_Si.Text = "Si"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(8, 12)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(330, 18)
        Me.Label57.TabIndex = 73
        Me.Label57.Text = "¿El suelo se impermeabiliza por el interior? "
        '
        'TPanel_P05_03_01_01
        '
        Me.TPanel_P05_03_01_01.Alto_fijo = 85
        Me.TPanel_P05_03_01_01.Ancho_fijo = 359
        Me.TPanel_P05_03_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P05_03_01_01.Controls.Add(Me.Groupb65)
        Me.TPanel_P05_03_01_01.DATO10 = Nothing
        Me.TPanel_P05_03_01_01.DATO11 = Nothing
        Me.TPanel_P05_03_01_01.DATO11a = Nothing
        Me.TPanel_P05_03_01_01.DATO12 = Nothing
        Me.TPanel_P05_03_01_01.DATO3 = Nothing
        Me.TPanel_P05_03_01_01.DATO8 = Nothing
        Me.TPanel_P05_03_01_01.DATO9 = Nothing
        Me.TPanel_P05_03_01_01.Location = New System.Drawing.Point(18, 60)
        Me.TPanel_P05_03_01_01.Name = "TPanel_P05_03_01_01"
        Me.TPanel_P05_03_01_01.Size = New System.Drawing.Size(359, 85)
        Me.TPanel_P05_03_01_01.TabIndex = 150
        Me.TPanel_P05_03_01_01.Visible = False
        '
        'Groupb65
        '
        Me.Groupb65.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb65.BorderColor = System.Drawing.Color.Black
        Me.Groupb65.Controls.Add(Me.Control_advertencia_P05_03_01)
        Me.Groupb65.Controls.Add(Me.Label58)
        Me.Groupb65.Controls.Add(Me.Radio_P05_03_01_Si_01_Si_01_Si)
        Me.Groupb65.Controls.Add(Me.Radio_P05_03_01_Si_01_Si_01_No)
        Me.Groupb65.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb65.Location = New System.Drawing.Point(-1, -10)
        Me.Groupb65.Name = "Groupb65"
        Me.Groupb65.Size = New System.Drawing.Size(360, 96)
        Me.Groupb65.TabIndex = 166
        Me.Groupb65.TabStop = False
        Me.Groupb65.Text = Nothing
        '
        'Control_advertencia_P05_03_01
        '
        Me.Control_advertencia_P05_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_03_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P05_03_01.Location = New System.Drawing.Point(330, 66)
        Me.Control_advertencia_P05_03_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P05_03_01.Name = "Control_advertencia_P05_03_01"
        Me.Control_advertencia_P05_03_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P05_03_01.TabIndex = 87
        Me.Control_advertencia_P05_03_01.Visible = False
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(8, 12)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(338, 44)
        Me.Label58.TabIndex = 73
        Me.Label58.Text = "¿La partición no se apoya sobre la capa de impermeabilización, sino sobre la capa" & _
            " de protección de la misma?"
        '
        'Radio_P05_03_01_Si_01_Si_01_Si
        '
        Me.Radio_P05_03_01_Si_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_03_01_Si_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_03_01_Si_01_Si_01_Si.Checked = True
        Me.Radio_P05_03_01_Si_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_03_01_Si_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_03_01_Si_01_Si_01_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P05_03_01_Si_01_Si_01_Si.Name = "Radio_P05_03_01_Si_01_Si_01_Si"
        Me.Radio_P05_03_01_Si_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_03_01_Si_01_Si_01_Si.TabIndex = 0
        Me.Radio_P05_03_01_Si_01_Si_01_Si.TabStop = True
        Me.Radio_P05_03_01_Si_01_Si_01_Si.Tag = "1"
        Me.Radio_P05_03_01_Si_01_Si_01_Si.Text = "Si"
        '
        'Radio_P05_03_01_Si_01_Si_01_No
        '
        Me.Radio_P05_03_01_Si_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_03_01_Si_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_03_01_Si_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_03_01_Si_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_03_01_Si_01_Si_01_No.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P05_03_01_Si_01_Si_01_No.Name = "Radio_P05_03_01_Si_01_Si_01_No"
        Me.Radio_P05_03_01_Si_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_03_01_Si_01_Si_01_No.TabIndex = 1
        Me.Radio_P05_03_01_Si_01_Si_01_No.Tag = "2"
        Me.Radio_P05_03_01_Si_01_Si_01_No.Text = "No"
        '
        'Radio_P05_03_01_Si_01_No
        '
        Me.Radio_P05_03_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_03_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_03_01_Si_01_No.Checked = True
        Me.Radio_P05_03_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_03_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_03_01_Si_01_No.Location = New System.Drawing.Point(16, 154)
        Me.Radio_P05_03_01_Si_01_No.Name = "Radio_P05_03_01_Si_01_No"
        Me.Radio_P05_03_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_03_01_Si_01_No.TabIndex = 1
        Me.Radio_P05_03_01_Si_01_No.TabStop = True
        Me.Radio_P05_03_01_Si_01_No.Tag = "2"
        Me.Radio_P05_03_01_Si_01_No.Text = "No"
        '
        'Groupb67
        '
        Me.Groupb67.BorderColor = System.Drawing.Color.Black
        Me.Groupb67.Controls.Add(Me.Label71)
        Me.Groupb67.Controls.Add(Me.Radio_P05_03_01_Si)
        Me.Groupb67.Controls.Add(Me.Radio_P05_03_01_No)
        Me.Groupb67.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb67.Location = New System.Drawing.Point(5, 20)
        Me.Groupb67.Name = "Groupb67"
        Me.Groupb67.Size = New System.Drawing.Size(380, 178)
        Me.Groupb67.TabIndex = 144
        Me.Groupb67.TabStop = False
        Me.Groupb67.Text = Nothing
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(8, 12)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(354, 32)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "¿En el proyecto existen encuentros entre suelos y particiones interiores?"
        '
        'Radio_P05_03_01_Si
        '
        Me.Radio_P05_03_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_03_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_03_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_03_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_03_01_Si.Location = New System.Drawing.Point(16, 138)
        Me.Radio_P05_03_01_Si.Name = "Radio_P05_03_01_Si"
        Me.Radio_P05_03_01_Si.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P05_03_01_Si.TabIndex = 3
        Me.Radio_P05_03_01_Si.Tag = "1"
        Me.Radio_P05_03_01_Si.Text = "Si"
        '
        'Radio_P05_03_01_No
        '
        Me.Radio_P05_03_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_03_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_03_01_No.Checked = True
        Me.Radio_P05_03_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_03_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_03_01_No.Location = New System.Drawing.Point(16, 154)
        Me.Radio_P05_03_01_No.Name = "Radio_P05_03_01_No"
        Me.Radio_P05_03_01_No.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P05_03_01_No.TabIndex = 2
        Me.Radio_P05_03_01_No.TabStop = True
        Me.Radio_P05_03_01_No.Tag = "2"
        Me.Radio_P05_03_01_No.Text = "No"
        '
        'Panel_DB_HS_06_01
        '
        Me.Panel_DB_HS_06_01.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_06_01.Controls.Add(Me.Label59)
        Me.Panel_DB_HS_06_01.Controls.Add(Me.Groupb66)
        Me.Panel_DB_HS_06_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_06_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_06_01.Name = "Panel_DB_HS_06_01"
        Me.Panel_DB_HS_06_01.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_06_01.TabIndex = 410
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(5, 8)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(807, 40)
        Me.Label59.TabIndex = 128
        Me.Label59.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb66
        '
        Me.Groupb66.BackColor = System.Drawing.Color.White
        Me.Groupb66.BorderColor = System.Drawing.Color.Black
        Me.Groupb66.Controls.Add(Me.Groupb68)
        Me.Groupb66.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
