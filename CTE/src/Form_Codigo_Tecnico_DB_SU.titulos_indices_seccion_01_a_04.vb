Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    'NOTA: el siguiente procedimiento es necesario para el Diseñador de Windows Forms
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()

        '
        'Radio_P02_02_Si_No
        '
        Me.Radio_P02_02_Si_No.Tag = "2"
        Me.Radio_P02_02_Si_No.Text = "No"
        '
        'Lkl_P02_03: LinkLabel
        '
        Me.Lkl_P02_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P02_03.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_P02_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P02_03.Location = New System.Drawing.Point(30, 82)
        Me.Lkl_P02_03.Name = "Lkl_P02_03"
        Me.Lkl_P02_03.Size = New System.Drawing.Size(335, 16)
        Me.Lkl_P02_03.TabIndex = 125
        Me.Lkl_P02_03.Text = "En los accesos y en las salidas de los edificios."
        '
        'Lkl_P02_02: LinkLabel
        '
        Me.Lkl_P02_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P02_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P02_02.Location = New System.Drawing.Point(30, 50)
        Me.Lkl_P02_02.Name = "Lkl_P02_02"
        Me.Lkl_P02_02.Size = New System.Drawing.Size(335, 30)
        Me.Lkl_P02_02.TabIndex = 124
        Me.Lkl_P02_02.TabStop = True
        Me.Lkl_P02_02.Text = "En las zonas comunes de los edificios de Uso Residencial Vivienda."
        '
        'Lkl_P02_01: LinkLabel
        '
        Me.Lkl_P02_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P02_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P02_01.Location = New System.Drawing.Point(30, 32)
        Me.Lkl_P02_01.Name = "Lkl_P02_01"
        Me.Lkl_P02_01.Size = New System.Drawing.Size(335, 20)
        Me.Lkl_P02_01.TabIndex = 123
        Me.Lkl_P02_01.TabStop = True
        Me.Lkl_P02_01.Text = "En zonas de uso restringido."
        '
        'Gbox_P02_02: Groupb
        '
        Me.Gbox_P02_02.BackColor = System.Drawing.Color.White
        Me.Gbox_P02_02.BorderColor = System.Drawing.Color.Black
        Me.Gbox_P02_02.Controls.Add(Me.Lbl_P02_03)
        Me.Gbox_P02_02.Controls.Add(Me.Radio_P02_02_Si)
        Me.Gbox_P02_02.Controls.Add(Me.Radio_P02_02_No)
        Me.Gbox_P02_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox_P02_02.Location = New System.Drawing.Point(8, 111)
        Me.Gbox_P02_02.Name = "Gbox_P02_02"
        Me.Gbox_P02_02.Size = New System.Drawing.Size(380, 161)
        Me.Gbox_P02_02.TabIndex = 140
        Me.Gbox_P02_02.TabStop = False
        Me.Gbox_P02_02.Text = Nothing
        '
        'Lbl_P02_03: Label
        '
        Me.Lbl_P02_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P02_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P02_03.Name = "Lbl_P02_03"
        Me.Lbl_P02_03.Size = New System.Drawing.Size(330, 92)
        Me.Lbl_P02_03.TabIndex = 0
        Me.Lbl_P02_03.Text = "¿En alguna zona de circulación existe un escalón aislado, o dos consecutivos?"
        '
        'Radio_P02_02_Si: control_radio_flat
        '
        Me.Radio_P02_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_02_Si.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P02_02_Si.Name = "Radio_P02_02_Si"
        Me.Radio_P02_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_02_Si.TabIndex = 3
        Me.Radio_P02_02_Si.Tag = "1"
        Me.Radio_P02_02_Si.Text = "Si"
        '
        'Radio_P02_02_No: control_radio_flat
        '
        Me.Radio_P02_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_02_No.Checked = True
        Me.Radio_P02_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_02_No.Location = New System.Drawing.Point(16, 138)
        Me.Radio_P02_02_No.Name = "Radio_P02_02_No"
        Me.Radio_P02_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_02_No.TabIndex = 2
        Me.Radio_P02_02_No.TabStop = True
        Me.Radio_P02_02_No.Tag = "2"
        Me.Radio_P02_02_No.Text = "No"
        '
        'Groupb158: Groupb
        '
        Me.Groupb158.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb158.Controls.Add(Me.Label34)
        Me.Groupb158.Controls.Add(Me.Control_radio_flat1)
        Me.Groupb158.Controls.Add(Me.Control_radio_flat2)
        Me.Groupb158.Controls.Add(Me.Control_advertencia1)
        Me.Groupb158.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb158.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb158.Name = "Groupb158"
        Me.Groupb158.Size = New System.Drawing.Size(380, 118)
        Me.Groupb158.TabIndex = 130
        Me.Groupb158.TabStop = False
        Me.Groupb158.Text = Nothing
        '
        'Label34: Label
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 12)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(360, 60)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "¿Existirá algún sistema de desbloqueo de las puertas desde el exterior del recinto" & _
            " y excepto en el caso de los baños o los aseos de viviendas, dichos recintos ten" & _
            "drán iluminación controlada desde su interior?"
        '
        'Control_radio_flat1: control_radio_flat
        '
        Me.Control_radio_flat1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat1.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat1.Checked = True
        Me.Control_radio_flat1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat1.Location = New System.Drawing.Point(16, 76)
        Me.Control_radio_flat1.Name = "Control_radio_flat1"
        Me.Control_radio_flat1.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat1.TabIndex = 3
        Me.Control_radio_flat1.TabStop = True
        Me.Control_radio_flat1.Tag = "1"
        Me.Control_radio_flat1.Text = "Si"
        '
        'Control_radio_flat2: control_radio_flat
        '
        Me.Control_radio_flat2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat2.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat2.Location = New System.Drawing.Point(16, 93)
        Me.Control_radio_flat2.Name = "Control_radio_flat2"
        Me.Control_radio_flat2.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat2.TabIndex = 2
        Me.Control_radio_flat2.Tag = "2"
        Me.Control_radio_flat2.Text = "No"
        '
        'Control_advertencia1: control_advertencia
        '
        Me.Control_advertencia1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia1.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia1.Location = New System.Drawing.Point(350, 100)
        Me.Control_advertencia1.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia1.Name = "Control_advertencia1"
        Me.Control_advertencia1.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia1.TabIndex = 4
        Me.Control_advertencia1.Visible = False
        '
        'Panel_Titulo_seccion_01: Panel
        '
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label260)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label257)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label251)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label274)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label277)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Panel_indice_01)
        Me.Panel_Titulo_seccion_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_01.Name = "Panel_Titulo_seccion_01"
        Me.Panel_Titulo_seccion_01.Size = New System.Drawing.Size(817, 532)
        Me.Panel_Titulo_seccion_01.TabIndex = 385
        '
        'Label260: Label
        '
        Me.Label260.Location = New System.Drawing.Point(676, 116)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(20, 32)
        Me.Label260.TabIndex = 131
        '
        'Label257: Label
        '
        Me.Label257.Location = New System.Drawing.Point(110, 112)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(20, 40)
        Me.Label257.TabIndex = 130
        '
        'Label251: Label
        '
        Me.Label251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label251.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(128, 116)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(552, 32)
        Me.Label251.TabIndex = 126
        Me.Label251.Text = "Seguridad de utilización"
        '
        'Label274: Label
        '
        Me.Label274.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(524, 60)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(168, 56)
        Me.Label274.TabIndex = 129
        Me.Label274.Text = "SU"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label277: Label
        '
        Me.Label277.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(120, 64)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(428, 56)
        Me.Label277.TabIndex = 128
        Me.Label277.Text = "Documento Básico "
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_indice_01: Panel
        '
        Me.Panel_indice_01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_indice_01.Controls.Add(Me.Label97)
        Me.Panel_indice_01.Controls.Add(Me.Label99)
        Me.Panel_indice_01.Controls.Add(Me.Label73)
        Me.Panel_indice_01.Controls.Add(Me.Label82)
        Me.Panel_indice_01.Controls.Add(Me.Label87)
        Me.Panel_indice_01.Controls.Add(Me.Label93)
        Me.Panel_indice_01.Controls.Add(Me.Label244)
        Me.Panel_indice_01.Controls.Add(Me.Label246)
        Me.Panel_indice_01.Location = New System.Drawing.Point(128, 144)
        Me.Panel_indice_01.Name = "Panel_indice_01"
        Me.Panel_indice_01.Size = New System.Drawing.Size(552, 345)
        Me.Panel_indice_01.TabIndex = 127
        '
        'Label97: Label
        '
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Gray
        Me.Label97.Location = New System.Drawing.Point(4, 292)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(540, 52)
        Me.Label97.TabIndex = 7
        Me.Label97.Text = "SU 8 Seguridad frente al riesgo causado por la acción del rayo"
        '
        'Label99: Label
        '
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label99.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Gray
        Me.Label99.Location = New System.Drawing.Point(4, 240)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(540, 52)
        Me.Label99.TabIndex = 6
        Me.Label99.Text = "SU 7 Seguridad frente al riesgo causado por vehículos en movimiento"
        '
        'Label73: Label
        '
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Gray
        Me.Label73.Location = New System.Drawing.Point(4, 210)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(540, 30)
        Me.Label73.TabIndex = 5
        Me.Label73.Text = "SU 6 Seguridad frente al riesgo de ahogamiento"
        '
        'Label82: Label
        '
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Gray
        Me.Label82.Location = New System.Drawing.Point(4, 158)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(540, 52)
        Me.Label82.TabIndex = 4
        Me.Label82.Text = "SU 5 Seguridad frente al riesgo causado por situaciones con alta ocupación"
        '
        'Label87: Label
        '
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Gray
        Me.Label87.Location = New System.Drawing.Point(4, 106)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(540, 52)
        Me.Label87.TabIndex = 3
        Me.Label87.Text = "SU 4 Seguridad frente al riesgo causado por iluminación inadecuada"
        '
        'Label93: Label
        '
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label93.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Gray
        Me.Label93.Location = New System.Drawing.Point(4, 76)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(540, 30)
        Me.Label93.TabIndex = 2
        Me.Label93.Text = "SU 3 Seguridad frente al riesgo de aprisionamiento"
        '
        'Label244: Label
        '
        Me.Label244.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label244.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.Gray
        Me.Label244.Location = New System.Drawing.Point(4, 46)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(548, 30)
        Me.Label244.TabIndex = 1
        Me.Label244.Text = "SU 2 Seguridad frente al riesgo de impacto o de atrapamiento"
        '
        'Label246: Label
        '
        Me.Label246.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label246.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.Black
        Me.Label246.Location = New System.Drawing.Point(4, 16)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(540, 30)
        Me.Label246.TabIndex = 0
        Me.Label246.Text = "SU 1 Seguridad frente al riesgo de caídas"
        '
        'Panel_Titulo_seccion_02: Panel
        '
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label115)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label131)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label248)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label249)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label250)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Panel_indice_02)
        Me.Panel_Titulo_seccion_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_02.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_02.Name = "Panel_Titulo_seccion_02"
        Me.Panel_Titulo_seccion_02.Size = New System.Drawing.Size(817, 532)
        Me.Panel_Titulo_seccion_02.TabIndex = 386
        '
        'Label115: Label
        '
        Me.Label115.Location = New System.Drawing.Point(676, 116)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(20, 32)
        Me.Label115.TabIndex = 131
        '
        'Label131: Label
        '
        Me.Label131.Location = New System.Drawing.Point(110, 112)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(20, 40)
        Me.Label131.TabIndex = 130
        '
        'Label248: Label
        '
        Me.Label248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label248.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(128, 116)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(552, 32)
        Me.Label248.TabIndex = 126
        Me.Label248.Text = "Seguridad de utilización"
        '
        'Label249: Label
        '
        Me.Label249.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(524, 60)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(168, 56)
        Me.Label249.TabIndex = 129
        Me.Label249.Text = "SU"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label250: Label
        '
        Me.Label250.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(120, 64)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(428, 56)
        Me.Label250.TabIndex = 128
        Me.Label250.Text = "Documento Básico "
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_indice_02: Panel
        '
        Me.Panel_indice_02.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_indice_02.Controls.Add(Me.Label139)
        Me.Panel_indice_02.Controls.Add(Me.Label145)
        Me.Panel_indice_02.Controls.Add(Me.Label238)
        Me.Panel_indice_02.Controls.Add(Me.Label239)
        Me.Panel_indice_02.Controls.Add(Me.Label240)
        Me.Panel_indice_02.Controls.Add(Me.Label242)
        Me.Panel_indice_02.Controls.Add(Me.Label245)
        Me.Panel_indice_02.Controls.Add(Me.Label247)
        Me.Panel_indice_02.Location = New System.Drawing.Point(128, 144)
        Me.Panel_indice_02.Name = "Panel_indice_02"
        Me.Panel_indice_02.Size = New System.Drawing.Size(552, 345)
        Me.Panel_indice_02.TabIndex = 127
        '
        'Label139: Label
        '
        Me.Label139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label139.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Gray
        Me.Label139.Location = New System.Drawing.Point(4, 292)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(540, 52)
        Me.Label139.TabIndex = 7
        Me.Label139.Text = "SU 8 Seguridad frente al riesgo causado por la acción del rayo"
        '
        'Label145: Label
        '
        Me.Label145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label145.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Gray
        Me.Label145.Location = New System.Drawing.Point(4, 240)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(540, 52)
        Me.Label145.TabIndex = 6
        Me.Label145.Text = "SU 7 Seguridad frente al riesgo causado por vehículos en movimiento"
        '
        'Label238: Label
        '
        Me.Label238.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label238.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.Gray
        Me.Label238.Location = New System.Drawing.Point(4, 210)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(540, 30)
        Me.Label238.TabIndex = 5
        Me.Label238.Text = "SU 6 Seguridad frente al riesgo de ahogamiento"
        '
        'Label239: Label
        '
        Me.Label239.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label239.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.ForeColor = System.Drawing.Color.Gray
        Me.Label239.Location = New System.Drawing.Point(4, 158)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(540, 52)
        Me.Label239.TabIndex = 4
        Me.Label239.Text = "SU 5 Seguridad frente al riesgo causado por situaciones con alta ocupación"
        '
        'Label240: Label
        '
        Me.Label240.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label240.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.Gray
        Me.Label240.Location = New System.Drawing.Point(4, 106)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(540, 52)
        Me.Label240.TabIndex = 3
        Me.Label240.Text = "SU 4 Seguridad frente al riesgo causado por iluminación inadecuada"
        '
        'Label242: Label
        '
        Me.Label242.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label242.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.Gray
        Me.Label242.Location = New System.Drawing.Point(4, 76)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(540, 30)
        Me.Label242.TabIndex = 2
        Me.Label242.Text = "SU 3 Seguridad frente al riesgo de aprisionamiento"
        '
        'Label245: Label
        '
        Me.Label245.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label245.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.ForeColor = System.Drawing.Color.Black
        Me.Label245.Location = New System.Drawing.Point(4, 46)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(548, 30)
        Me.Label245.TabIndex = 1
        Me.Label245.Text = "SU 2 Seguridad frente al riesgo de impacto o de atrapamiento"
        '
        'Label247: Label
        '
        Me.Label247.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label247.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.ForeColor = System.Drawing.Color.Gray
        Me.Label247.Location = New System.Drawing.Point(4, 16)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(540, 30)
        Me.Label247.TabIndex = 0
        Me.Label247.Text = "SU 1 Seguridad frente al riesgo de caídas"
        '
        'Panel_Titulo_seccion_03: Panel
        '
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label252)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label253)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label264)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label265)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label266)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Panel_indice_03)
        Me.Panel_Titulo_seccion_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_03.Name = "Panel_Titulo_seccion_03"
        Me.Panel_Titulo_seccion_03.Size = New System.Drawing.Size(817, 532)
        Me.Panel_Titulo_seccion_03.TabIndex = 387
        '
        'Label252: Label
        '
        Me.Label252.Location = New System.Drawing.Point(676, 116)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(20, 32)
        Me.Label252.TabIndex = 131
        '
        'Label253: Label
        '
        Me.Label253.Location = New System.Drawing.Point(110, 112)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(20, 40)
        Me.Label253.TabIndex = 130
        '
        'Label264: Label
        '
        Me.Label264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label264.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(128, 116)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(552, 32)
        Me.Label264.TabIndex = 126
        Me.Label264.Text = "Seguridad de utilización"
        '
        'Label265: Label
        '
        Me.Label265.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(524, 60)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(168, 56)
        Me.Label265.TabIndex = 129
        Me.Label265.Text = "SU"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label266: Label
        '
        Me.Label266.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(120, 64)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(428, 56)
        Me.Label266.TabIndex = 128
        Me.Label266.Text = "Documento Básico "
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_indice_03: Panel
        '
        Me.Panel_indice_03.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_indice_03.Controls.Add(Me.Label254)
        Me.Panel_indice_03.Controls.Add(Me.Label255)
        Me.Panel_indice_03.Controls.Add(Me.Label256)
        Me.Panel_indice_03.Controls.Add(Me.Label258)
        Me.Panel_indice_03.Controls.Add(Me.Label259)
        Me.Panel_indice_03.Controls.Add(Me.Label261)
        Me.Panel_indice_03.Controls.Add(Me.Label262)
        Me.Panel_indice_03.Controls.Add(Me.Label263)
        Me.Panel_indice_03.Location = New System.Drawing.Point(128, 144)
        Me.Panel_indice_03.Name = "Panel_indice_03"
        Me.Panel_indice_03.Size = New System.Drawing.Size(552, 345)
        Me.Panel_indice_03.TabIndex = 127
        '
        'Label254: Label
        '
        Me.Label254.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label254.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.ForeColor = System.Drawing.Color.Gray
        Me.Label254.Location = New System.Drawing.Point(4, 292)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(540, 52)
        Me.Label254.TabIndex = 7
        Me.Label254.Text = "SU 8 Seguridad frente al riesgo causado por la acción del rayo"
        '
        'Label255: Label
        '
        Me.Label255.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label255.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.ForeColor = System.Drawing.Color.Gray
        Me.Label255.Location = New System.Drawing.Point(4, 240)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(540, 52)
        Me.Label255.TabIndex = 6
        Me.Label255.Text = "SU 7 Seguridad frente al riesgo causado por vehículos en movimiento"
        '
        'Label256: Label
        '
        Me.Label256.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label256.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.Gray
        Me.Label256.Location = New System.Drawing.Point(4, 210)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(540, 30)
        Me.Label256.TabIndex = 5
        Me.Label256.Text = "SU 6 Seguridad frente al riesgo de ahogamiento"
        '
        'Label258: Label
        '
        Me.Label258.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label258.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.ForeColor = System.Drawing.Color.Gray
        Me.Label258.Location = New System.Drawing.Point(4, 158)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(540, 52)
        Me.Label258.TabIndex = 4
        Me.Label258.Text = "SU 5 Seguridad frente al riesgo causado por situaciones con alta ocupación"
        '
        'Label259: Label
        '
        Me.Label259.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label259.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.ForeColor = System.Drawing.Color.Gray
        Me.Label259.Location = New System.Drawing.Point(4, 106)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(540, 52)
        Me.Label259.TabIndex = 3
        Me.Label259.Text = "SU 4 Seguridad frente al riesgo causado por iluminación inadecuada"
        '
        'Label261: Label
        '
        Me.Label261.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label261.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.Black
        Me.Label261.Location = New System.Drawing.Point(4, 76)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(540, 30)
        Me.Label261.TabIndex = 2
        Me.Label261.Text = "SU 3 Seguridad frente al riesgo de aprisionamiento"
        '
        'Label262: Label
        '
        Me.Label262.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label262.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.ForeColor = System.Drawing.Color.Gray
        Me.Label262.Location = New System.Drawing.Point(4, 46)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(548, 32)
        Me.Label262.TabIndex = 1
        Me.Label262.Text = "SU 2 Seguridad frente al riesgo de impacto o de atrapamiento"
        '
        'Label263: Label
        '
        Me.Label263.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label263.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.Gray
        Me.Label263.Location = New System.Drawing.Point(4, 16)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(540, 30)
        Me.Label263.TabIndex = 0
        Me.Label263.Text = "SU 1 Seguridad frente al riesgo de caídas"
        '
        'Panel_Titulo_seccion_04: Panel
        '
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label267)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label268)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label279)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label280)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label281)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Panel_indice_04)
        Me.Panel_Titulo_seccion_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_04.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_04.Name = "Panel_Titulo_seccion_04"
        Me.Panel_Titulo_seccion_04.Size = New System.Drawing.Size(817, 532)
        Me.Panel_Titulo_seccion_04.TabIndex = 388
        '
        'Label267: Label
        '
        Me.Label267.Location = New System.Drawing.Point(676, 116)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(20, 32)
        Me.Label267.TabIndex = 131
        '
        'Label268: Label
        '
        Me.Label268.Location = New System.Drawing.Point(110, 112)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(20, 40)
        Me.Label268.TabIndex = 130
        '
        'Label279: Label
        '
        Me.Label279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label279.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(128, 116)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(552, 32)
        Me.Label279.TabIndex = 126
        Me.Label279.Text = "Seguridad de utilización"
        '
        'Label280: Label
        '
        Me.Label280.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(524, 60)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(168, 56)
        Me.Label280.TabIndex = 129
        Me.Label280.Text = "SU"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label281: Label
        '
        Me.Label281.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(120, 64)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(428, 56)
        Me.Label281.TabIndex = 128
        Me.Label281.Text = "Documento Básico "
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_indice_04: Panel
        '
        Me.Panel_indice_04.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_indice_04.Controls.Add(Me.Label269)
        Me.Panel_indice_04.Controls.Add(Me.Label270)
        Me.Panel_indice_04.Controls.Add(Me.Label271)
        Me.Panel_indice_04.Controls.Add(Me.Label272)
        Me.Panel_indice_04.Controls.Add(Me.Label273)
        Me.Panel_indice_04.Controls.Add(Me.Label275)
        Me.Panel_indice_04.Controls.Add(Me.Label276)
        Me.Panel_indice_04.Controls.Add(Me.Label278)
        Me.Panel_indice_04.Location = New System.Drawing.Point(128, 144)
        Me.Panel_indice_04.Name = "Panel_indice_04"
        Me.Panel_indice_04.Size = New System.Drawing.Size(552, 345)
        Me.Panel_indice_04.TabIndex = 127
        '
        'Label269: Label
        '
        Me.Label269.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label269.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.Gray
        Me.Label269.Location = New System.Drawing.Point(4, 292)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(540, 52)
        Me.Label269.TabIndex = 7
        Me.Label269.Text = "SU 8 Seguridad frente al riesgo causado por la acción del rayo"
        '
        'Label270: Label
        '
        Me.Label270.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub


End Class
