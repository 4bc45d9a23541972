Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart17()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))
        '
        'Radio_P26_02_Si_01_Si
        '
        Me.Radio_P26_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_02_Si_01_Si.Checked = True
        Me.Radio_P26_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P26_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P26_02_Si_01_Si.Name = "Radio_P26_02_Si_01_Si"
        Me.Radio_P26_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P26_02_Si_01_Si.TabIndex = 74
        Me.Radio_P26_02_Si_01_Si.TabStop = True
        Me.Radio_P26_02_Si_01_Si.Tag = "1"
        Me.Radio_P26_02_Si_01_Si.Text = "Si"
        '
        'Radio_P26_02_Si_01_No
        '
        Me.Radio_P26_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P26_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P26_02_Si_01_No.Name = "Radio_P26_02_Si_01_No"
        Me.Radio_P26_02_Si_01_No.sAdvertencia = "Control_advertencia_P26_01"
        Me.Radio_P26_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P26_02_Si_01_No.TabIndex = 75
        Me.Radio_P26_02_Si_01_No.Tag = "2"
        Me.Radio_P26_02_Si_01_No.Text = "No"
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(8, 12)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(342, 30)
        Me.Label117.TabIndex = 73
        Me.Label117.Text = "¿Las bocas de expulsión dispondrán de malla antipájaros u otros elementos similar" & _
        "es? (apartado 3.2.1.5 HS3)"
        '
        'GBox_P26_01
        '
        Me.GBox_P26_01.BackColor = System.Drawing.Color.White
        Me.GBox_P26_01.BorderColor = System.Drawing.Color.Black
        Me.GBox_P26_01.Controls.Add(Me.Radio_P26_01_Si)
        Me.GBox_P26_01.Controls.Add(Me.Radio_P26_01_No)
        Me.GBox_P26_01.Controls.Add(Me.Label119)
        Me.GBox_P26_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P26_01.Location = New System.Drawing.Point(4, 134)
        Me.GBox_P26_01.Name = "GBox_P26_01"
        Me.GBox_P26_01.Size = New System.Drawing.Size(380, 85)
        Me.GBox_P26_01.TabIndex = 189
        Me.GBox_P26_01.TabStop = False
        Me.GBox_P26_01.Text = Nothing
        '
        'Radio_P26_01_Si
        '
        Me.Radio_P26_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P26_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P26_01_Si.Name = "Radio_P26_01_Si"
        Me.Radio_P26_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P26_01_Si.TabIndex = 74
        Me.Radio_P26_01_Si.Tag = "1"
        Me.Radio_P26_01_Si.Text = "Si"
        '
        'Radio_P26_01_No
        '
        Me.Radio_P26_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_01_No.Checked = True
        Me.Radio_P26_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P26_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P26_01_No.Name = "Radio_P26_01_No"
        Me.Radio_P26_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P26_01_No.TabIndex = 75
        Me.Radio_P26_01_No.TabStop = True
        Me.Radio_P26_01_No.Tag = "2"
        Me.Radio_P26_01_No.Text = "No"
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(8, 12)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(342, 30)
        Me.Label119.TabIndex = 73
        Me.Label119.Text = "¿Existen aberturas de expulsión?"
        '
        'TPanel_P26_02
        '
        Me.TPanel_P26_02.Alto_fijo = 121
        Me.TPanel_P26_02.Ancho_fijo = 378
        Me.TPanel_P26_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P26_02.Controls.Add(Me.GBox_P26_02)
        Me.TPanel_P26_02.DATO10 = Nothing
        Me.TPanel_P26_02.DATO11 = Nothing
        Me.TPanel_P26_02.DATO11a = Nothing
        Me.TPanel_P26_02.DATO12 = Nothing
        Me.TPanel_P26_02.DATO3 = Nothing
        Me.TPanel_P26_02.DATO8 = Nothing
        Me.TPanel_P26_02.DATO9 = Nothing
        Me.TPanel_P26_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P26_02.Location = New System.Drawing.Point(418, 224)
        Me.TPanel_P26_02.Name = "TPanel_P26_02"
        Me.TPanel_P26_02.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P26_02.TabIndex = 188
        Me.TPanel_P26_02.Visible = False
        '
        'GBox_P26_02
        '
        Me.GBox_P26_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.GBox_P26_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GBox_P26_02.Controls.Add(Me.Control_advertencia_P26_02)
        Me.GBox_P26_02.Controls.Add(Me.Radio_P26_02_Si_02_Si)
        Me.GBox_P26_02.Controls.Add(Me.Radio_P26_02_Si_02_No)
        Me.GBox_P26_02.Controls.Add(Me.Label130)
        Me.GBox_P26_02.Controls.Add(Me.Control_informacion_P26_01)
        Me.GBox_P26_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P26_02.Location = New System.Drawing.Point(-1, -8)
        Me.GBox_P26_02.Name = "GBox_P26_02"
        Me.GBox_P26_02.Size = New System.Drawing.Size(380, 130)
        Me.GBox_P26_02.TabIndex = 186
        Me.GBox_P26_02.TabStop = False
        Me.GBox_P26_02.Text = Nothing
        '
        'Control_advertencia_P26_02
        '
        Me.Control_advertencia_P26_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P26_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P26_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P26_02.Location = New System.Drawing.Point(352, 102)
        Me.Control_advertencia_P26_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P26_02.Name = "Control_advertencia_P26_02"
        Me.Control_advertencia_P26_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P26_02.TabIndex = 76
        Me.Control_advertencia_P26_02.Visible = False
        '
        'Radio_P26_02_Si_02_Si
        '
        Me.Radio_P26_02_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_02_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_02_Si_02_Si.Checked = True
        Me.Radio_P26_02_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_02_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P26_02_Si_02_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P26_02_Si_02_Si.Name = "Radio_P26_02_Si_02_Si"
        Me.Radio_P26_02_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P26_02_Si_02_Si.TabIndex = 74
        Me.Radio_P26_02_Si_02_Si.TabStop = True
        Me.Radio_P26_02_Si_02_Si.Tag = "1"
        Me.Radio_P26_02_Si_02_Si.Text = "Si"
        '
        'Radio_P26_02_Si_02_No
        '
        Me.Radio_P26_02_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_02_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_02_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_02_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P26_02_Si_02_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P26_02_Si_02_No.Name = "Radio_P26_02_Si_02_No"
        Me.Radio_P26_02_Si_02_No.sAdvertencia = "Control_advertencia_P26_02"
        Me.Radio_P26_02_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P26_02_Si_02_No.TabIndex = 75
        Me.Radio_P26_02_Si_02_No.Tag = "2"
        Me.Radio_P26_02_Si_02_No.Text = "No"
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(8, 12)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(340, 74)
        Me.Label130.TabIndex = 73
        Me.Label130.Text = "¿Las bocas de expulsión se situarán separadas 3 m como mínimo, de cualquier eleme" & _
        "nto de entrada de ventilación (boca de toma, abertura de admisión, puerta exteri" & _
        "or y ventana) y de cualquier punto donde pueda haber personas de forma habitual?" & _
        " (apartado 3.2.1.4 HS3)"
        '
        'Control_informacion_P26_01
        '
        Me.Control_informacion_P26_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P26_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P26_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P26_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P26_01.Name = "Control_informacion_P26_01"
        Me.Control_informacion_P26_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P26_01.TabIndex = 77
        '
        'Panel_DB_HS3_27
        '
        Me.Panel_DB_HS3_27.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_27.Controls.Add(Me.Label122)
        Me.Panel_DB_HS3_27.Controls.Add(Me.Groupb135)
        Me.Panel_DB_HS3_27.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_27.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_27.Name = "Panel_DB_HS3_27"
        Me.Panel_DB_HS3_27.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_27.TabIndex = 536
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.White
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(5, 8)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(807, 40)
        Me.Label122.TabIndex = 128
        Me.Label122.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb135
        '
        Me.Groupb135.BackColor = System.Drawing.Color.White
        Me.Groupb135.BorderColor = System.Drawing.Color.Black
        Me.Groupb135.Controls.Add(Me.Groupb136)
        Me.Groupb135.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb135.Location = New System.Drawing.Point(4, 60)
        Me.Groupb135.Name = "Groupb135"
        Me.Groupb135.Size = New System.Drawing.Size(809, 456)
        Me.Groupb135.TabIndex = 139
        Me.Groupb135.TabStop = False
        Me.Groupb135.Text = "Condiciones particulares de los elementos (artículo 3.2)"
        '
        'Groupb136
        '
        Me.Groupb136.BackColor = System.Drawing.Color.White
        Me.Groupb136.BorderColor = System.Drawing.Color.Black
        Me.Groupb136.Controls.Add(Me.Ctrl_imagen_P27_01)
        Me.Groupb136.Controls.Add(Me.Groupb138)
        Me.Groupb136.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb136.Location = New System.Drawing.Point(4, 22)
        Me.Groupb136.Name = "Groupb136"
        Me.Groupb136.Size = New System.Drawing.Size(801, 430)
        Me.Groupb136.TabIndex = 191
        Me.Groupb136.TabStop = False
        Me.Groupb136.Text = "Aberturas y bocas de ventilación (3.2.1)"
        '
        'Ctrl_imagen_P27_01
        '
        Me.Ctrl_imagen_P27_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P27_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P27_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_imagen_P27_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P27_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P27_01.Location = New System.Drawing.Point(418, 28)
        Me.Ctrl_imagen_P27_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P27_01.Name = "Ctrl_imagen_P27_01"
        Me.Ctrl_imagen_P27_01.Size = New System.Drawing.Size(378, 397)
        Me.Ctrl_imagen_P27_01.TabIndex = 189
        Me.Ctrl_imagen_P27_01.Titulo = "Figura 3.3 Ejemplo de conducto de extracción para ventilación híbrida con conduct" & _
        "o colectivo"
        Me.Ctrl_imagen_P27_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'Groupb138
        '
        Me.Groupb138.BackColor = System.Drawing.Color.White
        Me.Groupb138.BorderColor = System.Drawing.Color.Black
        Me.Groupb138.Controls.Add(Me.Control_informacion_P27_01)
        Me.Groupb138.Controls.Add(Me.Label123)
        Me.Groupb138.Controls.Add(Me.Label134)
        Me.Groupb138.Controls.Add(Me.Label127)
        Me.Groupb138.Controls.Add(Me.Label128)
        Me.Groupb138.Controls.Add(Me.Label131)
        Me.Groupb138.Controls.Add(Me.Label132)
        Me.Groupb138.Controls.Add(Me.Radio_P27_01_Si)
        Me.Groupb138.Controls.Add(Me.Radio_P27_01_No)
        Me.Groupb138.Controls.Add(Me.Control_advertencia_P27_01)
        Me.Groupb138.Controls.Add(Me.Label133)
        Me.Groupb138.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb138.Location = New System.Drawing.Point(4, 20)
        Me.Groupb138.Name = "Groupb138"
        Me.Groupb138.Size = New System.Drawing.Size(380, 406)
        Me.Groupb138.TabIndex = 166
        Me.Groupb138.TabStop = False
        Me.Groupb138.Text = Nothing
        '
        'Control_informacion_P27_01
        '
        Me.Control_informacion_P27_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P27_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P27_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P27_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P27_01.Name = "Control_informacion_P27_01"
        Me.Control_informacion_P27_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P27_01.TabIndex = 108
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.White
        Me.Label123.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label123.Location = New System.Drawing.Point(28, 144)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(346, 16)
        Me.Label123.TabIndex = 107
        Me.Label123.Text = "2 m en cubiertas transitables."
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.White
        Me.Label134.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label134.Location = New System.Drawing.Point(12, 144)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(16, 16)
        Me.Label134.TabIndex = 106
        Me.Label134.Text = "c)"
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.White
        Me.Label127.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label127.Location = New System.Drawing.Point(28, 110)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(346, 30)
        Me.Label127.TabIndex = 105
        Me.Label127.Text = "1,3 veces la altura de cualquier obstáculo que esté a una distancia menor o igual " & _
        "que 2 m."
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.White
        Me.Label128.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label128.Location = New System.Drawing.Point(12, 110)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(16, 16)
        Me.Label128.TabIndex = 104
        Me.Label128.Text = "b)"
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label131.Location = New System.Drawing.Point(28, 76)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(346, 30)
        Me.Label131.TabIndex = 101
        Me.Label131.Text = "La altura de cualquier obstáculo que esté a una distancia comprendida entre 2 y 10" & _
        " m."
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label132.Location = New System.Drawing.Point(12, 76)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(16, 16)
        Me.Label132.TabIndex = 100
        Me.Label132.Text = "a)"
        '
        'Radio_P27_01_Si
        '
        Me.Radio_P27_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P27_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P27_01_Si.Checked = True
        Me.Radio_P27_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P27_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P27_01_Si.Location = New System.Drawing.Point(16, 368)
        Me.Radio_P27_01_Si.Name = "Radio_P27_01_Si"
        Me.Radio_P27_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P27_01_Si.TabIndex = 0
        Me.Radio_P27_01_Si.TabStop = True
        Me.Radio_P27_01_Si.Tag = "1"
        Me.Radio_P27_01_Si.Text = "Si"
        '
        'Radio_P27_01_No
        '
        Me.Radio_P27_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P27_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P27_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P27_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P27_01_No.Location = New System.Drawing.Point(16, 384)
        Me.Radio_P27_01_No.Name = "Radio_P27_01_No"
        Me.Radio_P27_01_No.sAdvertencia = "Control_advertencia_P27_01"
        Me.Radio_P27_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P27_01_No.TabIndex = 1
        Me.Radio_P27_01_No.Tag = "2"
        Me.Radio_P27_01_No.Text = "No"
        '
        'Control_advertencia_P27_01
        '
        Me.Control_advertencia_P27_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P27_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P27_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P27_01.Location = New System.Drawing.Point(352, 380)
        Me.Control_advertencia_P27_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P27_01.Name = "Control_advertencia_P27_01"
        Me.Control_advertencia_P27_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P27_01.TabIndex = 74
        Me.Control_advertencia_P27_01.Visible = False
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(8, 12)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(344, 60)
        Me.Label133.TabIndex = 73
        Me.Label133.Text = "En el caso de ventilación híbrida,¿La boca de expulsión se ubicará en la cubierta " & _
        "del edificio a una altura sobre ella de 1 m como mínimo y debe superar las sigui" & _
        "entes alturas en función de su emplazamiento:?  (apartado 3.2.1.6 HS3)"
        '
        'Panel_DB_HS3_28
        '
        Me.Panel_DB_HS3_28.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_28.Controls.Add(Me.Label135)
        Me.Panel_DB_HS3_28.Controls.Add(Me.Groupb137)
        Me.Panel_DB_HS3_28.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_28.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_28.Name = "Panel_DB_HS3_28"
        Me.Panel_DB_HS3_28.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_28.TabIndex = 537
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.White
        Me.Label135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label135.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Black
        Me.Label135.Location = New System.Drawing.Point(5, 8)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(807, 40)
        Me.Label135.TabIndex = 128
        Me.Label135.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb137
        '
        Me.Groupb137.BackColor = System.Drawing.Color.White
        Me.Groupb137.BorderColor = System.Drawing.Color.Black
        Me.Groupb137.Controls.Add(Me.Groupb139)
        Me.Groupb137.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb137.Location = New System.Drawing.Point(4, 60)
        Me.Groupb137.Name = "Groupb137"
        Me.Groupb137.Size = New System.Drawing.Size(809, 456)
        Me.Groupb137.TabIndex = 139
        Me.Groupb137.TabStop = False
        Me.Groupb137.Text = "Condiciones particulares de los elementos (artículo 3.2)"
        '
        'Groupb139
        '
        Me.Groupb139.BackColor = System.Drawing.Color.White
        Me.Groupb139.BorderColor = System.Drawing.Color.Black
        Me.Groupb139.Controls.Add(Me.Tpanel_P28_01)
        Me.Groupb139.Controls.Add(Me.Tpanel_P28_02)
        Me.Groupb139.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb139.Location = New System.Drawing.Point(4, 22)
        Me.Groupb139.Name = "Groupb139"
        Me.Groupb139.Size = New System.Drawing.Size(801, 430)
        Me.Groupb139.TabIndex = 191
        Me.Groupb139.TabStop = False
        Me.Groupb139.Text = "Conductos de admisión (3.2.2)"
        '
        'Tpanel_P28_01
        '
        Me.Tpanel_P28_01.Alto_fijo = 91
        Me.Tpanel_P28_01.Ancho_fijo = 378
        Me.Tpanel_P28_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Tpanel_P28_01.Controls.Add(Me.Groupb140)
        Me.Tpanel_P28_01.DATO10 = Nothing
        Me.Tpanel_P28_01.DATO11 = Nothing
        Me.Tpanel_P28_01.DATO11a = Nothing
        Me.Tpanel_P28_01.DATO12 = Nothing
        Me.Tpanel_P28_01.DATO3 = Nothing
        Me.Tpanel_P28_01.DATO8 = Nothing
        Me.Tpanel_P28_01.DATO9 = Nothing
        Me.Tpanel_P28_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tpanel_P28_01.Location = New System.Drawing.Point(5, 28)
        Me.Tpanel_P28_01.Name = "Tpanel_P28_01"
        Me.Tpanel_P28_01.Size = New System.Drawing.Size(378, 91)
        Me.Tpanel_P28_01.TabIndex = 190
        '
        'Groupb140
        '
        Me.Groupb140.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb140.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb140.Controls.Add(Me.Control_advertencia_P28_01)
        Me.Groupb140.Controls.Add(Me.Radio_P28_01_Si)
        Me.Groupb140.Controls.Add(Me.Radio_P28_01_No)
        Me.Groupb140.Controls.Add(Me.Label136)
        Me.Groupb140.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb140.ForeColor = System.Drawing.Color.Black
        Me.Groupb140.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb140.Name = "Groupb140"
        Me.Groupb140.Size = New System.Drawing.Size(380, 100)
        Me.Groupb140.TabIndex = 187
        Me.Groupb140.TabStop = False
        Me.Groupb140.Text = Nothing
        '
        'Control_advertencia_P28_01
        '
        Me.Control_advertencia_P28_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P28_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P28_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P28_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P28_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P28_01.Name = "Control_advertencia_P28_01"
        Me.Control_advertencia_P28_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P28_01.TabIndex = 76
        Me.Control_advertencia_P28_01.Visible = False
        '
        'Radio_P28_01_Si
        '
        Me.Radio_P28_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Si.Checked = True
        Me.Radio_P28_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P28_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P28_01_Si.Name = "Radio_P28_01_Si"
        Me.Radio_P28_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P28_01_Si.TabIndex = 74
        Me.Radio_P28_01_Si.TabStop = True
        Me.Radio_P28_01_Si.Tag = "1"
        Me.Radio_P28_01_Si.Text = "Si"
        '
        'Radio_P28_01_No
        '
        Me.Radio_P28_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P28_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P28_01_No.Name = "Radio_P28_01_No"
        Me.Radio_P28_01_No.sAdvertencia = "Control_advertencia_P28_01"
        Me.Radio_P28_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P28_01_No.TabIndex = 75
        Me.Radio_P28_01_No.Tag = "2"
        Me.Radio_P28_01_No.Text = "No"
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(8, 12)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(342, 44)
        Me.Label136.TabIndex = 73
        Me.Label136.Text = "¿Los conductos de admisión tendrán sección uniforme y carecerán de obstáculos en " & _
        "todo su recorrido? (apartado 3.2.2.1 HS3)"
        '
        'Tpanel_P28_02
        '
        Me.Tpanel_P28_02.Alto_fijo = 107
        Me.Tpanel_P28_02.Ancho_fijo = 378
        Me.Tpanel_P28_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Tpanel_P28_02.Controls.Add(Me.Groupb142)
        Me.Tpanel_P28_02.DATO10 = Nothing
        Me.Tpanel_P28_02.DATO11 = Nothing
        Me.Tpanel_P28_02.DATO11a = Nothing
        Me.Tpanel_P28_02.DATO12 = Nothing
        Me.Tpanel_P28_02.DATO3 = Nothing
        Me.Tpanel_P28_02.DATO8 = Nothing
        Me.Tpanel_P28_02.DATO9 = Nothing
        Me.Tpanel_P28_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tpanel_P28_02.Location = New System.Drawing.Point(5, 124)
        Me.Tpanel_P28_02.Name = "Tpanel_P28_02"
        Me.Tpanel_P28_02.Size = New System.Drawing.Size(378, 107)
        Me.Tpanel_P28_02.TabIndex = 188
        '
        'Groupb142
        '
        Me.Groupb142.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb142.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb142.Controls.Add(Me.Control_advertencia_P28_02)
        Me.Groupb142.Controls.Add(Me.Radio_P28_02_Si)
        Me.Groupb142.Controls.Add(Me.Radio_P28_02_No)
        Me.Groupb142.Controls.Add(Me.Label138)
        Me.Groupb142.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb142.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb142.Name = "Groupb142"
        Me.Groupb142.Size = New System.Drawing.Size(380, 116)
        Me.Groupb142.TabIndex = 186
        Me.Groupb142.TabStop = False
        Me.Groupb142.Text = Nothing
        '
        'Control_advertencia_P28_02
        '
        Me.Control_advertencia_P28_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P28_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P28_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P28_02.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P28_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P28_02.Name = "Control_advertencia_P28_02"
        Me.Control_advertencia_P28_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P28_02.TabIndex = 76
        Me.Control_advertencia_P28_02.Visible = False
        '
        'Radio_P28_02_Si
        '
        Me.Radio_P28_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_02_Si.Checked = True
        Me.Radio_P28_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P28_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P28_02_Si.Name = "Radio_P28_02_Si"
        Me.Radio_P28_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P28_02_Si.TabIndex = 74
        Me.Radio_P28_02_Si.TabStop = True
        Me.Radio_P28_02_Si.Tag = "1"
        Me.Radio_P28_02_Si.Text = "Si"
        '
        'Radio_P28_02_No
        '
        Me.Radio_P28_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P28_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P28_02_No.Name = "Radio_P28_02_No"
        Me.Radio_P28_02_No.sAdvertencia = "Control_advertencia_P28_02"
        Me.Radio_P28_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P28_02_No.TabIndex = 75
        Me.Radio_P28_02_No.Tag = "2"
        Me.Radio_P28_02_No.Text = "No"
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(8, 12)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(342, 60)
        Me.Label138.TabIndex = 73
        Me.Label138.Text = "¿Los conductos tendrán un acabado que dificulte su ensuciamiento y serán practica" & _
        "bles para su registro y limpieza cada 10 m como máximo en todo su recorrido? (ap" & _
        "artado 3.2.2.2 HS3)"
        '
        'Panel_DB_HS3_29
        '
        Me.Panel_DB_HS3_29.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_29.Controls.Add(Me.Label137)
        Me.Panel_DB_HS3_29.Controls.Add(Me.Groupb141)
        Me.Panel_DB_HS3_29.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_29.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_29.Name = "Panel_DB_HS3_29"
        Me.Panel_DB_HS3_29.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_29.TabIndex = 538
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.White
        Me.Label137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label137.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(5, 8)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(807, 40)
        Me.Label137.TabIndex = 128
        Me.Label137.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb141
        '
        Me.Groupb141.BackColor = System.Drawing.Color.White
        Me.Groupb141.BorderColor = System.Drawing.Color.Black
        Me.Groupb141.Controls.Add(Me.Groupb143)
        Me.Groupb141.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb141.Location = New System.Drawing.Point(4, 60)
        Me.Groupb141.Name = "Groupb141"
        Me.Groupb141.Size = New System.Drawing.Size(809, 456)
        Me.Groupb141.TabIndex = 139
        Me.Groupb141.TabStop = False
        Me.Groupb141.Text = "Condiciones particulares de los elementos (artículo 3.2)"
        '
        'Groupb143
        '
        Me.Groupb143.BackColor = System.Drawing.Color.White
        Me.Groupb143.BorderColor = System.Drawing.Color.Black
        Me.Groupb143.Controls.Add(Me.TPanel_P29_03_02)
        Me.Groupb143.Controls.Add(Me.TPanel_P29_03_03)
        Me.Groupb143.Controls.Add(Me.TPanel_P29_03_01)
        Me.Groupb143.Controls.Add(Me.Tpanel_P29_03)
        Me.Groupb143.Controls.Add(Me.TPanel_P29_01)
        Me.Groupb143.Controls.Add(Me.TPanel_P29_02)
        Me.Groupb143.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb143.Location = New System.Drawing.Point(4, 22)
        Me.Groupb143.Name = "Groupb143"
        Me.Groupb143.Size = New System.Drawing.Size(801, 430)
        Me.Groupb143.TabIndex = 191
        Me.Groupb143.TabStop = False
        Me.Groupb143.Text = "Conductos de extracción para ventilación híbrida (3.2.3)"
        '
        'TPanel_P29_03_02
        '
        Me.TPanel_P29_03_02.Alto_fijo = 77
        Me.TPanel_P29_03_02.Ancho_fijo = 378
        Me.TPanel_P29_03_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P29_03_02.Controls.Add(Me.Groupb154)
        Me.TPanel_P29_03_02.DATO10 = Nothing
        Me.TPanel_P29_03_02.DATO11 = Nothing
        Me.TPanel_P29_03_02.DATO11a = Nothing
        Me.TPanel_P29_03_02.DATO12 = Nothing
        Me.TPanel_P29_03_02.DATO3 = Nothing
        Me.TPanel_P29_03_02.DATO8 = Nothing
        Me.TPanel_P29_03_02.DATO9 = Nothing
        Me.TPanel_P29_03_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P29_03_02.Location = New System.Drawing.Point(418, 260)
        Me.TPanel_P29_03_02.Name = "TPanel_P29_03_02"
        Me.TPanel_P29_03_02.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P29_03_02.TabIndex = 196
        Me.TPanel_P29_03_02.Visible = False
        '
        'Groupb154
        '
        Me.Groupb154.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb154.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb154.Controls.Add(Me.Control_advertencia_P29_04)
        Me.Groupb154.Controls.Add(Me.Radio_P29_03_Si_02_Si)
        Me.Groupb154.Controls.Add(Me.Radio_P29_03_Si_02_No)
        Me.Groupb154.Controls.Add(Me.Label148)
        Me.Groupb154.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb154.ForeColor = System.Drawing.Color.Black
        Me.Groupb154.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb154.Name = "Groupb154"
        Me.Groupb154.Size = New System.Drawing.Size(380, 86)
        Me.Groupb154.TabIndex = 187
        Me.Groupb154.TabStop = False
        Me.Groupb154.Text = Nothing
        '
        'Control_advertencia_P29_04
        '
        Me.Control_advertencia_P29_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P29_04.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P29_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P29_04.Name = "Control_advertencia_P29_04"
        Me.Control_advertencia_P29_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P29_04.TabIndex = 76

    End Sub

#End Region

End Class
