Partial Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))
        Me.Groupb151.Controls.Add(Me.Label157)
        Me.Groupb151.Controls.Add(Me.Label158)
        Me.Groupb151.Controls.Add(Me.Label160)
        Me.Groupb151.Controls.Add(Me.Label145)
        Me.Groupb151.Controls.Add(Me.Label146)
        Me.Groupb151.Controls.Add(Me.Label150)
        Me.Groupb151.Controls.Add(Me.Label151)
        Me.Groupb151.Controls.Add(Me.Label152)
        Me.Groupb151.Controls.Add(Me.Label153)
        Me.Groupb151.Controls.Add(Me.Radio_P30_01_Si)
        Me.Groupb151.Controls.Add(Me.Radio_P30_01_No)
        Me.Groupb151.Controls.Add(Me.Control_advertencia_P30_01)
        Me.Groupb151.Controls.Add(Me.Label154)
        Me.Groupb151.Controls.Add(Me.Label159)
        Me.Groupb151.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb151.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb151.Name = "Groupb151"
        Me.Groupb151.Size = New System.Drawing.Size(793, 258)
        Me.Groupb151.TabIndex = 166
        Me.Groupb151.TabStop = False
        Me.Groupb151.Text = Nothing
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label157.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(44, 186)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(734, 28)
        Me.Label157.TabIndex = 111
        Me.Label157.Text = "Elementos pasantes que aporten una resistencia al menos igual a la del elemento a" & _
            "travesado, por ejemplo, conductos de ventilación EI t (i<->o) siendo t el tiempo " & _
            "de resistencia al fuego requerida al elemento de compartimentación atravesado."
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label158.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(26, 186)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(16, 16)
        Me.Label158.TabIndex = 110
        Me.Label158.Text = "b)"
        '
        'Label160
        '
        Me.Label160.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(26, 144)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(16, 16)
        Me.Label160.TabIndex = 108
        Me.Label160.Text = "a)"
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label145.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(28, 96)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(746, 44)
        Me.Label145.TabIndex = 107
        Me.Label145.Text = "La resistencia al fuego requerida a los elementos de compartimentación de incendi" & _
            "os se debe mantener en los puntos en los que dichos elementos son atravesados por" & _
            " elementos de las instalaciones, tales como cables, tuberías, conducciones, condu" & _
            "ctos de ventilación, etc. Para ello puede optarse por una de las siguientes alte" & _
            "rnativas:"
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label146.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(12, 96)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(16, 16)
        Me.Label146.TabIndex = 106
        Me.Label146.Text = "3."
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label150.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(28, 78)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(746, 16)
        Me.Label150.TabIndex = 105
        Me.Label150.Text = "Independientemente de lo anterior, se limita a tres plantas y a 10 m el desarroll" & _
            "o vertical de las cámaras no estancas (ventiladas)."
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label151.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(12, 78)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(16, 16)
        Me.Label151.TabIndex = 104
        Me.Label151.Text = "2."
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label152.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(28, 32)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(746, 44)
        Me.Label152.TabIndex = 101
        Me.Label152.Text = "La compartimentación contra incendios de los espacios ocupables debe tener contin" & _
            "uidad en los espacios ocultos, tales como patinillos, cámaras, falsos techos, sue" & _
            "los elevados, etc., salvo cuando éstos estén compartimentados respecto de los pri" & _
            "meros al menos con la misma resistencia al fuego, pudiendo reducirse ésta a la mi" & _
            "tad en los registros para mantenimiento."
        '
        'Label153
        '
        Me.Label153.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(12, 32)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(16, 16)
        Me.Label153.TabIndex = 100
        Me.Label153.Text = "1."
        '
        'Radio_P30_01_Si
        '
        Me.Radio_P30_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_01_Si.Checked = True
        Me.Radio_P30_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P30_01_Si.Location = New System.Drawing.Point(16, 218)
        Me.Radio_P30_01_Si.Name = "Radio_P30_01_Si"
        Me.Radio_P30_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P30_01_Si.TabIndex = 0
        Me.Radio_P30_01_Si.TabStop = True
        Me.Radio_P30_01_Si.Tag = "1"
        Me.Radio_P30_01_Si.Text = "Si"
        '
        'Radio_P30_01_No
        '
        Me.Radio_P30_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P30_01_No.Location = New System.Drawing.Point(16, 234)
        Me.Radio_P30_01_No.Name = "Radio_P30_01_No"
        Me.Radio_P30_01_No.sAdvertencia = "Control_advertencia_P30_01"
        Me.Radio_P30_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P30_01_No.TabIndex = 1
        Me.Radio_P30_01_No.Tag = "2"
        Me.Radio_P30_01_No.Text = "No"
        '
        'Control_advertencia_P30_01
        '
        Me.Control_advertencia_P30_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P30_01.Location = New System.Drawing.Point(764, 230)
        Me.Control_advertencia_P30_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P30_01.Name = "Control_advertencia_P30_01"
        Me.Control_advertencia_P30_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P30_01.TabIndex = 74
        Me.Control_advertencia_P30_01.Visible = False
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(8, 12)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(766, 16)
        Me.Label154.TabIndex = 73
        Me.Label154.Text = "¿Los conductos que atraviesen elementos separadores de sectores de incendio cumpl" & _
            "irán estas condiciones?  (apartado 3.2.3.5 HS3)"
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label159.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(44, 144)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(734, 40)
        Me.Label159.TabIndex = 109
        Me.Label159.Text = "Disponer un elemento que, en caso de incendio, obture automáticamente la sección " & _
            "de paso y garantice en dicho punto una resistencia al fuego al menos igual a la d" & _
            "el elemento atravesado, por ejemplo, una compuerta cortafuegos automática EI t (i" & _
            "<->o) siendo t el tiempo de resistencia al fuego requerida al elemento de compart" & _
            "imentación atravesado, o un dispositivo intumescente de obturación."
        '
        'Panel_DB_HS3_31
        '
        Me.Panel_DB_HS3_31.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_31.Controls.Add(Me.Label155)
        Me.Panel_DB_HS3_31.Controls.Add(Me.Groupb152)
        Me.Panel_DB_HS3_31.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_31.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_31.Name = "Panel_DB_HS3_31"
        Me.Panel_DB_HS3_31.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_31.TabIndex = 540
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.White
        Me.Label155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label155.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Location = New System.Drawing.Point(5, 8)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(807, 40)
        Me.Label155.TabIndex = 128
        Me.Label155.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb152
        '
        Me.Groupb152.BackColor = System.Drawing.Color.White
        Me.Groupb152.BorderColor = System.Drawing.Color.Black
        Me.Groupb152.Controls.Add(Me.Groupb156)
        Me.Groupb152.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb152.Location = New System.Drawing.Point(4, 60)
        Me.Groupb152.Name = "Groupb152"
        Me.Groupb152.Size = New System.Drawing.Size(809, 456)
        Me.Groupb152.TabIndex = 139
        Me.Groupb152.TabStop = False
        Me.Groupb152.Text = "Condiciones particulares de los elementos (artículo 3.2)"
        '
        'Groupb156
        '
        Me.Groupb156.BackColor = System.Drawing.Color.White
        Me.Groupb156.BorderColor = System.Drawing.Color.Black
        Me.Groupb156.Controls.Add(Me.Ctrl_imagen_P37_02)
        Me.Groupb156.Controls.Add(Me.Ctrl_imagen_P31_01)
        Me.Groupb156.Controls.Add(Me.TPanel_P31_03)
        Me.Groupb156.Controls.Add(Me.TPanel_P31_01)
        Me.Groupb156.Controls.Add(Me.TPanel_P31_02)
        Me.Groupb156.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb156.Location = New System.Drawing.Point(4, 22)
        Me.Groupb156.Name = "Groupb156"
        Me.Groupb156.Size = New System.Drawing.Size(801, 430)
        Me.Groupb156.TabIndex = 191
        Me.Groupb156.TabStop = False
        Me.Groupb156.Text = "Conductos de extracción para ventilación mecánica (3.2.4)"
        '
        'Ctrl_imagen_P37_02
        '
        Me.Ctrl_imagen_P37_02.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P37_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P37_02.Imagen = CType(resources.GetObject("Ctrl_imagen_P37_02.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P37_02.Location = New System.Drawing.Point(418, 155)
        Me.Ctrl_imagen_P37_02.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P37_02.Name = "Ctrl_imagen_P37_02"
        Me.Ctrl_imagen_P37_02.Size = New System.Drawing.Size(378, 203)
        Me.Ctrl_imagen_P37_02.TabIndex = 194
        Me.Ctrl_imagen_P37_02.Titulo = "Figura 3.5 Ejemplos de disposición de aspiradores mecánicos"
        Me.Ctrl_imagen_P37_02.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'Ctrl_imagen_P31_01
        '
        Me.Ctrl_imagen_P31_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P31_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P31_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P31_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P31_01.Location = New System.Drawing.Point(418, 28)
        Me.Ctrl_imagen_P31_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P31_01.Name = "Ctrl_imagen_P31_01"
        Me.Ctrl_imagen_P31_01.Size = New System.Drawing.Size(378, 121)
        Me.Ctrl_imagen_P31_01.TabIndex = 193
        Me.Ctrl_imagen_P31_01.Titulo = "Figura 3.4 Ejemplos de altura libre de la boca de expulsión sobre la cubierta"
        Me.Ctrl_imagen_P31_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'TPanel_P31_03
        '
        Me.TPanel_P31_03.Alto_fijo = 91
        Me.TPanel_P31_03.Ancho_fijo = 378
        Me.TPanel_P31_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P31_03.Controls.Add(Me.Groupb160)
        Me.TPanel_P31_03.DATO10 = Nothing
        Me.TPanel_P31_03.DATO11 = Nothing
        Me.TPanel_P31_03.DATO11a = Nothing
        Me.TPanel_P31_03.DATO12 = Nothing
        Me.TPanel_P31_03.DATO3 = Nothing
        Me.TPanel_P31_03.DATO8 = Nothing
        Me.TPanel_P31_03.DATO9 = Nothing
        Me.TPanel_P31_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P31_03.Location = New System.Drawing.Point(5, 266)
        Me.TPanel_P31_03.Name = "TPanel_P31_03"
        Me.TPanel_P31_03.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P31_03.TabIndex = 191
        '
        'Groupb160
        '
        Me.Groupb160.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb160.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb160.Controls.Add(Me.Control_advertencia_P31_03)
        Me.Groupb160.Controls.Add(Me.Radio_P31_03_Si)
        Me.Groupb160.Controls.Add(Me.Radio_P31_03_No)
        Me.Groupb160.Controls.Add(Me.Label163)
        Me.Groupb160.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb160.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb160.Name = "Groupb160"
        Me.Groupb160.Size = New System.Drawing.Size(380, 100)
        Me.Groupb160.TabIndex = 186
        Me.Groupb160.TabStop = False
        Me.Groupb160.Text = Nothing
        '
        'Control_advertencia_P31_03
        '
        Me.Control_advertencia_P31_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P31_03.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P31_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P31_03.Name = "Control_advertencia_P31_03"
        Me.Control_advertencia_P31_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P31_03.TabIndex = 77
        Me.Control_advertencia_P31_03.Visible = False
        '
        'Radio_P31_03_Si
        '
        Me.Radio_P31_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_03_Si.Checked = True
        Me.Radio_P31_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P31_03_Si.Name = "Radio_P31_03_Si"
        Me.Radio_P31_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P31_03_Si.TabIndex = 74
        Me.Radio_P31_03_Si.TabStop = True
        Me.Radio_P31_03_Si.Tag = "1"
        Me.Radio_P31_03_Si.Text = "Si"
        '
        'Radio_P31_03_No
        '
        Me.Radio_P31_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P31_03_No.Name = "Radio_P31_03_No"
        Me.Radio_P31_03_No.sAdvertencia = "Control_advertencia_P31_03"
        Me.Radio_P31_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P31_03_No.TabIndex = 75
        Me.Radio_P31_03_No.Tag = "2"
        Me.Radio_P31_03_No.Text = "No"
        '
        'Label163
        '
        Me.Label163.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(8, 12)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(342, 44)
        Me.Label163.TabIndex = 73
        Me.Label163.Text = "¿La sección de cada tramo del conducto comprendido entre dos puntos consecutivos " & _
            "con aporte o salida de aire será uniforme? (apartado 3.2.4.3 HS3)"
        '
        'TPanel_P31_01
        '
        Me.TPanel_P31_01.Alto_fijo = 121
        Me.TPanel_P31_01.Ancho_fijo = 378
        Me.TPanel_P31_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P31_01.Controls.Add(Me.Groupb161)
        Me.TPanel_P31_01.DATO10 = Nothing
        Me.TPanel_P31_01.DATO11 = Nothing
        Me.TPanel_P31_01.DATO11a = Nothing
        Me.TPanel_P31_01.DATO12 = Nothing
        Me.TPanel_P31_01.DATO3 = Nothing
        Me.TPanel_P31_01.DATO8 = Nothing
        Me.TPanel_P31_01.DATO9 = Nothing
        Me.TPanel_P31_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P31_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P31_01.Name = "TPanel_P31_01"
        Me.TPanel_P31_01.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P31_01.TabIndex = 190
        '
        'Groupb161
        '
        Me.Groupb161.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb161.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb161.Controls.Add(Me.Control_informacion_P31_01)
        Me.Groupb161.Controls.Add(Me.Control_advertencia_P31_01)
        Me.Groupb161.Controls.Add(Me.Radio_P31_01_Si)
        Me.Groupb161.Controls.Add(Me.Radio_P31_01_No)
        Me.Groupb161.Controls.Add(Me.Label164)
        Me.Groupb161.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb161.ForeColor = System.Drawing.Color.Black
        Me.Groupb161.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb161.Name = "Groupb161"
        Me.Groupb161.Size = New System.Drawing.Size(380, 130)
        Me.Groupb161.TabIndex = 187
        Me.Groupb161.TabStop = False
        Me.Groupb161.Text = Nothing
        '
        'Control_informacion_P31_01
        '
        Me.Control_informacion_P31_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P31_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P31_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P31_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P31_01.Name = "Control_informacion_P31_01"
        Me.Control_informacion_P31_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P31_01.TabIndex = 77
        '
        'Control_advertencia_P31_01
        '
        Me.Control_advertencia_P31_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P31_01.Location = New System.Drawing.Point(352, 102)
        Me.Control_advertencia_P31_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P31_01.Name = "Control_advertencia_P31_01"
        Me.Control_advertencia_P31_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P31_01.TabIndex = 76
        Me.Control_advertencia_P31_01.Visible = False
        '
        'Radio_P31_01_Si
        '
        Me.Radio_P31_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_01_Si.Checked = True
        Me.Radio_P31_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P31_01_Si.Name = "Radio_P31_01_Si"
        Me.Radio_P31_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P31_01_Si.TabIndex = 74
        Me.Radio_P31_01_Si.TabStop = True
        Me.Radio_P31_01_Si.Tag = "1"
        Me.Radio_P31_01_Si.Text = "Si"
        '
        'Radio_P31_01_No
        '
        Me.Radio_P31_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P31_01_No.Name = "Radio_P31_01_No"
        Me.Radio_P31_01_No.sAdvertencia = "Control_advertencia_P31_01"
        Me.Radio_P31_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P31_01_No.TabIndex = 75
        Me.Radio_P31_01_No.Tag = "2"
        Me.Radio_P31_01_No.Text = "No"
        '
        'Label164
        '
        Me.Label164.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(8, 12)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(342, 74)
        Me.Label164.TabIndex = 73
        Me.Label164.Text = "¿Cada conducto de extracción, salvo los de la ventilación específica de las cocina" & _
            "s, dispondrán en la boca de expulsión de un aspirador mecánico? (varios conductos" & _
            " de extracción pueden compartir un mismo aspirador mecánico)  (apartado 3.2.4.1 H" & _
            "S3)"
        '
        'TPanel_P31_02
        '
        Me.TPanel_P31_02.Alto_fijo = 107
        Me.TPanel_P31_02.Ancho_fijo = 378
        Me.TPanel_P31_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P31_02.Controls.Add(Me.Groupb162)
        Me.TPanel_P31_02.DATO10 = Nothing
        Me.TPanel_P31_02.DATO11 = Nothing
        Me.TPanel_P31_02.DATO11a = Nothing
        Me.TPanel_P31_02.DATO12 = Nothing
        Me.TPanel_P31_02.DATO3 = Nothing
        Me.TPanel_P31_02.DATO8 = Nothing
        Me.TPanel_P31_02.DATO9 = Nothing
        Me.TPanel_P31_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P31_02.Location = New System.Drawing.Point(5, 154)
        Me.TPanel_P31_02.Name = "TPanel_P31_02"
        Me.TPanel_P31_02.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P31_02.TabIndex = 188
        '
        'Groupb162
        '
        Me.Groupb162.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb162.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb162.Controls.Add(Me.Control_advertencia_P31_02)
        Me.Groupb162.Controls.Add(Me.Radio_P31_02_Si)
        Me.Groupb162.Controls.Add(Me.Radio_P31_02_No)
        Me.Groupb162.Controls.Add(Me.Label165)
        Me.Groupb162.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb162.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb162.Name = "Groupb162"
        Me.Groupb162.Size = New System.Drawing.Size(380, 116)
        Me.Groupb162.TabIndex = 186
        Me.Groupb162.TabStop = False
        Me.Groupb162.Text = Nothing
        '
        'Control_advertencia_P31_02
        '
        Me.Control_advertencia_P31_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P31_02.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P31_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P31_02.Name = "Control_advertencia_P31_02"
        Me.Control_advertencia_P31_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P31_02.TabIndex = 76
        Me.Control_advertencia_P31_02.Visible = False
        '
        'Radio_P31_02_Si
        '
        Me.Radio_P31_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_02_Si.Checked = True
        Me.Radio_P31_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P31_02_Si.Name = "Radio_P31_02_Si"
        Me.Radio_P31_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P31_02_Si.TabIndex = 74
        Me.Radio_P31_02_Si.TabStop = True
        Me.Radio_P31_02_Si.Tag = "1"
        Me.Radio_P31_02_Si.Text = "Si"
        '
        'Radio_P31_02_No
        '
        Me.Radio_P31_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P31_02_No.Name = "Radio_P31_02_No"
        Me.Radio_P31_02_No.sAdvertencia = "Control_advertencia_P31_02"
        Me.Radio_P31_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P31_02_No.TabIndex = 75
        Me.Radio_P31_02_No.Tag = "2"
        Me.Radio_P31_02_No.Text = "No"
        '
        'Label165
        '
        Me.Label165.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(8, 12)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(342, 60)
        Me.Label165.TabIndex = 73
        Me.Label165.Text = "Exceptuando de dicha condición a los tramos de conexión de las aberturas de extra" & _
            "cción con los conductos o ramales correspondientes. ¿Los conductos serán vertical" & _
            "es? (apartado 3.2.4.2 HS3)"
        '
        'Panel_DB_HS3_32
        '
        Me.Panel_DB_HS3_32.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_32.Controls.Add(Me.Label156)
        Me.Panel_DB_HS3_32.Controls.Add(Me.Groupb157)
        Me.Panel_DB_HS3_32.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_32.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_32.Name = "Panel_DB_HS3_32"
        Me.Panel_DB_HS3_32.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_32.TabIndex = 541
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.White
        Me.Label156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label156.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(5, 8)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(807, 40)
        Me.Label156.TabIndex = 128
        Me.Label156.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb157
        '
        Me.Groupb157.BackColor = System.Drawing.Color.White
        Me.Groupb157.BorderColor = System.Drawing.Color.Black
        Me.Groupb157.Controls.Add(Me.Groupb158)
        Me.Groupb157.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb157.Location = New System.Drawing.Point(4, 60)
        Me.Groupb157.Name = "Groupb157"
        Me.Groupb157.Size = New System.Drawing.Size(809, 456)
        Me.Groupb157.TabIndex = 139
        Me.Groupb157.TabStop = False
        Me.Groupb157.Text = "Condiciones particulares de los elementos (artículo 3.2)"
        '
        'Groupb158
        '
        Me.Groupb158.BackColor = System.Drawing.Color.White
        Me.Groupb158.BorderColor = System.Drawing.Color.Black
        Me.Groupb158.Controls.Add(Me.TPanel_P32_03)
        Me.Groupb158.Controls.Add(Me.TPanel_P32_02_01)
        Me.Groupb158.Controls.Add(Me.TPanel_P32_01)
        Me.Groupb158.Controls.Add(Me.TPanel_P32_02)
        Me.Groupb158.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb158.Location = New System.Drawing.Point(4, 22)
        Me.Groupb158.Name = "Groupb158"
        Me.Groupb158.Size = New System.Drawing.Size(801, 430)
        Me.Groupb158.TabIndex = 191
        Me.Groupb158.TabStop = False
        Me.Groupb158.Text = "Conductos de extracción para ventilación mecánica (3.2.4)"
        '
        'TPanel_P32_03
        '
        Me.TPanel_P32_03.Alto_fijo = 77
        Me.TPanel_P32_03.Ancho_fijo = 378
        Me.TPanel_P32_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P32_03.Controls.Add(Me.Groupb169)
        Me.TPanel_P32_03.DATO10 = Nothing
        Me.TPanel_P32_03.DATO11 = Nothing
        Me.TPanel_P32_03.DATO11a = Nothing
        Me.TPanel_P32_03.DATO12 = Nothing
        Me.TPanel_P32_03.DATO3 = Nothing
        Me.TPanel_P32_03.DATO8 = Nothing
        Me.TPanel_P32_03.DATO9 = Nothing
        Me.TPanel_P32_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P32_03.Location = New System.Drawing.Point(5, 252)
        Me.TPanel_P32_03.Name = "TPanel_P32_03"
        Me.TPanel_P32_03.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P32_03.TabIndex = 192
        '
        'Groupb169
        '
        Me.Groupb169.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb169.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb169.Controls.Add(Me.Control_advertencia_P32_03)
        Me.Groupb169.Controls.Add(Me.Radio_P32_03_Si)
        Me.Groupb169.Controls.Add(Me.Radio_P32_03_No)
        Me.Groupb169.Controls.Add(Me.Label180)
        Me.Groupb169.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb169.ForeColor = System.Drawing.Color.Black
        Me.Groupb169.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb169.Name = "Groupb169"
        Me.Groupb169.Size = New System.Drawing.Size(380, 86)
        Me.Groupb169.TabIndex = 187
        Me.Groupb169.TabStop = False
        Me.Groupb169.Text = Nothing
        '
        'Control_advertencia_P32_03
        '
        Me.Control_advertencia_P32_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P32_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P32_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P32_03.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P32_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P32_03.Name = "Control_advertencia_P32_03"
        Me.Control_advertencia_P32_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P32_03.TabIndex = 76
        Me.Control_advertencia_P32_03.Visible = False
        '
        'Radio_P32_03_Si
        '
        Me.Radio_P32_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_03_Si.Checked = True
        Me.Radio_P32_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P32_03_Si.Name = "Radio_P32_03_Si"
        Me.Radio_P32_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_03_Si.TabIndex = 74
        Me.Radio_P32_03_Si.TabStop = True
        Me.Radio_P32_03_Si.Tag = "1"
        Me.Radio_P32_03_Si.Text = "Si"
        '
        'Radio_P32_03_No
        '
        Me.Radio_P32_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P32_03_No.Name = "Radio_P32_03_No"
        Me.Radio_P32_03_No.sAdvertencia = "Control_advertencia_P32_03"
        Me.Radio_P32_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_03_No.TabIndex = 75
        Me.Radio_P32_03_No.Tag = "2"
        Me.Radio_P32_03_No.Text = "No"
        '
        'Label180
        '
        Me.Label180.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(8, 12)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(342, 30)
        Me.Label180.TabIndex = 73
        Me.Label180.Text = "¿Los conductos serán estancos al aire para su presión de dimensionado? (apartado " & _
            "3.2.4.4 HS3)"
        '
        'TPanel_P32_02_01
        '
        Me.TPanel_P32_02_01.Alto_fijo = 107
        Me.TPanel_P32_02_01.Ancho_fijo = 378
        Me.TPanel_P32_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P32_02_01.Controls.Add(Me.Groupb159)
        Me.TPanel_P32_02_01.DATO10 = Nothing
        Me.TPanel_P32_02_01.DATO11 = Nothing
        Me.TPanel_P32_02_01.DATO11a = Nothing
        Me.TPanel_P32_02_01.DATO12 = Nothing
        Me.TPanel_P32_02_01.DATO3 = Nothing
        Me.TPanel_P32_02_01.DATO8 = Nothing
        Me.TPanel_P32_02_01.DATO9 = Nothing
        Me.TPanel_P32_02_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P32_02_01.Location = New System.Drawing.Point(418, 140)
        Me.TPanel_P32_02_01.Name = "TPanel_P32_02_01"
        Me.TPanel_P32_02_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P32_02_01.TabIndex = 191
        Me.TPanel_P32_02_01.Visible = False
        '
        'Groupb159
        '
        Me.Groupb159.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb159.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb159.Controls.Add(Me.Control_advertencia_P32_02)
        Me.Groupb159.Controls.Add(Me.Radio_P32_02_Si_01_Si)
        Me.Groupb159.Controls.Add(Me.Radio_P32_02_Si_01_No)
        Me.Groupb159.Controls.Add(Me.Label161)
        Me.Groupb159.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb159.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb159.Name = "Groupb159"
        Me.Groupb159.Size = New System.Drawing.Size(380, 116)
        Me.Groupb159.TabIndex = 186
        Me.Groupb159.TabStop = False
        Me.Groupb159.Text = Nothing
        '
        'Control_advertencia_P32_02
        '
        Me.Control_advertencia_P32_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P32_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P32_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P32_02.Location = New System.Drawing.Point(352, 88)
    End Sub

End Class
