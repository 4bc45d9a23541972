Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_Rematar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_Visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_Grabar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 344
        '
        'btn_Rematar
        '
        Me.btn_Rematar.BackColor = System.Drawing.Color.White
        Me.btn_Rematar.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Rematar.Location = New System.Drawing.Point(6, 6)
        Me.btn_Rematar.Name = "btn_Rematar"
        Me.btn_Rematar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Rematar.TabIndex = 44
        Me.btn_Rematar.Text = "&Finalizar"
        '
        'btn_Visualizar
        '
        Me.btn_Visualizar.BackColor = System.Drawing.Color.White
        Me.btn_Visualizar.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Visualizar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_Visualizar.Name = "btn_Visualizar"
        Me.btn_Visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Visualizar.TabIndex = 41
        Me.btn_Visualizar.Text = "&Visualizar"
        '
        'btn_Grabar
        '
        Me.btn_Grabar.BackColor = System.Drawing.Color.White
        Me.btn_Grabar.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Grabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Grabar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Grabar.Location = New System.Drawing.Point(254, 6)
        Me.btn_Grabar.Name = "btn_Grabar"
        Me.btn_Grabar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Grabar.TabIndex = 43
        Me.btn_Grabar.Text = "&Grabar"
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_seguinte.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(150, 592)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 343
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "&Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_anterior.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_anterior.Location = New System.Drawing.Point(14, 592)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 342
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "&Anterior"
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 2
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 341
        '
        'Groupb158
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
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 12)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(360, 60)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "¿Existirá algún sistema de desbloqueo de las puertas desde el exterior del recinto" &
            " y excepto en el caso de los baños o los aseos de viviendas, dichos recintos tend" &
            "rán iluminación controlada desde su interior?"
        '
        'Control_radio_flat1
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
        'Control_radio_flat2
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
        'Control_advertencia1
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
        'Panel_DB_HS_02_indice_01
        '
        Me.Panel_DB_HS_02_indice_01.Controls.Add(Me.Label260)
        Me.Panel_DB_HS_02_indice_01.Controls.Add(Me.Label257)
        Me.Panel_DB_HS_02_indice_01.Controls.Add(Me.Label251)
        Me.Panel_DB_HS_02_indice_01.Controls.Add(Me.Label274)
        Me.Panel_DB_HS_02_indice_01.Controls.Add(Me.Label277)
        Me.Panel_DB_HS_02_indice_01.Controls.Add(Me.Panel_indice_01)
        Me.Panel_DB_HS_02_indice_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_02_indice_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_02_indice_01.Name = "Panel_DB_HS_02_indice_01"
        Me.Panel_DB_HS_02_indice_01.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_02_indice_01.TabIndex = 385
        '
        'Label260
        '
        Me.Label260.Location = New System.Drawing.Point(676, 116)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(20, 32)
        Me.Label260.TabIndex = 131
        '
        'Label257
        '
        Me.Label257.Location = New System.Drawing.Point(110, 112)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(20, 40)
        Me.Label257.TabIndex = 130
        '
        'Label251
        '
        Me.Label251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label251.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label251.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(128, 116)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(552, 32)
        Me.Label251.TabIndex = 126
        Me.Label251.Text = "Salubridad"
        '
        'Label274
        '
        Me.Label274.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label274.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(524, 60)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(168, 56)
        Me.Label274.TabIndex = 129
        Me.Label274.Text = "HS"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label277
        '
        Me.Label277.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label277.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(120, 64)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(428, 56)
        Me.Label277.TabIndex = 128
        Me.Label277.Text = "Documento Básico "
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_indice_01
        '
        Me.Panel_indice_01.BackColor = System.Drawing.Color.WhiteSmoke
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
        'Label82
        '
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Gray
        Me.Label82.Location = New System.Drawing.Point(4, 136)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(540, 30)
        Me.Label82.TabIndex = 4
        Me.Label82.Text = "HS 5 Evacuación de aguas"
        '
        'Label87
        '
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Gray
        Me.Label87.Location = New System.Drawing.Point(4, 106)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(540, 30)
        Me.Label87.TabIndex = 3
        Me.Label87.Text = "HS 4 Suministro de agua"
        '
        'Label93
        '
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label93.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Gray
        Me.Label93.Location = New System.Drawing.Point(4, 76)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(540, 30)
        Me.Label93.TabIndex = 2
        Me.Label93.Text = "HS 3 Calidad del aire interior"
        '
        'Label244
        '
        Me.Label244.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label244.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.Gray
        Me.Label244.Location = New System.Drawing.Point(4, 46)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(540, 30)
        Me.Label244.TabIndex = 1
        Me.Label244.Text = "HS 2 Recogida y evacuación de residuos"
        '
        'Label246
        '
        Me.Label246.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label246.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.Black
        Me.Label246.Location = New System.Drawing.Point(4, 16)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(540, 30)
        Me.Label246.TabIndex = 0
        Me.Label246.Text = "HS 1 Protección frente a la humedad"
        '
        'Panel_DB_HS_04
        '
        Me.Panel_DB_HS_04.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_04.Controls.Add(Me.Label1)
        Me.Panel_DB_HS_04.Controls.Add(Me.Groupb1)
        Me.Panel_DB_HS_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_04.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_04.Name = "Panel_DB_HS_04"
        Me.Panel_DB_HS_04.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_04.TabIndex = 395
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(5, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(807, 40)
        Me.Label1.TabIndex = 128
        Me.Label1.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb1
        '
        Me.Groupb1.BackColor = System.Drawing.Color.White
        Me.Groupb1.BorderColor = System.Drawing.Color.Black
        Me.Groupb1.Controls.Add(Me.Panel1)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb1.Location = New System.Drawing.Point(4, 60)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(809, 456)
        Me.Groupb1.TabIndex = 139
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = "Muros (artículo 2.1)"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Control_muros)
        Me.Panel1.Location = New System.Drawing.Point(8, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(796, 424)
        Me.Panel1.TabIndex = 0
        '
        'Control_muros
        '
        Me.Control_muros.BackColor = System.Drawing.Color.White
        Me.Control_muros.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Control_muros.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_muros.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_muros.Location = New System.Drawing.Point(0, 0)
        Me.Control_muros.Modificado = False
        Me.Control_muros.Mostrar_muros = False
        Me.Control_muros.Name = "Control_muros"
        Me.Control_muros.Numero_de_sotos = 0
        Me.Control_muros.Size = New System.Drawing.Size(796, 424)
        Me.Control_muros.TabIndex = 0
        Me.Control_muros.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Obra_Nueva
        '
        'Panel_DB_HS_03
        '
        Me.Panel_DB_HS_03.Controls.Add(Me.Label6)
        Me.Panel_DB_HS_03.Controls.Add(Me.Groupb7)
        Me.Panel_DB_HS_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_03.Name = "Panel_DB_HS_03"
        Me.Panel_DB_HS_03.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_03.TabIndex = 396
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(5, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(807, 40)
        Me.Label6.TabIndex = 155
        Me.Label6.Text = "Sección HS 1 Protección frente a la humedad"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb7
        '
        Me.Groupb7.BackColor = System.Drawing.Color.White
        Me.Groupb7.BorderColor = System.Drawing.Color.Black
        Me.Groupb7.Controls.Add(Me.Groupb8)
        Me.Groupb7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb7.Location = New System.Drawing.Point(4, 60)
        Me.Groupb7.Name = "Groupb7"
        Me.Groupb7.Size = New System.Drawing.Size(809, 456)
        Me.Groupb7.TabIndex = 154
        Me.Groupb7.TabStop = False
        Me.Groupb7.Text = Nothing
        '
        'Groupb8
        '
        Me.Groupb8.BackColor = System.Drawing.Color.White
        Me.Groupb8.BorderColor = System.Drawing.Color.Black
        Me.Groupb8.Controls.Add(Me.Control_informacion_P03_01)
        Me.Groupb8.Controls.Add(Me.Label5)
        Me.Groupb8.Controls.Add(Me.Radio_P03_01_No)
        Me.Groupb8.Controls.Add(Me.Radio_P03_01_Si)
        Me.Groupb8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb8.ForeColor = System.Drawing.Color.Black
        Me.Groupb8.Location = New System.Drawing.Point(4, 20)
        Me.Groupb8.Name = "Groupb8"
        Me.Groupb8.Size = New System.Drawing.Size(380, 95)
        Me.Groupb8.TabIndex = 143
        Me.Groupb8.TabStop = False
        Me.Groupb8.Text = Nothing
        '
        'Control_informacion_P03_01
        '
        Me.Control_informacion_P03_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P03_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P03_01.Location = New System.Drawing.Point(350, 14)
        Me.Control_informacion_P03_01.Name = "Control_informacion_P03_01"
        Me.Control_informacion_P03_01.Size = New System.Drawing.Size(26, 28)
        Me.Control_informacion_P03_01.TabIndex = 47
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(8, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(328, 36)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "¿Es de aplicación la sección HS 1 (""Protección frente a la humedad"")? (Ver infor" &
            "mación)"
        '
        'Radio_P03_01_No
        '
        Me.Radio_P03_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_No.Checked = True
        Me.Radio_P03_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_No.Location = New System.Drawing.Point(8, 72)
        Me.Radio_P03_01_No.Name = "Radio_P03_01_No"
        Me.Radio_P03_01_No.Size = New System.Drawing.Size(288, 17)
        Me.Radio_P03_01_No.TabIndex = 1
        Me.Radio_P03_01_No.TabStop = True
        Me.Radio_P03_01_No.Tag = "2"
        Me.Radio_P03_01_No.Text = "No"
        '
        'Radio_P03_01_Si
        '
        Me.Radio_P03_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_Si.Location = New System.Drawing.Point(8, 56)
        Me.Radio_P03_01_Si.Name = "Radio_P03_01_Si"
        Me.Radio_P03_01_Si.Size = New System.Drawing.Size(288, 17)
        Me.Radio_P03_01_Si.TabIndex = 0
        Me.Radio_P03_01_Si.Tag = "1"
        Me.Radio_P03_01_Si.Text = "Si"
        '
        'Panel_DB_HS_05
        '
        Me.Panel_DB_HS_05.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_05.Controls.Add(Me.Label2)
        Me.Panel_DB_HS_05.Controls.Add(Me.Groupb2)
        Me.Panel_DB_HS_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_05.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_05.Name = "Panel_DB_HS_05"
        Me.Panel_DB_HS_05.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_05.TabIndex = 397
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(5, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(807, 40)
        Me.Label2.TabIndex = 128
        Me.Label2.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb2
        '
        Me.Groupb2.BackColor = System.Drawing.Color.White
        Me.Groupb2.BorderColor = System.Drawing.Color.Black
        Me.Groupb2.Controls.Add(Me.Panel2)
        Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb2.Location = New System.Drawing.Point(4, 60)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(809, 456)
        Me.Groupb2.TabIndex = 139
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = "Suelos (artículo 2.2)"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Control_solos)
        Me.Panel2.Location = New System.Drawing.Point(8, 28)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(796, 424)
        Me.Panel2.TabIndex = 0
        '
        'Control_solos
        '
        Me.Control_solos.BackColor = System.Drawing.Color.White
        Me.Control_solos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Control_solos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_solos.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_solos.Location = New System.Drawing.Point(0, 0)
        Me.Control_solos.Modificado = False
        Me.Control_solos.Mostrar_solos = False
        Me.Control_solos.Name = "Control_solos"
        Me.Control_solos.Size = New System.Drawing.Size(796, 424)
        Me.Control_solos.TabIndex = 0
        Me.Control_solos.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Obra_Nueva
        '
        'Panel_DB_HS_06
        '
        Me.Panel_DB_HS_06.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_06.Controls.Add(Me.Label3)
        Me.Panel_DB_HS_06.Controls.Add(Me.Groupb3)
        Me.Panel_DB_HS_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_06.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_06.Name = "Panel_DB_HS_06"
        Me.Panel_DB_HS_06.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_06.TabIndex = 398
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(5, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(807, 40)
        Me.Label3.TabIndex = 128
        Me.Label3.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb3
        '
        Me.Groupb3.BackColor = System.Drawing.Color.White
        Me.Groupb3.BorderColor = System.Drawing.Color.Black
        Me.Groupb3.Controls.Add(Me.Panel3)
        Me.Groupb3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb3.Location = New System.Drawing.Point(4, 60)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(809, 456)
        Me.Groupb3.TabIndex = 139
        Me.Groupb3.TabStop = False
        Me.Groupb3.Text = "Fachadas (artículo 2.3)"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.control_fachadas)
        Me.Panel3.Location = New System.Drawing.Point(8, 28)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(796, 424)
        Me.Panel3.TabIndex = 0
        '
        'control_fachadas
        '
        Me.control_fachadas.BackColor = System.Drawing.Color.White
        Me.control_fachadas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.control_fachadas.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.control_fachadas.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.control_fachadas.Location = New System.Drawing.Point(0, 0)
        Me.control_fachadas.Modificado = False
        Me.control_fachadas.Mostrar_fachadas = False
        Me.control_fachadas.Name = "control_fachadas"
        Me.control_fachadas.Size = New System.Drawing.Size(796, 424)
        Me.control_fachadas.TabIndex = 0
        Me.control_fachadas.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Obra_Nueva
        '
        'Panel_DB_HS_04_01
        '
        Me.Panel_DB_HS_04_01.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_04_01.Controls.Add(Me.Label4)
        Me.Panel_DB_HS_04_01.Controls.Add(Me.Groupb4)
        Me.Panel_DB_HS_04_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_04_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_04_01.Name = "Panel_DB_HS_04_01"
        Me.Panel_DB_HS_04_01.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_04_01.TabIndex = 399
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(5, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(807, 40)
        Me.Label4.TabIndex = 128
        Me.Label4.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb4
        '
        Me.Groupb4.BackColor = System.Drawing.Color.White
        Me.Groupb4.BorderColor = System.Drawing.Color.Black
        Me.Groupb4.Controls.Add(Me.Groupb10)
        Me.Groupb4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb4.Location = New System.Drawing.Point(4, 60)
        Me.Groupb4.Name = "Groupb4"
        Me.Groupb4.Size = New System.Drawing.Size(809, 456)
        Me.Groupb4.TabIndex = 139
        Me.Groupb4.TabStop = False
        Me.Groupb4.Text = "Muros (artículo 2.1)"
        '
        'Groupb10
        '
        Me.Groupb10.BackColor = System.Drawing.Color.White
        Me.Groupb10.BorderColor = System.Drawing.Color.Black
        Me.Groupb10.Controls.Add(Me.Groupb11)
        Me.Groupb10.Controls.Add(Me.Gbx_P04_01_03)
        Me.Groupb10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb10.Location = New System.Drawing.Point(4, 22)
        Me.Groupb10.Name = "Groupb10"
        Me.Groupb10.Size = New System.Drawing.Size(801, 430)
        Me.Groupb10.TabIndex = 142
        Me.Groupb10.TabStop = False
        Me.Groupb10.Text = "Condiciones de los puntos singulares (artículo 2.1.3)"
        '
        'Groupb11
        '
        Me.Groupb11.BackColor = System.Drawing.Color.White
        Me.Groupb11.BorderColor = System.Drawing.Color.Black
        Me.Groupb11.Controls.Add(Me.Control_advertencia_2_1_3_01)
        Me.Groupb11.Controls.Add(Me.Label9)
        Me.Groupb11.Controls.Add(Me.Radio_P04_01_01_Si)
        Me.Groupb11.Controls.Add(Me.Radio_P04_01_01_No)
        Me.Groupb11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb11.Location = New System.Drawing.Point(4, 20)
        Me.Groupb11.Name = "Groupb11"
        Me.Groupb11.Size = New System.Drawing.Size(380, 118)
        Me.Groupb11.TabIndex = 136
        Me.Groupb11.TabStop = False
        Me.Groupb11.Text = Nothing
        '
        'Control_advertencia_2_1_3_01
        '
        Me.Control_advertencia_2_1_3_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_2_1_3_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_2_1_3_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_2_1_3_01.Location = New System.Drawing.Point(350, 92)
        Me.Control_advertencia_2_1_3_01.mensaxe = "ADVERTENCIA: ""Deben respetarse las condiciones""."
        Me.Control_advertencia_2_1_3_01.Name = "Control_advertencia_2_1_3_01"
        Me.Control_advertencia_2_1_3_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_2_1_3_01.TabIndex = 4
        Me.Control_advertencia_2_1_3_01.Visible = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(358, 66)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "¿Se respetan las condiciones de disposición de bandas de refuerzo y de terminació" &
            "n, las de continuidad o discontinuidad, así como cualquier otra que afecte al di" &
            "seño, relativas al sistema de impermeabilización que se emplee?"
        '
        'Radio_P04_01_01_Si
        '
        Me.Radio_P04_01_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_01_Si.Checked = True
        Me.Radio_P04_01_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_01_Si.Location = New System.Drawing.Point(16, 80)
        Me.Radio_P04_01_01_Si.Name = "Radio_P04_01_01_Si"
        Me.Radio_P04_01_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_01_01_Si.TabIndex = 3
        Me.Radio_P04_01_01_Si.TabStop = True
        Me.Radio_P04_01_01_Si.Tag = "1"
        Me.Radio_P04_01_01_Si.Text = "Si"
        '
        'Radio_P04_01_01_No
        '
        Me.Radio_P04_01_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_01_No.Location = New System.Drawing.Point(16, 96)
        Me.Radio_P04_01_01_No.Name = "Radio_P04_01_01_No"
        Me.Radio_P04_01_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_01_01_No.TabIndex = 2
        Me.Radio_P04_01_01_No.Tag = "2"
        Me.Radio_P04_01_01_No.Text = "No"
        '
        'Gbx_P04_01_03
        '
        Me.Gbx_P04_01_03.BorderColor = System.Drawing.Color.Black
        Me.Gbx_P04_01_03.Controls.Add(Me.Groupb6)
        Me.Gbx_P04_01_03.Controls.Add(Me.Groupb9)
        Me.Gbx_P04_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbx_P04_01_03.Location = New System.Drawing.Point(4, 150)
        Me.Gbx_P04_01_03.Name = "Gbx_P04_01_03"
        Me.Gbx_P04_01_03.Size = New System.Drawing.Size(792, 276)
        Me.Gbx_P04_01_03.TabIndex = 143
        Me.Gbx_P04_01_03.TabStop = False
        Me.Gbx_P04_01_03.Text = "Encuentros del muro con las fachadas (artículo 2.1.3.1)"
        '
        'Groupb6
        '
        Me.Groupb6.BorderColor = System.Drawing.Color.Black
        Me.Groupb6.Controls.Add(Me.Control_advertencia_2_1_3_1_01)
        Me.Groupb6.Controls.Add(Me.Label7)
        Me.Groupb6.Controls.Add(Me.Radio_P04_01_02_Si)
        Me.Groupb6.Controls.Add(Me.Radio_P04_01_02_No)
        Me.Groupb6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb6.Location = New System.Drawing.Point(4, 20)
        Me.Groupb6.Name = "Groupb6"
        Me.Groupb6.Size = New System.Drawing.Size(380, 150)
        Me.Groupb6.TabIndex = 136
        Me.Groupb6.TabStop = False
        Me.Groupb6.Text = Nothing
        '
        'Control_advertencia_2_1_3_1_01
        '
        Me.Control_advertencia_2_1_3_1_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_2_1_3_1_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_2_1_3_1_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_2_1_3_1_01.Location = New System.Drawing.Point(350, 124)
        Me.Control_advertencia_2_1_3_1_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_2_1_3_1_01.Name = "Control_advertencia_2_1_3_1_01"
        Me.Control_advertencia_2_1_3_1_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_2_1_3_1_01.TabIndex = 4
        Me.Control_advertencia_2_1_3_1_01.Visible = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(328, 94)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "¿En los muros impermeabilizados por el interior, en los arranques de la fachada s" &
            "obre el mismo, el impermeabilizante se prolonga sobre el muro en todo su espesor" &
            " a más de 15 cm por encima del nivel del suelo exterior sobre una banda de refue" &
            "rzo del mismo material que la barrera impermeable?"
        '
        'Radio_P04_01_02_Si
        '
        Me.Radio_P04_01_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_02_Si.Checked = True
    End Sub

End Class
