Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        TPanel_P06_08_01.DATO11 = Nothing
        TPanel_P06_08_01.DATO11a = Nothing
        TPanel_P06_08_01.DATO12 = Nothing
        TPanel_P06_08_01.DATO3 = Nothing
        TPanel_P06_08_01.DATO8 = Nothing
        TPanel_P06_08_01.DATO9 = Nothing
        Me.TPanel_P06_08_01.Location = New System.Drawing.Point(18, 66)
        Me.TPanel_P06_08_01.Name = "TPanel_P06_08_01"
        Me.TPanel_P06_08_01.Size = New System.Drawing.Size(359, 79)
        Me.TPanel_P06_08_01.TabIndex = 150
        Me.TPanel_P06_08_01.Visible = False
        Me.Groupb122.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb122.BorderColor = System.Drawing.Color.Black
        Me.Groupb122.Controls.Add(Me.Control_informacion_P06_08_01)
        Me.Groupb122.Controls.Add(Me.Label111)
        Me.Groupb122.Controls.Add(Me.Radio_P06_08_01_Si_01_Si)
        Me.Groupb122.Controls.Add(Me.Radio_P06_08_01_Si_01_No)
        Me.Groupb122.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb122.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb122.Name = "Groupb122"
        Me.Groupb122.Size = New System.Drawing.Size(360, 88)
        Me.Groupb122.TabIndex = 166
        Me.Groupb122.TabStop = False
        Me.Groupb122.Text = Nothing
        Me.Control_informacion_P06_08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_08_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_08_01.Location = New System.Drawing.Point(330, 14)
        Me.Control_informacion_P06_08_01.Name = "Control_informacion_P06_08_01"
        Me.Control_informacion_P06_08_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_08_01.TabIndex = 154
        Me.Label111.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(8, 12)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(316, 30)
        Me.Label111.TabIndex = 73
        Me.Label111.Text = "¿La hoja principal esté interrumpida por los pilares?"
        Me.Radio_P06_08_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_08_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_08_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_08_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_08_01_Si_01_Si.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P06_08_01_Si_01_Si.Name = "Radio_P06_08_01_Si_01_Si"
        Me.Radio_P06_08_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_08_01_Si_01_Si.TabIndex = 0
        Me.Radio_P06_08_01_Si_01_Si.Tag = "1"
        Me.Radio_P06_08_01_Si_01_Si.Text = "Si"
        Me.Radio_P06_08_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_08_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_08_01_Si_01_No.Checked = True
        Me.Radio_P06_08_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_08_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_08_01_Si_01_No.Location = New System.Drawing.Point(16, 64)
        Me.Radio_P06_08_01_Si_01_No.Name = "Radio_P06_08_01_Si_01_No"
        Me.Radio_P06_08_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_08_01_Si_01_No.TabIndex = 1
        Me.Radio_P06_08_01_Si_01_No.TabStop = True
        Me.Radio_P06_08_01_Si_01_No.Tag = "2"
        Me.Radio_P06_08_01_Si_01_No.Text = "No"
        Me.Panel_DB_HS_06_09.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_06_09.Controls.Add(Me.Label114)
        Me.Panel_DB_HS_06_09.Controls.Add(Me.Groupb127)
        Me.Panel_DB_HS_06_09.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_06_09.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_06_09.Name = "Panel_DB_HS_06_09"
        Me.Panel_DB_HS_06_09.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_06_09.TabIndex = 418
        Me.Label114.BackColor = System.Drawing.Color.White
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(5, 8)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(807, 40)
        Me.Label114.TabIndex = 128
        Me.Label114.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb127.BackColor = System.Drawing.Color.White
        Me.Groupb127.BorderColor = System.Drawing.Color.Black
        Me.Groupb127.Controls.Add(Me.Groupb128)
        Me.Groupb127.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb127.Location = New System.Drawing.Point(4, 60)
        Me.Groupb127.Name = "Groupb127"
        Me.Groupb127.Size = New System.Drawing.Size(809, 456)
        Me.Groupb127.TabIndex = 139
        Me.Groupb127.TabStop = False
        Me.Groupb127.Text = "Fachadas (artículo 2.3)"
        Me.Groupb128.BackColor = System.Drawing.Color.White
        Me.Groupb128.BorderColor = System.Drawing.Color.Black
        Me.Groupb128.Controls.Add(Me.Groupb129)
        Me.Groupb128.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb128.Location = New System.Drawing.Point(4, 22)
        Me.Groupb128.Name = "Groupb128"
        Me.Groupb128.Size = New System.Drawing.Size(801, 430)
        Me.Groupb128.TabIndex = 142
        Me.Groupb128.TabStop = False
        Me.Groupb128.Text = "Condiciones de los puntos singulares (artículo 2.3.3)"
        Me.Groupb129.BorderColor = System.Drawing.Color.Black
        Me.Groupb129.Controls.Add(Me.TPanel_P06_09_03)
        Me.Groupb129.Controls.Add(Me.TPanel_P06_09_02)
        Me.Groupb129.Controls.Add(Me.TPanel_P06_09_01)
        Me.Groupb129.Controls.Add(Me.Groupb131)
        Me.Groupb129.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb129.Location = New System.Drawing.Point(4, 22)
        Me.Groupb129.Name = "Groupb129"
        Me.Groupb129.Size = New System.Drawing.Size(792, 404)
        Me.Groupb129.TabIndex = 144
        Me.Groupb129.TabStop = False
        Me.Groupb129.Text = "Encuentros de la cámara de aire ventilada con los forjados y los dinteles (artícu" & _
                            "lo 2.3.3.5)"
        Me.TPanel_P06_09_03.Alto_fijo = 217
        Me.TPanel_P06_09_03.Ancho_fijo = 378
        Me.TPanel_P06_09_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_09_03.Controls.Add(Me.Groupb133)
        TPanel_P06_09_03.DATO10 = Nothing
        TPanel_P06_09_03.DATO11 = Nothing
        TPanel_P06_09_03.DATO11a = Nothing
        TPanel_P06_09_03.DATO12 = Nothing
        TPanel_P06_09_03.DATO3 = Nothing
        TPanel_P06_09_03.DATO8 = Nothing
        TPanel_P06_09_03.DATO9 = Nothing
        Me.TPanel_P06_09_03.Location = New System.Drawing.Point(5, 124)
        Me.TPanel_P06_09_03.Name = "TPanel_P06_09_03"
        Me.TPanel_P06_09_03.Size = New System.Drawing.Size(378, 217)
        Me.TPanel_P06_09_03.TabIndex = 154
        Me.TPanel_P06_09_03.Visible = False
        Me.Groupb133.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb133.BorderColor = System.Drawing.Color.Black
        Me.Groupb133.Controls.Add(Me.Control_informacion_P06_09_02)
        Me.Groupb133.Controls.Add(Me.Control_advertencia_P06_09_03)
        Me.Groupb133.Controls.Add(Me.Label128)
        Me.Groupb133.Controls.Add(Me.Label129)
        Me.Groupb133.Controls.Add(Me.Label130)
        Me.Groupb133.Controls.Add(Me.Label131)
        Me.Groupb133.Controls.Add(Me.Label132)
        Me.Groupb133.Controls.Add(Me.Radio_P06_09_01_Si_03_Si)
        Me.Groupb133.Controls.Add(Me.Radio_P06_09_01_Si_03_No)
        Me.Groupb133.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb133.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb133.Name = "Groupb133"
        Me.Groupb133.Size = New System.Drawing.Size(380, 226)
        Me.Groupb133.TabIndex = 166
        Me.Groupb133.TabStop = False
        Me.Groupb133.Text = Nothing
        Me.Control_informacion_P06_09_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_09_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_09_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_09_02.Location = New System.Drawing.Point(350, 14)
        Me.Control_informacion_P06_09_02.Name = "Control_informacion_P06_09_02"
        Me.Control_informacion_P06_09_02.Size = New System.Drawing.Size(26, 28)
        Me.Control_informacion_P06_09_02.TabIndex = 158
        Me.Control_advertencia_P06_09_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_09_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_09_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_09_03.Location = New System.Drawing.Point(350, 196)
        Me.Control_advertencia_P06_09_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_09_03.Name = "Control_advertencia_P06_09_03"
        Me.Control_advertencia_P06_09_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_09_03.TabIndex = 87
        Me.Control_advertencia_P06_09_03.Visible = False
        Me.Label128.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(30, 102)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(330, 80)
        Me.Label128.TabIndex = 77
        Me.Label128.Text = "Un conjunto de llagas de la primera hilada desprovistas de mortero, separadas 1,5" & _
                           " m como máximo, a lo largo de las cuales se prolonga hasta el exterior el elemen" & _
                           "to de recogida dispuesto en el fondo de la cámara."
        Me.Label129.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(12, 102)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(18, 16)
        Me.Label129.TabIndex = 76
        Me.Label129.Text = "b)"
        Me.Label130.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(30, 52)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(330, 50)
        Me.Label130.TabIndex = 75
        Me.Label130.Text = "un conjunto de tubos de material estanco que conduzcan el agua al exterior, sepa" & _
                           "rados 1,5 m como máximo (Véase la figura 2.10 en la info)."
        Me.Label131.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(12, 52)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(18, 16)
        Me.Label131.TabIndex = 74
        Me.Label131.Text = "a)"
        Me.Label132.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(8, 12)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(352, 32)
        Me.Label132.TabIndex = 73
        Me.Label132.Text = "¿Para la evacuación se dispondrá uno de los sistemas siguientes:?"
        Me.Radio_P06_09_01_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_09_01_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_09_01_Si_03_Si.Checked = True
        Me.Radio_P06_09_01_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_09_01_Si_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_09_01_Si_03_Si.Location = New System.Drawing.Point(16, 186)
        Me.Radio_P06_09_01_Si_03_Si.Name = "Radio_P06_09_01_Si_03_Si"
        Me.Radio_P06_09_01_Si_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_09_01_Si_03_Si.TabIndex = 0
        Me.Radio_P06_09_01_Si_03_Si.TabStop = True
        Me.Radio_P06_09_01_Si_03_Si.Tag = "1"
        Me.Radio_P06_09_01_Si_03_Si.Text = "Si"
        Me.Radio_P06_09_01_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_09_01_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_09_01_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_09_01_Si_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_09_01_Si_03_No.Location = New System.Drawing.Point(16, 202)
        Me.Radio_P06_09_01_Si_03_No.Name = "Radio_P06_09_01_Si_03_No"
        Me.Radio_P06_09_01_Si_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_09_01_Si_03_No.TabIndex = 1
        Me.Radio_P06_09_01_Si_03_No.Tag = "2"
        Me.Radio_P06_09_01_Si_03_No.Text = "No"
        Me.TPanel_P06_09_02.Alto_fijo = 217
        Me.TPanel_P06_09_02.Ancho_fijo = 378
        Me.TPanel_P06_09_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_09_02.Controls.Add(Me.Groupb132)
        TPanel_P06_09_02.DATO10 = Nothing
        TPanel_P06_09_02.DATO11 = Nothing
        TPanel_P06_09_02.DATO11a = Nothing
        TPanel_P06_09_02.DATO12 = Nothing
        TPanel_P06_09_02.DATO3 = Nothing
        TPanel_P06_09_02.DATO8 = Nothing
        TPanel_P06_09_02.DATO9 = Nothing
        Me.TPanel_P06_09_02.Location = New System.Drawing.Point(409, 124)
        Me.TPanel_P06_09_02.Name = "TPanel_P06_09_02"
        Me.TPanel_P06_09_02.Size = New System.Drawing.Size(378, 217)
        Me.TPanel_P06_09_02.TabIndex = 153
        Me.TPanel_P06_09_02.Visible = False
        Me.Groupb132.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb132.BorderColor = System.Drawing.Color.Black
        Me.Groupb132.Controls.Add(Me.Control_informacion_P06_09_01)
        Me.Groupb132.Controls.Add(Me.Control_advertencia_P06_09_02)
        Me.Groupb132.Controls.Add(Me.Radio_P06_09_01_Si_02_Si)
        Me.Groupb132.Controls.Add(Me.Label118)
        Me.Groupb132.Controls.Add(Me.Radio_P06_09_01_Si_02_No)
        Me.Groupb132.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb132.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb132.Name = "Groupb132"
        Me.Groupb132.Size = New System.Drawing.Size(380, 226)
        Me.Groupb132.TabIndex = 166
        Me.Groupb132.TabStop = False
        Me.Groupb132.Text = Nothing
        Me.Control_informacion_P06_09_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_09_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_09_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_09_01.Location = New System.Drawing.Point(350, 14)
        Me.Control_informacion_P06_09_01.Name = "Control_informacion_P06_09_01"
        Me.Control_informacion_P06_09_01.Size = New System.Drawing.Size(26, 28)
        Me.Control_informacion_P06_09_01.TabIndex = 157
        Me.Control_advertencia_P06_09_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_09_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_09_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_09_02.Location = New System.Drawing.Point(350, 196)
        Me.Control_advertencia_P06_09_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_09_02.Name = "Control_advertencia_P06_09_02"
        Me.Control_advertencia_P06_09_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_09_02.TabIndex = 155
        Me.Control_advertencia_P06_09_02.Visible = False
        Me.Radio_P06_09_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_09_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_09_01_Si_02_Si.Checked = True
        Me.Radio_P06_09_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_09_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_09_01_Si_02_Si.Location = New System.Drawing.Point(16, 186)
        Me.Radio_P06_09_01_Si_02_Si.Name = "Radio_P06_09_01_Si_02_Si"
        Me.Radio_P06_09_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_09_01_Si_02_Si.TabIndex = 152
        Me.Radio_P06_09_01_Si_02_Si.TabStop = True
        Me.Radio_P06_09_01_Si_02_Si.Tag = "1"
        Me.Radio_P06_09_01_Si_02_Si.Text = "Si"
        Me.Label118.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(8, 12)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(334, 148)
        Me.Label118.TabIndex = 73
        Me.Label118.Text = "¿Como sistema de recogida de agua se utilizará un elemento continuo impermeable " & _
                           "(lámina, perfil especial, etc.) dispuesto a lo largo del fondo de la cámara, con" & _
                           " inclinación hacia el exterior, de tal forma que su borde superior esté situado" & _
                           " como mínimo a 10 cm del fondo y al menos 3 cm por encima del punto más alto de" & _
                           "l sistema de evacuación (Véase la figura 2.10 en la info) y cuando se disponga " & _
                           "una lámina, ésta se introducirá en la hoja interior en todo su espesor?"
        Me.Radio_P06_09_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_09_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_09_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_09_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_09_01_Si_02_No.Location = New System.Drawing.Point(16, 202)
        Me.Radio_P06_09_01_Si_02_No.Name = "Radio_P06_09_01_Si_02_No"
        Me.Radio_P06_09_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_09_01_Si_02_No.TabIndex = 1
        Me.Radio_P06_09_01_Si_02_No.Tag = "2"
        Me.Radio_P06_09_01_Si_02_No.Text = "No"
        Me.TPanel_P06_09_01.Alto_fijo = 91
        Me.TPanel_P06_09_01.Ancho_fijo = 378
        Me.TPanel_P06_09_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_09_01.Controls.Add(Me.Groupb130)
        TPanel_P06_09_01.DATO10 = Nothing
        TPanel_P06_09_01.DATO11 = Nothing
        TPanel_P06_09_01.DATO11a = Nothing
        TPanel_P06_09_01.DATO12 = Nothing
        TPanel_P06_09_01.DATO3 = Nothing
        TPanel_P06_09_01.DATO8 = Nothing
        TPanel_P06_09_01.DATO9 = Nothing
        Me.TPanel_P06_09_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P06_09_01.Name = "TPanel_P06_09_01"
        Me.TPanel_P06_09_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P06_09_01.TabIndex = 150
        Me.TPanel_P06_09_01.Visible = False
        Me.Groupb130.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb130.BorderColor = System.Drawing.Color.Black
        Me.Groupb130.Controls.Add(Me.Control_advertencia_P06_09_01)
        Me.Groupb130.Controls.Add(Me.Radio_P06_09_01_Si_01_Si)
        Me.Groupb130.Controls.Add(Me.Label115)
        Me.Groupb130.Controls.Add(Me.Radio_P06_09_01_Si_01_No)
        Me.Groupb130.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb130.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb130.Name = "Groupb130"
        Me.Groupb130.Size = New System.Drawing.Size(380, 100)
        Me.Groupb130.TabIndex = 166
        Me.Groupb130.TabStop = False
        Me.Groupb130.Text = Nothing
        Me.Control_advertencia_P06_09_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_09_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_09_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_09_01.Location = New System.Drawing.Point(350, 70)
        Me.Control_advertencia_P06_09_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_09_01.Name = "Control_advertencia_P06_09_01"
        Me.Control_advertencia_P06_09_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_09_01.TabIndex = 155
        Me.Control_advertencia_P06_09_01.Visible = False
        Me.Radio_P06_09_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_09_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_09_01_Si_01_Si.Checked = True
        Me.Radio_P06_09_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_09_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_09_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P06_09_01_Si_01_Si.Name = "Radio_P06_09_01_Si_01_Si"
        Me.Radio_P06_09_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_09_01_Si_01_Si.TabIndex = 152
        Me.Radio_P06_09_01_Si_01_Si.TabStop = True
        Me.Radio_P06_09_01_Si_01_Si.Tag = "1"
        Me.Radio_P06_09_01_Si_01_Si.Text = "Si"
        Me.Label115.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(8, 12)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(342, 44)
        Me.Label115.TabIndex = 73
        Me.Label115.Text = "¿En los puntos en los que la cámara quede interrumpida por un forjado o un dintel" & _
                           " se dispondrá un sistema de recogida y evacuación del agua filtrada o condensad" & _
                           "a en la misma?"
        Me.Radio_P06_09_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_09_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_09_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_09_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_09_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P06_09_01_Si_01_No.Name = "Radio_P06_09_01_Si_01_No"
        Me.Radio_P06_09_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_09_01_Si_01_No.TabIndex = 1
        Me.Radio_P06_09_01_Si_01_No.Tag = "2"
        Me.Radio_P06_09_01_Si_01_No.Text = "No"
        Me.Groupb131.BorderColor = System.Drawing.Color.Black
        Me.Groupb131.Controls.Add(Me.Control_interrogacion_P06_09_01)
        Me.Groupb131.Controls.Add(Me.Label116)
        Me.Groupb131.Controls.Add(Me.Radio_P06_09_01_Si)
        Me.Groupb131.Controls.Add(Me.Radio_P06_09_01_No)
        Me.Groupb131.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb131.Location = New System.Drawing.Point(4, 20)
        Me.Groupb131.Name = "Groupb131"
        Me.Groupb131.Size = New System.Drawing.Size(380, 100)
        Me.Groupb131.TabIndex = 144
        Me.Groupb131.TabStop = False
        Me.Groupb131.Text = Nothing
        Me.Control_interrogacion_P06_09_01.BackColor = System.Drawing.Color.White
        Me.Control_interrogacion_P06_09_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_interrogacion_P06_09_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P06_09_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P06_09_01.mensaxe = "Cámara de aire ventilada: espacio de separación en la sección constructiva de una" & _
                                                     " fachada o de una cubierta que permite la difusión del vapor de agua a través de " & _
                                                     "aberturas al exterior dispuestas de forma que se garantiza la ventilación cruzada."
        Me.Control_interrogacion_P06_09_01.Name = "Control_interrogacion_P06_09_01"
        Me.Control_interrogacion_P06_09_01.Size = New System.Drawing.Size(26, 28)
        Me.Control_interrogacion_P06_09_01.TabIndex = 4
        Me.Label116.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(8, 12)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(332, 30)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "¿En el proyecto existen encuentros de la cámara de aire ventilada con los forjado" & _
                           "s y los dinteles?"
        Me.Radio_P06_09_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_09_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_09_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_09_01_Si.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P06_09_01_Si.Name = "Radio_P06_09_01_Si"
        Me.Radio_P06_09_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_09_01_Si.TabIndex = 3
        Me.Radio_P06_09_01_Si.Tag = "1"
        Me.Radio_P06_09_01_Si.Text = "Si"
        Me.Radio_P06_09_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_09_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_09_01_No.Checked = True
        Me.Radio_P06_09_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_09_01_No.Location = New System.Drawing.Point(16, 78)
        Me.Radio_P06_09_01_No.Name = "Radio_P06_09_01_No"
        Me.Radio_P06_09_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_09_01_No.TabIndex = 2
        Me.Radio_P06_09_01_No.TabStop = True
        Me.Radio_P06_09_01_No.Tag = "2"
        Me.Radio_P06_09_01_No.Text = "No"
        Me.Panel_DB_HS_06_10.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_06_10.Controls.Add(Me.Label119)
        Me.Panel_DB_HS_06_10.Controls.Add(Me.Groupb134)
        Me.Panel_DB_HS_06_10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_06_10.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_06_10.Name = "Panel_DB_HS_06_10"
        Me.Panel_DB_HS_06_10.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_06_10.TabIndex = 419
        Me.Label119.BackColor = System.Drawing.Color.White
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label119.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(5, 8)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(807, 40)
        Me.Label119.TabIndex = 128
        Me.Label119.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb134.BackColor = System.Drawing.Color.White
        Me.Groupb134.BorderColor = System.Drawing.Color.Black
        Me.Groupb134.Controls.Add(Me.Groupb135)
        Me.Groupb134.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb134.Location = New System.Drawing.Point(4, 60)
        Me.Groupb134.Name = "Groupb134"
        Me.Groupb134.Size = New System.Drawing.Size(809, 456)
        Me.Groupb134.TabIndex = 139
        Me.Groupb134.TabStop = False
        Me.Groupb134.Text = "Fachadas (artículo 2.3)"
        Me.Groupb135.BackColor = System.Drawing.Color.White
        Me.Groupb135.BorderColor = System.Drawing.Color.Black
        Me.Groupb135.Controls.Add(Me.Groupb136)
        Me.Groupb135.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb135.Location = New System.Drawing.Point(4, 22)
        Me.Groupb135.Name = "Groupb135"
        Me.Groupb135.Size = New System.Drawing.Size(801, 430)
        Me.Groupb135.TabIndex = 142
        Me.Groupb135.TabStop = False
        Me.Groupb135.Text = "Condiciones de los puntos singulares (artículo 2.3.3)"
        Me.Groupb136.BorderColor = System.Drawing.Color.Black
        Me.Groupb136.Controls.Add(Me.TPanel_P06_10_Figura_2_11)
        Me.Groupb136.Controls.Add(Me.TPanel_P06_10_01)
        Me.Groupb136.Controls.Add(Me.TPanel_P06_10_02)
        Me.Groupb136.Controls.Add(Me.Groupb140)
        Me.Groupb136.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb136.Location = New System.Drawing.Point(4, 22)
        Me.Groupb136.Name = "Groupb136"
        Me.Groupb136.Size = New System.Drawing.Size(792, 404)
        Me.Groupb136.TabIndex = 144
        Me.Groupb136.TabStop = False
        Me.Groupb136.Text = "Encuentro de la fachada con la carpintería (artículo 2.3.3.6)"
        Me.TPanel_P06_10_Figura_2_11.Alto_fijo = 223
        Me.TPanel_P06_10_Figura_2_11.Ancho_fijo = 378
        Me.TPanel_P06_10_Figura_2_11.BackColor = System.Drawing.Color.White
        Me.TPanel_P06_10_Figura_2_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_P06_10_Figura_2_11.Controls.Add(Me.Ctrl_imagen_P06_10_01)
        TPanel_P06_10_Figura_2_11.DATO10 = Nothing
        TPanel_P06_10_Figura_2_11.DATO11 = Nothing
        TPanel_P06_10_Figura_2_11.DATO11a = Nothing
        TPanel_P06_10_Figura_2_11.DATO12 = Nothing
        TPanel_P06_10_Figura_2_11.DATO3 = Nothing
        TPanel_P06_10_Figura_2_11.DATO8 = Nothing
        TPanel_P06_10_Figura_2_11.DATO9 = Nothing
        Me.TPanel_P06_10_Figura_2_11.Location = New System.Drawing.Point(5, 136)
        Me.TPanel_P06_10_Figura_2_11.Name = "TPanel_P06_10_Figura_2_11"
        Me.TPanel_P06_10_Figura_2_11.Size = New System.Drawing.Size(378, 223)
        Me.TPanel_P06_10_Figura_2_11.TabIndex = 175
        Me.TPanel_P06_10_Figura_2_11.Visible = False
        Me.Ctrl_imagen_P06_10_01.BordeEstilo = System.Windows.Forms.BorderStyle.None
        Me.Ctrl_imagen_P06_10_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P06_10_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P06_10_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P06_10_01.Location = New System.Drawing.Point(0, 0)
        Me.Ctrl_imagen_P06_10_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P06_10_01.Name = "Ctrl_imagen_P06_10_01"
        Me.Ctrl_imagen_P06_10_01.Size = New System.Drawing.Size(378, 223)
        Me.Ctrl_imagen_P06_10_01.TabIndex = 174
        Me.Ctrl_imagen_P06_10_01.Titulo = "Figura 2.11 Ejemplo de encuentro de la fachada con la carpintería"
        Me.Ctrl_imagen_P06_10_01.ToolTip_mensaje = "Pulse para ver la imagen"
        Me.TPanel_P06_10_01.Alto_fijo = 175
        Me.TPanel_P06_10_01.Ancho_fijo = 378
        Me.TPanel_P06_10_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_10_01.Controls.Add(Me.Groupb137)
        TPanel_P06_10_01.DATO10 = Nothing
        TPanel_P06_10_01.DATO11 = Nothing
        TPanel_P06_10_01.DATO11a = Nothing
        TPanel_P06_10_01.DATO12 = Nothing
        TPanel_P06_10_01.DATO3 = Nothing
        TPanel_P06_10_01.DATO8 = Nothing
        TPanel_P06_10_01.DATO9 = Nothing
        Me.TPanel_P06_10_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P06_10_01.Name = "TPanel_P06_10_01"
        Me.TPanel_P06_10_01.Size = New System.Drawing.Size(378, 175)
        Me.TPanel_P06_10_01.TabIndex = 172
        Me.TPanel_P06_10_01.Visible = False
        Me.Groupb137.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb137.BorderColor = System.Drawing.Color.Black
        Me.Groupb137.Controls.Add(Me.Label120)
        Me.Groupb137.Controls.Add(Me.Radio_P06_10_01_Si_01_Si)
        Me.Groupb137.Controls.Add(Me.Radio_P06_10_01_Si_01_No)
        Me.Groupb137.Controls.Add(Me.TPanel_P06_10_01_01)
        Me.Groupb137.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb137.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb137.Name = "Groupb137"
        Me.Groupb137.Size = New System.Drawing.Size(380, 184)
        Me.Groupb137.TabIndex = 166
        Me.Groupb137.TabStop = False
        Me.Groupb137.Text = Nothing
        Me.Label120.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(8, 12)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(336, 30)
        Me.Label120.TabIndex = 73
        Me.Label120.Text = "¿Las carpinterías están retranqueadas respecto del paramento exterior de la fach" & _
                           "ada?"
        Me.Radio_P06_10_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_10_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_10_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_10_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_10_01_Si_01_Si.Location = New System.Drawing.Point(16, 42)
        Me.Radio_P06_10_01_Si_01_Si.Name = "Radio_P06_10_01_Si_01_Si"
        Me.Radio_P06_10_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_10_01_Si_01_Si.TabIndex = 0
        Me.Radio_P06_10_01_Si_01_Si.Tag = "1"
        Me.Radio_P06_10_01_Si_01_Si.Text = "Si"
        Me.Radio_P06_10_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_10_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_10_01_Si_01_No.Checked = True
        Me.Radio_P06_10_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_10_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_10_01_Si_01_No.Location = New System.Drawing.Point(16, 162)
        Me.Radio_P06_10_01_Si_01_No.Name = "Radio_P06_10_01_Si_01_No"
        Me.Radio_P06_10_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_10_01_Si_01_No.TabIndex = 1
        Me.Radio_P06_10_01_Si_01_No.TabStop = True
        Me.Radio_P06_10_01_Si_01_No.Tag = "2"
        Me.Radio_P06_10_01_Si_01_No.Text = "No"
        Me.TPanel_P06_10_01_01.Alto_fijo = 99
        Me.TPanel_P06_10_01_01.Ancho_fijo = 358
        Me.TPanel_P06_10_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_10_01_01.Controls.Add(Me.Groupb141)
        TPanel_P06_10_01_01.DATO10 = Nothing
        TPanel_P06_10_01_01.DATO11 = Nothing
        TPanel_P06_10_01_01.DATO11a = Nothing
        TPanel_P06_10_01_01.DATO12 = Nothing
        TPanel_P06_10_01_01.DATO3 = Nothing
        TPanel_P06_10_01_01.DATO8 = Nothing
        TPanel_P06_10_01_01.DATO9 = Nothing
        Me.TPanel_P06_10_01_01.Location = New System.Drawing.Point(18, 62)
        Me.TPanel_P06_10_01_01.Name = "TPanel_P06_10_01_01"
    End Sub

End Class
