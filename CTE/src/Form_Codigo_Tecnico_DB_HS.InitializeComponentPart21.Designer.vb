Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        '
        'TPanel_P14_01
        '
        Me.TPanel_P14_01.Name = "TPanel_P14_01"
        Me.TPanel_P14_01.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P14_01.TabIndex = 174
        '
        'Groupb220
        '
        Me.Groupb220.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb220.BorderColor = System.Drawing.Color.Black
        Me.Groupb220.Controls.Add(Me.Control_advertencia_P14_01)
        Me.Groupb220.Controls.Add(Me.Radio_P14_01_Si)
        Me.Groupb220.Controls.Add(Me.Radio_P14_01_No)
        Me.Groupb220.Controls.Add(Me.Label201)
        Me.Groupb220.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb220.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb220.Name = "Groupb220"
        Me.Groupb220.Size = New System.Drawing.Size(380, 130)
        Me.Groupb220.TabIndex = 166
        Me.Groupb220.TabStop = False
        Me.Groupb220.Text = Nothing
        '
        'Control_advertencia_P14_01
        '
        Me.Control_advertencia_P14_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P14_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P14_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P14_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P14_01.Location = New System.Drawing.Point(350, 100)
        Me.Control_advertencia_P14_01.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P14_01.Name = "Control_advertencia_P14_01"
        Me.Control_advertencia_P14_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P14_01.TabIndex = 88
        Me.Control_advertencia_P14_01.Visible = False
        '
        'Radio_P14_01_Si
        '
        Me.Radio_P14_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P14_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P14_01_Si.Checked = True
        Me.Radio_P14_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P14_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P14_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P14_01_Si.Name = "Radio_P14_01_Si"
        Me.Radio_P14_01_Si.Size = New System.Drawing.Size(305, 19)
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
        Me.Radio_P14_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P14_01_No.Name = "Radio_P14_01_No"
        Me.Radio_P14_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P14_01_No.TabIndex = 1
        Me.Radio_P14_01_No.Tag = "2"
        Me.Radio_P14_01_No.Text = "No"
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(8, 12)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(332, 74)
        Me.Label201.TabIndex = 73
        Me.Label201.Text = "¿El sistema de formación de pendientes en cubiertas planas tendrá una pendiente h" & _
            "acia los elementos de evacuación de agua incluida dentro de los intervalos que fi" & _
            "guran en la tabla 2.9 en función del uso de la cubierta y del tipo de protección" & _
            "? (Apartado 2.4.3.1.3)"
        '
        'Panel_DB_HS_15
        '
        Me.Panel_DB_HS_15.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_15.Controls.Add(Me.Label200)
        Me.Panel_DB_HS_15.Controls.Add(Me.Groupb221)
        Me.Panel_DB_HS_15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_15.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_15.Name = "Panel_DB_HS_15"
        Me.Panel_DB_HS_15.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_15.TabIndex = 432
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.White
        Me.Label200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label200.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.Black
        Me.Label200.Location = New System.Drawing.Point(5, 8)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(807, 40)
        Me.Label200.TabIndex = 128
        Me.Label200.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb221
        '
        Me.Groupb221.BackColor = System.Drawing.Color.White
        Me.Groupb221.BorderColor = System.Drawing.Color.Black
        Me.Groupb221.Controls.Add(Me.Groupb225)
        Me.Groupb221.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb221.Location = New System.Drawing.Point(4, 60)
        Me.Groupb221.Name = "Groupb221"
        Me.Groupb221.Size = New System.Drawing.Size(809, 456)
        Me.Groupb221.TabIndex = 139
        Me.Groupb221.TabStop = False
        Me.Groupb221.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb225
        '
        Me.Groupb225.BorderColor = System.Drawing.Color.Black
        Me.Groupb225.Controls.Add(Me.Groupb222)
        Me.Groupb225.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb225.Location = New System.Drawing.Point(4, 22)
        Me.Groupb225.Name = "Groupb225"
        Me.Groupb225.Size = New System.Drawing.Size(801, 430)
        Me.Groupb225.TabIndex = 145
        Me.Groupb225.TabStop = False
        Me.Groupb225.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb222
        '
        Me.Groupb222.BorderColor = System.Drawing.Color.Black
        Me.Groupb222.Controls.Add(Me.Ctrl_imagen_P15_01)
        Me.Groupb222.Controls.Add(Me.TPanel_P15_01)
        Me.Groupb222.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb222.Location = New System.Drawing.Point(4, 22)
        Me.Groupb222.Name = "Groupb222"
        Me.Groupb222.Size = New System.Drawing.Size(792, 404)
        Me.Groupb222.TabIndex = 144
        Me.Groupb222.TabStop = False
        Me.Groupb222.Text = "Sistema de formación de pendientes (artículo 2.4.3.1)"
        '
        'Ctrl_imagen_P15_01
        '
        Me.Ctrl_imagen_P15_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P15_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P15_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P15_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P15_01.Location = New System.Drawing.Point(386, 28)
        Me.Ctrl_imagen_P15_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P15_01.Name = "Ctrl_imagen_P15_01"
        Me.Ctrl_imagen_P15_01.Size = New System.Drawing.Size(401, 370)
        Me.Ctrl_imagen_P15_01.TabIndex = 179
        Me.Ctrl_imagen_P15_01.Titulo = "Tabla 2.10 Pendientes de cubiertas inclinadas"
        Me.Ctrl_imagen_P15_01.ToolTip_mensaje = "Pulse para ver la imagen"
        '
        'TPanel_P15_01
        '
        Me.TPanel_P15_01.Alto_fijo = 219
        Me.TPanel_P15_01.Ancho_fijo = 378
        Me.TPanel_P15_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P15_01.Controls.Add(Me.Groupb223)
        Me.TPanel_P15_01.DATO10 = Nothing
        Me.TPanel_P15_01.DATO11 = Nothing
        Me.TPanel_P15_01.DATO11a = Nothing
        Me.TPanel_P15_01.DATO12 = Nothing
        Me.TPanel_P15_01.DATO3 = Nothing
        Me.TPanel_P15_01.DATO8 = Nothing
        Me.TPanel_P15_01.DATO9 = Nothing
        Me.TPanel_P15_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P15_01.Name = "TPanel_P15_01"
        Me.TPanel_P15_01.Size = New System.Drawing.Size(378, 219)
        Me.TPanel_P15_01.TabIndex = 174
        '
        'Groupb223
        '
        Me.Groupb223.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb223.BorderColor = System.Drawing.Color.Black
        Me.Groupb223.Controls.Add(Me.TPanel_P15_01_01)
        Me.Groupb223.Controls.Add(Me.Radio_P15_01_Si)
        Me.Groupb223.Controls.Add(Me.Radio_P15_01_No)
        Me.Groupb223.Controls.Add(Me.Label203)
        Me.Groupb223.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb223.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb223.Name = "Groupb223"
        Me.Groupb223.Size = New System.Drawing.Size(380, 228)
        Me.Groupb223.TabIndex = 166
        Me.Groupb223.TabStop = False
        Me.Groupb223.Text = Nothing
        '
        'TPanel_P15_01_01
        '
        Me.TPanel_P15_01_01.Alto_fijo = 135
        Me.TPanel_P15_01_01.Ancho_fijo = 358
        Me.TPanel_P15_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P15_01_01.Controls.Add(Me.Groupb224)
        Me.TPanel_P15_01_01.DATO10 = Nothing
        Me.TPanel_P15_01_01.DATO11 = Nothing
        Me.TPanel_P15_01_01.DATO11a = Nothing
        Me.TPanel_P15_01_01.DATO12 = Nothing
        Me.TPanel_P15_01_01.DATO3 = Nothing
        Me.TPanel_P15_01_01.DATO8 = Nothing
        Me.TPanel_P15_01_01.DATO9 = Nothing
        Me.TPanel_P15_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P15_01_01.Location = New System.Drawing.Point(18, 90)
        Me.TPanel_P15_01_01.Name = "TPanel_P15_01_01"
        Me.TPanel_P15_01_01.Size = New System.Drawing.Size(358, 135)
        Me.TPanel_P15_01_01.TabIndex = 171
        Me.TPanel_P15_01_01.Visible = False
        '
        'Groupb224
        '
        Me.Groupb224.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb224.BorderColor = System.Drawing.Color.Black
        Me.Groupb224.Controls.Add(Me.Control_advertencia_P15_01)
        Me.Groupb224.Controls.Add(Me.Label202)
        Me.Groupb224.Controls.Add(Me.Radio_P15_01_Si_01_Si)
        Me.Groupb224.Controls.Add(Me.Radio_P15_01_Si_01_No)
        Me.Groupb224.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb224.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb224.Name = "Groupb224"
        Me.Groupb224.Size = New System.Drawing.Size(360, 144)
        Me.Groupb224.TabIndex = 166
        Me.Groupb224.TabStop = False
        Me.Groupb224.Text = Nothing
        '
        'Control_advertencia_P15_01
        '
        Me.Control_advertencia_P15_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P15_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P15_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P15_01.Location = New System.Drawing.Point(330, 114)
        Me.Control_advertencia_P15_01.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva.""."
        Me.Control_advertencia_P15_01.Name = "Control_advertencia_P15_01"
        Me.Control_advertencia_P15_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P15_01.TabIndex = 87
        Me.Control_advertencia_P15_01.Visible = False
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(8, 12)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(332, 88)
        Me.Label202.TabIndex = 73
        Me.Label202.Text = "¿El sistema de formación de pendientes en cubiertas inclinadas, cuando éstas no t" & _
            "engan capa de impermeabilización (como es el caso) , tendrá  una pendiente hacia " & _
            "los elementos de evacuación de agua mayor que la obtenida en la tabla 2.10 en fun" & _
            "ción del tipo de tejado? (Apartado 2.4.3.1.4)"
        '
        'Radio_P15_01_Si_01_Si
        '
        Me.Radio_P15_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_Si_01_Si.Checked = True
        Me.Radio_P15_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P15_01_Si_01_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P15_01_Si_01_Si.Name = "Radio_P15_01_Si_01_Si"
        Me.Radio_P15_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P15_01_Si_01_Si.TabIndex = 0
        Me.Radio_P15_01_Si_01_Si.TabStop = True
        Me.Radio_P15_01_Si_01_Si.Tag = "1"
        Me.Radio_P15_01_Si_01_Si.Text = "Si"
        '
        'Radio_P15_01_Si_01_No
        '
        Me.Radio_P15_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P15_01_Si_01_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P15_01_Si_01_No.Name = "Radio_P15_01_Si_01_No"
        Me.Radio_P15_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P15_01_Si_01_No.TabIndex = 1
        Me.Radio_P15_01_Si_01_No.Tag = "2"
        Me.Radio_P15_01_Si_01_No.Text = "No"
        '
        'Radio_P15_01_Si
        '
        Me.Radio_P15_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_Si.Checked = True
        Me.Radio_P15_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P15_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P15_01_Si.Name = "Radio_P15_01_Si"
        Me.Radio_P15_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P15_01_Si.TabIndex = 0
        Me.Radio_P15_01_Si.TabStop = True
        Me.Radio_P15_01_Si.Tag = "1"
        Me.Radio_P15_01_Si.Text = "Si"
        '
        'Radio_P15_01_No
        '
        Me.Radio_P15_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P15_01_No.Location = New System.Drawing.Point(16, 64)
        Me.Radio_P15_01_No.Name = "Radio_P15_01_No"
        Me.Radio_P15_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P15_01_No.TabIndex = 1
        Me.Radio_P15_01_No.Tag = "2"
        Me.Radio_P15_01_No.Text = "No"
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(8, 12)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(342, 30)
        Me.Label203.TabIndex = 73
        Me.Label203.Text = "¿Alguna de las cubiertas inclinadas existentes tiene capa de impermeabilización?"
        '
        'Panel_DB_HS_16
        '
        Me.Panel_DB_HS_16.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_16.Controls.Add(Me.Label204)
        Me.Panel_DB_HS_16.Controls.Add(Me.Groupb228)
        Me.Panel_DB_HS_16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_16.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_16.Name = "Panel_DB_HS_16"
        Me.Panel_DB_HS_16.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_16.TabIndex = 433
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.White
        Me.Label204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label204.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.Black
        Me.Label204.Location = New System.Drawing.Point(5, 8)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(807, 40)
        Me.Label204.TabIndex = 128
        Me.Label204.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb228
        '
        Me.Groupb228.BackColor = System.Drawing.Color.White
        Me.Groupb228.BorderColor = System.Drawing.Color.Black
        Me.Groupb228.Controls.Add(Me.Groupb229)
        Me.Groupb228.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb228.Location = New System.Drawing.Point(4, 60)
        Me.Groupb228.Name = "Groupb228"
        Me.Groupb228.Size = New System.Drawing.Size(809, 456)
        Me.Groupb228.TabIndex = 139
        Me.Groupb228.TabStop = False
        Me.Groupb228.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb229
        '
        Me.Groupb229.BorderColor = System.Drawing.Color.Black
        Me.Groupb229.Controls.Add(Me.Groupb230)
        Me.Groupb229.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb229.Location = New System.Drawing.Point(4, 22)
        Me.Groupb229.Name = "Groupb229"
        Me.Groupb229.Size = New System.Drawing.Size(801, 430)
        Me.Groupb229.TabIndex = 147
        Me.Groupb229.TabStop = False
        Me.Groupb229.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb230
        '
        Me.Groupb230.BorderColor = System.Drawing.Color.Black
        Me.Groupb230.Controls.Add(Me.TPanel_P16_03)
        Me.Groupb230.Controls.Add(Me.TPanel_P16_03_01)
        Me.Groupb230.Controls.Add(Me.TPanel_P16_02)
        Me.Groupb230.Controls.Add(Me.TPanel_P16_01)
        Me.Groupb230.Controls.Add(Me.TPanel_P16_02_01)
        Me.Groupb230.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb230.Location = New System.Drawing.Point(4, 22)
        Me.Groupb230.Name = "Groupb230"
        Me.Groupb230.Size = New System.Drawing.Size(792, 404)
        Me.Groupb230.TabIndex = 144
        Me.Groupb230.TabStop = False
        Me.Groupb230.Text = "Aislante térmico (artículo 2.4.3.2)"
        '
        'TPanel_P16_03
        '
        Me.TPanel_P16_03.Alto_fijo = 91
        Me.TPanel_P16_03.Ancho_fijo = 378
        Me.TPanel_P16_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P16_03.Controls.Add(Me.Groupb234)
        Me.TPanel_P16_03.DATO10 = Nothing
        Me.TPanel_P16_03.DATO11 = Nothing
        Me.TPanel_P16_03.DATO11a = Nothing
        Me.TPanel_P16_03.DATO12 = Nothing
        Me.TPanel_P16_03.DATO3 = Nothing
        Me.TPanel_P16_03.DATO8 = Nothing
        Me.TPanel_P16_03.DATO9 = Nothing
        Me.TPanel_P16_03.Location = New System.Drawing.Point(5, 252)
        Me.TPanel_P16_03.Name = "TPanel_P16_03"
        Me.TPanel_P16_03.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P16_03.TabIndex = 185
        '
        'Groupb234
        '
        Me.Groupb234.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb234.BorderColor = System.Drawing.Color.Black
        Me.Groupb234.Controls.Add(Me.Radio_P16_03_Si)
        Me.Groupb234.Controls.Add(Me.Radio_P16_03_No)
        Me.Groupb234.Controls.Add(Me.Label208)
        Me.Groupb234.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb234.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb234.Name = "Groupb234"
        Me.Groupb234.Size = New System.Drawing.Size(380, 100)
        Me.Groupb234.TabIndex = 166
        Me.Groupb234.TabStop = False
        Me.Groupb234.Text = Nothing
        '
        'Radio_P16_03_Si
        '
        Me.Radio_P16_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P16_03_Si.Name = "Radio_P16_03_Si"
        Me.Radio_P16_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_03_Si.TabIndex = 0
        Me.Radio_P16_03_Si.Tag = "1"
        Me.Radio_P16_03_Si.Text = "Si"
        '
        'Radio_P16_03_No
        '
        Me.Radio_P16_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_03_No.Checked = True
        Me.Radio_P16_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P16_03_No.Name = "Radio_P16_03_No"
        Me.Radio_P16_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_03_No.TabIndex = 1
        Me.Radio_P16_03_No.TabStop = True
        Me.Radio_P16_03_No.Tag = "2"
        Me.Radio_P16_03_No.Text = "No"
        '
        'Label208
        '
        Me.Label208.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(8, 12)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(342, 44)
        Me.Label208.TabIndex = 73
        Me.Label208.Text = "¿El aislante térmico se dispone encima de la capa de impermeabilización?"
        '
        'TPanel_P16_03_01
        '
        Me.TPanel_P16_03_01.Alto_fijo = 91
        Me.TPanel_P16_03_01.Ancho_fijo = 378
        Me.TPanel_P16_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P16_03_01.Controls.Add(Me.Groupb235)
        Me.TPanel_P16_03_01.DATO10 = Nothing
        Me.TPanel_P16_03_01.DATO11 = Nothing
        Me.TPanel_P16_03_01.DATO11a = Nothing
        Me.TPanel_P16_03_01.DATO12 = Nothing
        Me.TPanel_P16_03_01.DATO3 = Nothing
        Me.TPanel_P16_03_01.DATO8 = Nothing
        Me.TPanel_P16_03_01.DATO9 = Nothing
        Me.TPanel_P16_03_01.Location = New System.Drawing.Point(409, 252)
        Me.TPanel_P16_03_01.Name = "TPanel_P16_03_01"
        Me.TPanel_P16_03_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P16_03_01.TabIndex = 184
        Me.TPanel_P16_03_01.Visible = False
        '
        'Groupb235
        '
        Me.Groupb235.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb235.BorderColor = System.Drawing.Color.Black
        Me.Groupb235.Controls.Add(Me.Control_informacion_P16_03)
        Me.Groupb235.Controls.Add(Me.Radio_P16_03_Si_01_Si)
        Me.Groupb235.Controls.Add(Me.Radio_P16_03_Si_01_No)
        Me.Groupb235.Controls.Add(Me.Control_advertencia_P16_03)
        Me.Groupb235.Controls.Add(Me.Label209)
        Me.Groupb235.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb235.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb235.Name = "Groupb235"
        Me.Groupb235.Size = New System.Drawing.Size(380, 100)
        Me.Groupb235.TabIndex = 166
        Me.Groupb235.TabStop = False
        Me.Groupb235.Text = Nothing
        '
        'Control_informacion_P16_03
        '
        Me.Control_informacion_P16_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P16_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P16_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P16_03.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P16_03.Name = "Control_informacion_P16_03"
        Me.Control_informacion_P16_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P16_03.TabIndex = 175
        '
        'Radio_P16_03_Si_01_Si
        '
        Me.Radio_P16_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_03_Si_01_Si.Checked = True
        Me.Radio_P16_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_03_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P16_03_Si_01_Si.Name = "Radio_P16_03_Si_01_Si"
        Me.Radio_P16_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_03_Si_01_Si.TabIndex = 0
        Me.Radio_P16_03_Si_01_Si.TabStop = True
        Me.Radio_P16_03_Si_01_Si.Tag = "1"
        Me.Radio_P16_03_Si_01_Si.Text = "Si"
        '
        'Radio_P16_03_Si_01_No
        '
        Me.Radio_P16_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_03_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P16_03_Si_01_No.Name = "Radio_P16_03_Si_01_No"
        Me.Radio_P16_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_03_Si_01_No.TabIndex = 1
        Me.Radio_P16_03_Si_01_No.Tag = "2"
        Me.Radio_P16_03_Si_01_No.Text = "No"
        '
        'Control_advertencia_P16_03
        '
        Me.Control_advertencia_P16_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P16_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P16_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P16_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P16_03.Location = New System.Drawing.Point(350, 70)
        Me.Control_advertencia_P16_03.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P16_03.Name = "Control_advertencia_P16_03"
        Me.Control_advertencia_P16_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P16_03.TabIndex = 87
        Me.Control_advertencia_P16_03.Visible = False
        '
        'Label209
        '
        Me.Label209.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(8, 12)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(342, 44)
        Me.Label209.TabIndex = 73
        Me.Label209.Text = "¿Cuando y queda expuesto al contacto con el agua, dicho aislante tendrá unas cara" & _
            "cterísticas adecuadas para esta situación? (Apartado 2.4.3.2.3)"
        '
        'TPanel_P16_02
        '
        Me.TPanel_P16_02.Alto_fijo = 107
        Me.TPanel_P16_02.Ancho_fijo = 378
        Me.TPanel_P16_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P16_02.Controls.Add(Me.Groupb231)
        Me.TPanel_P16_02.DATO10 = Nothing
        Me.TPanel_P16_02.DATO11 = Nothing
        Me.TPanel_P16_02.DATO11a = Nothing
        Me.TPanel_P16_02.DATO12 = Nothing
        Me.TPanel_P16_02.DATO3 = Nothing
        Me.TPanel_P16_02.DATO8 = Nothing
        Me.TPanel_P16_02.DATO9 = Nothing
        Me.TPanel_P16_02.Location = New System.Drawing.Point(5, 140)
        Me.TPanel_P16_02.Name = "TPanel_P16_02"
        Me.TPanel_P16_02.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P16_02.TabIndex = 183
        '
        'Groupb231
        '
        Me.Groupb231.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb231.BorderColor = System.Drawing.Color.Black
        Me.Groupb231.Controls.Add(Me.Radio_P16_02_Si)
        Me.Groupb231.Controls.Add(Me.Radio_P16_02_No)
        Me.Groupb231.Controls.Add(Me.Label205)
        Me.Groupb231.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb231.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb231.Name = "Groupb231"
        Me.Groupb231.Size = New System.Drawing.Size(380, 116)
        Me.Groupb231.TabIndex = 166
        Me.Groupb231.TabStop = False
        Me.Groupb231.Text = Nothing
        '
        'Radio_P16_02_Si
        '
        Me.Radio_P16_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P16_02_Si.Name = "Radio_P16_02_Si"
        Me.Radio_P16_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_02_Si.TabIndex = 0
        Me.Radio_P16_02_Si.Tag = "1"
        Me.Radio_P16_02_Si.Text = "Si"
        '
        'Radio_P16_02_No
        '
        Me.Radio_P16_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_02_No.Checked = True
        Me.Radio_P16_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P16_02_No.Name = "Radio_P16_02_No"
        Me.Radio_P16_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_02_No.TabIndex = 1
        Me.Radio_P16_02_No.TabStop = True
        Me.Radio_P16_02_No.Tag = "2"
        Me.Radio_P16_02_No.Text = "No"
        '
        'Label205
        '
        Me.Label205.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(8, 12)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(342, 60)
        Me.Label205.TabIndex = 73
        Me.Label205.Text = "¿El aislante térmico está en contacto con la capa de impermeabilización?"
        '
        'TPanel_P16_01
        '
        Me.TPanel_P16_01.Alto_fijo = 107
        Me.TPanel_P16_01.Ancho_fijo = 378
        Me.TPanel_P16_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P16_01.Controls.Add(Me.Groupb232)
        Me.TPanel_P16_01.DATO10 = Nothing
        Me.TPanel_P16_01.DATO11 = Nothing
        Me.TPanel_P16_01.DATO11a = Nothing
        Me.TPanel_P16_01.DATO12 = Nothing
        Me.TPanel_P16_01.DATO3 = Nothing
        Me.TPanel_P16_01.DATO8 = Nothing
        Me.TPanel_P16_01.DATO9 = Nothing
        Me.TPanel_P16_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P16_01.Name = "TPanel_P16_01"
        Me.TPanel_P16_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P16_01.TabIndex = 181
        '
        'Groupb232
        '
        Me.Groupb232.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb232.BorderColor = System.Drawing.Color.Black
        Me.Groupb232.Controls.Add(Me.Control_advertencia_P16_01)
        Me.Groupb232.Controls.Add(Me.Radio_P16_01_Si)
        Me.Groupb232.Controls.Add(Me.Radio_P16_01_No)
        Me.Groupb232.Controls.Add(Me.Label206)
        Me.Groupb232.Controls.Add(Me.Control_informacion_P16_01)
        Me.Groupb232.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb232.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb232.Name = "Groupb232"
        Me.Groupb232.Size = New System.Drawing.Size(380, 116)
        Me.Groupb232.TabIndex = 166
        Me.Groupb232.TabStop = False
        Me.Groupb232.Text = Nothing
        '
        'Control_advertencia_P16_01
        '
        Me.Control_advertencia_P16_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P16_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P16_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P16_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P16_01.Location = New System.Drawing.Point(350, 86)
        Me.Control_advertencia_P16_01.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P16_01.Name = "Control_advertencia_P16_01"
        Me.Control_advertencia_P16_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P16_01.TabIndex = 175
        Me.Control_advertencia_P16_01.Visible = False
        '
        'Radio_P16_01_Si
        '
        Me.Radio_P16_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_01_Si.Checked = True
        Me.Radio_P16_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P16_01_Si.Name = "Radio_P16_01_Si"
        Me.Radio_P16_01_Si.Size = New System.Drawing.Size(305, 19)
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
        Me.Radio_P16_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P16_01_No.Name = "Radio_P16_01_No"
        Me.Radio_P16_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_01_No.TabIndex = 1
        Me.Radio_P16_01_No.Tag = "2"
        Me.Radio_P16_01_No.Text = "No"
        '
        'Label206
        '
        Me.Label206.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(8, 12)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(342, 60)
        Me.Label206.TabIndex = 73
        Me.Label206.Text = "¿El material del aislante térmico tendrá una cohesión y una estabilidad suficient" & _
            "e para proporcionar al sistema la solidez necesaria frente a las solicitaciones m" & _
            "ecánicas? (Apartado 2.4.3.2.1)"
        '
        'Control_informacion_P16_01
        '
        Me.Control_informacion_P16_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P16_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P16_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P16_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P16_01.Name = "Control_informacion_P16_01"
        Me.Control_informacion_P16_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P16_01.TabIndex = 174
        '
        'TPanel_P16_02_01
        '
        Me.TPanel_P16_02_01.Alto_fijo = 107
        Me.TPanel_P16_02_01.Ancho_fijo = 378
        Me.TPanel_P16_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P16_02_01.Controls.Add(Me.Groupb233)
        Me.TPanel_P16_02_01.DATO10 = Nothing
        Me.TPanel_P16_02_01.DATO11 = Nothing
        Me.TPanel_P16_02_01.DATO11a = Nothing
        Me.TPanel_P16_02_01.DATO12 = Nothing
        Me.TPanel_P16_02_01.DATO3 = Nothing
        Me.TPanel_P16_02_01.DATO8 = Nothing
        Me.TPanel_P16_02_01.DATO9 = Nothing
        Me.TPanel_P16_02_01.Location = New System.Drawing.Point(409, 140)
        Me.TPanel_P16_02_01.Name = "TPanel_P16_02_01"
        Me.TPanel_P16_02_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P16_02_01.TabIndex = 180
        Me.TPanel_P16_02_01.Visible = False
        '
        'Groupb233
        '
        Me.Groupb233.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb233.BorderColor = System.Drawing.Color.Black
        Me.Groupb233.Controls.Add(Me.Control_informacion_P16_02)
    End Sub

End Class
