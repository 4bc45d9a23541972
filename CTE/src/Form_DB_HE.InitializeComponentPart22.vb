Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'TransPanel98
        '
        Me.TransPanel98.Controls.Add(Me.radio_circuito_hidraulico_1_si)
        Me.TransPanel98.Controls.Add(Me.Label531)
        Me.TransPanel98.DATO10 = Nothing
        Me.TransPanel98.DATO11 = Nothing
        Me.TransPanel98.DATO11a = Nothing
        Me.TransPanel98.DATO12 = Nothing
        Me.TransPanel98.DATO3 = Nothing
        Me.TransPanel98.DATO8 = Nothing
        Me.TransPanel98.DATO9 = Nothing
        Me.TransPanel98.Location = New System.Drawing.Point(12, 20)
        Me.TransPanel98.Name = "TransPanel98"
        Me.TransPanel98.Size = New System.Drawing.Size(408, 88)
        Me.TransPanel98.TabIndex = 165
        '
        'radio_circuito_hidraulico_1_no
        '
        Me.radio_circuito_hidraulico_1_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_1_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_1_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_1_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_1_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_1_no.Location = New System.Drawing.Point(8, 60)
        Me.radio_circuito_hidraulico_1_no.Name = "radio_circuito_hidraulico_1_no"
        Me.radio_circuito_hidraulico_1_no.Size = New System.Drawing.Size(188, 20)
        Me.radio_circuito_hidraulico_1_no.sPanel = "TransPanel46"
        Me.radio_circuito_hidraulico_1_no.TabIndex = 0
        Me.radio_circuito_hidraulico_1_no.Tag = "2"
        Me.radio_circuito_hidraulico_1_no.Text = "No"
        '
        'radio_circuito_hidraulico_1_si
        '
        Me.radio_circuito_hidraulico_1_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_1_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_1_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_1_si.Checked = True
        Me.radio_circuito_hidraulico_1_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_1_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_1_si.Location = New System.Drawing.Point(8, 36)
        Me.radio_circuito_hidraulico_1_si.Name = "radio_circuito_hidraulico_1_si"
        Me.radio_circuito_hidraulico_1_si.Size = New System.Drawing.Size(188, 20)
        Me.radio_circuito_hidraulico_1_si.TabIndex = 1
        Me.radio_circuito_hidraulico_1_si.TabStop = True
        Me.radio_circuito_hidraulico_1_si.Tag = "1"
        Me.radio_circuito_hidraulico_1_si.Text = "Si"
        '
        'Label531
        '
        Me.Label531.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label531.Location = New System.Drawing.Point(4, 4)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(396, 32)
        Me.Label531.TabIndex = 51
        Me.Label531.Text = "¿Se ha concebido un circuito hidráulico de por sí equilibrado?"
        '
        'TransPanel99
        '
        Me.TransPanel99.Alto_fijo = 72
        Me.TransPanel99.Ancho_fijo = 340
        Me.TransPanel99.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel99.Controls.Add(Me.tb_caudal_fluido_portador_fabricante)
        Me.TransPanel99.Controls.Add(Me.Label595)
        Me.TransPanel99.DATO10 = Nothing
        Me.TransPanel99.DATO11 = Nothing
        Me.TransPanel99.DATO11a = Nothing
        Me.TransPanel99.DATO12 = Nothing
        Me.TransPanel99.DATO3 = Nothing
        Me.TransPanel99.DATO8 = Nothing
        Me.TransPanel99.DATO9 = Nothing
        Me.TransPanel99.Location = New System.Drawing.Point(428, 116)
        Me.TransPanel99.Name = "TransPanel99"
        Me.TransPanel99.Size = New System.Drawing.Size(340, 72)
        Me.TransPanel99.TabIndex = 172
        '
        'tb_caudal_fluido_portador_fabricante
        '
        Me.tb_caudal_fluido_portador_fabricante.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_caudal_fluido_portador_fabricante.Location = New System.Drawing.Point(8, 40)
        Me.tb_caudal_fluido_portador_fabricante.Name = "tb_caudal_fluido_portador_fabricante"
        Me.tb_caudal_fluido_portador_fabricante.TabIndex = 52
        Me.tb_caudal_fluido_portador_fabricante.Text = "0"
        Me.tb_caudal_fluido_portador_fabricante.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label595
        '
        Me.Label595.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label595.Location = New System.Drawing.Point(0, 0)
        Me.Label595.Name = "Label595"
        Me.Label595.Size = New System.Drawing.Size(392, 32)
        Me.Label595.TabIndex = 51
        Me.Label595.Text = "¿Cuál es el caudal del fluido portador que especifica el fabricante?"
        '
        'TransPanel45
        '
        Me.TransPanel45.Alto_fijo = 72
        Me.TransPanel45.Ancho_fijo = 344
        Me.TransPanel45.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel45.Controls.Add(Me.Control_informacion_circuito_hidraulico_caudal)
        Me.TransPanel45.Controls.Add(Me.tb_caudal_fluido_portador_valores_especificos)
        Me.TransPanel45.Controls.Add(Me.Label526)
        Me.TransPanel45.DATO10 = Nothing
        Me.TransPanel45.DATO11 = Nothing
        Me.TransPanel45.DATO11a = Nothing
        Me.TransPanel45.DATO12 = Nothing
        Me.TransPanel45.DATO3 = Nothing
        Me.TransPanel45.DATO8 = Nothing
        Me.TransPanel45.DATO9 = Nothing
        Me.TransPanel45.Location = New System.Drawing.Point(428, 116)
        Me.TransPanel45.Name = "TransPanel45"
        Me.TransPanel45.Size = New System.Drawing.Size(344, 72)
        Me.TransPanel45.TabIndex = 173
        '
        'Control_informacion_circuito_hidraulico_caudal
        '
        Me.Control_informacion_circuito_hidraulico_caudal.BackColor = System.Drawing.Color.White
        Me.Control_informacion_circuito_hidraulico_caudal.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_circuito_hidraulico_caudal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_circuito_hidraulico_caudal.Location = New System.Drawing.Point(304, 36)
        Me.Control_informacion_circuito_hidraulico_caudal.Name = "Control_informacion_circuito_hidraulico_caudal"
        Me.Control_informacion_circuito_hidraulico_caudal.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_circuito_hidraulico_caudal.TabIndex = 141
        '
        'tb_caudal_fluido_portador_valores_especificos
        '
        Me.tb_caudal_fluido_portador_valores_especificos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_caudal_fluido_portador_valores_especificos.Location = New System.Drawing.Point(8, 40)
        Me.tb_caudal_fluido_portador_valores_especificos.Name = "tb_caudal_fluido_portador_valores_especificos"
        Me.tb_caudal_fluido_portador_valores_especificos.TabIndex = 54
        Me.tb_caudal_fluido_portador_valores_especificos.Text = "0"
        Me.tb_caudal_fluido_portador_valores_especificos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label526
        '
        Me.Label526.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label526.Location = New System.Drawing.Point(0, 0)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(304, 32)
        Me.Label526.TabIndex = 53
        Me.Label526.Text = "¿Cuál es el caudal del fluido portador?"
        '
        'TransPanel46
        '
        Me.TransPanel46.Alto_fijo = 88
        Me.TransPanel46.Ancho_fijo = 344
        Me.TransPanel46.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel46.Controls.Add(Me.Control_advertencia40)
        Me.TransPanel46.Controls.Add(Me.Control_radio_flat67)
        Me.TransPanel46.Controls.Add(Me.radio_circuito_hidraulico_2_si)
        Me.TransPanel46.Controls.Add(Me.Label527)
        Me.TransPanel46.DATO10 = Nothing
        Me.TransPanel46.DATO11 = Nothing
        Me.TransPanel46.DATO11a = Nothing
        Me.TransPanel46.DATO12 = Nothing
        Me.TransPanel46.DATO3 = Nothing
        Me.TransPanel46.DATO8 = Nothing
        Me.TransPanel46.DATO9 = Nothing
        Me.TransPanel46.Location = New System.Drawing.Point(428, 20)
        Me.TransPanel46.Name = "TransPanel46"
        Me.TransPanel46.Size = New System.Drawing.Size(344, 88)
        Me.TransPanel46.TabIndex = 170
        '
        'Control_advertencia40
        '
        Me.Control_advertencia40.BackColor = System.Drawing.Color.White
        Me.Control_advertencia40.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia40.Location = New System.Drawing.Point(308, 56)
        Me.Control_advertencia40.mensaxe = "El circuito hidráulico no está de por sí equilibrado y se debe controlar con vál" & _
            "vulas de equilibrado. (apartado 3.3.5.1.1- HE4)"
        Me.Control_advertencia40.Name = "Control_advertencia40"
        Me.Control_advertencia40.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia40.TabIndex = 164
        Me.Control_advertencia40.Visible = False
        '
        'Control_radio_flat67
        '
        Me.Control_radio_flat67.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat67.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat67.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat67.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat67.Location = New System.Drawing.Point(8, 60)
        Me.Control_radio_flat67.Name = "Control_radio_flat67"
        Me.Control_radio_flat67.sAdvertencia = "Control_advertencia40"
        Me.Control_radio_flat67.Size = New System.Drawing.Size(172, 20)
        Me.Control_radio_flat67.TabIndex = 52
        Me.Control_radio_flat67.Tag = "2"
        Me.Control_radio_flat67.Text = "No"
        '
        'radio_circuito_hidraulico_2_si
        '
        Me.radio_circuito_hidraulico_2_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_2_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_2_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_2_si.Checked = True
        Me.radio_circuito_hidraulico_2_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_2_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_2_si.Location = New System.Drawing.Point(8, 36)
        Me.radio_circuito_hidraulico_2_si.Name = "radio_circuito_hidraulico_2_si"
        Me.radio_circuito_hidraulico_2_si.Size = New System.Drawing.Size(172, 20)
        Me.radio_circuito_hidraulico_2_si.TabIndex = 53
        Me.radio_circuito_hidraulico_2_si.TabStop = True
        Me.radio_circuito_hidraulico_2_si.Tag = "1"
        Me.radio_circuito_hidraulico_2_si.Text = "Si"
        '
        'Label527
        '
        Me.Label527.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label527.Location = New System.Drawing.Point(4, 4)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(332, 24)
        Me.Label527.TabIndex = 51
        Me.Label527.Text = "¿Se controla el flujo con válvulas de equilibrado?"
        '
        'pnl_HE_Seccion4_21
        '
        Me.pnl_HE_Seccion4_21.Controls.Add(Me.Label529)
        Me.pnl_HE_Seccion4_21.Controls.Add(Me.Groupb37)
        Me.pnl_HE_Seccion4_21.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_21.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_21.Name = "pnl_HE_Seccion4_21"
        Me.pnl_HE_Seccion4_21.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_21.TabIndex = 487
        Me.pnl_HE_Seccion4_21.Visible = False
        '
        'Label529
        '
        Me.Label529.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label529.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.Location = New System.Drawing.Point(13, 12)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(780, 28)
        Me.Label529.TabIndex = 177
        Me.Label529.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Sistema de i" & _
            "ntercambio"
        Me.Label529.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb37
        '
        Me.Groupb37.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb37.Controls.Add(Me.Groupb186)
        Me.Groupb37.Controls.Add(Me.Groupb188)
        Me.Groupb37.Controls.Add(Me.Groupb189)
        Me.Groupb37.Controls.Add(Me.TransPanel97)
        Me.Groupb37.Controls.Add(Me.TransPanel96)
        Me.Groupb37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb37.Location = New System.Drawing.Point(13, 40)
        Me.Groupb37.Name = "Groupb37"
        Me.Groupb37.Size = New System.Drawing.Size(782, 380)
        Me.Groupb37.TabIndex = 176
        Me.Groupb37.TabStop = False
        Me.Groupb37.Text = "Sistema de intercambio"
        '
        'Groupb186
        '
        Me.Groupb186.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb186.Controls.Add(Me.Control_informacion_sistema_intercambio_potencia)
        Me.Groupb186.Controls.Add(Me.radio_sistema_intercambiador_incorporado)
        Me.Groupb186.Controls.Add(Me.radio_sistema_intercambiador_independiente)
        Me.Groupb186.Controls.Add(Me.Label592)
        Me.Groupb186.Location = New System.Drawing.Point(12, 24)
        Me.Groupb186.Name = "Groupb186"
        Me.Groupb186.Size = New System.Drawing.Size(404, 88)
        Me.Groupb186.TabIndex = 172
        Me.Groupb186.TabStop = False
        Me.Groupb186.Text = Nothing
        '
        'Control_informacion_sistema_intercambio_potencia
        '
        Me.Control_informacion_sistema_intercambio_potencia.BackColor = System.Drawing.Color.White
        Me.Control_informacion_sistema_intercambio_potencia.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_sistema_intercambio_potencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_sistema_intercambio_potencia.Location = New System.Drawing.Point(364, 32)
        Me.Control_informacion_sistema_intercambio_potencia.Name = "Control_informacion_sistema_intercambio_potencia"
        Me.Control_informacion_sistema_intercambio_potencia.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_sistema_intercambio_potencia.TabIndex = 140
        '
        'radio_sistema_intercambiador_incorporado
        '
        Me.radio_sistema_intercambiador_incorporado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_intercambiador_incorporado.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_intercambiador_incorporado.Checked = True
        Me.radio_sistema_intercambiador_incorporado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_intercambiador_incorporado.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_intercambiador_incorporado.Location = New System.Drawing.Point(16, 60)
        Me.radio_sistema_intercambiador_incorporado.Name = "radio_sistema_intercambiador_incorporado"
        Me.radio_sistema_intercambiador_incorporado.Size = New System.Drawing.Size(320, 20)
        Me.radio_sistema_intercambiador_incorporado.sPanel = "TransPanel97"
        Me.radio_sistema_intercambiador_incorporado.TabIndex = 0
        Me.radio_sistema_intercambiador_incorporado.TabStop = True
        Me.radio_sistema_intercambiador_incorporado.Tag = "2"
        Me.radio_sistema_intercambiador_incorporado.Text = "Intercambiador incorporado al acumulador."
        '
        'radio_sistema_intercambiador_independiente
        '
        Me.radio_sistema_intercambiador_independiente.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_intercambiador_independiente.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_intercambiador_independiente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_intercambiador_independiente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_intercambiador_independiente.Location = New System.Drawing.Point(16, 36)
        Me.radio_sistema_intercambiador_independiente.Name = "radio_sistema_intercambiador_independiente"
        Me.radio_sistema_intercambiador_independiente.Size = New System.Drawing.Size(320, 20)
        Me.radio_sistema_intercambiador_independiente.sPanel = "TransPanel96"
        Me.radio_sistema_intercambiador_independiente.TabIndex = 1
        Me.radio_sistema_intercambiador_independiente.Tag = "1"
        Me.radio_sistema_intercambiador_independiente.Text = "Intercambiador independiente"
        '
        'Label592
        '
        Me.Label592.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label592.Location = New System.Drawing.Point(4, 12)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(336, 22)
        Me.Label592.TabIndex = 51
        Me.Label592.Text = "¿Qué tipo de intercambiador se utiliza? "
        '
        'Groupb188
        '
        Me.Groupb188.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb188.Controls.Add(Me.Control_advertencia39)
        Me.Groupb188.Controls.Add(Me.radio_sistema_intercambiador_1_si)
        Me.Groupb188.Controls.Add(Me.Label591)
        Me.Groupb188.Controls.Add(Me.radio_sistema_intercambiador_1_no)
        Me.Groupb188.Location = New System.Drawing.Point(12, 108)
        Me.Groupb188.Name = "Groupb188"
        Me.Groupb188.Size = New System.Drawing.Size(404, 116)
        Me.Groupb188.TabIndex = 173
        Me.Groupb188.TabStop = False
        Me.Groupb188.Text = Nothing
        '
        'Control_advertencia39
        '
        Me.Control_advertencia39.BackColor = System.Drawing.Color.White
        Me.Control_advertencia39.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia39.Location = New System.Drawing.Point(360, 82)
        Me.Control_advertencia39.mensaxe = "Debe instalarse una válvula de cierre en cada una de esas tuberías (apartado 3.3." & _
            "4.3 - HE4)"
        Me.Control_advertencia39.Name = "Control_advertencia39"
        Me.Control_advertencia39.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia39.TabIndex = 163
        Me.Control_advertencia39.Visible = False
        '
        'radio_sistema_intercambiador_1_si
        '
        Me.radio_sistema_intercambiador_1_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_intercambiador_1_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_intercambiador_1_si.Checked = True
        Me.radio_sistema_intercambiador_1_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_intercambiador_1_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_intercambiador_1_si.Location = New System.Drawing.Point(16, 70)
        Me.radio_sistema_intercambiador_1_si.Name = "radio_sistema_intercambiador_1_si"
        Me.radio_sistema_intercambiador_1_si.Size = New System.Drawing.Size(160, 20)
        Me.radio_sistema_intercambiador_1_si.TabIndex = 1
        Me.radio_sistema_intercambiador_1_si.TabStop = True
        Me.radio_sistema_intercambiador_1_si.Tag = "1"
        Me.radio_sistema_intercambiador_1_si.Text = "Si"
        '
        'Label591
        '
        Me.Label591.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label591.Location = New System.Drawing.Point(8, 16)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(392, 52)
        Me.Label591.TabIndex = 51
        Me.Label591.Text = "¿En cada una de las tuberías de entrada y salida de agua del intercambiador de ca" & _
            "lor se instalará una válvula de cierre próxima al manguito correspondiente?"
        '
        'radio_sistema_intercambiador_1_no
        '
        Me.radio_sistema_intercambiador_1_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_intercambiador_1_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_intercambiador_1_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_intercambiador_1_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_intercambiador_1_no.Location = New System.Drawing.Point(16, 90)
        Me.radio_sistema_intercambiador_1_no.Name = "radio_sistema_intercambiador_1_no"
        Me.radio_sistema_intercambiador_1_no.sAdvertencia = "Control_advertencia39"
        Me.radio_sistema_intercambiador_1_no.Size = New System.Drawing.Size(160, 20)
        Me.radio_sistema_intercambiador_1_no.TabIndex = 0
        Me.radio_sistema_intercambiador_1_no.Tag = "2"
        Me.radio_sistema_intercambiador_1_no.Text = "No"
        '
        'Groupb189
        '
        Me.Groupb189.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb189.Controls.Add(Me.radio_sistema_intercambiador_2_no)
        Me.Groupb189.Controls.Add(Me.radio_sistema_intercambiador_2_si)
        Me.Groupb189.Controls.Add(Me.Label532)
        Me.Groupb189.Location = New System.Drawing.Point(12, 228)
        Me.Groupb189.Name = "Groupb189"
        Me.Groupb189.Size = New System.Drawing.Size(404, 96)
        Me.Groupb189.TabIndex = 174
        Me.Groupb189.TabStop = False
        Me.Groupb189.Text = Nothing
        '
        'radio_sistema_intercambiador_2_no
        '
        Me.radio_sistema_intercambiador_2_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_intercambiador_2_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_intercambiador_2_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_intercambiador_2_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_intercambiador_2_no.Location = New System.Drawing.Point(16, 68)
        Me.radio_sistema_intercambiador_2_no.Name = "radio_sistema_intercambiador_2_no"
        Me.radio_sistema_intercambiador_2_no.Size = New System.Drawing.Size(156, 20)
        Me.radio_sistema_intercambiador_2_no.TabIndex = 0
        Me.radio_sistema_intercambiador_2_no.Tag = "2"
        Me.radio_sistema_intercambiador_2_no.Text = "No"
        '
        'radio_sistema_intercambiador_2_si
        '
        Me.radio_sistema_intercambiador_2_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_intercambiador_2_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_intercambiador_2_si.Checked = True
        Me.radio_sistema_intercambiador_2_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_intercambiador_2_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_intercambiador_2_si.Location = New System.Drawing.Point(16, 48)
        Me.radio_sistema_intercambiador_2_si.Name = "radio_sistema_intercambiador_2_si"
        Me.radio_sistema_intercambiador_2_si.Size = New System.Drawing.Size(156, 20)
        Me.radio_sistema_intercambiador_2_si.TabIndex = 1
        Me.radio_sistema_intercambiador_2_si.TabStop = True
        Me.radio_sistema_intercambiador_2_si.Tag = "1"
        Me.radio_sistema_intercambiador_2_si.Text = "Si"
        '
        'Label532
        '
        Me.Label532.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label532.Location = New System.Drawing.Point(4, 12)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(388, 48)
        Me.Label532.TabIndex = 51
        Me.Label532.Text = "¿Se utiliza el circuito de consumo con un segundo intercambiador (circuito tercia" & _
            "rio).?"
        '
        'TransPanel97
        '
        Me.TransPanel97.Alto_fijo = 88
        Me.TransPanel97.Ancho_fijo = 352
        Me.TransPanel97.Controls.Add(Me.Groupb190)
        Me.TransPanel97.DATO10 = Nothing
        Me.TransPanel97.DATO11 = Nothing
        Me.TransPanel97.DATO11a = Nothing
        Me.TransPanel97.DATO12 = Nothing
        Me.TransPanel97.DATO3 = Nothing
        Me.TransPanel97.DATO8 = Nothing
        Me.TransPanel97.DATO9 = Nothing
        Me.TransPanel97.Location = New System.Drawing.Point(420, 32)
        Me.TransPanel97.Name = "TransPanel97"
        Me.TransPanel97.Size = New System.Drawing.Size(352, 88)
        Me.TransPanel97.TabIndex = 171
        '
        'Groupb190
        '
        Me.Groupb190.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb190.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb190.Controls.Add(Me.Control_advertencia38)
        Me.Groupb190.Controls.Add(Me.radio_sistema_intercambiador_incorporado_si)
        Me.Groupb190.Controls.Add(Me.Label594)
        Me.Groupb190.Controls.Add(Me.Control_radio_flat167)
        Me.Groupb190.Location = New System.Drawing.Point(0, -8)
        Me.Groupb190.Name = "Groupb190"
        Me.Groupb190.Size = New System.Drawing.Size(348, 88)
        Me.Groupb190.TabIndex = 175
        Me.Groupb190.TabStop = False
        Me.Groupb190.Text = Nothing
        '
        'Control_advertencia38
        '
        Me.Control_advertencia38.BackColor = System.Drawing.Color.White
        Me.Control_advertencia38.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia38.Location = New System.Drawing.Point(300, 58)
        Me.Control_advertencia38.mensaxe = "La relación entre la superficie útil de intercambio y la superficie total de capt" & _
            "ación no debe ser inferior a 0,15. (apartado 3.3.4.2 - HE4)"
        Me.Control_advertencia38.Name = "Control_advertencia38"
        Me.Control_advertencia38.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia38.TabIndex = 162
        Me.Control_advertencia38.Visible = False
        '
        'radio_sistema_intercambiador_incorporado_si
        '
        Me.radio_sistema_intercambiador_incorporado_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_intercambiador_incorporado_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_intercambiador_incorporado_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_intercambiador_incorporado_si.Checked = True
        Me.radio_sistema_intercambiador_incorporado_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_intercambiador_incorporado_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_intercambiador_incorporado_si.Location = New System.Drawing.Point(8, 42)
        Me.radio_sistema_intercambiador_incorporado_si.Name = "radio_sistema_intercambiador_incorporado_si"
        Me.radio_sistema_intercambiador_incorporado_si.Size = New System.Drawing.Size(176, 20)
        Me.radio_sistema_intercambiador_incorporado_si.TabIndex = 53
        Me.radio_sistema_intercambiador_incorporado_si.TabStop = True
        Me.radio_sistema_intercambiador_incorporado_si.Tag = "1"
        Me.radio_sistema_intercambiador_incorporado_si.Text = "Si"
        '
        'Label594
        '
        Me.Label594.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label594.Location = New System.Drawing.Point(4, 12)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(338, 36)
        Me.Label594.TabIndex = 51
        Me.Label594.Text = "¿La relación entre la superficie útil de intercambio y la superficie total de cap" & _
            "tación no será inferior a 0,15?"
        '
        'Control_radio_flat167
        '
        Me.Control_radio_flat167.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat167.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat167.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat167.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat167.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat167.Location = New System.Drawing.Point(8, 62)
        Me.Control_radio_flat167.Name = "Control_radio_flat167"
        Me.Control_radio_flat167.sAdvertencia = "Control_advertencia38"
        Me.Control_radio_flat167.Size = New System.Drawing.Size(176, 20)
        Me.Control_radio_flat167.TabIndex = 52
        Me.Control_radio_flat167.Tag = "2"
        Me.Control_radio_flat167.Text = "No"
        '
        'TransPanel96
        '
        Me.TransPanel96.Alto_fijo = 88
        Me.TransPanel96.Ancho_fijo = 352
        Me.TransPanel96.Controls.Add(Me.Groupb187)
        Me.TransPanel96.DATO10 = Nothing
        Me.TransPanel96.DATO11 = Nothing
        Me.TransPanel96.DATO11a = Nothing
        Me.TransPanel96.DATO12 = Nothing
        Me.TransPanel96.DATO3 = Nothing
        Me.TransPanel96.DATO8 = Nothing
        Me.TransPanel96.DATO9 = Nothing
        Me.TransPanel96.Location = New System.Drawing.Point(420, 32)
        Me.TransPanel96.Name = "TransPanel96"
        Me.TransPanel96.Size = New System.Drawing.Size(352, 88)
        Me.TransPanel96.TabIndex = 170
        '
        'Groupb187
        '
        Me.Groupb187.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb187.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb187.Controls.Add(Me.Label593)
        Me.Groupb187.Controls.Add(Me.tb_potencia_intercambiador)
        Me.Groupb187.Location = New System.Drawing.Point(4, -8)
        Me.Groupb187.Name = "Groupb187"
        Me.Groupb187.Size = New System.Drawing.Size(324, 86)
        Me.Groupb187.TabIndex = 173
        Me.Groupb187.TabStop = False
        Me.Groupb187.Text = Nothing
        '
        'Label593
        '
        Me.Label593.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label593.Location = New System.Drawing.Point(16, 16)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(296, 28)
        Me.Label593.TabIndex = 51
        Me.Label593.Text = "¿Cuál es la potencia del intercambiador (en W)?"
        '
        'tb_potencia_intercambiador
        '
        Me.tb_potencia_intercambiador.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_potencia_intercambiador.Location = New System.Drawing.Point(12, 48)
        Me.tb_potencia_intercambiador.Name = "tb_potencia_intercambiador"
        Me.tb_potencia_intercambiador.TabIndex = 52
        Me.tb_potencia_intercambiador.Text = "0"
        Me.tb_potencia_intercambiador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnl_HE_Seccion4_20
        '
        Me.pnl_HE_Seccion4_20.Controls.Add(Me.Label533)
        Me.pnl_HE_Seccion4_20.Controls.Add(Me.Groupb36)
        Me.pnl_HE_Seccion4_20.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_20.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_20.Name = "pnl_HE_Seccion4_20"
        Me.pnl_HE_Seccion4_20.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_20.TabIndex = 488
        Me.pnl_HE_Seccion4_20.Visible = False
        '
        'Label533
        '
        Me.Label533.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label533.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label533.Location = New System.Drawing.Point(13, 8)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(780, 28)
        Me.Label533.TabIndex = 175
        Me.Label533.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Sistema de a" & _
            "cumulación solar"
        Me.Label533.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb36
        '
        Me.Groupb36.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb36.Controls.Add(Me.Groupb194)
        Me.Groupb36.Controls.Add(Me.Groupb193)
        Me.Groupb36.Controls.Add(Me.Groupb192)
        Me.Groupb36.Controls.Add(Me.Groupb191)
        Me.Groupb36.Controls.Add(Me.TransPanel92)
        Me.Groupb36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb36.Location = New System.Drawing.Point(13, 40)
        Me.Groupb36.Name = "Groupb36"
        Me.Groupb36.Size = New System.Drawing.Size(782, 464)
        Me.Groupb36.TabIndex = 174
        Me.Groupb36.TabStop = False
        Me.Groupb36.Text = "Situación de las conexiones"
        '
        'Groupb194
        '
        Me.Groupb194.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb194.Controls.Add(Me.Control_informacion_acumulacion_solar_sistema_auxiliar)
        Me.Groupb194.Controls.Add(Me.radio_sistema_acumulacion_solar_17_no)
        Me.Groupb194.Controls.Add(Me.radio_sistema_acumulacion_solar_17_si)
        Me.Groupb194.Controls.Add(Me.Label534)
        Me.Groupb194.Location = New System.Drawing.Point(12, 344)
        Me.Groupb194.Name = "Groupb194"
        Me.Groupb194.Size = New System.Drawing.Size(400, 92)
        Me.Groupb194.TabIndex = 173
        Me.Groupb194.TabStop = False
        Me.Groupb194.Text = Nothing
        '
        'Control_informacion_acumulacion_solar_sistema_auxiliar
        '
        Me.Control_informacion_acumulacion_solar_sistema_auxiliar.BackColor = System.Drawing.Color.White
        Me.Control_informacion_acumulacion_solar_sistema_auxiliar.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_acumulacion_solar_sistema_auxiliar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_acumulacion_solar_sistema_auxiliar.Location = New System.Drawing.Point(356, 16)
        Me.Control_informacion_acumulacion_solar_sistema_auxiliar.Name = "Control_informacion_acumulacion_solar_sistema_auxiliar"
        Me.Control_informacion_acumulacion_solar_sistema_auxiliar.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_acumulacion_solar_sistema_auxiliar.TabIndex = 139
        '
        'radio_sistema_acumulacion_solar_17_no
        '
        Me.radio_sistema_acumulacion_solar_17_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_acumulacion_solar_17_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_17_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_17_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_17_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_17_no.Location = New System.Drawing.Point(8, 64)
        Me.radio_sistema_acumulacion_solar_17_no.Name = "radio_sistema_acumulacion_solar_17_no"
        Me.radio_sistema_acumulacion_solar_17_no.Size = New System.Drawing.Size(160, 20)
        Me.radio_sistema_acumulacion_solar_17_no.TabIndex = 0
        Me.radio_sistema_acumulacion_solar_17_no.Tag = "2"
        Me.radio_sistema_acumulacion_solar_17_no.Text = "No"
        '
        'radio_sistema_acumulacion_solar_17_si
        '
        Me.radio_sistema_acumulacion_solar_17_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_acumulacion_solar_17_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_17_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_17_si.Checked = True
        Me.radio_sistema_acumulacion_solar_17_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_17_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_17_si.Location = New System.Drawing.Point(8, 44)
        Me.radio_sistema_acumulacion_solar_17_si.Name = "radio_sistema_acumulacion_solar_17_si"
        Me.radio_sistema_acumulacion_solar_17_si.Size = New System.Drawing.Size(160, 20)
        Me.radio_sistema_acumulacion_solar_17_si.sPanel = "TransPanel92"
        Me.radio_sistema_acumulacion_solar_17_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_17_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_17_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_17_si.Text = "Si"
        '
        'Label534
        '
        Me.Label534.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label534.Location = New System.Drawing.Point(4, 12)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(352, 36)
        Me.Label534.TabIndex = 51
        Me.Label534.Text = "¿Existe conexión de un sistema de generación auxiliar en el acumulador solar? "
        '
        'Groupb193
        '
        Me.Groupb193.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb193.Controls.Add(Me.Control_advertencia36)
        Me.Groupb193.Controls.Add(Me.radio_sistema_acumulacion_solar_16_si)
        Me.Groupb193.Controls.Add(Me.Label535)
        Me.Groupb193.Controls.Add(Me.Control_radio_flat77)
        Me.Groupb193.Location = New System.Drawing.Point(12, 232)
        Me.Groupb193.Name = "Groupb193"
        Me.Groupb193.Size = New System.Drawing.Size(400, 104)
        Me.Groupb193.TabIndex = 172
        Me.Groupb193.TabStop = False
        Me.Groupb193.Text = Nothing
        '
        'Control_advertencia36
        '
        Me.Control_advertencia36.BackColor = System.Drawing.Color.White
        Me.Control_advertencia36.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia36.Location = New System.Drawing.Point(360, 72)
        Me.Control_advertencia36.mensaxe = "La conexión de los acumuladores debe permitir la desconexión individual de los mi" & _
            "smos sin interrumpir el funcionamiento de la instalación (apartado 3.3.3.2.3 - S" & _
            "E4)"
        Me.Control_advertencia36.Name = "Control_advertencia36"
        Me.Control_advertencia36.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia36.TabIndex = 160
        Me.Control_advertencia36.Visible = False
        '
        'radio_sistema_acumulacion_solar_16_si
        '
        Me.radio_sistema_acumulacion_solar_16_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_16_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_16_si.Checked = True
        Me.radio_sistema_acumulacion_solar_16_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_16_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_16_si.Location = New System.Drawing.Point(12, 56)
        Me.radio_sistema_acumulacion_solar_16_si.Name = "radio_sistema_acumulacion_solar_16_si"
        Me.radio_sistema_acumulacion_solar_16_si.Size = New System.Drawing.Size(156, 20)
        Me.radio_sistema_acumulacion_solar_16_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_16_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_16_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_16_si.Text = "Si"
        '
        'Label535
        '
        Me.Label535.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label535.Location = New System.Drawing.Point(8, 12)
        Me.Label535.Name = "Label535"
    End Sub

End Class
