Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.radio_componentes_bombas_purga_si.TabIndex = 1
        Me.radio_componentes_bombas_purga_si.TabStop = True
        Me.radio_componentes_bombas_purga_si.Tag = "1"
        Me.radio_componentes_bombas_purga_si.Text = "Si"
        '
        'TransPanel_bombas_sistema_pequeno
        '
        Me.TransPanel_bombas_sistema_pequeno.Alto_fijo = 110
        Me.TransPanel_bombas_sistema_pequeno.Ancho_fijo = 380
        Me.TransPanel_bombas_sistema_pequeno.Controls.Add(Me.Groupb109)
        Me.TransPanel_bombas_sistema_pequeno.DATO10 = Nothing
        Me.TransPanel_bombas_sistema_pequeno.DATO11 = Nothing
        Me.TransPanel_bombas_sistema_pequeno.DATO11a = Nothing
        Me.TransPanel_bombas_sistema_pequeno.DATO12 = Nothing
        Me.TransPanel_bombas_sistema_pequeno.DATO3 = Nothing
        Me.TransPanel_bombas_sistema_pequeno.DATO8 = Nothing
        Me.TransPanel_bombas_sistema_pequeno.DATO9 = Nothing
        Me.TransPanel_bombas_sistema_pequeno.Location = New System.Drawing.Point(422, 336)
        Me.TransPanel_bombas_sistema_pequeno.Name = "TransPanel_bombas_sistema_pequeno"
        Me.TransPanel_bombas_sistema_pequeno.Size = New System.Drawing.Size(380, 110)
        Me.TransPanel_bombas_sistema_pequeno.TabIndex = 141
        '
        'Groupb109
        '
        Me.Groupb109.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb109.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb109.Controls.Add(Me.Control_informacion_HE4_componentes_bombas_pequenho)
        Me.Groupb109.Controls.Add(Me.Control_advertencia88)
        Me.Groupb109.Controls.Add(Me.Label714)
        Me.Groupb109.Controls.Add(Me.radio_componentes_bombas_pequenho_potencia_no)
        Me.Groupb109.Controls.Add(Me.radio_componentes_bombas_pequenho_potencia_si)
        Me.Groupb109.Location = New System.Drawing.Point(0, -8)
        Me.Groupb109.Name = "Groupb109"
        Me.Groupb109.Size = New System.Drawing.Size(378, 110)
        Me.Groupb109.TabIndex = 135
        Me.Groupb109.TabStop = False
        Me.Groupb109.Text = Nothing
        '
        'Control_informacion_HE4_componentes_bombas_pequenho
        '
        Me.Control_informacion_HE4_componentes_bombas_pequenho.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_componentes_bombas_pequenho.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_componentes_bombas_pequenho.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_componentes_bombas_pequenho.Location = New System.Drawing.Point(346, 20)
        Me.Control_informacion_HE4_componentes_bombas_pequenho.Name = "Control_informacion_HE4_componentes_bombas_pequenho"
        Me.Control_informacion_HE4_componentes_bombas_pequenho.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_componentes_bombas_pequenho.TabIndex = 199
        '
        'Control_advertencia88
        '
        Me.Control_advertencia88.BackColor = System.Drawing.Color.White
        Me.Control_advertencia88.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia88.Location = New System.Drawing.Point(346, 68)
        Me.Control_advertencia88.mensaxe = "No debería exceder esos valores (apartado 3.4.4.1 - HE4)"
        Me.Control_advertencia88.Name = "Control_advertencia88"
        Me.Control_advertencia88.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia88.TabIndex = 197
        Me.Control_advertencia88.Visible = False
        '
        'Label714
        '
        Me.Label714.Location = New System.Drawing.Point(8, 12)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(354, 58)
        Me.Label714.TabIndex = 52
        Me.Label714.Text = "¿La potencia eléctrica parásita para la bomba excede el valor correspondiente a 5" & _
            "0 W o 2% de la mayor potencia calorífica que pueda suministrar el grupo de capta" & _
            "dores?"
        '
        'radio_componentes_bombas_pequenho_potencia_no
        '
        Me.radio_componentes_bombas_pequenho_potencia_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_bombas_pequenho_potencia_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_bombas_pequenho_potencia_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_bombas_pequenho_potencia_no.Checked = True
        Me.radio_componentes_bombas_pequenho_potencia_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_bombas_pequenho_potencia_no.Location = New System.Drawing.Point(16, 86)
        Me.radio_componentes_bombas_pequenho_potencia_no.Name = "radio_componentes_bombas_pequenho_potencia_no"
        Me.radio_componentes_bombas_pequenho_potencia_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_bombas_pequenho_potencia_no.TabIndex = 0
        Me.radio_componentes_bombas_pequenho_potencia_no.TabStop = True
        Me.radio_componentes_bombas_pequenho_potencia_no.Tag = "2"
        Me.radio_componentes_bombas_pequenho_potencia_no.Text = "No"
        '
        'radio_componentes_bombas_pequenho_potencia_si
        '
        Me.radio_componentes_bombas_pequenho_potencia_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_bombas_pequenho_potencia_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_bombas_pequenho_potencia_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_bombas_pequenho_potencia_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_bombas_pequenho_potencia_si.Location = New System.Drawing.Point(16, 70)
        Me.radio_componentes_bombas_pequenho_potencia_si.Name = "radio_componentes_bombas_pequenho_potencia_si"
        Me.radio_componentes_bombas_pequenho_potencia_si.sAdvertencia = "Control_advertencia88"
        Me.radio_componentes_bombas_pequenho_potencia_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_bombas_pequenho_potencia_si.TabIndex = 1
        Me.radio_componentes_bombas_pequenho_potencia_si.Tag = "1"
        Me.radio_componentes_bombas_pequenho_potencia_si.Text = "Si"
        '
        'TransPanel_bombas_sistema_grande
        '
        Me.TransPanel_bombas_sistema_grande.Alto_fijo = 110
        Me.TransPanel_bombas_sistema_grande.Ancho_fijo = 380
        Me.TransPanel_bombas_sistema_grande.Controls.Add(Me.Groupb110)
        Me.TransPanel_bombas_sistema_grande.DATO10 = Nothing
        Me.TransPanel_bombas_sistema_grande.DATO11 = Nothing
        Me.TransPanel_bombas_sistema_grande.DATO11a = Nothing
        Me.TransPanel_bombas_sistema_grande.DATO12 = Nothing
        Me.TransPanel_bombas_sistema_grande.DATO3 = Nothing
        Me.TransPanel_bombas_sistema_grande.DATO8 = Nothing
        Me.TransPanel_bombas_sistema_grande.DATO9 = Nothing
        Me.TransPanel_bombas_sistema_grande.Location = New System.Drawing.Point(422, 336)
        Me.TransPanel_bombas_sistema_grande.Name = "TransPanel_bombas_sistema_grande"
        Me.TransPanel_bombas_sistema_grande.Size = New System.Drawing.Size(380, 110)
        Me.TransPanel_bombas_sistema_grande.TabIndex = 142
        '
        'Groupb110
        '
        Me.Groupb110.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb110.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb110.Controls.Add(Me.Control_informacion_HE4_componentes_bombas_grande)
        Me.Groupb110.Controls.Add(Me.Control_advertencia89)
        Me.Groupb110.Controls.Add(Me.Label715)
        Me.Groupb110.Controls.Add(Me.radio_componentes_bombas_grande_potencia_no)
        Me.Groupb110.Controls.Add(Me.radio_componentes_bombas_grande_potencia_si)
        Me.Groupb110.Location = New System.Drawing.Point(0, -8)
        Me.Groupb110.Name = "Groupb110"
        Me.Groupb110.Size = New System.Drawing.Size(372, 110)
        Me.Groupb110.TabIndex = 135
        Me.Groupb110.TabStop = False
        Me.Groupb110.Text = Nothing
        '
        'Control_informacion_HE4_componentes_bombas_grande
        '
        Me.Control_informacion_HE4_componentes_bombas_grande.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_componentes_bombas_grande.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_componentes_bombas_grande.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_componentes_bombas_grande.Location = New System.Drawing.Point(340, 14)
        Me.Control_informacion_HE4_componentes_bombas_grande.Name = "Control_informacion_HE4_componentes_bombas_grande"
        Me.Control_informacion_HE4_componentes_bombas_grande.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_componentes_bombas_grande.TabIndex = 198
        '
        'Control_advertencia89
        '
        Me.Control_advertencia89.BackColor = System.Drawing.Color.White
        Me.Control_advertencia89.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia89.Location = New System.Drawing.Point(340, 78)
        Me.Control_advertencia89.mensaxe = "No debería exceder esos valores (apartado 3.4.4.1 - HE4)"
        Me.Control_advertencia89.Name = "Control_advertencia89"
        Me.Control_advertencia89.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia89.TabIndex = 197
        Me.Control_advertencia89.Visible = False
        '
        'Label715
        '
        Me.Label715.Location = New System.Drawing.Point(8, 16)
        Me.Label715.Name = "Label715"
        Me.Label715.Size = New System.Drawing.Size(354, 52)
        Me.Label715.TabIndex = 52
        Me.Label715.Text = "¿La potencia eléctrica parásita para la bomba excede el valor correspondiente al " & _
            "1 % de la mayor potencia calorífica que puede suministrar el grupo de captadores" & _
            "?"
        '
        'radio_componentes_bombas_grande_potencia_no
        '
        Me.radio_componentes_bombas_grande_potencia_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_bombas_grande_potencia_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_bombas_grande_potencia_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_bombas_grande_potencia_no.Checked = True
        Me.radio_componentes_bombas_grande_potencia_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_bombas_grande_potencia_no.Location = New System.Drawing.Point(16, 84)
        Me.radio_componentes_bombas_grande_potencia_no.Name = "radio_componentes_bombas_grande_potencia_no"
        Me.radio_componentes_bombas_grande_potencia_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_bombas_grande_potencia_no.TabIndex = 0
        Me.radio_componentes_bombas_grande_potencia_no.TabStop = True
        Me.radio_componentes_bombas_grande_potencia_no.Tag = "2"
        Me.radio_componentes_bombas_grande_potencia_no.Text = "No"
        '
        'radio_componentes_bombas_grande_potencia_si
        '
        Me.radio_componentes_bombas_grande_potencia_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_bombas_grande_potencia_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_bombas_grande_potencia_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_bombas_grande_potencia_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_bombas_grande_potencia_si.Location = New System.Drawing.Point(16, 68)
        Me.radio_componentes_bombas_grande_potencia_si.Name = "radio_componentes_bombas_grande_potencia_si"
        Me.radio_componentes_bombas_grande_potencia_si.sAdvertencia = "Control_advertencia89"
        Me.radio_componentes_bombas_grande_potencia_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_bombas_grande_potencia_si.TabIndex = 1
        Me.radio_componentes_bombas_grande_potencia_si.Tag = "1"
        Me.radio_componentes_bombas_grande_potencia_si.Text = "Si"
        '
        'pnl_HE_Seccion4_36
        '
        Me.pnl_HE_Seccion4_36.Controls.Add(Me.Groupb95)
        Me.pnl_HE_Seccion4_36.Controls.Add(Me.Label631)
        Me.pnl_HE_Seccion4_36.Controls.Add(Me.TransPanel115)
        Me.pnl_HE_Seccion4_36.Controls.Add(Me.TransPanel130)
        Me.pnl_HE_Seccion4_36.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_36.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_36.Name = "pnl_HE_Seccion4_36"
        Me.pnl_HE_Seccion4_36.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_36.TabIndex = 506
        Me.pnl_HE_Seccion4_36.Visible = False
        '
        'Groupb95
        '
        Me.Groupb95.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb95.Controls.Add(Me.Label696)
        Me.Groupb95.Controls.Add(Me.radio_componentes_intercambiador_no)
        Me.Groupb95.Controls.Add(Me.radio_componentes_intercambiador_si)
        Me.Groupb95.Location = New System.Drawing.Point(16, 42)
        Me.Groupb95.Name = "Groupb95"
        Me.Groupb95.Size = New System.Drawing.Size(368, 220)
        Me.Groupb95.TabIndex = 138
        Me.Groupb95.TabStop = False
        Me.Groupb95.Text = Nothing
        '
        'Label696
        '
        Me.Label696.Location = New System.Drawing.Point(8, 16)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(336, 32)
        Me.Label696.TabIndex = 51
        Me.Label696.Text = "¿Existe un único intercambiador entre el circuito de captadores y el acumulador?"
        '
        'radio_componentes_intercambiador_no
        '
        Me.radio_componentes_intercambiador_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_intercambiador_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_intercambiador_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_intercambiador_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_intercambiador_no.Location = New System.Drawing.Point(16, 192)
        Me.radio_componentes_intercambiador_no.Name = "radio_componentes_intercambiador_no"
        Me.radio_componentes_intercambiador_no.Size = New System.Drawing.Size(144, 17)
        Me.radio_componentes_intercambiador_no.sPanel = "TransPanel130"
        Me.radio_componentes_intercambiador_no.TabIndex = 0
        Me.radio_componentes_intercambiador_no.Tag = "2"
        Me.radio_componentes_intercambiador_no.Text = "No"
        '
        'radio_componentes_intercambiador_si
        '
        Me.radio_componentes_intercambiador_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_intercambiador_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_intercambiador_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_intercambiador_si.Checked = True
        Me.radio_componentes_intercambiador_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_intercambiador_si.Location = New System.Drawing.Point(16, 176)
        Me.radio_componentes_intercambiador_si.Name = "radio_componentes_intercambiador_si"
        Me.radio_componentes_intercambiador_si.Size = New System.Drawing.Size(144, 17)
        Me.radio_componentes_intercambiador_si.sPanel = "TransPanel115"
        Me.radio_componentes_intercambiador_si.TabIndex = 1
        Me.radio_componentes_intercambiador_si.TabStop = True
        Me.radio_componentes_intercambiador_si.Tag = "1"
        Me.radio_componentes_intercambiador_si.Text = "Si"
        '
        'Label631
        '
        Me.Label631.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label631.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label631.Location = New System.Drawing.Point(16, 8)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(780, 28)
        Me.Label631.TabIndex = 121
        Me.Label631.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes - " & _
            "Intercambiador de calor"
        Me.Label631.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel115
        '
        Me.TransPanel115.Alto_fijo = 224
        Me.TransPanel115.Ancho_fijo = 404
        Me.TransPanel115.Controls.Add(Me.Groupb105)
        Me.TransPanel115.Controls.Add(Me.Groupb96)
        Me.TransPanel115.DATO10 = Nothing
        Me.TransPanel115.DATO11 = Nothing
        Me.TransPanel115.DATO11a = Nothing
        Me.TransPanel115.DATO12 = Nothing
        Me.TransPanel115.DATO3 = Nothing
        Me.TransPanel115.DATO8 = Nothing
        Me.TransPanel115.DATO9 = Nothing
        Me.TransPanel115.Location = New System.Drawing.Point(394, 50)
        Me.TransPanel115.Name = "TransPanel115"
        Me.TransPanel115.Size = New System.Drawing.Size(404, 224)
        Me.TransPanel115.TabIndex = 137
        '
        'Groupb105
        '
        Me.Groupb105.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb105.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb105.Controls.Add(Me.Control_advertencia83)
        Me.Groupb105.Controls.Add(Me.Label710)
        Me.Groupb105.Controls.Add(Me.radio_componentes_intercambiador_transferencia_no)
        Me.Groupb105.Controls.Add(Me.radio_componentes_intercambiador_transferencia_si)
        Me.Groupb105.Location = New System.Drawing.Point(0, 122)
        Me.Groupb105.Name = "Groupb105"
        Me.Groupb105.Size = New System.Drawing.Size(392, 90)
        Me.Groupb105.TabIndex = 136
        Me.Groupb105.TabStop = False
        Me.Groupb105.Text = Nothing
        '
        'Control_advertencia83
        '
        Me.Control_advertencia83.BackColor = System.Drawing.Color.White
        Me.Control_advertencia83.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia83.Location = New System.Drawing.Point(342, 54)
        Me.Control_advertencia83.mensaxe = "La transferencia de calor no debería ser menor  que 40 W/m2·K (apartado 3.4.3.1 -" & _
            " HE4)"
        Me.Control_advertencia83.Name = "Control_advertencia83"
        Me.Control_advertencia83.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia83.TabIndex = 193
        Me.Control_advertencia83.Visible = False
        '
        'Label710
        '
        Me.Label710.Location = New System.Drawing.Point(8, 16)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(368, 32)
        Me.Label710.TabIndex = 52
        Me.Label710.Text = "¿ La transferencia de calor del intercambiador de calor por unidad de área de cap" & _
            "tador es mayor que 40 W/m²·K.?"
        '
        'radio_componentes_intercambiador_transferencia_no
        '
        Me.radio_componentes_intercambiador_transferencia_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_intercambiador_transferencia_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_intercambiador_transferencia_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_intercambiador_transferencia_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_intercambiador_transferencia_no.Location = New System.Drawing.Point(16, 64)
        Me.radio_componentes_intercambiador_transferencia_no.Name = "radio_componentes_intercambiador_transferencia_no"
        Me.radio_componentes_intercambiador_transferencia_no.sAdvertencia = "Control_advertencia83"
        Me.radio_componentes_intercambiador_transferencia_no.Size = New System.Drawing.Size(130, 17)
        Me.radio_componentes_intercambiador_transferencia_no.TabIndex = 0
        Me.radio_componentes_intercambiador_transferencia_no.Tag = "2"
        Me.radio_componentes_intercambiador_transferencia_no.Text = "No"
        '
        'radio_componentes_intercambiador_transferencia_si
        '
        Me.radio_componentes_intercambiador_transferencia_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_intercambiador_transferencia_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_intercambiador_transferencia_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_intercambiador_transferencia_si.Checked = True
        Me.radio_componentes_intercambiador_transferencia_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_intercambiador_transferencia_si.Location = New System.Drawing.Point(16, 48)
        Me.radio_componentes_intercambiador_transferencia_si.Name = "radio_componentes_intercambiador_transferencia_si"
        Me.radio_componentes_intercambiador_transferencia_si.Size = New System.Drawing.Size(130, 17)
        Me.radio_componentes_intercambiador_transferencia_si.TabIndex = 1
        Me.radio_componentes_intercambiador_transferencia_si.TabStop = True
        Me.radio_componentes_intercambiador_transferencia_si.Tag = "1"
        Me.radio_componentes_intercambiador_transferencia_si.Text = "Si"
        '
        'Groupb96
        '
        Me.Groupb96.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb96.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb96.Controls.Add(Me.Control_advertencia82)
        Me.Groupb96.Controls.Add(Me.Label698)
        Me.Groupb96.Controls.Add(Me.radio_componentes_intercambiador_calor_no)
        Me.Groupb96.Controls.Add(Me.radio_componentes_intercambiador_calor_si)
        Me.Groupb96.Location = New System.Drawing.Point(0, -8)
        Me.Groupb96.Name = "Groupb96"
        Me.Groupb96.Size = New System.Drawing.Size(392, 128)
        Me.Groupb96.TabIndex = 135
        Me.Groupb96.TabStop = False
        Me.Groupb96.Text = Nothing
        '
        'Control_advertencia82
        '
        Me.Control_advertencia82.BackColor = System.Drawing.Color.White
        Me.Control_advertencia82.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia82.Location = New System.Drawing.Point(342, 82)
        Me.Control_advertencia82.mensaxe = "No se permiten intercambiadores que reduzcan la eficiencia del captador.(apartado" & _
            " 3.4.3.1 - HE4)"
        Me.Control_advertencia82.Name = "Control_advertencia82"
        Me.Control_advertencia82.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia82.TabIndex = 193
        Me.Control_advertencia82.Visible = False
        '
        'Label698
        '
        Me.Label698.Location = New System.Drawing.Point(8, 16)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(368, 64)
        Me.Label698.TabIndex = 52
        Me.Label698.Text = "¿El intercambiador de calor existente entre el circuito de captadores y el sistema" & _
            " de suministro al consumo reduce la eficiencia del captador debido a un incremen" & _
            "to en la temperatura de funcionamiento de captadores.?"
        '
        'radio_componentes_intercambiador_calor_no
        '
        Me.radio_componentes_intercambiador_calor_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_intercambiador_calor_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_intercambiador_calor_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_intercambiador_calor_no.Checked = True
        Me.radio_componentes_intercambiador_calor_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_intercambiador_calor_no.Location = New System.Drawing.Point(16, 102)
        Me.radio_componentes_intercambiador_calor_no.Name = "radio_componentes_intercambiador_calor_no"
        Me.radio_componentes_intercambiador_calor_no.Size = New System.Drawing.Size(126, 17)
        Me.radio_componentes_intercambiador_calor_no.TabIndex = 0
        Me.radio_componentes_intercambiador_calor_no.TabStop = True
        Me.radio_componentes_intercambiador_calor_no.Tag = "2"
        Me.radio_componentes_intercambiador_calor_no.Text = "No"
        '
        'radio_componentes_intercambiador_calor_si
        '
        Me.radio_componentes_intercambiador_calor_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_intercambiador_calor_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_intercambiador_calor_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_intercambiador_calor_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_intercambiador_calor_si.Location = New System.Drawing.Point(16, 86)
        Me.radio_componentes_intercambiador_calor_si.Name = "radio_componentes_intercambiador_calor_si"
        Me.radio_componentes_intercambiador_calor_si.sAdvertencia = "Control_advertencia82"
        Me.radio_componentes_intercambiador_calor_si.Size = New System.Drawing.Size(126, 17)
        Me.radio_componentes_intercambiador_calor_si.TabIndex = 1
        Me.radio_componentes_intercambiador_calor_si.Tag = "1"
        Me.radio_componentes_intercambiador_calor_si.Text = "Si"
        '
        'TransPanel130
        '
        Me.TransPanel130.Alto_fijo = 224
        Me.TransPanel130.Ancho_fijo = 404
        Me.TransPanel130.Controls.Add(Me.Groupb107)
        Me.TransPanel130.DATO10 = Nothing
        Me.TransPanel130.DATO11 = Nothing
        Me.TransPanel130.DATO11a = Nothing
        Me.TransPanel130.DATO12 = Nothing
        Me.TransPanel130.DATO3 = Nothing
        Me.TransPanel130.DATO8 = Nothing
        Me.TransPanel130.DATO9 = Nothing
        Me.TransPanel130.Location = New System.Drawing.Point(396, 50)
        Me.TransPanel130.Name = "TransPanel130"
        Me.TransPanel130.Size = New System.Drawing.Size(404, 224)
        Me.TransPanel130.TabIndex = 139
        '
        'Groupb107
        '
        Me.Groupb107.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb107.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb107.Controls.Add(Me.Control_advertencia84)
        Me.Groupb107.Controls.Add(Me.Label712)
        Me.Groupb107.Controls.Add(Me.radio_componentes_intercambiador_algun_no)
        Me.Groupb107.Controls.Add(Me.radio_componentes_intercambiador_algun_si)
        Me.Groupb107.Location = New System.Drawing.Point(0, -8)
        Me.Groupb107.Name = "Groupb107"
        Me.Groupb107.Size = New System.Drawing.Size(392, 220)
        Me.Groupb107.TabIndex = 135
        Me.Groupb107.TabStop = False
        Me.Groupb107.Text = Nothing
        '
        'Control_advertencia84
        '
        Me.Control_advertencia84.BackColor = System.Drawing.Color.White
        Me.Control_advertencia84.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia84.Location = New System.Drawing.Point(352, 168)
        Me.Control_advertencia84.mensaxe = "no se permiten intercambiadores que reduzcan la eficiencia del captador.(apartado" & _
            " 3.4.3.1 - HE4)"
        Me.Control_advertencia84.Name = "Control_advertencia84"
        Me.Control_advertencia84.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia84.TabIndex = 194
        Me.Control_advertencia84.Visible = False
        '
        'Label712
        '
        Me.Label712.Location = New System.Drawing.Point(8, 16)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(368, 64)
        Me.Label712.TabIndex = 52
        Me.Label712.Text = "¿Algún intercambiador de calor existente entre el circuito de captadores y el sist" & _
            "ema de suministro al consumo reduce la eficiencia del captador debido a un incre" & _
            "mento en la temperatura de funcionamiento de captadores.?"
        '
        'radio_componentes_intercambiador_algun_no
        '
        Me.radio_componentes_intercambiador_algun_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_intercambiador_algun_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_intercambiador_algun_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_intercambiador_algun_no.Checked = True
        Me.radio_componentes_intercambiador_algun_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_intercambiador_algun_no.Location = New System.Drawing.Point(16, 192)
        Me.radio_componentes_intercambiador_algun_no.Name = "radio_componentes_intercambiador_algun_no"
        Me.radio_componentes_intercambiador_algun_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_intercambiador_algun_no.TabIndex = 0
        Me.radio_componentes_intercambiador_algun_no.TabStop = True
        Me.radio_componentes_intercambiador_algun_no.Tag = "2"
        Me.radio_componentes_intercambiador_algun_no.Text = "No"
        '
        'radio_componentes_intercambiador_algun_si
        '
        Me.radio_componentes_intercambiador_algun_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_intercambiador_algun_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_intercambiador_algun_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_intercambiador_algun_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_intercambiador_algun_si.Location = New System.Drawing.Point(16, 176)
        Me.radio_componentes_intercambiador_algun_si.Name = "radio_componentes_intercambiador_algun_si"
        Me.radio_componentes_intercambiador_algun_si.sAdvertencia = "Control_advertencia84"
        Me.radio_componentes_intercambiador_algun_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_intercambiador_algun_si.TabIndex = 1
        Me.radio_componentes_intercambiador_algun_si.Tag = "1"
        Me.radio_componentes_intercambiador_algun_si.Text = "Si"
        '
        'pnl_HE_Seccion4_35
        '
        Me.pnl_HE_Seccion4_35.Controls.Add(Me.Groupb93)
        Me.pnl_HE_Seccion4_35.Controls.Add(Me.Groupb94)
        Me.pnl_HE_Seccion4_35.Controls.Add(Me.Label636)
        Me.pnl_HE_Seccion4_35.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_35.Location = New System.Drawing.Point(20, 32)
        Me.pnl_HE_Seccion4_35.Name = "pnl_HE_Seccion4_35"
        Me.pnl_HE_Seccion4_35.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_35.TabIndex = 507
        Me.pnl_HE_Seccion4_35.Visible = False
        '
        'Groupb93
        '
        Me.Groupb93.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb93.Controls.Add(Me.Control_advertencia81)
        Me.Groupb93.Controls.Add(Me.Control_radio_flat202)
        Me.Groupb93.Controls.Add(Me.radio_componentes_acumuladores_lugar_si)
        Me.Groupb93.Controls.Add(Me.Label635)
        Me.Groupb93.Location = New System.Drawing.Point(16, 304)
        Me.Groupb93.Name = "Groupb93"
        Me.Groupb93.Size = New System.Drawing.Size(504, 104)
        Me.Groupb93.TabIndex = 143
        Me.Groupb93.TabStop = False
        Me.Groupb93.Text = Nothing
        '
        'Control_advertencia81
        '
        Me.Control_advertencia81.BackColor = System.Drawing.Color.White
        Me.Control_advertencia81.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia81.Location = New System.Drawing.Point(440, 68)
        Me.Control_advertencia81.mensaxe = "Los acumuladores deben ubicarse como se indica.(apartado 3.4.2.6.G - HE4)"
        Me.Control_advertencia81.Name = "Control_advertencia81"
        Me.Control_advertencia81.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia81.TabIndex = 192
        Me.Control_advertencia81.Visible = False
        '
        'Control_radio_flat202
        '
        Me.Control_radio_flat202.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat202.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat202.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat202.Location = New System.Drawing.Point(16, 74)
        Me.Control_radio_flat202.Name = "Control_radio_flat202"
        Me.Control_radio_flat202.sAdvertencia = "Control_advertencia81"
        Me.Control_radio_flat202.Size = New System.Drawing.Size(212, 17)
        Me.Control_radio_flat202.TabIndex = 53
        Me.Control_radio_flat202.Text = "No"
        '
        'radio_componentes_acumuladores_lugar_si
        '
        Me.radio_componentes_acumuladores_lugar_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_acumuladores_lugar_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_acumuladores_lugar_si.Checked = True
        Me.radio_componentes_acumuladores_lugar_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_acumuladores_lugar_si.Location = New System.Drawing.Point(16, 54)
        Me.radio_componentes_acumuladores_lugar_si.Name = "radio_componentes_acumuladores_lugar_si"
        Me.radio_componentes_acumuladores_lugar_si.Size = New System.Drawing.Size(212, 17)
        Me.radio_componentes_acumuladores_lugar_si.TabIndex = 52
        Me.radio_componentes_acumuladores_lugar_si.TabStop = True
        Me.radio_componentes_acumuladores_lugar_si.Text = "Si"
        '
        'Label635
        '
        Me.Label635.Location = New System.Drawing.Point(8, 16)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(484, 32)
        Me.Label635.TabIndex = 51
        Me.Label635.Text = "¿ Los acumuladores se ubicarán en lugares adecuados que permitan su sustitución p" & _
            "or envejecimiento o averías.?"
        '
        'Groupb94
        '
        Me.Groupb94.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb94.Controls.Add(Me.ck_acumuladores_6)
        Me.Groupb94.Controls.Add(Me.ck_acumuladores_5)
        Me.Groupb94.Controls.Add(Me.ck_acumuladores_4)
        Me.Groupb94.Controls.Add(Me.ck_acumuladores_3)
        Me.Groupb94.Controls.Add(Me.ck_acumuladores_2)
        Me.Groupb94.Controls.Add(Me.ck_acumuladores_1)
        Me.Groupb94.Controls.Add(Me.Label697)
        Me.Groupb94.Location = New System.Drawing.Point(16, 40)
        Me.Groupb94.Name = "Groupb94"
        Me.Groupb94.Size = New System.Drawing.Size(504, 264)
        Me.Groupb94.TabIndex = 142
        Me.Groupb94.TabStop = False
        Me.Groupb94.Text = Nothing
        '
        'ck_acumuladores_6
        '
        Me.ck_acumuladores_6.Location = New System.Drawing.Point(14, 214)
        Me.ck_acumuladores_6.Name = "ck_acumuladores_6"
        Me.ck_acumuladores_6.Size = New System.Drawing.Size(464, 38)
        Me.ck_acumuladores_6.TabIndex = 58
        Me.ck_acumuladores_6.Text = "Acumuladores de acero negro (sólo en circuitos cerrados, cuando el agua de consum" & _
            "o pertenezca a un circuito terciario);"
        '
        'ck_acumuladores_5
        '
        Me.ck_acumuladores_5.Location = New System.Drawing.Point(14, 160)
        Me.ck_acumuladores_5.Name = "ck_acumuladores_5"
        Me.ck_acumuladores_5.Size = New System.Drawing.Size(464, 54)
        Me.ck_acumuladores_5.TabIndex = 57
        Me.ck_acumuladores_5.Text = "Acumuladores no metálicos que soporten la temperatura máxima del circuito y esté " & _
            "autorizada su utilización por las compañías de suministro de agua potable;"
        '
        'ck_acumuladores_4
        '
        Me.ck_acumuladores_4.Location = New System.Drawing.Point(14, 142)
        Me.ck_acumuladores_4.Name = "ck_acumuladores_4"
        Me.ck_acumuladores_4.Size = New System.Drawing.Size(464, 16)
        Me.ck_acumuladores_4.TabIndex = 56
        Me.ck_acumuladores_4.Text = "Acumuladores de cobre;"
        '
        'ck_acumuladores_3
        '
        Me.ck_acumuladores_3.Location = New System.Drawing.Point(14, 98)
        Me.ck_acumuladores_3.Name = "ck_acumuladores_3"
        Me.ck_acumuladores_3.Size = New System.Drawing.Size(464, 36)
        Me.ck_acumuladores_3.TabIndex = 55
        Me.ck_acumuladores_3.Text = "Acumuladores de acero inoxidable adecuado al tipo de agua y temperatura de trabaj" & _
            "o."
        '
        'ck_acumuladores_2
        '
        Me.ck_acumuladores_2.Location = New System.Drawing.Point(14, 58)
        Me.ck_acumuladores_2.Name = "ck_acumuladores_2"
        Me.ck_acumuladores_2.Size = New System.Drawing.Size(464, 34)
        Me.ck_acumuladores_2.TabIndex = 54
        Me.ck_acumuladores_2.Text = "Acumuladores de acero con un tratamiento que asegure la resistencia a temperatura" & _
            " y corrosión con un sistema de protección catódica;"
        '
        'ck_acumuladores_1
        '
        Me.ck_acumuladores_1.Location = New System.Drawing.Point(14, 36)
        Me.ck_acumuladores_1.Name = "ck_acumuladores_1"
        Me.ck_acumuladores_1.Size = New System.Drawing.Size(464, 16)
        Me.ck_acumuladores_1.TabIndex = 53
        Me.ck_acumuladores_1.Text = "Acumuladores de acero vitrificado con protección catódica;"
        '
        'Label697
        '
        Me.Label697.Location = New System.Drawing.Point(8, 16)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(376, 16)
        Me.Label697.TabIndex = 51
        Me.Label697.Text = "¿ Qué acumuladores se utilizan? "
        '
        'Label636
        '
        Me.Label636.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label636.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label636.Location = New System.Drawing.Point(16, 8)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(780, 28)
        Me.Label636.TabIndex = 121
        Me.Label636.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes - " & _
            "Acumuladores"
        Me.Label636.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion4_34
        '
        Me.pnl_HE_Seccion4_34.Controls.Add(Me.Groupb91)
        Me.pnl_HE_Seccion4_34.Controls.Add(Me.Groupb90)
        Me.pnl_HE_Seccion4_34.Controls.Add(Me.Groupb88)
        Me.pnl_HE_Seccion4_34.Controls.Add(Me.Label638)
        Me.pnl_HE_Seccion4_34.Controls.Add(Me.TransPanel120)
        Me.pnl_HE_Seccion4_34.Controls.Add(Me.TransPanel116)
        Me.pnl_HE_Seccion4_34.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_34.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_34.Name = "pnl_HE_Seccion4_34"
        Me.pnl_HE_Seccion4_34.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_34.TabIndex = 508
        Me.pnl_HE_Seccion4_34.Visible = False
        '
        'Groupb91
        '
        Me.Groupb91.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb91.Controls.Add(Me.Label693)
        Me.Groupb91.Controls.Add(Me.Control_radio_flat275)
        Me.Groupb91.Controls.Add(Me.radio_componentes_acumuladores_proteccion_si)
        Me.Groupb91.Location = New System.Drawing.Point(16, 314)
        Me.Groupb91.Name = "Groupb91"
        Me.Groupb91.Size = New System.Drawing.Size(400, 94)
        Me.Groupb91.TabIndex = 138
        Me.Groupb91.TabStop = False
        Me.Groupb91.Text = Nothing
        '
        'Label693
        '
        Me.Label693.Location = New System.Drawing.Point(8, 16)
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(376, 32)
        Me.Label693.TabIndex = 51
        Me.Label693.Text = "¿ En el acumulador se debe disponer una protección mecánica? (recomendable)"
        '
        'Control_radio_flat275
        '
        Me.Control_radio_flat275.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat275.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat275.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat275.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat275.Location = New System.Drawing.Point(16, 70)
        Me.Control_radio_flat275.Name = "Control_radio_flat275"
        Me.Control_radio_flat275.Size = New System.Drawing.Size(142, 17)
        Me.Control_radio_flat275.TabIndex = 0
        Me.Control_radio_flat275.Tag = "2"
        Me.Control_radio_flat275.Text = "No"
        '
        'radio_componentes_acumuladores_proteccion_si
        '
        Me.radio_componentes_acumuladores_proteccion_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_acumuladores_proteccion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_acumuladores_proteccion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_acumuladores_proteccion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_acumuladores_proteccion_si.Location = New System.Drawing.Point(16, 54)
        Me.radio_componentes_acumuladores_proteccion_si.Name = "radio_componentes_acumuladores_proteccion_si"
        Me.radio_componentes_acumuladores_proteccion_si.Size = New System.Drawing.Size(142, 17)
        Me.radio_componentes_acumuladores_proteccion_si.sPanel = "TransPanel120"
        Me.radio_componentes_acumuladores_proteccion_si.TabIndex = 1
        Me.radio_componentes_acumuladores_proteccion_si.Tag = "1"
        Me.radio_componentes_acumuladores_proteccion_si.Text = "Si"
        '
    End Sub

End Class
