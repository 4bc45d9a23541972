Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        '
        'radio_circuito_hidraulico_15_si
        '
        Me.radio_circuito_hidraulico_15_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_15_si.Location = New System.Drawing.Point(8, 224)
        Me.radio_circuito_hidraulico_15_si.Name = "radio_circuito_hidraulico_15_si"
        Me.radio_circuito_hidraulico_15_si.Size = New System.Drawing.Size(336, 20)
        Me.radio_circuito_hidraulico_15_si.sPanel = "TransPanel107"
        Me.radio_circuito_hidraulico_15_si.TabIndex = 1
        Me.radio_circuito_hidraulico_15_si.TabStop = True
        Me.radio_circuito_hidraulico_15_si.Tag = "1"
        Me.radio_circuito_hidraulico_15_si.Text = "Si"
        '
        'Label602
        '
        Me.Label602.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label602.Location = New System.Drawing.Point(4, 4)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(404, 68)
        Me.Label602.TabIndex = 51
        Me.Label602.Text = "¿En los puntos altos de la salida de baterías de captadores y en todos aquellos p" & _
            "untos de la instalación donde pueda quedar aire acumulado, se colocarán sistemas" & _
            " de purga constituidos por botellines de desaireación y purgador?"
        '
        'TransPanel107
        '
        Me.TransPanel107.Alto_fijo = 268
        Me.TransPanel107.Ancho_fijo = 352
        Me.TransPanel107.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel107.Controls.Add(Me.Label605)
        Me.TransPanel107.Controls.Add(Me.Groupb46)
        Me.TransPanel107.Controls.Add(Me.Groupb45)
        Me.TransPanel107.Controls.Add(Me.TransPanel108)
        Me.TransPanel107.Controls.Add(Me.TransPanel112)
        Me.TransPanel107.DATO10 = Nothing
        Me.TransPanel107.DATO11 = Nothing
        Me.TransPanel107.DATO11a = Nothing
        Me.TransPanel107.DATO12 = Nothing
        Me.TransPanel107.DATO3 = Nothing
        Me.TransPanel107.DATO8 = Nothing
        Me.TransPanel107.DATO9 = Nothing
        Me.TransPanel107.Location = New System.Drawing.Point(424, 16)
        Me.TransPanel107.Name = "TransPanel107"
        Me.TransPanel107.Size = New System.Drawing.Size(352, 268)
        Me.TransPanel107.TabIndex = 167
        '
        'Label605
        '
        Me.Label605.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label605.Location = New System.Drawing.Point(12, 56)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(296, 48)
        Me.Label605.TabIndex = 51
        Me.Label605.Text = "¿Se instala a la salida del circuito solar y antes del intercambiador un desaireador con purgador automático?"
        '
        'Groupb46
        '
        Me.Groupb46.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb46.Controls.Add(Me.radio_circuito_hidraulico_desaireador_si)
        Me.Groupb46.Controls.Add(Me.radio_circuito_hidraulico_desaireador_no)
        Me.Groupb46.Location = New System.Drawing.Point(2, 60)
        Me.Groupb46.Name = "Groupb46"
        Me.Groupb46.Size = New System.Drawing.Size(334, 80)
        Me.Groupb46.TabIndex = 53
        Me.Groupb46.TabStop = False
        Me.Groupb46.Text = Nothing
        '
        'radio_circuito_hidraulico_desaireador_si
        '
        Me.radio_circuito_hidraulico_desaireador_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_desaireador_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_desaireador_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_desaireador_si.Checked = True
        Me.radio_circuito_hidraulico_desaireador_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_desaireador_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_desaireador_si.Location = New System.Drawing.Point(14, 40)
        Me.radio_circuito_hidraulico_desaireador_si.Name = "radio_circuito_hidraulico_desaireador_si"
        Me.radio_circuito_hidraulico_desaireador_si.Size = New System.Drawing.Size(272, 20)
        Me.radio_circuito_hidraulico_desaireador_si.sPanel = "TransPanel112"
        Me.radio_circuito_hidraulico_desaireador_si.TabIndex = 1
        Me.radio_circuito_hidraulico_desaireador_si.TabStop = True
        Me.radio_circuito_hidraulico_desaireador_si.Tag = "1"
        Me.radio_circuito_hidraulico_desaireador_si.Text = "Si"
        '
        'radio_circuito_hidraulico_desaireador_no
        '
        Me.radio_circuito_hidraulico_desaireador_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_desaireador_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_desaireador_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_desaireador_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_desaireador_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_desaireador_no.Location = New System.Drawing.Point(14, 58)
        Me.radio_circuito_hidraulico_desaireador_no.Name = "radio_circuito_hidraulico_desaireador_no"
        Me.radio_circuito_hidraulico_desaireador_no.Size = New System.Drawing.Size(272, 20)
        Me.radio_circuito_hidraulico_desaireador_no.sPanel = "TransPanel112"
        Me.radio_circuito_hidraulico_desaireador_no.TabIndex = 0
        Me.radio_circuito_hidraulico_desaireador_no.Tag = "2"
        Me.radio_circuito_hidraulico_desaireador_no.Text = "No"
        '
        'Groupb45
        '
        Me.Groupb45.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb45.Controls.Add(Me.radio_circuito_hidraulico_purgador_automatico)
        Me.Groupb45.Controls.Add(Me.radio_circuito_hidraulico_purgador_manual)
        Me.Groupb45.Location = New System.Drawing.Point(2, 0)
        Me.Groupb45.Name = "Groupb45"
        Me.Groupb45.Size = New System.Drawing.Size(334, 56)
        Me.Groupb45.TabIndex = 52
        Me.Groupb45.TabStop = False
        Me.Groupb45.Text = "¿Como será el purgador?"
        '
        'radio_circuito_hidraulico_purgador_automatico
        '
        Me.radio_circuito_hidraulico_purgador_automatico.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_purgador_automatico.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_purgador_automatico.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_purgador_automatico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_purgador_automatico.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_purgador_automatico.Location = New System.Drawing.Point(14, 34)
        Me.radio_circuito_hidraulico_purgador_automatico.Name = "radio_circuito_hidraulico_purgador_automatico"
        Me.radio_circuito_hidraulico_purgador_automatico.Size = New System.Drawing.Size(294, 20)
        Me.radio_circuito_hidraulico_purgador_automatico.sPanel = "TransPanel108"
        Me.radio_circuito_hidraulico_purgador_automatico.TabIndex = 0
        Me.radio_circuito_hidraulico_purgador_automatico.Tag = "2"
        Me.radio_circuito_hidraulico_purgador_automatico.Text = "Automático"
        '
        'radio_circuito_hidraulico_purgador_manual
        '
        Me.radio_circuito_hidraulico_purgador_manual.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_purgador_manual.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_purgador_manual.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_purgador_manual.Checked = True
        Me.radio_circuito_hidraulico_purgador_manual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_purgador_manual.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_purgador_manual.Location = New System.Drawing.Point(14, 18)
        Me.radio_circuito_hidraulico_purgador_manual.Name = "radio_circuito_hidraulico_purgador_manual"
        Me.radio_circuito_hidraulico_purgador_manual.Size = New System.Drawing.Size(282, 20)
        Me.radio_circuito_hidraulico_purgador_manual.TabIndex = 1
        Me.radio_circuito_hidraulico_purgador_manual.TabStop = True
        Me.radio_circuito_hidraulico_purgador_manual.Tag = "1"
        Me.radio_circuito_hidraulico_purgador_manual.Text = "Manual"
        '
        'TransPanel108
        '
        Me.TransPanel108.Alto_fijo = 68
        Me.TransPanel108.Ancho_fijo = 344
        Me.TransPanel108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel108.Controls.Add(Me.Control_advertencia51)
        Me.TransPanel108.Controls.Add(Me.Control_radio_flat183)
        Me.TransPanel108.Controls.Add(Me.radio_circuito_hidraulico_purgador_automatico_purga_manual)
        Me.TransPanel108.Controls.Add(Me.Label604)
        Me.TransPanel108.DATO10 = Nothing
        Me.TransPanel108.DATO11 = Nothing
        Me.TransPanel108.DATO11a = Nothing
        Me.TransPanel108.DATO12 = Nothing
        Me.TransPanel108.DATO3 = Nothing
        Me.TransPanel108.DATO8 = Nothing
        Me.TransPanel108.DATO9 = Nothing
        Me.TransPanel108.Location = New System.Drawing.Point(4, 192)
        Me.TransPanel108.Name = "TransPanel108"
        Me.TransPanel108.Size = New System.Drawing.Size(344, 68)
        Me.TransPanel108.TabIndex = 168
        '
        'Control_advertencia51
        '
        Me.Control_advertencia51.BackColor = System.Drawing.Color.White
        Me.Control_advertencia51.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia51.Location = New System.Drawing.Point(308, 40)
        Me.Control_advertencia51.mensaxe = "Como el purgador es automático debe instalarse un purgador manual adicionalmente." & _
            " (apartado 3.3.5.5.1 - HE4)"
        Me.Control_advertencia51.Name = "Control_advertencia51"
        Me.Control_advertencia51.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia51.TabIndex = 173
        Me.Control_advertencia51.Visible = False
        '
        'Control_radio_flat183
        '
        Me.Control_radio_flat183.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat183.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat183.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat183.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat183.Location = New System.Drawing.Point(16, 48)
        Me.Control_radio_flat183.Name = "Control_radio_flat183"
        Me.Control_radio_flat183.sAdvertencia = "Control_advertencia51"
        Me.Control_radio_flat183.Size = New System.Drawing.Size(162, 20)
        Me.Control_radio_flat183.TabIndex = 0
        Me.Control_radio_flat183.Tag = "2"
        Me.Control_radio_flat183.Text = "No"
        '
        'radio_circuito_hidraulico_purgador_automatico_purga_manual
        '
        Me.radio_circuito_hidraulico_purgador_automatico_purga_manual.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_purgador_automatico_purga_manual.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_purgador_automatico_purga_manual.Checked = True
        Me.radio_circuito_hidraulico_purgador_automatico_purga_manual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_purgador_automatico_purga_manual.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_purgador_automatico_purga_manual.Location = New System.Drawing.Point(16, 32)
        Me.radio_circuito_hidraulico_purgador_automatico_purga_manual.Name = "radio_circuito_hidraulico_purgador_automatico_purga_manual"
        Me.radio_circuito_hidraulico_purgador_automatico_purga_manual.Size = New System.Drawing.Size(162, 20)
        Me.radio_circuito_hidraulico_purgador_automatico_purga_manual.TabIndex = 1
        Me.radio_circuito_hidraulico_purgador_automatico_purga_manual.TabStop = True
        Me.radio_circuito_hidraulico_purgador_automatico_purga_manual.Tag = "1"
        Me.radio_circuito_hidraulico_purgador_automatico_purga_manual.Text = "Si"
        '
        'Label604
        '
        Me.Label604.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label604.Location = New System.Drawing.Point(4, 0)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(340, 32)
        Me.Label604.TabIndex = 51
        Me.Label604.Text = "¿Adicionalmente, se colocarán los dispositivos necesarios para la purga manual?"
        '
        'TransPanel112
        '
        Me.TransPanel112.Alto_fijo = 44
        Me.TransPanel112.Ancho_fijo = 344
        Me.TransPanel112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel112.Controls.Add(Me.Control_advertencia52)
        Me.TransPanel112.Controls.Add(Me.tb_volumen_botellin_purga_aire)
        Me.TransPanel112.Controls.Add(Me.Label606)
        Me.TransPanel112.DATO10 = Nothing
        Me.TransPanel112.DATO11 = Nothing
        Me.TransPanel112.DATO11a = Nothing
        Me.TransPanel112.DATO12 = Nothing
        Me.TransPanel112.DATO3 = Nothing
        Me.TransPanel112.DATO8 = Nothing
        Me.TransPanel112.DATO9 = Nothing
        Me.TransPanel112.Location = New System.Drawing.Point(4, 144)
        Me.TransPanel112.Name = "TransPanel112"
        Me.TransPanel112.Size = New System.Drawing.Size(344, 44)
        Me.TransPanel112.TabIndex = 170
        '
        'Control_advertencia52
        '
        Me.Control_advertencia52.BackColor = System.Drawing.Color.White
        Me.Control_advertencia52.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia52.Location = New System.Drawing.Point(308, 14)
        Me.Control_advertencia52.mensaxe = "Al no instalar a la salida del circuito solar y antes del intercambiador un desai" & _
            "reador con purgador automático el volumen del botellín debe ser superior a 100 c" & _
            "m3 (apartado 3.3.5.5.1 - HE4)"
        Me.Control_advertencia52.Name = "Control_advertencia52"
        Me.Control_advertencia52.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia52.TabIndex = 174
        Me.Control_advertencia52.Visible = False
        '
        'tb_volumen_botellin_purga_aire
        '
        Me.tb_volumen_botellin_purga_aire.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_volumen_botellin_purga_aire.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_volumen_botellin_purga_aire.Location = New System.Drawing.Point(8, 18)
        Me.tb_volumen_botellin_purga_aire.Name = "tb_volumen_botellin_purga_aire"
        Me.tb_volumen_botellin_purga_aire.TabIndex = 52
        Me.tb_volumen_botellin_purga_aire.Text = "0"
        Me.tb_volumen_botellin_purga_aire.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label606
        '
        Me.Label606.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label606.Location = New System.Drawing.Point(4, 0)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(340, 24)
        Me.Label606.TabIndex = 51
        Me.Label606.Text = "¿Cuál es el volumen del botellín (cm³)?"
        '
        'Groupb42
        '
        Me.Groupb42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb42.Controls.Add(Me.TransPanel109)
        Me.Groupb42.Controls.Add(Me.TransPanel110)
        Me.Groupb42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb42.Location = New System.Drawing.Point(13, 40)
        Me.Groupb42.Name = "Groupb42"
        Me.Groupb42.Size = New System.Drawing.Size(782, 184)
        Me.Groupb42.TabIndex = 184
        Me.Groupb42.TabStop = False
        Me.Groupb42.Text = "Vasos de expansión"
        '
        'TransPanel109
        '
        Me.TransPanel109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel109.Controls.Add(Me.Control_advertencia49)
        Me.TransPanel109.Controls.Add(Me.Control_radio_flat185)
        Me.TransPanel109.Controls.Add(Me.radio_circuito_hidraulico_14_si)
        Me.TransPanel109.Controls.Add(Me.Label607)
        Me.TransPanel109.DATO10 = Nothing
        Me.TransPanel109.DATO11 = Nothing
        Me.TransPanel109.DATO11a = Nothing
        Me.TransPanel109.DATO12 = Nothing
        Me.TransPanel109.DATO3 = Nothing
        Me.TransPanel109.DATO8 = Nothing
        Me.TransPanel109.DATO9 = Nothing
        Me.TransPanel109.Location = New System.Drawing.Point(12, 84)
        Me.TransPanel109.Name = "TransPanel109"
        Me.TransPanel109.Size = New System.Drawing.Size(408, 96)
        Me.TransPanel109.TabIndex = 166
        '
        'Control_advertencia49
        '
        Me.Control_advertencia49.BackColor = System.Drawing.Color.White
        Me.Control_advertencia49.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia49.Location = New System.Drawing.Point(364, 64)
        Me.Control_advertencia49.mensaxe = "La altura debe ser la indicada. (apartado 3.3.5.4 - HE4)"
        Me.Control_advertencia49.Name = "Control_advertencia49"
        Me.Control_advertencia49.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia49.TabIndex = 172
        Me.Control_advertencia49.Visible = False
        '
        'Control_radio_flat185
        '
        Me.Control_radio_flat185.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat185.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat185.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat185.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat185.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat185.Location = New System.Drawing.Point(8, 72)
        Me.Control_radio_flat185.Name = "Control_radio_flat185"
        Me.Control_radio_flat185.sAdvertencia = "Control_advertencia49"
        Me.Control_radio_flat185.Size = New System.Drawing.Size(184, 20)
        Me.Control_radio_flat185.TabIndex = 0
        Me.Control_radio_flat185.Tag = "2"
        Me.Control_radio_flat185.Text = "No"
        '
        'radio_circuito_hidraulico_14_si
        '
        Me.radio_circuito_hidraulico_14_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_14_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_14_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_14_si.Checked = True
        Me.radio_circuito_hidraulico_14_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_14_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_14_si.Location = New System.Drawing.Point(8, 52)
        Me.radio_circuito_hidraulico_14_si.Name = "radio_circuito_hidraulico_14_si"
        Me.radio_circuito_hidraulico_14_si.Size = New System.Drawing.Size(184, 20)
        Me.radio_circuito_hidraulico_14_si.TabIndex = 1
        Me.radio_circuito_hidraulico_14_si.TabStop = True
        Me.radio_circuito_hidraulico_14_si.Tag = "1"
        Me.radio_circuito_hidraulico_14_si.Text = "Si"
        '
        'Label607
        '
        Me.Label607.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label607.Location = New System.Drawing.Point(4, 4)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(412, 48)
        Me.Label607.TabIndex = 51
        Me.Label607.Text = "¿La altura en la que se situarán los vasos de expansión abiertos será tal que ase" & _
            "gure el no desbordamiento del fluido y la no introducción de aire en el circuito" & _
            " primario?"
        '
        'TransPanel110
        '
        Me.TransPanel110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel110.Controls.Add(Me.Control_informacion_HE4_circuito_hidraulico_vasos_expansion)
        Me.TransPanel110.Controls.Add(Me.radio_circuito_hidraulico_13_no)
        Me.TransPanel110.Controls.Add(Me.radio_circuito_hidraulico_13_si)
        Me.TransPanel110.Controls.Add(Me.Label608)
        Me.TransPanel110.DATO10 = Nothing
        Me.TransPanel110.DATO11 = Nothing
        Me.TransPanel110.DATO11a = Nothing
        Me.TransPanel110.DATO12 = Nothing
        Me.TransPanel110.DATO3 = Nothing
        Me.TransPanel110.DATO8 = Nothing
        Me.TransPanel110.DATO9 = Nothing
        Me.TransPanel110.Location = New System.Drawing.Point(12, 20)
        Me.TransPanel110.Name = "TransPanel110"
        Me.TransPanel110.Size = New System.Drawing.Size(408, 60)
        Me.TransPanel110.TabIndex = 165
        '
        'Control_informacion_HE4_circuito_hidraulico_vasos_expansion
        '
        Me.Control_informacion_HE4_circuito_hidraulico_vasos_expansion.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_circuito_hidraulico_vasos_expansion.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_circuito_hidraulico_vasos_expansion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_circuito_hidraulico_vasos_expansion.Location = New System.Drawing.Point(376, 20)
        Me.Control_informacion_HE4_circuito_hidraulico_vasos_expansion.Name = "Control_informacion_HE4_circuito_hidraulico_vasos_expansion"
        Me.Control_informacion_HE4_circuito_hidraulico_vasos_expansion.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_circuito_hidraulico_vasos_expansion.TabIndex = 143
        '
        'radio_circuito_hidraulico_13_no
        '
        Me.radio_circuito_hidraulico_13_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_13_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_13_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_13_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_13_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_13_no.Location = New System.Drawing.Point(8, 36)
        Me.radio_circuito_hidraulico_13_no.Name = "radio_circuito_hidraulico_13_no"
        Me.radio_circuito_hidraulico_13_no.Size = New System.Drawing.Size(188, 20)
        Me.radio_circuito_hidraulico_13_no.TabIndex = 0
        Me.radio_circuito_hidraulico_13_no.Tag = "2"
        Me.radio_circuito_hidraulico_13_no.Text = "No"
        '
        'radio_circuito_hidraulico_13_si
        '
        Me.radio_circuito_hidraulico_13_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_13_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_13_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_13_si.Checked = True
        Me.radio_circuito_hidraulico_13_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_13_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_13_si.Location = New System.Drawing.Point(8, 16)
        Me.radio_circuito_hidraulico_13_si.Name = "radio_circuito_hidraulico_13_si"
        Me.radio_circuito_hidraulico_13_si.Size = New System.Drawing.Size(188, 20)
        Me.radio_circuito_hidraulico_13_si.TabIndex = 1
        Me.radio_circuito_hidraulico_13_si.TabStop = True
        Me.radio_circuito_hidraulico_13_si.Tag = "1"
        Me.radio_circuito_hidraulico_13_si.Text = "Si"
        '
        'Label608
        '
        Me.Label608.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label608.Location = New System.Drawing.Point(4, 0)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(432, 24)
        Me.Label608.TabIndex = 51
        Me.Label608.Text = "¿Los vasos de expansión se conectarán en la aspiración de la bomba?"
        '
        'Label609
        '
        Me.Label609.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label609.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label609.Location = New System.Drawing.Point(13, 8)
        Me.Label609.Name = "Label609"
        Me.Label609.Size = New System.Drawing.Size(780, 28)
        Me.Label609.TabIndex = 183
        Me.Label609.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Circuito hid" & _
            "ráulico (cont.)"
        Me.Label609.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion4_24
        '
        Me.pnl_HE_Seccion4_24.Controls.Add(Me.Groupb41)
        Me.pnl_HE_Seccion4_24.Controls.Add(Me.Label596)
        Me.pnl_HE_Seccion4_24.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_24.Location = New System.Drawing.Point(16, 36)
        Me.pnl_HE_Seccion4_24.Name = "pnl_HE_Seccion4_24"
        Me.pnl_HE_Seccion4_24.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_24.TabIndex = 484
        Me.pnl_HE_Seccion4_24.Visible = False
        '
        'Groupb41
        '
        Me.Groupb41.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb41.Controls.Add(Me.TransPanel105)
        Me.Groupb41.Controls.Add(Me.TransPanel39)
        Me.Groupb41.Controls.Add(Me.TransPanel101)
        Me.Groupb41.Controls.Add(Me.TransPanel104)
        Me.Groupb41.Controls.Add(Me.TransPanel40)
        Me.Groupb41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb41.Location = New System.Drawing.Point(13, 48)
        Me.Groupb41.Name = "Groupb41"
        Me.Groupb41.Size = New System.Drawing.Size(782, 464)
        Me.Groupb41.TabIndex = 184
        Me.Groupb41.TabStop = False
        Me.Groupb41.Text = "Bombas "
        '
        'TransPanel105
        '
        Me.TransPanel105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel105.Controls.Add(Me.Control_advertencia48)
        Me.TransPanel105.Controls.Add(Me.Label601)
        Me.TransPanel105.Controls.Add(Me.Label600)
        Me.TransPanel105.Controls.Add(Me.Control_radio_flat177)
        Me.TransPanel105.Controls.Add(Me.radio_circuito_hidraulico_12_si)
        Me.TransPanel105.Controls.Add(Me.Label597)
        Me.TransPanel105.DATO10 = Nothing
        Me.TransPanel105.DATO11 = Nothing
        Me.TransPanel105.DATO11a = Nothing
        Me.TransPanel105.DATO12 = Nothing
        Me.TransPanel105.DATO3 = Nothing
        Me.TransPanel105.DATO8 = Nothing
        Me.TransPanel105.DATO9 = Nothing
        Me.TransPanel105.Location = New System.Drawing.Point(12, 312)
        Me.TransPanel105.Name = "TransPanel105"
        Me.TransPanel105.Size = New System.Drawing.Size(440, 148)
        Me.TransPanel105.TabIndex = 169
        '
        'Control_advertencia48
        '
        Me.Control_advertencia48.BackColor = System.Drawing.Color.White
        Me.Control_advertencia48.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia48.Location = New System.Drawing.Point(404, 120)
        Me.Control_advertencia48.mensaxe = "Se deben disponer los elementos como se especifica en la pregunta. (apartado 3.3." & _
            "5.3.4 - HE4)"
        Me.Control_advertencia48.Name = "Control_advertencia48"
        Me.Control_advertencia48.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia48.TabIndex = 171
        Me.Control_advertencia48.Visible = False
        '
        'Label601
        '
        Me.Label601.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label601.Location = New System.Drawing.Point(3, 80)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(437, 32)
        Me.Label601.TabIndex = 53
        Me.Label601.Text = "-" & Global.Microsoft.VisualBasic.ChrW(9) & "La impulsión del agua caliente deberá hacerse por la parte inferior de la piscin" & _
            "a, quedando la impulsión de agua filtrada en superficie."
        '
        'Label600
        '
        Me.Label600.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label600.Location = New System.Drawing.Point(3, 0)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(432, 16)
        Me.Label600.TabIndex = 52
        Me.Label600.Text = "¿La disposición de los elementos será la siguiente?"
        '
        'Control_radio_flat177
        '
        Me.Control_radio_flat177.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat177.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat177.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat177.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat177.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat177.Location = New System.Drawing.Point(8, 128)
        Me.Control_radio_flat177.Name = "Control_radio_flat177"
        Me.Control_radio_flat177.sAdvertencia = "Control_advertencia48"
        Me.Control_radio_flat177.Size = New System.Drawing.Size(336, 20)
        Me.Control_radio_flat177.TabIndex = 0
        Me.Control_radio_flat177.Tag = "2"
        Me.Control_radio_flat177.Text = "No"
        '
        'radio_circuito_hidraulico_12_si
        '
        Me.radio_circuito_hidraulico_12_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_12_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_12_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_12_si.Checked = True
        Me.radio_circuito_hidraulico_12_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_12_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_12_si.Location = New System.Drawing.Point(8, 108)
        Me.radio_circuito_hidraulico_12_si.Name = "radio_circuito_hidraulico_12_si"
        Me.radio_circuito_hidraulico_12_si.Size = New System.Drawing.Size(336, 20)
        Me.radio_circuito_hidraulico_12_si.TabIndex = 1
        Me.radio_circuito_hidraulico_12_si.TabStop = True
        Me.radio_circuito_hidraulico_12_si.Tag = "1"
        Me.radio_circuito_hidraulico_12_si.Text = "Si"
        '
        'Label597
        '
        Me.Label597.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label597.Location = New System.Drawing.Point(4, 16)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(436, 64)
        Me.Label597.TabIndex = 51
        Me.Label597.Text = "-" & Global.Microsoft.VisualBasic.ChrW(9) & "el filtro ha de colocarse siempre entre la bomba y los captadores, y el sentido " & _
            "de la corriente ha de ser bomba-filtro-captadores; para evitar que la resistenci" & _
            "a de este provoque una sobrepresión perjudicial para los captadores, prestando e" & _
            "special atención a su mantenimiento. "
        '
        'TransPanel39
        '
        Me.TransPanel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel39.Controls.Add(Me.Control_advertencia47)
        Me.TransPanel39.Controls.Add(Me.Control_radio_flat55)
        Me.TransPanel39.Controls.Add(Me.radio_circuito_hidraulico_11_si)
        Me.TransPanel39.Controls.Add(Me.Label514)
        Me.TransPanel39.DATO10 = Nothing
        Me.TransPanel39.DATO11 = Nothing
        Me.TransPanel39.DATO11a = Nothing
        Me.TransPanel39.DATO12 = Nothing
        Me.TransPanel39.DATO3 = Nothing
        Me.TransPanel39.DATO8 = Nothing
        Me.TransPanel39.DATO9 = Nothing
        Me.TransPanel39.Location = New System.Drawing.Point(12, 200)
        Me.TransPanel39.Name = "TransPanel39"
        Me.TransPanel39.Size = New System.Drawing.Size(440, 108)
        Me.TransPanel39.TabIndex = 168
        '
        'Control_advertencia47
        '
        Me.Control_advertencia47.BackColor = System.Drawing.Color.White
        Me.Control_advertencia47.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia47.Location = New System.Drawing.Point(404, 76)
        Me.Control_advertencia47.mensaxe = "Se montarán más de 50m2 de captadores y en esas condiciones se deben montar las " & _
            "bombas como se especifica en la pregunta. (apartado 3.3.5.3.3 - HE4)"
        Me.Control_advertencia47.Name = "Control_advertencia47"
        Me.Control_advertencia47.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia47.TabIndex = 170
        Me.Control_advertencia47.Visible = False
        '
        'Control_radio_flat55
        '
        Me.Control_radio_flat55.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat55.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat55.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat55.Location = New System.Drawing.Point(8, 84)
        Me.Control_radio_flat55.Name = "Control_radio_flat55"
        Me.Control_radio_flat55.sAdvertencia = "Control_advertencia47"
        Me.Control_radio_flat55.Size = New System.Drawing.Size(336, 20)
        Me.Control_radio_flat55.TabIndex = 0
        Me.Control_radio_flat55.Tag = "2"
        Me.Control_radio_flat55.Text = "No"
        '
        'radio_circuito_hidraulico_11_si
        '
        Me.radio_circuito_hidraulico_11_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_11_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_11_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_11_si.Checked = True
        Me.radio_circuito_hidraulico_11_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_11_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_11_si.Location = New System.Drawing.Point(8, 64)
        Me.radio_circuito_hidraulico_11_si.Name = "radio_circuito_hidraulico_11_si"
        Me.radio_circuito_hidraulico_11_si.Size = New System.Drawing.Size(336, 20)
        Me.radio_circuito_hidraulico_11_si.TabIndex = 1
        Me.radio_circuito_hidraulico_11_si.TabStop = True
        Me.radio_circuito_hidraulico_11_si.Tag = "1"
        Me.radio_circuito_hidraulico_11_si.Text = "Si"
        '
        'Label514
        '
        Me.Label514.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label514.Location = New System.Drawing.Point(4, 4)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(392, 60)
        Me.Label514.TabIndex = 51
        Me.Label514.Text = "¿Se montarán dos bombas idénticas en paralelo, dejando una de reserva, tanto en e" & _
            "l circuito primario como en el secundario previendo el funcionamiento alternativ" & _
            "o de las mismas, de forma manual o automática?"
        '
        'TransPanel101
        '
        Me.TransPanel101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel101.Controls.Add(Me.Control_informacion_circuito_hidraulico_bombas_linea)
        Me.TransPanel101.Controls.Add(Me.Control_radio_flat57)
        Me.TransPanel101.Controls.Add(Me.radio_circuito_hidraulico_10_si)
        Me.TransPanel101.Controls.Add(Me.Label516)
        Me.TransPanel101.DATO10 = Nothing
        Me.TransPanel101.DATO11 = Nothing
        Me.TransPanel101.DATO11a = Nothing
        Me.TransPanel101.DATO12 = Nothing
        Me.TransPanel101.DATO3 = Nothing
        Me.TransPanel101.DATO8 = Nothing
        Me.TransPanel101.DATO9 = Nothing
        Me.TransPanel101.Location = New System.Drawing.Point(12, 100)
        Me.TransPanel101.Name = "TransPanel101"
        Me.TransPanel101.Size = New System.Drawing.Size(440, 96)
        Me.TransPanel101.TabIndex = 166
        '
        'Control_informacion_circuito_hidraulico_bombas_linea
        '
        Me.Control_informacion_circuito_hidraulico_bombas_linea.BackColor = System.Drawing.Color.White
        Me.Control_informacion_circuito_hidraulico_bombas_linea.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_circuito_hidraulico_bombas_linea.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_circuito_hidraulico_bombas_linea.Location = New System.Drawing.Point(408, 20)
        Me.Control_informacion_circuito_hidraulico_bombas_linea.Name = "Control_informacion_circuito_hidraulico_bombas_linea"
        Me.Control_informacion_circuito_hidraulico_bombas_linea.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_circuito_hidraulico_bombas_linea.TabIndex = 142
        '
        'Control_radio_flat57
        '
        Me.Control_radio_flat57.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat57.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat57.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat57.Location = New System.Drawing.Point(8, 72)
        Me.Control_radio_flat57.Name = "Control_radio_flat57"
        Me.Control_radio_flat57.Size = New System.Drawing.Size(336, 20)
        Me.Control_radio_flat57.TabIndex = 0
        Me.Control_radio_flat57.Tag = "2"
        Me.Control_radio_flat57.Text = "No"
        '
        'radio_circuito_hidraulico_10_si
        '
        Me.radio_circuito_hidraulico_10_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_10_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_10_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_10_si.Checked = True
        Me.radio_circuito_hidraulico_10_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_10_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_10_si.Location = New System.Drawing.Point(8, 52)
        Me.radio_circuito_hidraulico_10_si.Name = "radio_circuito_hidraulico_10_si"
        Me.radio_circuito_hidraulico_10_si.Size = New System.Drawing.Size(336, 20)
        Me.radio_circuito_hidraulico_10_si.TabIndex = 1
        Me.radio_circuito_hidraulico_10_si.TabStop = True
        Me.radio_circuito_hidraulico_10_si.Tag = "1"
        Me.radio_circuito_hidraulico_10_si.Text = "Si"
        '
        'Label516
        '
        Me.Label516.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label516.Location = New System.Drawing.Point(4, 4)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(436, 48)
        Me.Label516.TabIndex = 51
        Me.Label516.Text = "¿Las bombas en línea se montarán en las zonas más frías del circuito, teniendo en" & _
            " cuenta que no se produzca ningún tipo de cavitación y siempre con el eje de rot" & _
            "ación en posición horizontal?"
        '
        'TransPanel104
        '
        Me.TransPanel104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel104.Controls.Add(Me.radio_circuito_hidraulico_8_no)
        Me.TransPanel104.Controls.Add(Me.radio_circuito_hidraulico_8_si)
        Me.TransPanel104.Controls.Add(Me.Label520)
        Me.TransPanel104.DATO10 = Nothing
        Me.TransPanel104.DATO11 = Nothing
        Me.TransPanel104.DATO11a = Nothing
        Me.TransPanel104.DATO12 = Nothing
    End Sub

End Class
