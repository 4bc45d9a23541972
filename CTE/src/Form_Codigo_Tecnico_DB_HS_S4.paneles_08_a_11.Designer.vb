Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S4))
        '
        'Radio_P07_02_Si
        '
        Me.Radio_P07_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P07_02_Si.Name = "Radio_P07_02_Si"
        Me.Radio_P07_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_02_Si.TabIndex = 0
        Me.Radio_P07_02_Si.TabStop = True
        Me.Radio_P07_02_Si.Tag = "1"
        Me.Radio_P07_02_Si.Text = "Si"
        '
        'Radio_P07_02_No
        '
        Me.Radio_P07_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P07_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P07_02_No.Name = "Radio_P07_02_No"
        Me.Radio_P07_02_No.sAdvertencia = "Control_advertencia_P07_02"
        Me.Radio_P07_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P07_02_No.TabIndex = 1
        Me.Radio_P07_02_No.Tag = "2"
        Me.Radio_P07_02_No.Text = "No"
        '
        'Control_advertencia_P07_02
        '
        Me.Control_advertencia_P07_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P07_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P07_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P07_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P07_02.Location = New System.Drawing.Point(765, 58)
        Me.Control_advertencia_P07_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P07_02.Name = "Control_advertencia_P07_02"
        Me.Control_advertencia_P07_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P07_02.TabIndex = 74
        Me.Control_advertencia_P07_02.Visible = False
        '
        'Lbl_P07_02
        '
        Me.Lbl_P07_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P07_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P07_02.Name = "Lbl_P07_02"
        Me.Lbl_P07_02.Size = New System.Drawing.Size(750, 30)
        Me.Lbl_P07_02.TabIndex = 73
        Me.Lbl_P07_02.Text = "¿Los antirretornos se dispondrán combinados con grifos de vaciado de tal forma qu" & _
            "e siempre sea posible vaciar cualquier tramo de la red? (apartado 2.1.2.4 HS4)"
        '
        'Panel_DB_HS4_08
        '
        Me.Panel_DB_HS4_08.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_08.Controls.Add(Me.Lbl_P08_titulo)
        Me.Panel_DB_HS4_08.Controls.Add(Me.Groupb17)
        Me.Panel_DB_HS4_08.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_08.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_08.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_08.Name = "Panel_DB_HS4_08"
        Me.Panel_DB_HS4_08.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_08.TabIndex = 512
        '
        'Lbl_P08_titulo
        '
        Me.Lbl_P08_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P08_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P08_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P08_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P08_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P08_titulo.Name = "Lbl_P08_titulo"
        Me.Lbl_P08_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P08_titulo.TabIndex = 128
        Me.Lbl_P08_titulo.Text = "Caracterización y cuantificación de las exigencias (artículo 2). Sección HS 4 Sum" & _
            "inistro de agua"
        Me.Lbl_P08_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb17
        '
        Me.Groupb17.BackColor = System.Drawing.Color.White
        Me.Groupb17.BorderColor = System.Drawing.Color.Black
        Me.Groupb17.Controls.Add(Me.Groupb18)
        Me.Groupb17.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb17.Location = New System.Drawing.Point(4, 60)
        Me.Groupb17.Name = "Groupb17"
        Me.Groupb17.Size = New System.Drawing.Size(809, 456)
        Me.Groupb17.TabIndex = 139
        Me.Groupb17.TabStop = False
        Me.Groupb17.Text = "Propiedades de la instalación (artículo 2.1)"
        '
        'Groupb18
        '
        Me.Groupb18.BackColor = System.Drawing.Color.White
        Me.Groupb18.BorderColor = System.Drawing.Color.Black
        Me.Groupb18.Controls.Add(Me.Ctrl_imagen_P08_01)
        Me.Groupb18.Controls.Add(Me.Groupb19)
        Me.Groupb18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb18.Location = New System.Drawing.Point(4, 22)
        Me.Groupb18.Name = "Groupb18"
        Me.Groupb18.Size = New System.Drawing.Size(801, 430)
        Me.Groupb18.TabIndex = 167
        Me.Groupb18.TabStop = False
        Me.Groupb18.Text = "Condiciones mínimas de suministro (artículo 2.1.3)"
        '
        'Ctrl_imagen_P08_01
        '
        Me.Ctrl_imagen_P08_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P08_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P08_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P08_01.Location = New System.Drawing.Point(5, 110)
        Me.Ctrl_imagen_P08_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P08_01.Name = "Ctrl_imagen_P08_01"
        Me.Ctrl_imagen_P08_01.Size = New System.Drawing.Size(791, 315)
        Me.Ctrl_imagen_P08_01.TabIndex = 186
        Me.Ctrl_imagen_P08_01.Titulo = "Tabla 1. Caudal instantáneo mínimo para cada tipo de aparato"
        Me.Ctrl_imagen_P08_01.ToolTip_mensaje = "Pulse para ver la imagen"
        '
        'Groupb19
        '
        Me.Groupb19.BackColor = System.Drawing.Color.White
        Me.Groupb19.BorderColor = System.Drawing.Color.Black
        Me.Groupb19.Controls.Add(Me.Radio_P08_01_Si)
        Me.Groupb19.Controls.Add(Me.Radio_P08_01_No)
        Me.Groupb19.Controls.Add(Me.Control_advertencia_P08_01)
        Me.Groupb19.Controls.Add(Me.Lbl_P08_01)
        Me.Groupb19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb19.Location = New System.Drawing.Point(4, 20)
        Me.Groupb19.Name = "Groupb19"
        Me.Groupb19.Size = New System.Drawing.Size(793, 86)
        Me.Groupb19.TabIndex = 166
        Me.Groupb19.TabStop = False
        Me.Groupb19.Text = Nothing
        '
        'Radio_P08_01_Si
        '
        Me.Radio_P08_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P08_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_Si.Checked = True
        Me.Radio_P08_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P08_01_Si.Name = "Radio_P08_01_Si"
        Me.Radio_P08_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_Si.TabIndex = 0
        Me.Radio_P08_01_Si.TabStop = True
        Me.Radio_P08_01_Si.Tag = "1"
        Me.Radio_P08_01_Si.Text = "Si"
        '
        'Radio_P08_01_No
        '
        Me.Radio_P08_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P08_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P08_01_No.Name = "Radio_P08_01_No"
        Me.Radio_P08_01_No.sAdvertencia = "Control_advertencia_P08_01"
        Me.Radio_P08_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_No.TabIndex = 1
        Me.Radio_P08_01_No.Tag = "2"
        Me.Radio_P08_01_No.Text = "No"
        '
        'Control_advertencia_P08_01
        '
        Me.Control_advertencia_P08_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P08_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P08_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_01.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P08_01.mensaxe = "ADVERTENCIA:""Debe garantizarse el caudal""."
        Me.Control_advertencia_P08_01.Name = "Control_advertencia_P08_01"
        Me.Control_advertencia_P08_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P08_01.TabIndex = 74
        Me.Control_advertencia_P08_01.Visible = False
        '
        'Lbl_P08_01
        '
        Me.Lbl_P08_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P08_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P08_01.Name = "Lbl_P08_01"
        Me.Lbl_P08_01.Size = New System.Drawing.Size(666, 30)
        Me.Lbl_P08_01.TabIndex = 73
        Me.Lbl_P08_01.Text = "¿La instalación suministrará a los aparatos y equipos del equipamiento higiénico " & _
            "los caudales que figuran en la tabla 1? (apartado 2.1.3.1 HS4)"
        '
        'Panel_DB_HS4_09
        '
        Me.Panel_DB_HS4_09.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_09.Controls.Add(Me.Lbl_P09_titulo)
        Me.Panel_DB_HS4_09.Controls.Add(Me.Groupb20)
        Me.Panel_DB_HS4_09.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_09.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_09.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_09.Name = "Panel_DB_HS4_09"
        Me.Panel_DB_HS4_09.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_09.TabIndex = 513
        '
        'Lbl_P09_titulo
        '
        Me.Lbl_P09_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P09_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P09_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P09_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P09_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P09_titulo.Name = "Lbl_P09_titulo"
        Me.Lbl_P09_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P09_titulo.TabIndex = 128
        Me.Lbl_P09_titulo.Text = "Caracterización y cuantificación de las exigencias (artículo 2). Sección HS 4 Sum" & _
            "inistro de agua"
        Me.Lbl_P09_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb20
        '
        Me.Groupb20.BackColor = System.Drawing.Color.White
        Me.Groupb20.BorderColor = System.Drawing.Color.Black
        Me.Groupb20.Controls.Add(Me.Groupb21)
        Me.Groupb20.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb20.Location = New System.Drawing.Point(4, 60)
        Me.Groupb20.Name = "Groupb20"
        Me.Groupb20.Size = New System.Drawing.Size(809, 456)
        Me.Groupb20.TabIndex = 139
        Me.Groupb20.TabStop = False
        Me.Groupb20.Text = "Propiedades de la instalación (artículo 2.1)"
        '
        'Groupb21
        '
        Me.Groupb21.BackColor = System.Drawing.Color.White
        Me.Groupb21.BorderColor = System.Drawing.Color.Black
        Me.Groupb21.Controls.Add(Me.Groupb22)
        Me.Groupb21.Controls.Add(Me.Groupb23)
        Me.Groupb21.Controls.Add(Me.Groupb24)
        Me.Groupb21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb21.Location = New System.Drawing.Point(4, 22)
        Me.Groupb21.Name = "Groupb21"
        Me.Groupb21.Size = New System.Drawing.Size(801, 430)
        Me.Groupb21.TabIndex = 167
        Me.Groupb21.TabStop = False
        Me.Groupb21.Text = "Condiciones mínimas de suministro(artículo 2.1.3)"
        '
        'Groupb22
        '
        Me.Groupb22.BackColor = System.Drawing.Color.White
        Me.Groupb22.BorderColor = System.Drawing.Color.Black
        Me.Groupb22.Controls.Add(Me.Lbl_P09_01b)
        Me.Groupb22.Controls.Add(Me.Label3)
        Me.Groupb22.Controls.Add(Me.Lbl_P09_01a)
        Me.Groupb22.Controls.Add(Me.Label5)
        Me.Groupb22.Controls.Add(Me.Radio_P09_01_Si)
        Me.Groupb22.Controls.Add(Me.Radio_P09_01_No)
        Me.Groupb22.Controls.Add(Me.Control_advertencia_P09_01)
        Me.Groupb22.Controls.Add(Me.Lbl_P09_01)
        Me.Groupb22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb22.Location = New System.Drawing.Point(4, 20)
        Me.Groupb22.Name = "Groupb22"
        Me.Groupb22.Size = New System.Drawing.Size(793, 110)
        Me.Groupb22.TabIndex = 166
        Me.Groupb22.TabStop = False
        Me.Groupb22.Text = Nothing
        '
        'Lbl_P09_01b
        '
        Me.Lbl_P09_01b.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P09_01b.Location = New System.Drawing.Point(40, 50)
        Me.Lbl_P09_01b.Name = "Lbl_P09_01b"
        Me.Lbl_P09_01b.Size = New System.Drawing.Size(672, 16)
        Me.Lbl_P09_01b.TabIndex = 113
        Me.Lbl_P09_01b.Text = "150 kPa para fluxores y calentadores."
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 16)
        Me.Label3.TabIndex = 112
        Me.Label3.Text = "b)"
        '
        'Lbl_P09_01a
        '
        Me.Lbl_P09_01a.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P09_01a.Location = New System.Drawing.Point(40, 32)
        Me.Lbl_P09_01a.Name = "Lbl_P09_01a"
        Me.Lbl_P09_01a.Size = New System.Drawing.Size(672, 16)
        Me.Lbl_P09_01a.TabIndex = 111
        Me.Lbl_P09_01a.Text = "100 kPa para grifos comunes;"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(24, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "a)"
        '
        'Radio_P09_01_Si
        '
        Me.Radio_P09_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P09_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_01_Si.Checked = True
        Me.Radio_P09_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_01_Si.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P09_01_Si.Name = "Radio_P09_01_Si"
        Me.Radio_P09_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P09_01_Si.TabIndex = 0
        Me.Radio_P09_01_Si.TabStop = True
        Me.Radio_P09_01_Si.Tag = "1"
        Me.Radio_P09_01_Si.Text = "Si"
        '
        'Radio_P09_01_No
        '
        Me.Radio_P09_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P09_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_01_No.Location = New System.Drawing.Point(16, 86)
        Me.Radio_P09_01_No.Name = "Radio_P09_01_No"
        Me.Radio_P09_01_No.sAdvertencia = "Control_advertencia_P09_01"
        Me.Radio_P09_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P09_01_No.TabIndex = 1
        Me.Radio_P09_01_No.Tag = "2"
        Me.Radio_P09_01_No.Text = "No"
        '
        'Control_advertencia_P09_01
        '
        Me.Control_advertencia_P09_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P09_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P09_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P09_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P09_01.Location = New System.Drawing.Point(765, 82)
        Me.Control_advertencia_P09_01.mensaxe = "ADVERTENCIA: ""Debe garantizarse la presión mínima""."
        Me.Control_advertencia_P09_01.Name = "Control_advertencia_P09_01"
        Me.Control_advertencia_P09_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P09_01.TabIndex = 74
        Me.Control_advertencia_P09_01.Visible = False
        '
        'Lbl_P09_01
        '
        Me.Lbl_P09_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P09_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P09_01.Name = "Lbl_P09_01"
        Me.Lbl_P09_01.Size = New System.Drawing.Size(750, 16)
        Me.Lbl_P09_01.TabIndex = 73
        Me.Lbl_P09_01.Text = "¿En los puntos de consumo la presión mínima será la siguiente?: (apartado 2.1.3.2" & _
            " HS4)"
        '
        'Groupb23
        '
        Me.Groupb23.BackColor = System.Drawing.Color.White
        Me.Groupb23.BorderColor = System.Drawing.Color.Black
        Me.Groupb23.Controls.Add(Me.Radio_P09_02_Si)
        Me.Groupb23.Controls.Add(Me.Radio_P09_02_No)
        Me.Groupb23.Controls.Add(Me.Control_advertencia_P09_02)
        Me.Groupb23.Controls.Add(Me.Lbl_P09_02)
        Me.Groupb23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb23.Location = New System.Drawing.Point(4, 126)
        Me.Groupb23.Name = "Groupb23"
        Me.Groupb23.Size = New System.Drawing.Size(793, 72)
        Me.Groupb23.TabIndex = 166
        Me.Groupb23.TabStop = False
        Me.Groupb23.Text = Nothing
        '
        'Radio_P09_02_Si
        '
        Me.Radio_P09_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P09_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_02_Si.Checked = True
        Me.Radio_P09_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_02_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P09_02_Si.Name = "Radio_P09_02_Si"
        Me.Radio_P09_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P09_02_Si.TabIndex = 0
        Me.Radio_P09_02_Si.TabStop = True
        Me.Radio_P09_02_Si.Tag = "1"
        Me.Radio_P09_02_Si.Text = "Si"
        '
        'Radio_P09_02_No
        '
        Me.Radio_P09_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P09_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_02_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P09_02_No.Name = "Radio_P09_02_No"
        Me.Radio_P09_02_No.sAdvertencia = "Control_advertencia_P09_02"
        Me.Radio_P09_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P09_02_No.TabIndex = 1
        Me.Radio_P09_02_No.Tag = "2"
        Me.Radio_P09_02_No.Text = "No"
        '
        'Control_advertencia_P09_02
        '
        Me.Control_advertencia_P09_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P09_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P09_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P09_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P09_02.Location = New System.Drawing.Point(765, 44)
        Me.Control_advertencia_P09_02.mensaxe = "ADVERTENCIA: ""No se superará la presión marcada""."
        Me.Control_advertencia_P09_02.Name = "Control_advertencia_P09_02"
        Me.Control_advertencia_P09_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P09_02.TabIndex = 74
        Me.Control_advertencia_P09_02.Visible = False
        '
        'Lbl_P09_02
        '
        Me.Lbl_P09_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P09_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P09_02.Name = "Lbl_P09_02"
        Me.Lbl_P09_02.Size = New System.Drawing.Size(750, 16)
        Me.Lbl_P09_02.TabIndex = 73
        Me.Lbl_P09_02.Text = "¿La presión en cualquier punto de consumo no superará 500 kPa? (apartado 2.1.3.3 " & _
            "HS4)"
        '
        'Groupb24
        '
        Me.Groupb24.BackColor = System.Drawing.Color.White
        Me.Groupb24.BorderColor = System.Drawing.Color.Black
        Me.Groupb24.Controls.Add(Me.Radio_P09_03_Si)
        Me.Groupb24.Controls.Add(Me.Radio_P09_03_No)
        Me.Groupb24.Controls.Add(Me.Control_advertencia_P09_03)
        Me.Groupb24.Controls.Add(Me.Lbl_P09_03)
        Me.Groupb24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb24.Location = New System.Drawing.Point(4, 194)
        Me.Groupb24.Name = "Groupb24"
        Me.Groupb24.Size = New System.Drawing.Size(793, 100)
        Me.Groupb24.TabIndex = 166
        Me.Groupb24.TabStop = False
        Me.Groupb24.Text = Nothing
        '
        'Radio_P09_03_Si
        '
        Me.Radio_P09_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P09_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_03_Si.Checked = True
        Me.Radio_P09_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P09_03_Si.Name = "Radio_P09_03_Si"
        Me.Radio_P09_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P09_03_Si.TabIndex = 0
        Me.Radio_P09_03_Si.TabStop = True
        Me.Radio_P09_03_Si.Tag = "1"
        Me.Radio_P09_03_Si.Text = "Si"
        '
        'Radio_P09_03_No
        '
        Me.Radio_P09_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P09_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P09_03_No.Name = "Radio_P09_03_No"
        Me.Radio_P09_03_No.sAdvertencia = "Control_advertencia_P09_03"
        Me.Radio_P09_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P09_03_No.TabIndex = 1
        Me.Radio_P09_03_No.Tag = "2"
        Me.Radio_P09_03_No.Text = "No"
        '
        'Control_advertencia_P09_03
        '
        Me.Control_advertencia_P09_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P09_03.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P09_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P09_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P09_03.Location = New System.Drawing.Point(765, 72)
        Me.Control_advertencia_P09_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P09_03.Name = "Control_advertencia_P09_03"
        Me.Control_advertencia_P09_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P09_03.TabIndex = 74
        Me.Control_advertencia_P09_03.Visible = False
        '
        'Lbl_P09_03
        '
        Me.Lbl_P09_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P09_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P09_03.Name = "Lbl_P09_03"
        Me.Lbl_P09_03.Size = New System.Drawing.Size(750, 44)
        Me.Lbl_P09_03.TabIndex = 73
        Me.Lbl_P09_03.Text = "¿La temperatura de ACS en los puntos de consumo estará comprendida entre 50ºC y 6" & _
            "5ºC. excepto en las instalaciones ubicadas en edificios dedicados a uso exclusiv" & _
            "o de vivienda siempre que estas no afecten al ambiente exterior de dichos edific" & _
            "ios? (apartado 2.1.3.4 HS4)"
        '
        'Panel_DB_HS4_10
        '
        Me.Panel_DB_HS4_10.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_10.Controls.Add(Me.Lbl_P10_titulo)
        Me.Panel_DB_HS4_10.Controls.Add(Me.Groupb25)
        Me.Panel_DB_HS4_10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_10.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_10.Name = "Panel_DB_HS4_10"
        Me.Panel_DB_HS4_10.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_10.TabIndex = 514
        '
        'Lbl_P10_titulo
        '
        Me.Lbl_P10_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P10_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P10_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P10_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P10_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P10_titulo.Name = "Lbl_P10_titulo"
        Me.Lbl_P10_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P10_titulo.TabIndex = 128
        Me.Lbl_P10_titulo.Text = "Caracterización y cuantificación de las exigencias (artículo 2). Sección HS 4 Sum" & _
            "inistro de agua"
        Me.Lbl_P10_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb25
        '
        Me.Groupb25.BackColor = System.Drawing.Color.White
        Me.Groupb25.BorderColor = System.Drawing.Color.Black
        Me.Groupb25.Controls.Add(Me.Groupb26)
        Me.Groupb25.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb25.Location = New System.Drawing.Point(4, 60)
        Me.Groupb25.Name = "Groupb25"
        Me.Groupb25.Size = New System.Drawing.Size(809, 456)
        Me.Groupb25.TabIndex = 139
        Me.Groupb25.TabStop = False
        Me.Groupb25.Text = "Propiedades de la instalación (artículo 2.1)"
        '
        'Groupb26
        '
        Me.Groupb26.BackColor = System.Drawing.Color.White
        Me.Groupb26.BorderColor = System.Drawing.Color.Black
        Me.Groupb26.Controls.Add(Me.GBox_P10_02)
        Me.Groupb26.Controls.Add(Me.GBox_P10_01)
        Me.Groupb26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb26.Location = New System.Drawing.Point(4, 22)
        Me.Groupb26.Name = "Groupb26"
        Me.Groupb26.Size = New System.Drawing.Size(801, 430)
        Me.Groupb26.TabIndex = 167
        Me.Groupb26.TabStop = False
        Me.Groupb26.Text = "Mantenimiento (artículo 2.1.4) "
        '
        'GBox_P10_02
        '
        Me.GBox_P10_02.BackColor = System.Drawing.Color.White
        Me.GBox_P10_02.BorderColor = System.Drawing.Color.Black
        Me.GBox_P10_02.Controls.Add(Me.Radio_P10_02_Si)
        Me.GBox_P10_02.Controls.Add(Me.Radio_P10_02_No)
        Me.GBox_P10_02.Controls.Add(Me.Control_advertencia_P10_02)
        Me.GBox_P10_02.Controls.Add(Me.Lbl_P10_02)
        Me.GBox_P10_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P10_02.Location = New System.Drawing.Point(4, 20)
        Me.GBox_P10_02.Name = "GBox_P10_02"
        Me.GBox_P10_02.Size = New System.Drawing.Size(793, 100)
        Me.GBox_P10_02.TabIndex = 166
        Me.GBox_P10_02.TabStop = False
        Me.GBox_P10_02.Text = Nothing
        '
        'Radio_P10_02_Si
        '
        Me.Radio_P10_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P10_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_02_Si.Checked = True
        Me.Radio_P10_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P10_02_Si.Name = "Radio_P10_02_Si"
        Me.Radio_P10_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_02_Si.TabIndex = 0
        Me.Radio_P10_02_Si.TabStop = True
        Me.Radio_P10_02_Si.Tag = "1"
        Me.Radio_P10_02_Si.Text = "Si"
        '
        'Radio_P10_02_No
        '
        Me.Radio_P10_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P10_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P10_02_No.Name = "Radio_P10_02_No"
        Me.Radio_P10_02_No.sAdvertencia = "Control_advertencia_P10_02"
        Me.Radio_P10_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_02_No.TabIndex = 1
        Me.Radio_P10_02_No.Tag = "2"
        Me.Radio_P10_02_No.Text = "No"
        '
        'Control_advertencia_P10_02
        '
        Me.Control_advertencia_P10_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P10_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P10_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P10_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P10_02.Location = New System.Drawing.Point(764, 72)
        Me.Control_advertencia_P10_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P10_02.Name = "Control_advertencia_P10_02"
        Me.Control_advertencia_P10_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P10_02.TabIndex = 74
        Me.Control_advertencia_P10_02.Visible = False
        '
        'Lbl_P10_02
        '
        Me.Lbl_P10_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P10_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P10_02.Name = "Lbl_P10_02"
        Me.Lbl_P10_02.Size = New System.Drawing.Size(750, 44)
        Me.Lbl_P10_02.TabIndex = 73
        Me.Lbl_P10_02.Text = "¿Las redes de tuberías, incluso en las instalaciones interiores particulares si fu" & _
            "era posible, se diseñarán de tal forma que sean accesibles para su mantenimiento" & _
            " y reparación, para lo cual deben estarán a la vista, alojadas en huecos o patin" & _
            "illos registrables o dispondrán de arquetas o registros? (apartado 2.1.4.2 HS4)"
        '
        'GBox_P10_01
        '
        Me.GBox_P10_01.BackColor = System.Drawing.Color.White
        Me.GBox_P10_01.BorderColor = System.Drawing.Color.Black
        Me.GBox_P10_01.Controls.Add(Me.Radio_P10_01_Si)
        Me.GBox_P10_01.Controls.Add(Me.Radio_P10_01_No)
        Me.GBox_P10_01.Controls.Add(Me.Control_advertencia_P10_01)
        Me.GBox_P10_01.Controls.Add(Me.Lbl_P10_01)
        Me.GBox_P10_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P10_01.Location = New System.Drawing.Point(4, 116)
        Me.GBox_P10_01.Name = "GBox_P10_01"
        Me.GBox_P10_01.Size = New System.Drawing.Size(793, 100)
        Me.GBox_P10_01.TabIndex = 166
        Me.GBox_P10_01.TabStop = False
        Me.GBox_P10_01.Text = Nothing
        '
        'Radio_P10_01_Si
        '
        Me.Radio_P10_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P10_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_01_Si.Checked = True
        Me.Radio_P10_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P10_01_Si.Name = "Radio_P10_01_Si"
        Me.Radio_P10_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_01_Si.TabIndex = 0
        Me.Radio_P10_01_Si.TabStop = True
        Me.Radio_P10_01_Si.Tag = "1"
        Me.Radio_P10_01_Si.Text = "Si"
        '
        'Radio_P10_01_No
        '
        Me.Radio_P10_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P10_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P10_01_No.Name = "Radio_P10_01_No"
        Me.Radio_P10_01_No.sAdvertencia = "Control_advertencia_P10_01"
        Me.Radio_P10_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_01_No.TabIndex = 1
        Me.Radio_P10_01_No.Tag = "2"
        Me.Radio_P10_01_No.Text = "No"
        '
        'Control_advertencia_P10_01
        '
        Me.Control_advertencia_P10_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P10_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P10_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P10_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P10_01.Location = New System.Drawing.Point(764, 72)
        Me.Control_advertencia_P10_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P10_01.Name = "Control_advertencia_P10_01"
        Me.Control_advertencia_P10_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P10_01.TabIndex = 74
        Me.Control_advertencia_P10_01.Visible = False
        '
        'Lbl_P10_01
        '
        Me.Lbl_P10_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P10_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P10_01.Name = "Lbl_P10_01"
        Me.Lbl_P10_01.Size = New System.Drawing.Size(750, 44)
        Me.Lbl_P10_01.TabIndex = 73
        Me.Lbl_P10_01.Text = "¿Los elementos y equipos de la instalación que lo requieran, tales como el grupo d" & _
            "e presión, los sistemas de tratamiento de agua o los contadores, se instalarán e" & _
            "n locales cuyas dimensiones sean suficientes para que pueda llevarse a cabo su m" & _
            "antenimiento adecuadamente? (apartado 2.1.4.1 HS4)"
        '
        'Panel_DB_HS4_11
        '
        Me.Panel_DB_HS4_11.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_11.Controls.Add(Me.Lbl_P11_titulo)
        Me.Panel_DB_HS4_11.Controls.Add(Me.Groupb27)
        Me.Panel_DB_HS4_11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_11.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_11.Name = "Panel_DB_HS4_11"
        Me.Panel_DB_HS4_11.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_11.TabIndex = 515
        '
        'Lbl_P11_titulo
        '
        Me.Lbl_P11_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P11_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P11_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P11_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P11_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P11_titulo.Name = "Lbl_P11_titulo"
        Me.Lbl_P11_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P11_titulo.TabIndex = 128
        Me.Lbl_P11_titulo.Text = "Caracterización y cuantificación de las exigencias (artículo 2). Sección HS 4 Sum" & _
            "inistro de agua"
        Me.Lbl_P11_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb27
        '
        Me.Groupb27.BackColor = System.Drawing.Color.White
        Me.Groupb27.BorderColor = System.Drawing.Color.Black
    End Sub
End Class
