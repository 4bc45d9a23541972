Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Me.TransPanel104.DATO3 = Nothing
        Me.TransPanel104.DATO8 = Nothing
        Me.TransPanel104.DATO9 = Nothing
        Me.TransPanel104.Location = New System.Drawing.Point(12, 20)
        Me.TransPanel104.Name = "TransPanel104"
        Me.TransPanel104.Size = New System.Drawing.Size(440, 76)
        Me.TransPanel104.TabIndex = 165
        '
        'radio_circuito_hidraulico_8_no
        '
        Me.radio_circuito_hidraulico_8_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_8_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_8_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_8_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_8_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_8_no.Location = New System.Drawing.Point(8, 52)
        Me.radio_circuito_hidraulico_8_no.Name = "radio_circuito_hidraulico_8_no"
        Me.radio_circuito_hidraulico_8_no.Size = New System.Drawing.Size(336, 20)
        Me.radio_circuito_hidraulico_8_no.TabIndex = 0
        Me.radio_circuito_hidraulico_8_no.Tag = "2"
        Me.radio_circuito_hidraulico_8_no.Text = "No"
        '
        'radio_circuito_hidraulico_8_si
        '
        Me.radio_circuito_hidraulico_8_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_8_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_8_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_8_si.Checked = True
        Me.radio_circuito_hidraulico_8_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_8_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_8_si.Location = New System.Drawing.Point(8, 32)
        Me.radio_circuito_hidraulico_8_si.Name = "radio_circuito_hidraulico_8_si"
        Me.radio_circuito_hidraulico_8_si.Size = New System.Drawing.Size(336, 20)
        Me.radio_circuito_hidraulico_8_si.sPanel = "TransPanel40"
        Me.radio_circuito_hidraulico_8_si.TabIndex = 1
        Me.radio_circuito_hidraulico_8_si.TabStop = True
        Me.radio_circuito_hidraulico_8_si.Tag = "1"
        Me.radio_circuito_hidraulico_8_si.Text = "Si"
        '
        'Label520
        '
        Me.Label520.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label520.Location = New System.Drawing.Point(4, 0)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(432, 32)
        Me.Label520.TabIndex = 51
        Me.Label520.Text = "¿El circuito de captadores está dotado con una bomba de circulación?"
        '
        'TransPanel40
        '
        Me.TransPanel40.Alto_fijo = 76
        Me.TransPanel40.Ancho_fijo = 308
        Me.TransPanel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel40.Controls.Add(Me.Control_advertencia46)
        Me.TransPanel40.Controls.Add(Me.Control_radio_flat175)
        Me.TransPanel40.Controls.Add(Me.radio_circuito_hidraulico_9_si)
        Me.TransPanel40.Controls.Add(Me.Label515)
        Me.TransPanel40.DATO10 = Nothing
        Me.TransPanel40.DATO11 = Nothing
        Me.TransPanel40.DATO11a = Nothing
        Me.TransPanel40.DATO12 = Nothing
        Me.TransPanel40.DATO3 = Nothing
        Me.TransPanel40.DATO8 = Nothing
        Me.TransPanel40.DATO9 = Nothing
        Me.TransPanel40.Location = New System.Drawing.Point(460, 20)
        Me.TransPanel40.Name = "TransPanel40"
        Me.TransPanel40.Size = New System.Drawing.Size(308, 76)
        Me.TransPanel40.TabIndex = 167
        '
        'Control_advertencia46
        '
        Me.Control_advertencia46.BackColor = System.Drawing.Color.White
        Me.Control_advertencia46.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia46.Location = New System.Drawing.Point(272, 44)
        Me.Control_advertencia46.mensaxe = "Si el circuito de captadores está dotado con una bomba de circulación la caída de" & _
    " presión se debería mantener baja. (apartado 3.3.5.3.1 - HE4)"
        Me.Control_advertencia46.Name = "Control_advertencia46"
        Me.Control_advertencia46.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia46.TabIndex = 169
        Me.Control_advertencia46.Visible = False
        '
        'Control_radio_flat175
        '
        Me.Control_radio_flat175.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat175.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat175.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat175.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat175.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat175.Location = New System.Drawing.Point(8, 52)
        Me.Control_radio_flat175.Name = "Control_radio_flat175"
        Me.Control_radio_flat175.sAdvertencia = "Control_advertencia46"
        Me.Control_radio_flat175.Size = New System.Drawing.Size(100, 20)
        Me.Control_radio_flat175.TabIndex = 52
        Me.Control_radio_flat175.Tag = "2"
        Me.Control_radio_flat175.Text = "No"
        '
        'radio_circuito_hidraulico_9_si
        '
        Me.radio_circuito_hidraulico_9_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_9_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_9_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_9_si.Checked = True
        Me.radio_circuito_hidraulico_9_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_9_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_9_si.Location = New System.Drawing.Point(8, 32)
        Me.radio_circuito_hidraulico_9_si.Name = "radio_circuito_hidraulico_9_si"
        Me.radio_circuito_hidraulico_9_si.Size = New System.Drawing.Size(100, 20)
        Me.radio_circuito_hidraulico_9_si.TabIndex = 53
        Me.radio_circuito_hidraulico_9_si.TabStop = True
        Me.radio_circuito_hidraulico_9_si.Tag = "1"
        Me.radio_circuito_hidraulico_9_si.Text = "Si"
        '
        'Label515
        '
        Me.Label515.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label515.Location = New System.Drawing.Point(4, 0)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(320, 32)
        Me.Label515.TabIndex = 51
        Me.Label515.Text = "¿La caída de presión se mantiene aceptablemente baja en todo el circuito?"
        '
        'Label596
        '
        Me.Label596.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label596.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label596.Location = New System.Drawing.Point(13, 16)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(780, 28)
        Me.Label596.TabIndex = 183
        Me.Label596.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Circuito hi" & _
    "dráulico (cont.)"
        Me.Label596.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion4_23
        '
        Me.pnl_HE_Seccion4_23.Controls.Add(Me.Groupb40)
        Me.pnl_HE_Seccion4_23.Controls.Add(Me.Label523)
        Me.pnl_HE_Seccion4_23.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_23.Location = New System.Drawing.Point(20, 36)
        Me.pnl_HE_Seccion4_23.Name = "pnl_HE_Seccion4_23"
        Me.pnl_HE_Seccion4_23.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_23.TabIndex = 485
        Me.pnl_HE_Seccion4_23.Visible = False
        '
        'Groupb40
        '
        Me.Groupb40.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb40.Controls.Add(Me.TransPanel100)
        Me.Groupb40.Controls.Add(Me.TransPanel41)
        Me.Groupb40.Controls.Add(Me.TransPanel42)
        Me.Groupb40.Controls.Add(Me.TransPanel47)
        Me.Groupb40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb40.Location = New System.Drawing.Point(13, 48)
        Me.Groupb40.Name = "Groupb40"
        Me.Groupb40.Size = New System.Drawing.Size(782, 424)
        Me.Groupb40.TabIndex = 182
        Me.Groupb40.TabStop = False
        Me.Groupb40.Text = "Tuberias (continuación)"
        '
        'TransPanel100
        '
        Me.TransPanel100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel100.Controls.Add(Me.Control_advertencia45)
        Me.TransPanel100.Controls.Add(Me.Control_radio_flat69)
        Me.TransPanel100.Controls.Add(Me.radio_circuito_hidraulico_7_si)
        Me.TransPanel100.Controls.Add(Me.Label528)
        Me.TransPanel100.DATO10 = Nothing
        Me.TransPanel100.DATO11 = Nothing
        Me.TransPanel100.DATO11a = Nothing
        Me.TransPanel100.DATO12 = Nothing
        Me.TransPanel100.DATO3 = Nothing
        Me.TransPanel100.DATO8 = Nothing
        Me.TransPanel100.DATO9 = Nothing
        Me.TransPanel100.Location = New System.Drawing.Point(12, 272)
        Me.TransPanel100.Name = "TransPanel100"
        Me.TransPanel100.Size = New System.Drawing.Size(408, 112)
        Me.TransPanel100.TabIndex = 168
        '
        'Control_advertencia45
        '
        Me.Control_advertencia45.BackColor = System.Drawing.Color.White
        Me.Control_advertencia45.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia45.Location = New System.Drawing.Point(368, 80)
        Me.Control_advertencia45.mensaxe = "No se permite dejar esas zonas visibles. (apartado 3.3.5.2.4- HE4)"
        Me.Control_advertencia45.Name = "Control_advertencia45"
        Me.Control_advertencia45.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia45.TabIndex = 168
        Me.Control_advertencia45.Visible = False
        '
        'Control_radio_flat69
        '
        Me.Control_radio_flat69.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat69.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat69.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat69.Location = New System.Drawing.Point(16, 88)
        Me.Control_radio_flat69.Name = "Control_radio_flat69"
        Me.Control_radio_flat69.sAdvertencia = "Control_advertencia45"
        Me.Control_radio_flat69.Size = New System.Drawing.Size(176, 20)
        Me.Control_radio_flat69.TabIndex = 0
        Me.Control_radio_flat69.Tag = "2"
        Me.Control_radio_flat69.Text = "No"
        '
        'radio_circuito_hidraulico_7_si
        '
        Me.radio_circuito_hidraulico_7_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_7_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_7_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_7_si.Checked = True
        Me.radio_circuito_hidraulico_7_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_7_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_7_si.Location = New System.Drawing.Point(16, 68)
        Me.radio_circuito_hidraulico_7_si.Name = "radio_circuito_hidraulico_7_si"
        Me.radio_circuito_hidraulico_7_si.Size = New System.Drawing.Size(176, 20)
        Me.radio_circuito_hidraulico_7_si.TabIndex = 1
        Me.radio_circuito_hidraulico_7_si.TabStop = True
        Me.radio_circuito_hidraulico_7_si.Tag = "1"
        Me.radio_circuito_hidraulico_7_si.Text = "Si"
        '
        'Label528
        '
        Me.Label528.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label528.Location = New System.Drawing.Point(4, 4)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(392, 68)
        Me.Label528.TabIndex = 51
        Me.Label528.Text = "¿El aislamiento no dejará zonas visibles de tuberías o accesorios, quedando únicam" & _
    "ente al exterior los elementos que sean necesarios para el buen funcionamiento y" & _
    " operación de los componentes?"
        '
        'TransPanel41
        '
        Me.TransPanel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel41.Controls.Add(Me.Control_advertencia44)
        Me.TransPanel41.Controls.Add(Me.Control_radio_flat59)
        Me.TransPanel41.Controls.Add(Me.radio_circuito_hidraulico_6_si)
        Me.TransPanel41.Controls.Add(Me.Label521)
        Me.TransPanel41.DATO10 = Nothing
        Me.TransPanel41.DATO11 = Nothing
        Me.TransPanel41.DATO11a = Nothing
        Me.TransPanel41.DATO12 = Nothing
        Me.TransPanel41.DATO3 = Nothing
        Me.TransPanel41.DATO8 = Nothing
        Me.TransPanel41.DATO9 = Nothing
        Me.TransPanel41.Location = New System.Drawing.Point(12, 128)
        Me.TransPanel41.Name = "TransPanel41"
        Me.TransPanel41.Size = New System.Drawing.Size(408, 128)
        Me.TransPanel41.TabIndex = 166
        '
        'Control_advertencia44
        '
        Me.Control_advertencia44.BackColor = System.Drawing.Color.White
        Me.Control_advertencia44.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia44.Location = New System.Drawing.Point(368, 100)
        Me.Control_advertencia44.mensaxe = "Debe asegurarse esa protección. (apartado 3.3.5.2.3 - HE4)"
        Me.Control_advertencia44.Name = "Control_advertencia44"
        Me.Control_advertencia44.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia44.TabIndex = 168
        Me.Control_advertencia44.Visible = False
        '
        'Control_radio_flat59
        '
        Me.Control_radio_flat59.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat59.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat59.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat59.Location = New System.Drawing.Point(16, 104)
        Me.Control_radio_flat59.Name = "Control_radio_flat59"
        Me.Control_radio_flat59.sAdvertencia = "Control_advertencia44"
        Me.Control_radio_flat59.Size = New System.Drawing.Size(180, 20)
        Me.Control_radio_flat59.TabIndex = 0
        Me.Control_radio_flat59.Tag = "2"
        Me.Control_radio_flat59.Text = "No"
        '
        'radio_circuito_hidraulico_6_si
        '
        Me.radio_circuito_hidraulico_6_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_6_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_6_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_6_si.Checked = True
        Me.radio_circuito_hidraulico_6_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_6_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_6_si.Location = New System.Drawing.Point(16, 84)
        Me.radio_circuito_hidraulico_6_si.Name = "radio_circuito_hidraulico_6_si"
        Me.radio_circuito_hidraulico_6_si.Size = New System.Drawing.Size(180, 20)
        Me.radio_circuito_hidraulico_6_si.sPanel = "TransPanel47"
        Me.radio_circuito_hidraulico_6_si.TabIndex = 1
        Me.radio_circuito_hidraulico_6_si.TabStop = True
        Me.radio_circuito_hidraulico_6_si.Tag = "1"
        Me.radio_circuito_hidraulico_6_si.Text = "Si"
        '
        'Label521
        '
        Me.Label521.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label521.Location = New System.Drawing.Point(4, 4)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(392, 80)
        Me.Label521.TabIndex = 51
        Me.Label521.Text = "¿El aislamiento de las tuberías de intemperie deberá llevar una protección extern" & _
    "a que asegure la durabilidad ante las acciones climatológicas?(Se admiten revest" & _
    "imientos con pinturas asfálticas, poliésteres reforzados con fibra de vidrio o p" & _
    "inturas acrílicas.)"
        '
        'TransPanel42
        '
        Me.TransPanel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel42.Controls.Add(Me.Control_advertencia43)
        Me.TransPanel42.Controls.Add(Me.Control_radio_flat61)
        Me.TransPanel42.Controls.Add(Me.radio_circuito_hidraulico_5_si)
        Me.TransPanel42.Controls.Add(Me.Label522)
        Me.TransPanel42.DATO10 = Nothing
        Me.TransPanel42.DATO11 = Nothing
        Me.TransPanel42.DATO11a = Nothing
        Me.TransPanel42.DATO12 = Nothing
        Me.TransPanel42.DATO3 = Nothing
        Me.TransPanel42.DATO8 = Nothing
        Me.TransPanel42.DATO9 = Nothing
        Me.TransPanel42.Location = New System.Drawing.Point(12, 20)
        Me.TransPanel42.Name = "TransPanel42"
        Me.TransPanel42.Size = New System.Drawing.Size(408, 96)
        Me.TransPanel42.TabIndex = 165
        '
        'Control_advertencia43
        '
        Me.Control_advertencia43.BackColor = System.Drawing.Color.White
        Me.Control_advertencia43.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia43.Location = New System.Drawing.Point(368, 68)
        Me.Control_advertencia43.mensaxe = "Para evitar pérdidas térmicas deben cumplirse esta condición. (apartado 3.3.5.2.2" & _
    "- HE4)"
        Me.Control_advertencia43.Name = "Control_advertencia43"
        Me.Control_advertencia43.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia43.TabIndex = 167
        Me.Control_advertencia43.Visible = False
        '
        'Control_radio_flat61
        '
        Me.Control_radio_flat61.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat61.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat61.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat61.Location = New System.Drawing.Point(16, 76)
        Me.Control_radio_flat61.Name = "Control_radio_flat61"
        Me.Control_radio_flat61.sAdvertencia = "Control_advertencia43"
        Me.Control_radio_flat61.Size = New System.Drawing.Size(168, 20)
        Me.Control_radio_flat61.TabIndex = 0
        Me.Control_radio_flat61.Tag = "2"
        Me.Control_radio_flat61.Text = "No"
        '
        'radio_circuito_hidraulico_5_si
        '
        Me.radio_circuito_hidraulico_5_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_5_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_5_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_5_si.Checked = True
        Me.radio_circuito_hidraulico_5_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_5_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_5_si.Location = New System.Drawing.Point(16, 52)
        Me.radio_circuito_hidraulico_5_si.Name = "radio_circuito_hidraulico_5_si"
        Me.radio_circuito_hidraulico_5_si.Size = New System.Drawing.Size(168, 20)
        Me.radio_circuito_hidraulico_5_si.TabIndex = 1
        Me.radio_circuito_hidraulico_5_si.TabStop = True
        Me.radio_circuito_hidraulico_5_si.Tag = "1"
        Me.radio_circuito_hidraulico_5_si.Text = "Si"
        '
        'Label522
        '
        Me.Label522.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label522.Location = New System.Drawing.Point(4, 4)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(396, 48)
        Me.Label522.TabIndex = 51
        Me.Label522.Text = "¿Los tramos horizontales tienen siempre una pendiente mínima del 1% en el sentido" & _
    " de la circulación?"
        '
        'TransPanel47
        '
        Me.TransPanel47.Alto_fijo = 128
        Me.TransPanel47.Ancho_fijo = 340
        Me.TransPanel47.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel47.Controls.Add(Me.ck_circuito_hidraulico_proteccion_pinturas)
        Me.TransPanel47.Controls.Add(Me.ck_circuito_hidraulico_proteccion_poliesters)
        Me.TransPanel47.Controls.Add(Me.ck_circuito_hidraulico_proteccion_revestimientos)
        Me.TransPanel47.Controls.Add(Me.Label524)
        Me.TransPanel47.DATO10 = Nothing
        Me.TransPanel47.DATO11 = Nothing
        Me.TransPanel47.DATO11a = Nothing
        Me.TransPanel47.DATO12 = Nothing
        Me.TransPanel47.DATO3 = Nothing
        Me.TransPanel47.DATO8 = Nothing
        Me.TransPanel47.DATO9 = Nothing
        Me.TransPanel47.Location = New System.Drawing.Point(432, 128)
        Me.TransPanel47.Name = "TransPanel47"
        Me.TransPanel47.Size = New System.Drawing.Size(340, 128)
        Me.TransPanel47.TabIndex = 167
        '
        'ck_circuito_hidraulico_proteccion_pinturas
        '
        Me.ck_circuito_hidraulico_proteccion_pinturas.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_circuito_hidraulico_proteccion_pinturas.Location = New System.Drawing.Point(8, 72)
        Me.ck_circuito_hidraulico_proteccion_pinturas.Name = "ck_circuito_hidraulico_proteccion_pinturas"
        Me.ck_circuito_hidraulico_proteccion_pinturas.Size = New System.Drawing.Size(352, 24)
        Me.ck_circuito_hidraulico_proteccion_pinturas.TabIndex = 54
        Me.ck_circuito_hidraulico_proteccion_pinturas.Text = "Pinturas acrílicas"
        '
        'ck_circuito_hidraulico_proteccion_poliesters
        '
        Me.ck_circuito_hidraulico_proteccion_poliesters.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_circuito_hidraulico_proteccion_poliesters.Location = New System.Drawing.Point(8, 48)
        Me.ck_circuito_hidraulico_proteccion_poliesters.Name = "ck_circuito_hidraulico_proteccion_poliesters"
        Me.ck_circuito_hidraulico_proteccion_poliesters.Size = New System.Drawing.Size(352, 24)
        Me.ck_circuito_hidraulico_proteccion_poliesters.TabIndex = 53
        Me.ck_circuito_hidraulico_proteccion_poliesters.Text = "Poliésteres reforzados con fibra de vidrio"
        '
        'ck_circuito_hidraulico_proteccion_revestimientos
        '
        Me.ck_circuito_hidraulico_proteccion_revestimientos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_circuito_hidraulico_proteccion_revestimientos.Location = New System.Drawing.Point(8, 24)
        Me.ck_circuito_hidraulico_proteccion_revestimientos.Name = "ck_circuito_hidraulico_proteccion_revestimientos"
        Me.ck_circuito_hidraulico_proteccion_revestimientos.Size = New System.Drawing.Size(352, 24)
        Me.ck_circuito_hidraulico_proteccion_revestimientos.TabIndex = 52
        Me.ck_circuito_hidraulico_proteccion_revestimientos.Text = "Revestimientos con pinturas asfálticas"
        '
        'Label524
        '
        Me.Label524.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label524.Location = New System.Drawing.Point(0, 0)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(368, 24)
        Me.Label524.TabIndex = 51
        Me.Label524.Text = "¿Qué protección se utilizará? "
        '
        'Label523
        '
        Me.Label523.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label523.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.Location = New System.Drawing.Point(13, 16)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(780, 28)
        Me.Label523.TabIndex = 181
        Me.Label523.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Circuito hi" & _
    "dráulico (cont.)"
        Me.Label523.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion4_22
        '
        Me.pnl_HE_Seccion4_22.Controls.Add(Me.Groupb39)
        Me.pnl_HE_Seccion4_22.Controls.Add(Me.Label525)
        Me.pnl_HE_Seccion4_22.Controls.Add(Me.Groupb38)
        Me.pnl_HE_Seccion4_22.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_22.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_22.Name = "pnl_HE_Seccion4_22"
        Me.pnl_HE_Seccion4_22.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_22.TabIndex = 486
        Me.pnl_HE_Seccion4_22.Visible = False
        '
        'Groupb39
        '
        Me.Groupb39.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb39.Controls.Add(Me.TransPanel102)
        Me.Groupb39.Controls.Add(Me.TransPanel103)
        Me.Groupb39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb39.Location = New System.Drawing.Point(16, 248)
        Me.Groupb39.Name = "Groupb39"
        Me.Groupb39.Size = New System.Drawing.Size(782, 232)
        Me.Groupb39.TabIndex = 180
        Me.Groupb39.TabStop = False
        Me.Groupb39.Text = "Tuberias"
        '
        'TransPanel102
        '
        Me.TransPanel102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel102.Controls.Add(Me.Control_advertencia42)
        Me.TransPanel102.Controls.Add(Me.Control_radio_flat169)
        Me.TransPanel102.Controls.Add(Me.radio_circuito_hidraulico_4_si)
        Me.TransPanel102.Controls.Add(Me.Label598)
        Me.TransPanel102.DATO10 = Nothing
        Me.TransPanel102.DATO11 = Nothing
        Me.TransPanel102.DATO11a = Nothing
        Me.TransPanel102.DATO12 = Nothing
        Me.TransPanel102.DATO3 = Nothing
        Me.TransPanel102.DATO8 = Nothing
        Me.TransPanel102.DATO9 = Nothing
        Me.TransPanel102.Location = New System.Drawing.Point(12, 120)
        Me.TransPanel102.Name = "TransPanel102"
        Me.TransPanel102.Size = New System.Drawing.Size(408, 100)
        Me.TransPanel102.TabIndex = 166
        '
        'Control_advertencia42
        '
        Me.Control_advertencia42.BackColor = System.Drawing.Color.White
        Me.Control_advertencia42.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia42.Location = New System.Drawing.Point(368, 72)
        Me.Control_advertencia42.mensaxe = "Para evitar pérdidas térmicas deben cumplirse estas condiciones. (apartado 3.3.5." & _
    "2.2- HE4)"
        Me.Control_advertencia42.Name = "Control_advertencia42"
        Me.Control_advertencia42.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia42.TabIndex = 166
        Me.Control_advertencia42.Visible = False
        '
        'Control_radio_flat169
        '
        Me.Control_radio_flat169.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat169.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat169.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat169.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat169.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat169.Location = New System.Drawing.Point(8, 76)
        Me.Control_radio_flat169.Name = "Control_radio_flat169"
        Me.Control_radio_flat169.sAdvertencia = "Control_advertencia42"
        Me.Control_radio_flat169.Size = New System.Drawing.Size(216, 20)
        Me.Control_radio_flat169.TabIndex = 0
        Me.Control_radio_flat169.Tag = "2"
        Me.Control_radio_flat169.Text = "No"
        '
        'radio_circuito_hidraulico_4_si
        '
        Me.radio_circuito_hidraulico_4_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_4_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_4_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_4_si.Checked = True
        Me.radio_circuito_hidraulico_4_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_4_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_4_si.Location = New System.Drawing.Point(8, 56)
        Me.radio_circuito_hidraulico_4_si.Name = "radio_circuito_hidraulico_4_si"
        Me.radio_circuito_hidraulico_4_si.Size = New System.Drawing.Size(216, 20)
        Me.radio_circuito_hidraulico_4_si.TabIndex = 1
        Me.radio_circuito_hidraulico_4_si.TabStop = True
        Me.radio_circuito_hidraulico_4_si.Tag = "1"
        Me.radio_circuito_hidraulico_4_si.Text = "Si"
        '
        'Label598
        '
        Me.Label598.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label598.Location = New System.Drawing.Point(4, 4)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(392, 48)
        Me.Label598.TabIndex = 51
        Me.Label598.Text = "¿La longitud de tuberías del sistema es  tan corta como sea posible y evita al má" & _
    "ximo los codos y pérdidas de carga en general.?"
        '
        'TransPanel103
        '
        Me.TransPanel103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel103.Controls.Add(Me.Control_advertencia41)
        Me.TransPanel103.Controls.Add(Me.Control_radio_flat171)
        Me.TransPanel103.Controls.Add(Me.radio_circuito_hidraulico_3_si)
        Me.TransPanel103.Controls.Add(Me.Label599)
        Me.TransPanel103.DATO10 = Nothing
        Me.TransPanel103.DATO11 = Nothing
        Me.TransPanel103.DATO11a = Nothing
        Me.TransPanel103.DATO12 = Nothing
        Me.TransPanel103.DATO3 = Nothing
        Me.TransPanel103.DATO8 = Nothing
        Me.TransPanel103.DATO9 = Nothing
        Me.TransPanel103.Location = New System.Drawing.Point(12, 20)
        Me.TransPanel103.Name = "TransPanel103"
        Me.TransPanel103.Size = New System.Drawing.Size(408, 96)
        Me.TransPanel103.TabIndex = 165
        '
        'Control_advertencia41
        '
        Me.Control_advertencia41.BackColor = System.Drawing.Color.White
        Me.Control_advertencia41.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia41.Location = New System.Drawing.Point(368, 68)
        Me.Control_advertencia41.mensaxe = "El sistema de tuberías y sus materiales deben ser tales que no exista posibilidad" & _
    " de formación de obturaciones o depósitos de cal para las condiciones de trabajo" & _
    ". (apartado 3.3.5.2.1- HE4)"
        Me.Control_advertencia41.Name = "Control_advertencia41"
        Me.Control_advertencia41.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia41.TabIndex = 165
        Me.Control_advertencia41.Visible = False
        '
        'Control_radio_flat171
        '
        Me.Control_radio_flat171.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat171.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat171.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat171.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat171.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat171.Location = New System.Drawing.Point(8, 72)
        Me.Control_radio_flat171.Name = "Control_radio_flat171"
        Me.Control_radio_flat171.sAdvertencia = "Control_advertencia41"
        Me.Control_radio_flat171.Size = New System.Drawing.Size(204, 20)
        Me.Control_radio_flat171.TabIndex = 0
        Me.Control_radio_flat171.Tag = "2"
        Me.Control_radio_flat171.Text = "No"
        '
        'radio_circuito_hidraulico_3_si
        '
        Me.radio_circuito_hidraulico_3_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_3_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_3_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_3_si.Checked = True
        Me.radio_circuito_hidraulico_3_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_3_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_3_si.Location = New System.Drawing.Point(8, 52)
        Me.radio_circuito_hidraulico_3_si.Name = "radio_circuito_hidraulico_3_si"
        Me.radio_circuito_hidraulico_3_si.Size = New System.Drawing.Size(204, 20)
        Me.radio_circuito_hidraulico_3_si.TabIndex = 1
        Me.radio_circuito_hidraulico_3_si.TabStop = True
        Me.radio_circuito_hidraulico_3_si.Tag = "1"
        Me.radio_circuito_hidraulico_3_si.Text = "Si"
        '
        'Label599
        '
        Me.Label599.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label599.Location = New System.Drawing.Point(4, 4)
        Me.Label599.Name = "Label599"
        Me.Label599.Size = New System.Drawing.Size(396, 48)
        Me.Label599.TabIndex = 51
        Me.Label599.Text = "¿El sistema de tuberías y sus materiales evita la posibilidad de formación de obt" & _
    "uraciones o depósitos de cal para las condiciones de trabajo?"
        '
        'Label525
        '
        Me.Label525.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label525.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label525.Location = New System.Drawing.Point(16, 16)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(780, 28)
        Me.Label525.TabIndex = 179
        Me.Label525.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Circuito hi" & _
    "dráulico"
        Me.Label525.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb38
        '
        Me.Groupb38.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb38.Controls.Add(Me.TransPanel48)
        Me.Groupb38.Controls.Add(Me.TransPanel98)
        Me.Groupb38.Controls.Add(Me.TransPanel99)
        Me.Groupb38.Controls.Add(Me.TransPanel45)
        Me.Groupb38.Controls.Add(Me.TransPanel46)
        Me.Groupb38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb38.Location = New System.Drawing.Point(16, 48)
        Me.Groupb38.Name = "Groupb38"
        Me.Groupb38.Size = New System.Drawing.Size(782, 200)
        Me.Groupb38.TabIndex = 178
        Me.Groupb38.TabStop = False
        Me.Groupb38.Text = "Generalidades"
        '
        'TransPanel48
        '
        Me.TransPanel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel48.Controls.Add(Me.radio_circuito_hidraulico_valores_caracteristicos)
        Me.TransPanel48.Controls.Add(Me.radio_circuito_hidraulico_especificaciones_fabricantes)
        Me.TransPanel48.Controls.Add(Me.Label530)
        Me.TransPanel48.DATO10 = Nothing
        Me.TransPanel48.DATO11 = Nothing
        Me.TransPanel48.DATO11a = Nothing
        Me.TransPanel48.DATO12 = Nothing
        Me.TransPanel48.DATO3 = Nothing
        Me.TransPanel48.DATO8 = Nothing
        Me.TransPanel48.DATO9 = Nothing
        Me.TransPanel48.Location = New System.Drawing.Point(12, 116)
        Me.TransPanel48.Name = "TransPanel48"
        Me.TransPanel48.Size = New System.Drawing.Size(408, 72)
        Me.TransPanel48.TabIndex = 166
        '
        'radio_circuito_hidraulico_valores_caracteristicos
        '
        Me.radio_circuito_hidraulico_valores_caracteristicos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_valores_caracteristicos.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_valores_caracteristicos.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_valores_caracteristicos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_valores_caracteristicos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_valores_caracteristicos.Location = New System.Drawing.Point(8, 48)
        Me.radio_circuito_hidraulico_valores_caracteristicos.Name = "radio_circuito_hidraulico_valores_caracteristicos"
        Me.radio_circuito_hidraulico_valores_caracteristicos.Size = New System.Drawing.Size(236, 20)
        Me.radio_circuito_hidraulico_valores_caracteristicos.sPanel = "TransPanel45"
        Me.radio_circuito_hidraulico_valores_caracteristicos.TabIndex = 0
        Me.radio_circuito_hidraulico_valores_caracteristicos.Tag = "2"
        Me.radio_circuito_hidraulico_valores_caracteristicos.Text = "Valores característicos."
        '
        'radio_circuito_hidraulico_especificaciones_fabricantes
        '
        Me.radio_circuito_hidraulico_especificaciones_fabricantes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_especificaciones_fabricantes.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_especificaciones_fabricantes.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_especificaciones_fabricantes.Checked = True
        Me.radio_circuito_hidraulico_especificaciones_fabricantes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_especificaciones_fabricantes.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_especificaciones_fabricantes.Location = New System.Drawing.Point(8, 28)
        Me.radio_circuito_hidraulico_especificaciones_fabricantes.Name = "radio_circuito_hidraulico_especificaciones_fabricantes"
        Me.radio_circuito_hidraulico_especificaciones_fabricantes.Size = New System.Drawing.Size(236, 20)
        Me.radio_circuito_hidraulico_especificaciones_fabricantes.sPanel = "TransPanel99"
        Me.radio_circuito_hidraulico_especificaciones_fabricantes.TabIndex = 1
        Me.radio_circuito_hidraulico_especificaciones_fabricantes.TabStop = True
        Me.radio_circuito_hidraulico_especificaciones_fabricantes.Tag = "1"
        Me.radio_circuito_hidraulico_especificaciones_fabricantes.Text = "Especificaciones del fabricante."
        '
        'Label530
        '
        Me.Label530.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label530.Location = New System.Drawing.Point(4, 4)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(368, 20)
        Me.Label530.TabIndex = 51
        Me.Label530.Text = "¿Como se determina el caudal de la instalación?"
        '
        'TransPanel98
        '
        Me.TransPanel98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel98.Controls.Add(Me.radio_circuito_hidraulico_1_no)
End Sub

End Class
