#Region "Imports"

Imports OleDb
Imports CTE.FuncionesGlobales
Imports CTE.Funciones_de_Usuario
Imports formulario_resx.DataGridViewNumericColumn
Imports System.Drawing.Text
Imports CTE.Tipos_de_datos
Imports VisualizadorRTF
Imports CTE.ListasTHS
#End Region

Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx


#Region "Windows Form Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()

        'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
        'Se puede modificar usando el Diseñador de Windows Forms. 
        'No lo modifique con el editor de código.

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        '
        'Control_informacion_P06_05_01
        '
        Me.Control_informacion_P06_05_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_informacion_P06_05_01.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_informacion_P06_05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_05_01.Location = New System.Drawing.Point(330, 14)
        Me.Control_informacion_P06_05_01.Name = "Control_informacion_P06_05_01"
        Me.Control_informacion_P06_05_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_05_01.TabIndex = 154
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(8, 12)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(330, 148)
        Me.Label88.TabIndex = 73
        Me.Label88.Text = "¿En fachadas constituidas por un material poroso o que tienen un revestimiento po" & _
        "roso, para protegerla de las salpicaduras, se dispondrá un zócalo de un material" & _
        " cuyo coeficiente de succión sea menor que el 3%, de más de 30 cm de altura sobre" & _
        " el nivel del suelo exterior que cubra el impermeabilizante del muro o la barrer" & _
        "a impermeable dispuesta entre el muro y la fachada, y se sellará la unión con la" & _
        " fachada en su parte superior. O bien se adoptará otra solución que produzca el " & _
        "mismo efecto (Véase la figura 2.7 en la info)?"
        '
        'Radio_P06_05_01_Si_01_Si
        '
        Me.Radio_P06_05_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_05_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_05_01_Si_01_Si.Checked = True
        Me.Radio_P06_05_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_05_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_05_01_Si_01_Si.Location = New System.Drawing.Point(16, 164)
        Me.Radio_P06_05_01_Si_01_Si.Name = "Radio_P06_05_01_Si_01_Si"
        Me.Radio_P06_05_01_Si_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P06_05_01_Si_01_Si.TabIndex = 0
        Me.Radio_P06_05_01_Si_01_Si.TabStop = True
        Me.Radio_P06_05_01_Si_01_Si.Tag = "1"
        Me.Radio_P06_05_01_Si_01_Si.Text = "Si"
        '
        'Radio_P06_05_01_Si_01_No
        '
        Me.Radio_P06_05_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_05_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_05_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_05_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_05_01_Si_01_No.Location = New System.Drawing.Point(16, 180)
        Me.Radio_P06_05_01_Si_01_No.Name = "Radio_P06_05_01_Si_01_No"
        Me.Radio_P06_05_01_Si_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P06_05_01_Si_01_No.TabIndex = 1
        Me.Radio_P06_05_01_Si_01_No.Tag = "2"
        Me.Radio_P06_05_01_Si_01_No.Text = "No"
        '
        'Panel_DB_HS_06_06
        '
        Me.Panel_DB_HS_06_06.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_06_06.Controls.Add(Me.Label80)
        Me.Panel_DB_HS_06_06.Controls.Add(Me.Groupb88)
        Me.Panel_DB_HS_06_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_06_06.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_06_06.Name = "Panel_DB_HS_06_06"
        Me.Panel_DB_HS_06_06.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_06_06.TabIndex = 415
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.White
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(5, 8)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(807, 40)
        Me.Label80.TabIndex = 128
        Me.Label80.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb88
        '
        Me.Groupb88.BackColor = System.Drawing.Color.White
        Me.Groupb88.BorderColor = System.Drawing.Color.Black
        Me.Groupb88.Controls.Add(Me.Groupb91)
        Me.Groupb88.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb88.Location = New System.Drawing.Point(4, 60)
        Me.Groupb88.Name = "Groupb88"
        Me.Groupb88.Size = New System.Drawing.Size(809, 456)
        Me.Groupb88.TabIndex = 139
        Me.Groupb88.TabStop = False
        Me.Groupb88.Text = "Fachadas (artículo 2.3)"
        '
        'Groupb91
        '
        Me.Groupb91.BackColor = System.Drawing.Color.White
        Me.Groupb91.BorderColor = System.Drawing.Color.Black
        Me.Groupb91.Controls.Add(Me.Groupb99)
        Me.Groupb91.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb91.Location = New System.Drawing.Point(4, 22)
        Me.Groupb91.Name = "Groupb91"
        Me.Groupb91.Size = New System.Drawing.Size(801, 430)
        Me.Groupb91.TabIndex = 142
        Me.Groupb91.TabStop = False
        Me.Groupb91.Text = "Condiciones de los puntos singulares (artículo 2.3.3)"
        '
        'Groupb99
        '
        Me.Groupb99.BorderColor = System.Drawing.Color.Black
        Me.Groupb99.Controls.Add(Me.Ctrl_imagen_P06_06_01)
        Me.Groupb99.Controls.Add(Me.TPanel_P06_06_01_02)
        Me.Groupb99.Controls.Add(Me.Groupb108)
        Me.Groupb99.Controls.Add(Me.TPanel_P06_06_01_01)
        Me.Groupb99.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb99.Location = New System.Drawing.Point(4, 22)
        Me.Groupb99.Name = "Groupb99"
        Me.Groupb99.Size = New System.Drawing.Size(792, 404)
        Me.Groupb99.TabIndex = 144
        Me.Groupb99.TabStop = False
        Me.Groupb99.Text = "Encuentros de la fachada con los forjados  (artículo 2.3.3.3)"
        '
        'Ctrl_imagen_P06_06_01
        '
        Me.Ctrl_imagen_P06_06_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P06_06_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P06_06_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P06_06_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P06_06_01.Location = New System.Drawing.Point(5, 196)
        Me.Ctrl_imagen_P06_06_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P06_06_01.Name = "Ctrl_imagen_P06_06_01"
        Me.Ctrl_imagen_P06_06_01.Size = New System.Drawing.Size(378, 193)
        Me.Ctrl_imagen_P06_06_01.TabIndex = 171
        Me.Ctrl_imagen_P06_06_01.Titulo = "Figura 2.8 Ejemplos de encuentros de la fachada con los forjados"
        Me.Ctrl_imagen_P06_06_01.ToolTip_mensaje = "Pulse para ver la imagen"
        '
        'TPanel_P06_06_01_02
        '
        Me.TPanel_P06_06_01_02.Alto_fijo = 361
        Me.TPanel_P06_06_01_02.Ancho_fijo = 378
        Me.TPanel_P06_06_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_06_01_02.Controls.Add(Me.Groupb107)
        Me.TPanel_P06_06_01_02.DATO10 = Nothing
        Me.TPanel_P06_06_01_02.DATO11 = Nothing
        Me.TPanel_P06_06_01_02.DATO11a = Nothing
        Me.TPanel_P06_06_01_02.DATO12 = Nothing
        Me.TPanel_P06_06_01_02.DATO3 = Nothing
        Me.TPanel_P06_06_01_02.DATO8 = Nothing
        Me.TPanel_P06_06_01_02.DATO9 = Nothing
        Me.TPanel_P06_06_01_02.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P06_06_01_02.Name = "TPanel_P06_06_01_02"
        Me.TPanel_P06_06_01_02.Size = New System.Drawing.Size(378, 361)
        Me.TPanel_P06_06_01_02.TabIndex = 168
        Me.TPanel_P06_06_01_02.Visible = False
        '
        'Groupb107
        '
        Me.Groupb107.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb107.BorderColor = System.Drawing.Color.Black
        Me.Groupb107.Controls.Add(Me.Label91)
        Me.Groupb107.Controls.Add(Me.Radio_P06_06_01_Si_01_No_01_Si)
        Me.Groupb107.Controls.Add(Me.Radio_P06_06_01_Si_01_No_01_No)
        Me.Groupb107.Controls.Add(Me.TPanel_P06_06_01_02_01)
        Me.Groupb107.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb107.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb107.Name = "Groupb107"
        Me.Groupb107.Size = New System.Drawing.Size(380, 370)
        Me.Groupb107.TabIndex = 166
        Me.Groupb107.TabStop = False
        Me.Groupb107.Text = Nothing
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(8, 12)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(326, 18)
        Me.Label91.TabIndex = 73
        Me.Label91.Text = "¿Se dispone una junta de solidarización?"
        '
        'Radio_P06_06_01_Si_01_No_01_Si
        '
        Me.Radio_P06_06_01_Si_01_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_06_01_Si_01_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_06_01_Si_01_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_06_01_Si_01_No_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_06_01_Si_01_No_01_Si.Location = New System.Drawing.Point(16, 34)
        Me.Radio_P06_06_01_Si_01_No_01_Si.Name = "Radio_P06_06_01_Si_01_No_01_Si"
        Me.Radio_P06_06_01_Si_01_No_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_06_01_Si_01_No_01_Si.TabIndex = 0
        Me.Radio_P06_06_01_Si_01_No_01_Si.Tag = "1"
        Me.Radio_P06_06_01_Si_01_No_01_Si.Text = "Si"
        '
        'Radio_P06_06_01_Si_01_No_01_No
        '
        Me.Radio_P06_06_01_Si_01_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_06_01_Si_01_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_06_01_Si_01_No_01_No.Checked = True
        Me.Radio_P06_06_01_Si_01_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_06_01_Si_01_No_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_06_01_Si_01_No_01_No.Location = New System.Drawing.Point(22, 346)
        Me.Radio_P06_06_01_Si_01_No_01_No.Name = "Radio_P06_06_01_Si_01_No_01_No"
        Me.Radio_P06_06_01_Si_01_No_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_06_01_Si_01_No_01_No.TabIndex = 1
        Me.Radio_P06_06_01_Si_01_No_01_No.TabStop = True
        Me.Radio_P06_06_01_Si_01_No_01_No.Tag = "2"
        Me.Radio_P06_06_01_Si_01_No_01_No.Text = "No"
        '
        'TPanel_P06_06_01_02_01
        '
        Me.TPanel_P06_06_01_02_01.Alto_fijo = 283
        Me.TPanel_P06_06_01_02_01.Ancho_fijo = 358
        Me.TPanel_P06_06_01_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_06_01_02_01.Controls.Add(Me.Groupb110)
        Me.TPanel_P06_06_01_02_01.DATO10 = Nothing
        Me.TPanel_P06_06_01_02_01.DATO11 = Nothing
        Me.TPanel_P06_06_01_02_01.DATO11a = Nothing
        Me.TPanel_P06_06_01_02_01.DATO12 = Nothing
        Me.TPanel_P06_06_01_02_01.DATO3 = Nothing
        Me.TPanel_P06_06_01_02_01.DATO8 = Nothing
        Me.TPanel_P06_06_01_02_01.DATO9 = Nothing
        Me.TPanel_P06_06_01_02_01.Location = New System.Drawing.Point(18, 58)
        Me.TPanel_P06_06_01_02_01.Name = "TPanel_P06_06_01_02_01"
        Me.TPanel_P06_06_01_02_01.Size = New System.Drawing.Size(358, 283)
        Me.TPanel_P06_06_01_02_01.TabIndex = 170
        Me.TPanel_P06_06_01_02_01.Visible = False
        '
        'Groupb110
        '
        Me.Groupb110.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb110.BorderColor = System.Drawing.Color.Black
        Me.Groupb110.Controls.Add(Me.Control_advertencia_P06_06_02)
        Me.Groupb110.Controls.Add(Me.Label84)
        Me.Groupb110.Controls.Add(Me.Label95)
        Me.Groupb110.Controls.Add(Me.Label96)
        Me.Groupb110.Controls.Add(Me.Label97)
        Me.Groupb110.Controls.Add(Me.Label98)
        Me.Groupb110.Controls.Add(Me.Radio_P06_06_01_Si_01_No_01_Si_01_Si)
        Me.Groupb110.Controls.Add(Me.Radio_P06_06_01_Si_01_No_01_Si_01_No)
        Me.Groupb110.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb110.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb110.Name = "Groupb110"
        Me.Groupb110.Size = New System.Drawing.Size(360, 292)
        Me.Groupb110.TabIndex = 166
        Me.Groupb110.TabStop = False
        Me.Groupb110.Text = Nothing
        '
        'Control_advertencia_P06_06_02
        '
        Me.Control_advertencia_P06_06_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_06_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_06_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_06_02.Location = New System.Drawing.Point(328, 262)
        Me.Control_advertencia_P06_06_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_06_02.Name = "Control_advertencia_P06_06_02"
        Me.Control_advertencia_P06_06_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_06_02.TabIndex = 87
        Me.Control_advertencia_P06_06_02.Visible = False
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(30, 168)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(310, 80)
        Me.Label84.TabIndex = 77
        Me.Label84.Text = "Refuerzo del revestimiento exterior con mallas dispuestas a lo largo del forjado " & _
        "de tal forma que sobrepasen el elemento hasta 15 cm por encima del forjado y 15 " & _
        "cm por debajo de la primera hilada de la fábrica."
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(12, 168)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(18, 16)
        Me.Label95.TabIndex = 76
        Me.Label95.Text = "b)"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(30, 52)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(310, 112)
        Me.Label96.TabIndex = 75
        Me.Label96.Text = "Disposición de una junta de desolidarización entre la hoja principal y cada forjad" & _
        "o por debajo de éstos dejando una holgura de 2 cm que debe rellenarse después de" & _
        " la retracción de la hoja principal con un material cuya elasticidad sea compatib" & _
        "le con la deformación prevista del forjado y protegerse de la filtración con un " & _
        "goterón."
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(12, 52)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(18, 16)
        Me.Label97.TabIndex = 74
        Me.Label97.Text = "a)"
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(8, 12)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(332, 34)
        Me.Label98.TabIndex = 73
        Me.Label98.Text = "¿La  junta de de solidarización, tendrá estas características?"
        '
        'Radio_P06_06_01_Si_01_No_01_Si_01_Si
        '
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_Si.Checked = True
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_Si.Location = New System.Drawing.Point(16, 252)
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_Si.Name = "Radio_P06_06_01_Si_01_No_01_Si_01_Si"
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_Si.TabIndex = 0
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_Si.TabStop = True
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_Si.Tag = "1"
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_Si.Text = "Si"
        '
        'Radio_P06_06_01_Si_01_No_01_Si_01_No
        '
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_No.Location = New System.Drawing.Point(16, 268)
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_No.Name = "Radio_P06_06_01_Si_01_No_01_Si_01_No"
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_No.TabIndex = 1
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_No.Tag = "2"
        Me.Radio_P06_06_01_Si_01_No_01_Si_01_No.Text = "No"
        '
        'Groupb108
        '
        Me.Groupb108.BackColor = System.Drawing.Color.White
        Me.Groupb108.BorderColor = System.Drawing.Color.Black
        Me.Groupb108.Controls.Add(Me.Radio_P06_06_01_Si)
        Me.Groupb108.Controls.Add(Me.Label92)
        Me.Groupb108.Controls.Add(Me.Radio_P06_06_01_No)
        Me.Groupb108.Controls.Add(Me.TPanel_P06_06_01)
        Me.Groupb108.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb108.Location = New System.Drawing.Point(4, 20)
        Me.Groupb108.Name = "Groupb108"
        Me.Groupb108.Size = New System.Drawing.Size(380, 172)
        Me.Groupb108.TabIndex = 166
        Me.Groupb108.TabStop = False
        Me.Groupb108.Text = Nothing
        '
        'Radio_P06_06_01_Si
        '
        Me.Radio_P06_06_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_06_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_06_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_06_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_06_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P06_06_01_Si.Name = "Radio_P06_06_01_Si"
        Me.Radio_P06_06_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_06_01_Si.TabIndex = 152
        Me.Radio_P06_06_01_Si.Tag = "1"
        Me.Radio_P06_06_01_Si.Text = "Si"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(8, 12)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(330, 34)
        Me.Label92.TabIndex = 73
        Me.Label92.Text = "¿En el proyecto existen encuentros de la fachada con forjados?"
        '
        'Radio_P06_06_01_No
        '
        Me.Radio_P06_06_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_06_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_06_01_No.Checked = True
        Me.Radio_P06_06_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_06_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_06_01_No.Location = New System.Drawing.Point(16, 148)
        Me.Radio_P06_06_01_No.Name = "Radio_P06_06_01_No"
        Me.Radio_P06_06_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_06_01_No.TabIndex = 1
        Me.Radio_P06_06_01_No.TabStop = True
        Me.Radio_P06_06_01_No.Tag = "2"
        Me.Radio_P06_06_01_No.Text = "No"
        '
        'TPanel_P06_06_01
        '
        Me.TPanel_P06_06_01.Alto_fijo = 79
        Me.TPanel_P06_06_01.Ancho_fijo = 359
        Me.TPanel_P06_06_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_06_01.Controls.Add(Me.Groupb109)
        Me.TPanel_P06_06_01.DATO10 = Nothing
        Me.TPanel_P06_06_01.DATO11 = Nothing
        Me.TPanel_P06_06_01.DATO11a = Nothing
        Me.TPanel_P06_06_01.DATO12 = Nothing
        Me.TPanel_P06_06_01.DATO3 = Nothing
        Me.TPanel_P06_06_01.DATO8 = Nothing
        Me.TPanel_P06_06_01.DATO9 = Nothing
        Me.TPanel_P06_06_01.Location = New System.Drawing.Point(18, 66)
        Me.TPanel_P06_06_01.Name = "TPanel_P06_06_01"
        Me.TPanel_P06_06_01.Size = New System.Drawing.Size(359, 79)
        Me.TPanel_P06_06_01.TabIndex = 150
        Me.TPanel_P06_06_01.Visible = False
        '
        'Groupb109
        '
        Me.Groupb109.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb109.BorderColor = System.Drawing.Color.Black
        Me.Groupb109.Controls.Add(Me.Control_informacion_P06_06_01)
        Me.Groupb109.Controls.Add(Me.Label94)
        Me.Groupb109.Controls.Add(Me.Radio_P06_06_01_Si_01_Si)
        Me.Groupb109.Controls.Add(Me.Radio_P06_06_01_Si_01_No)
        Me.Groupb109.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb109.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb109.Name = "Groupb109"
        Me.Groupb109.Size = New System.Drawing.Size(360, 88)
        Me.Groupb109.TabIndex = 166
        Me.Groupb109.TabStop = False
        Me.Groupb109.Text = Nothing
        '
        'Control_informacion_P06_06_01
        '
        Me.Control_informacion_P06_06_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_06_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_06_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_06_01.Location = New System.Drawing.Point(330, 14)
        Me.Control_informacion_P06_06_01.Name = "Control_informacion_P06_06_01"
        Me.Control_informacion_P06_06_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_06_01.TabIndex = 154
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(8, 12)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(316, 30)
        Me.Label94.TabIndex = 73
        Me.Label94.Text = "¿La hoja principal esté interrumpida por los forjados y se tiene revestimiento ex" & _
        "terior continuo?"
        '
        'Radio_P06_06_01_Si_01_Si
        '
        Me.Radio_P06_06_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_06_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_06_01_Si_01_Si.Checked = True
        Me.Radio_P06_06_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_06_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_06_01_Si_01_Si.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P06_06_01_Si_01_Si.Name = "Radio_P06_06_01_Si_01_Si"
        Me.Radio_P06_06_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_06_01_Si_01_Si.TabIndex = 0
        Me.Radio_P06_06_01_Si_01_Si.TabStop = True
        Me.Radio_P06_06_01_Si_01_Si.Tag = "1"
        Me.Radio_P06_06_01_Si_01_Si.Text = "Si"
        '
        'Radio_P06_06_01_Si_01_No
        '
        Me.Radio_P06_06_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_06_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_06_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_06_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_06_01_Si_01_No.Location = New System.Drawing.Point(16, 64)
        Me.Radio_P06_06_01_Si_01_No.Name = "Radio_P06_06_01_Si_01_No"
        Me.Radio_P06_06_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_06_01_Si_01_No.TabIndex = 1
        Me.Radio_P06_06_01_Si_01_No.Tag = "2"
        Me.Radio_P06_06_01_Si_01_No.Text = "No"
        '
        'TPanel_P06_06_01_01
        '
        Me.TPanel_P06_06_01_01.Alto_fijo = 361
        Me.TPanel_P06_06_01_01.Ancho_fijo = 378
        Me.TPanel_P06_06_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_06_01_01.Controls.Add(Me.Groupb106)
        Me.TPanel_P06_06_01_01.DATO10 = Nothing
        Me.TPanel_P06_06_01_01.DATO11 = Nothing
        Me.TPanel_P06_06_01_01.DATO11a = Nothing
        Me.TPanel_P06_06_01_01.DATO12 = Nothing
        Me.TPanel_P06_06_01_01.DATO3 = Nothing
        Me.TPanel_P06_06_01_01.DATO8 = Nothing
        Me.TPanel_P06_06_01_01.DATO9 = Nothing
        Me.TPanel_P06_06_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P06_06_01_01.Name = "TPanel_P06_06_01_01"
        Me.TPanel_P06_06_01_01.Size = New System.Drawing.Size(378, 361)
        Me.TPanel_P06_06_01_01.TabIndex = 169
        Me.TPanel_P06_06_01_01.Visible = False
        '
        'Groupb106
        '
        Me.Groupb106.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb106.BorderColor = System.Drawing.Color.Black
        Me.Groupb106.Controls.Add(Me.Control_advertencia_P06_06_01)
        Me.Groupb106.Controls.Add(Me.Label102)
        Me.Groupb106.Controls.Add(Me.Label103)
        Me.Groupb106.Controls.Add(Me.Label104)
        Me.Groupb106.Controls.Add(Me.Label105)
        Me.Groupb106.Controls.Add(Me.Label106)
        Me.Groupb106.Controls.Add(Me.Radio_P06_06_01_Si_01_Si_01_Si)
        Me.Groupb106.Controls.Add(Me.Radio_P06_06_01_Si_01_Si_01_No)
        Me.Groupb106.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb106.Location = New System.Drawing.Point(-1, -10)
        Me.Groupb106.Name = "Groupb106"
        Me.Groupb106.Size = New System.Drawing.Size(380, 370)
        Me.Groupb106.TabIndex = 166
        Me.Groupb106.TabStop = False
        Me.Groupb106.Text = Nothing
        '
        'Control_advertencia_P06_06_01
        '
        Me.Control_advertencia_P06_06_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_06_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_06_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_06_01.Location = New System.Drawing.Point(348, 340)
        Me.Control_advertencia_P06_06_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_06_01.Name = "Control_advertencia_P06_06_01"
        Me.Control_advertencia_P06_06_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_06_01.TabIndex = 87
        Me.Control_advertencia_P06_06_01.Visible = False
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(30, 148)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(330, 80)
        Me.Label102.TabIndex = 77
        Me.Label102.Text = "refuerzo del revestimiento exterior con armaduras dispuestas a lo largo del forja" & _
        "do de tal forma que sobrepasen el elemento hasta 15 cm por encima del forjado y " & _
        "15 cm por debajo de la primera hilada de la fábrica."
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(12, 148)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(18, 16)
        Me.Label103.TabIndex = 76
        Me.Label103.Text = "b)"
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(30, 52)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(330, 92)
        Me.Label104.TabIndex = 75
        Me.Label104.Text = "Disposición de una junta de desolidarización entre la hoja principal y cada forjad" & _
        "o por debajo de éstos dejando una holgura de 2 cm que debe rellenarse después de" & _
        " la retracción de la hoja principal con un material cuya elasticidad sea compatib" & _
        "le con la deformación prevista del forjado y protegerse de la filtración con un " & _
        "goterón."
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(12, 52)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(18, 16)
        Me.Label105.TabIndex = 74
        Me.Label105.Text = "a)"
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(8, 12)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(328, 34)
        Me.Label106.TabIndex = 73
        Me.Label106.Text = "¿Se adoptará alguna de las dos soluciones siguientes? (ver imagen)"
        '
        'Radio_P06_06_01_Si_01_Si_01_Si
        '
        Me.Radio_P06_06_01_Si_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_06_01_Si_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_06_01_Si_01_Si_01_Si.Checked = True
        Me.Radio_P06_06_01_Si_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_06_01_Si_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_06_01_Si_01_Si_01_Si.Location = New System.Drawing.Point(16, 330)
        Me.Radio_P06_06_01_Si_01_Si_01_Si.Name = "Radio_P06_06_01_Si_01_Si_01_Si"
        Me.Radio_P06_06_01_Si_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_06_01_Si_01_Si_01_Si.TabIndex = 0
        Me.Radio_P06_06_01_Si_01_Si_01_Si.TabStop = True
        Me.Radio_P06_06_01_Si_01_Si_01_Si.Tag = "1"
        Me.Radio_P06_06_01_Si_01_Si_01_Si.Text = "Si"
        '
        'Radio_P06_06_01_Si_01_Si_01_No
        '
        Me.Radio_P06_06_01_Si_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_06_01_Si_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_06_01_Si_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_06_01_Si_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_06_01_Si_01_Si_01_No.Location = New System.Drawing.Point(16, 346)
        Me.Radio_P06_06_01_Si_01_Si_01_No.Name = "Radio_P06_06_01_Si_01_Si_01_No"
        Me.Radio_P06_06_01_Si_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_06_01_Si_01_Si_01_No.TabIndex = 1
        Me.Radio_P06_06_01_Si_01_Si_01_No.Tag = "2"
        Me.Radio_P06_06_01_Si_01_Si_01_No.Text = "No"
        '
        'Panel_DB_HS_06_07
        '
        Me.Panel_DB_HS_06_07.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_06_07.Controls.Add(Me.Label99)
        Me.Panel_DB_HS_06_07.Controls.Add(Me.Groupb111)
        Me.Panel_DB_HS_06_07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_06_07.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_06_07.Name = "Panel_DB_HS_06_07"
        Me.Panel_DB_HS_06_07.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_06_07.TabIndex = 416
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.White
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(5, 8)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(807, 40)
        Me.Label99.TabIndex = 128
        Me.Label99.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb111
        '
        Me.Groupb111.BackColor = System.Drawing.Color.White
        Me.Groupb111.BorderColor = System.Drawing.Color.Black
        Me.Groupb111.Controls.Add(Me.Groupb112)
        Me.Groupb111.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb111.Location = New System.Drawing.Point(4, 60)
        Me.Groupb111.Name = "Groupb111"
        Me.Groupb111.Size = New System.Drawing.Size(809, 456)
        Me.Groupb111.TabIndex = 139
        Me.Groupb111.TabStop = False
        Me.Groupb111.Text = "Fachadas (artículo 2.3)"
        '
        'Groupb112
        '
        Me.Groupb112.BackColor = System.Drawing.Color.White
        Me.Groupb112.BorderColor = System.Drawing.Color.Black
        Me.Groupb112.Controls.Add(Me.Groupb113)
        Me.Groupb112.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb112.Location = New System.Drawing.Point(4, 22)
        Me.Groupb112.Name = "Groupb112"
        Me.Groupb112.Size = New System.Drawing.Size(801, 430)
        Me.Groupb112.TabIndex = 142
        Me.Groupb112.TabStop = False
        Me.Groupb112.Text = "Condiciones de los puntos singulares (artículo 2.3.3)"
        '
        'Groupb113
        '
        Me.Groupb113.BorderColor = System.Drawing.Color.Black
        Me.Groupb113.Controls.Add(Me.Groupb115)
        Me.Groupb113.Controls.Add(Me.TPanel_P06_07_02)
        Me.Groupb113.Controls.Add(Me.Groupb117)
        Me.Groupb113.Controls.Add(Me.TPanel_P06_07_01)
        Me.Groupb113.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb113.Location = New System.Drawing.Point(4, 22)
        Me.Groupb113.Name = "Groupb113"
        Me.Groupb113.Size = New System.Drawing.Size(792, 404)
        Me.Groupb113.TabIndex = 144
        Me.Groupb113.TabStop = False
        Me.Groupb113.Text = "Encuentros de la fachada con los forjados  (artículo 2.3.3.3)"
        '
        'Groupb115
        '
        Me.Groupb115.BorderColor = System.Drawing.Color.Black
        Me.Groupb115.Controls.Add(Me.Control_informacion_P06_07_01)
        Me.Groupb115.Controls.Add(Me.Label101)
        Me.Groupb115.Controls.Add(Me.Radio_P06_07_01_Si)
        Me.Groupb115.Controls.Add(Me.Radio_P06_07_01_No)
        Me.Groupb115.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb115.Location = New System.Drawing.Point(4, 20)
        Me.Groupb115.Name = "Groupb115"
        Me.Groupb115.Size = New System.Drawing.Size(380, 88)
        Me.Groupb115.TabIndex = 147
        Me.Groupb115.TabStop = False
        Me.Groupb115.Text = Nothing
        '
        'Control_informacion_P06_07_01
        '
        Me.Control_informacion_P06_07_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P06_07_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P06_07_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_07_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_informacion_P06_07_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P06_07_01.Name = "Control_informacion_P06_07_01"
        Me.Control_informacion_P06_07_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_07_01.TabIndex = 155
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(8, 12)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(328, 28)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "¿El paramento exterior de la hoja principal sobresale del borde del forjado?"
        '
        'Radio_P06_07_01_Si
        '
        Me.Radio_P06_07_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_07_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_07_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_07_01_Si.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P06_07_01_Si.Name = "Radio_P06_07_01_Si"
        Me.Radio_P06_07_01_Si.Size = New System.Drawing.Size(308, 17)
    End Sub
#End Region


End Class
