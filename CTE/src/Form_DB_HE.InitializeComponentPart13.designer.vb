Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.Label746.Text = "¿Se instalan purgadores automáticos?"
        Me.Control_radio_flat337.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat337.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat337.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat337.Checked = True
        Me.Control_radio_flat337.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat337.Location = New System.Drawing.Point(16, 94)
        Me.Control_radio_flat337.Name = "Control_radio_flat337"
        Me.Control_radio_flat337.Size = New System.Drawing.Size(216, 17)
        Me.Control_radio_flat337.TabIndex = 0
        Me.Control_radio_flat337.TabStop = True
        Me.Control_radio_flat337.Tag = "2"
        Me.Control_radio_flat337.Text = "No"
        Me.radio_componentes_purgadores_vapor_si_automaticos_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_purgadores_vapor_si_automaticos_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_purgadores_vapor_si_automaticos_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_purgadores_vapor_si_automaticos_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_purgadores_vapor_si_automaticos_si.Location = New System.Drawing.Point(16, 78)
        Me.radio_componentes_purgadores_vapor_si_automaticos_si.Name = "radio_componentes_purgadores_vapor_si_automaticos_si"
        Me.radio_componentes_purgadores_vapor_si_automaticos_si.sAdvertencia = "Control_advertencia98"
        Me.radio_componentes_purgadores_vapor_si_automaticos_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_purgadores_vapor_si_automaticos_si.TabIndex = 1
        Me.radio_componentes_purgadores_vapor_si_automaticos_si.Tag = "1"
        Me.radio_componentes_purgadores_vapor_si_automaticos_si.Text = "Si"
        Me.pnl_HE_Seccion4_41.Controls.Add(Me.Groupb100)
        Me.pnl_HE_Seccion4_41.Controls.Add(Me.Label728)
        Me.pnl_HE_Seccion4_41.Controls.Add(Me.TransPanel127)
        Me.pnl_HE_Seccion4_41.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_41.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_41.Name = "pnl_HE_Seccion4_41"
        Me.pnl_HE_Seccion4_41.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_41.TabIndex = 520
        Me.pnl_HE_Seccion4_41.Visible = False
        Me.Groupb100.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Groupb100.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb100.Controls.Add(Me.Label702)
        Me.Groupb100.Controls.Add(Me.radio_componentes_vasos_expansion_cerrados_no)
        Me.Groupb100.Controls.Add(Me.radio_componentes_vasos_expansion_cerrados_si)
        Me.Groupb100.Controls.Add(Me.TransPanel126)
        Me.Groupb100.Location = New System.Drawing.Point(16, 54)
        Me.Groupb100.Name = "Groupb100"
        Me.Groupb100.Size = New System.Drawing.Size(374, 444)
        Me.Groupb100.TabIndex = 138
        Me.Groupb100.TabStop = False
        Me.Groupb100.Text = Nothing
        Me.Label702.Location = New System.Drawing.Point(8, 16)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(328, 16)
        Me.Label702.TabIndex = 51
        Me.Label702.Text = "¿Existen vasos de expansión cerrados?"
        Me.radio_componentes_vasos_expansion_cerrados_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_cerrados_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_cerrados_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_cerrados_no.Location = New System.Drawing.Point(18, 384)
        Me.radio_componentes_vasos_expansion_cerrados_no.Name = "radio_componentes_vasos_expansion_cerrados_no"
        Me.radio_componentes_vasos_expansion_cerrados_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_componentes_vasos_expansion_cerrados_no.TabIndex = 0
        Me.radio_componentes_vasos_expansion_cerrados_no.Tag = "2"
        Me.radio_componentes_vasos_expansion_cerrados_no.Text = "No"
        Me.radio_componentes_vasos_expansion_cerrados_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_cerrados_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_cerrados_si.Checked = True
        Me.radio_componentes_vasos_expansion_cerrados_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_cerrados_si.Location = New System.Drawing.Point(16, 38)
        Me.radio_componentes_vasos_expansion_cerrados_si.Name = "radio_componentes_vasos_expansion_cerrados_si"
        Me.radio_componentes_vasos_expansion_cerrados_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_componentes_vasos_expansion_cerrados_si.sPanel = "TransPanel126"
        Me.radio_componentes_vasos_expansion_cerrados_si.TabIndex = 1
        Me.radio_componentes_vasos_expansion_cerrados_si.TabStop = True
        Me.radio_componentes_vasos_expansion_cerrados_si.Tag = "1"
        Me.radio_componentes_vasos_expansion_cerrados_si.Text = "Si"
        Me.TransPanel126.Alto_fijo = 326
        Me.TransPanel126.Ancho_fijo = 354
        Me.TransPanel126.Controls.Add(Me.Groupb144)
        Me.TransPanel126.Controls.Add(Me.Groupb121)
        Me.TransPanel126.DATO10 = Nothing
        Me.TransPanel126.DATO11 = Nothing
        Me.TransPanel126.DATO11a = Nothing
        Me.TransPanel126.DATO12 = Nothing
        Me.TransPanel126.DATO3 = Nothing
        Me.TransPanel126.DATO8 = Nothing
        Me.TransPanel126.DATO9 = Nothing
        Me.TransPanel126.Location = New System.Drawing.Point(12, 56)
        Me.TransPanel126.Name = "TransPanel126"
        Me.TransPanel126.Size = New System.Drawing.Size(354, 326)
        Me.TransPanel126.TabIndex = 139
        Me.Groupb144.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb144.Controls.Add(Me.Control_advertencia94)
        Me.Groupb144.Controls.Add(Me.Label762)
        Me.Groupb144.Controls.Add(Me.radio_componentes_vasos_expansion_cerrados_expansion_no)
        Me.Groupb144.Controls.Add(Me.radio_componentes_vasos_expansion_cerrados_expansion_si)
        Me.Groupb144.Location = New System.Drawing.Point(6, 4)
        Me.Groupb144.Name = "Groupb144"
        Me.Groupb144.Size = New System.Drawing.Size(342, 212)
        Me.Groupb144.TabIndex = 140
        Me.Groupb144.TabStop = False
        Me.Groupb144.Text = Nothing
        Me.Control_advertencia94.BackColor = System.Drawing.Color.White
        Me.Control_advertencia94.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia94.Location = New System.Drawing.Point(298, 176)
        Me.Control_advertencia94.mensaxe = "Los vasos de expansión cerrados deben cumplir esas condiciones (apartado 3.4.7.2.1" & _
            " – HE4)"
        Me.Control_advertencia94.Name = "Control_advertencia94"
        Me.Control_advertencia94.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia94.TabIndex = 201
        Me.Control_advertencia94.Visible = False
        Me.Label762.Location = New System.Drawing.Point(16, 16)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(312, 128)
        Me.Label762.TabIndex = 51
        Me.Label762.Text = "¿El dispositivo de expansión cerrada del circuito de captadores está dimensionado " & _
            "de tal forma que, incluso después de una interrupción del suministro de potencia" & _
            " a la bomba de circulación del circuito de captadores, justo cuando la radiación " & _
            "solar sea máxima, se pueda restablecer la operación automáticamente cuando la po" & _
            "tencia esté disponible de nuevo?"
        Me.radio_componentes_vasos_expansion_cerrados_expansion_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_vasos_expansion_cerrados_expansion_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_cerrados_expansion_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_cerrados_expansion_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_cerrados_expansion_no.Location = New System.Drawing.Point(16, 184)
        Me.radio_componentes_vasos_expansion_cerrados_expansion_no.Name = "radio_componentes_vasos_expansion_cerrados_expansion_no"
        Me.radio_componentes_vasos_expansion_cerrados_expansion_no.sAdvertencia = "Control_advertencia94"
        Me.radio_componentes_vasos_expansion_cerrados_expansion_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_vasos_expansion_cerrados_expansion_no.TabIndex = 0
        Me.radio_componentes_vasos_expansion_cerrados_expansion_no.Tag = "2"
        Me.radio_componentes_vasos_expansion_cerrados_expansion_no.Text = "No"
        Me.radio_componentes_vasos_expansion_cerrados_expansion_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_vasos_expansion_cerrados_expansion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_cerrados_expansion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_cerrados_expansion_si.Checked = True
        Me.radio_componentes_vasos_expansion_cerrados_expansion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_cerrados_expansion_si.Location = New System.Drawing.Point(16, 168)
        Me.radio_componentes_vasos_expansion_cerrados_expansion_si.Name = "radio_componentes_vasos_expansion_cerrados_expansion_si"
        Me.radio_componentes_vasos_expansion_cerrados_expansion_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_vasos_expansion_cerrados_expansion_si.TabIndex = 1
        Me.radio_componentes_vasos_expansion_cerrados_expansion_si.TabStop = True
        Me.radio_componentes_vasos_expansion_cerrados_expansion_si.Tag = "1"
        Me.radio_componentes_vasos_expansion_cerrados_expansion_si.Text = "Si"
        Me.Groupb121.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb121.Controls.Add(Me.Label734)
        Me.Groupb121.Controls.Add(Me.radio_componentes_vasos_expansion_cerrados_transferencia_no)
        Me.Groupb121.Controls.Add(Me.radio_componentes_vasos_expansion_cerrados_transferencia_si)
        Me.Groupb121.Location = New System.Drawing.Point(6, 222)
        Me.Groupb121.Name = "Groupb121"
        Me.Groupb121.Size = New System.Drawing.Size(342, 98)
        Me.Groupb121.TabIndex = 139
        Me.Groupb121.TabStop = False
        Me.Groupb121.Text = Nothing
        Me.Label734.Location = New System.Drawing.Point(16, 16)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(312, 32)
        Me.Label734.TabIndex = 51
        Me.Label734.Text = "¿ El medio de transferencia de calor puede evaporarse bajo condiciones de estanca" & _
            "miento?"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_no.Location = New System.Drawing.Point(16, 72)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_no.Name = "radio_componentes_vasos_expansion_cerrados_transferencia_no"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_no.TabIndex = 0
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_no.Tag = "2"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_no.Text = "No"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_si.Location = New System.Drawing.Point(16, 56)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_si.Name = "radio_componentes_vasos_expansion_cerrados_transferencia_si"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_si.TabIndex = 1
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_si.TabStop = True
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_si.Tag = "1"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_si.Text = "Si"
        Me.Label728.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label728.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label728.Location = New System.Drawing.Point(16, 8)
        Me.Label728.Name = "Label728"
        Me.Label728.Size = New System.Drawing.Size(780, 28)
        Me.Label728.TabIndex = 121
        Me.Label728.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes -" & _
            " Vasos de expansión.-Vasos de expansión cerrados"
        Me.Label728.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransPanel127.Alto_fijo = 452
        Me.TransPanel127.Ancho_fijo = 406
        Me.TransPanel127.Controls.Add(Me.Groupb118)
        Me.TransPanel127.Controls.Add(Me.Groupb117)
        Me.TransPanel127.Controls.Add(Me.TransPanel132)
        Me.TransPanel127.DATO10 = Nothing
        Me.TransPanel127.DATO11 = Nothing
        Me.TransPanel127.DATO11a = Nothing
        Me.TransPanel127.DATO12 = Nothing
        Me.TransPanel127.DATO3 = Nothing
        Me.TransPanel127.DATO8 = Nothing
        Me.TransPanel127.DATO9 = Nothing
        Me.TransPanel127.Location = New System.Drawing.Point(396, 56)
        Me.TransPanel127.Name = "TransPanel127"
        Me.TransPanel127.Size = New System.Drawing.Size(406, 452)
        Me.TransPanel127.TabIndex = 137
        Me.Groupb118.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb118.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb118.Controls.Add(Me.Control_advertencia96)
        Me.Groupb118.Controls.Add(Me.Label731)
        Me.Groupb118.Controls.Add(Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no)
        Me.Groupb118.Controls.Add(Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_si)
        Me.Groupb118.Location = New System.Drawing.Point(6, 200)
        Me.Groupb118.Name = "Groupb118"
        Me.Groupb118.Size = New System.Drawing.Size(394, 124)
        Me.Groupb118.TabIndex = 137
        Me.Groupb118.TabStop = False
        Me.Groupb118.Text = Nothing
        Me.Control_advertencia96.BackColor = System.Drawing.Color.White
        Me.Control_advertencia96.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia96.Location = New System.Drawing.Point(344, 80)
        Me.Control_advertencia96.mensaxe = "no se pueden dejar esas zonas visibles (apartado 3.4.7.2.3 – HE4)"
        Me.Control_advertencia96.Name = "Control_advertencia96"
        Me.Control_advertencia96.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia96.TabIndex = 202
        Me.Control_advertencia96.Visible = False
        Me.Label731.Location = New System.Drawing.Point(8, 16)
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(380, 64)
        Me.Label731.TabIndex = 51
        Me.Label731.Text = "¿El aislamiento impide dejar zonas visibles de tuberías o accesorios, quedando úni" & _
            "camente al exterior los elementos que sean necesarios para el buen funcionamient" & _
            "o y operación de los componentes.?"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.Checked = True
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.Location = New System.Drawing.Point(16, 98)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.Name = "radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.sAdvertencia = "Control_advertencia96"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.sPanel = "TransPanel132"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.TabIndex = 0
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.TabStop = True
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.Tag = "2"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.Text = "No"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_si.Location = New System.Drawing.Point(16, 82)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_si.Name = "radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_si"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_si.TabIndex = 1
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_si.Tag = "1"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_si.Text = "Si"
        Me.Groupb117.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb117.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb117.Controls.Add(Me.Control_advertencia95)
        Me.Groupb117.Controls.Add(Me.Label730)
        Me.Groupb117.Controls.Add(Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_no)
        Me.Groupb117.Controls.Add(Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si)
        Me.Groupb117.Location = New System.Drawing.Point(6, -2)
        Me.Groupb117.Name = "Groupb117"
        Me.Groupb117.Size = New System.Drawing.Size(394, 196)
        Me.Groupb117.TabIndex = 136
        Me.Groupb117.TabStop = False
        Me.Groupb117.Text = Nothing
        Me.Control_advertencia95.BackColor = System.Drawing.Color.White
        Me.Control_advertencia95.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia95.Location = New System.Drawing.Point(346, 162)
        Me.Control_advertencia95.mensaxe = "En esas condiciones debe realizarse el dimensionado especial (apartado 3.4.7.2.2 " & _
            "– HE4)"
        Me.Control_advertencia95.Name = "Control_advertencia95"
        Me.Control_advertencia95.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia95.TabIndex = 202
        Me.Control_advertencia95.Visible = False
        Me.Label730.Location = New System.Drawing.Point(8, 16)
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(380, 136)
        Me.Label730.TabIndex = 51
        Me.Label730.Text = "¿Se realiza un dimensionado especial del volumen de expansión consistente en que a" & _
            "demás de dimensionarlo como es usual en sistemas de calefacción cerrados (la expa" & _
            "nsión del medio de transferencia de calor completo), el depósito de expansión de" & _
            "berá ser capaz de compensar el volumen del medio de transferencia de calor en to" & _
            "do el grupo de captadores completo incluyendo todas las tuberías de conexión ent" & _
            "re captadores más un 10 %.?"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_no.Location = New System.Drawing.Point(16, 170)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_no.Name = "radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_no"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_no.sAdvertencia = "Control_advertencia95"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_no.TabIndex = 0
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_no.Tag = "2"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_no.Text = "No"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si.Checked = True
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si.Location = New System.Drawing.Point(16, 154)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si.Name = "radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si.TabIndex = 1
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si.TabStop = True
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si.Tag = "1"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si.Text = "Si"
        Me.TransPanel132.Alto_fijo = 118
        Me.TransPanel132.Ancho_fijo = 400
        Me.TransPanel132.Controls.Add(Me.Groupb119)
        Me.TransPanel132.DATO10 = Nothing
        Me.TransPanel132.DATO11 = Nothing
        Me.TransPanel132.DATO11a = Nothing
        Me.TransPanel132.DATO12 = Nothing
        Me.TransPanel132.DATO3 = Nothing
        Me.TransPanel132.DATO8 = Nothing
        Me.TransPanel132.DATO9 = Nothing
        Me.TransPanel132.Location = New System.Drawing.Point(6, 330)
        Me.TransPanel132.Name = "TransPanel132"
        Me.TransPanel132.Size = New System.Drawing.Size(400, 118)
        Me.TransPanel132.TabIndex = 141
        Me.Groupb119.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb119.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb119.Controls.Add(Me.Control_advertencia97)
        Me.Groupb119.Controls.Add(Me.Label732)
        Me.Groupb119.Controls.Add(Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_no)
        Me.Groupb119.Controls.Add(Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si)
        Me.Groupb119.Location = New System.Drawing.Point(0, 0)
        Me.Groupb119.Name = "Groupb119"
        Me.Groupb119.Size = New System.Drawing.Size(394, 112)
        Me.Groupb119.TabIndex = 138
        Me.Groupb119.TabStop = False
        Me.Groupb119.Text = Nothing
        Me.Control_advertencia97.BackColor = System.Drawing.Color.White
        Me.Control_advertencia97.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia97.Location = New System.Drawing.Point(342, 78)
        Me.Control_advertencia97.mensaxe = "Los aislamientos deben tener esas condiciones. (apartado 3.4.7."
        Me.Control_advertencia97.Name = "Control_advertencia97"
        Me.Control_advertencia97.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia97.TabIndex = 203
        Me.Control_advertencia97.Visible = False
        Me.Label732.Location = New System.Drawing.Point(8, 16)
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(380, 32)
        Me.Label732.TabIndex = 51
        Me.Label732.Text = "¿Los aislamientos empleados serán resistentes a los efectos de la intemperie, pája" & _
            "ros y roedores. ?"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_no.Location = New System.Drawing.Point(16, 86)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_no.Name = "radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_no"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_no.sAdvertencia = "Control_advertencia97"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_no.TabIndex = 0
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_no.Tag = "2"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_no.Text = "No"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si.Checked = True
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si.Location = New System.Drawing.Point(16, 70)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si.Name = "radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si.TabIndex = 1
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si.TabStop = True
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si.Tag = "1"
        Me.radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si.Text = "Si"
        Me.pnl_HE_Seccion4_40.Controls.Add(Me.Groupb97)
        Me.pnl_HE_Seccion4_40.Controls.Add(Me.Label700)
        Me.pnl_HE_Seccion4_40.Controls.Add(Me.TransPanel111)
        Me.pnl_HE_Seccion4_40.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_40.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_40.Name = "pnl_HE_Seccion4_40"
        Me.pnl_HE_Seccion4_40.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_40.TabIndex = 516
        Me.pnl_HE_Seccion4_40.Visible = False
        Me.Groupb97.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb97.Controls.Add(Me.Label634)
        Me.Groupb97.Controls.Add(Me.radio_componentes_vasos_expansion_abiertos_no)
        Me.Groupb97.Controls.Add(Me.radio_componentes_vasos_expansion_abiertos_si)
        Me.Groupb97.Location = New System.Drawing.Point(16, 64)
        Me.Groupb97.Name = "Groupb97"
        Me.Groupb97.Size = New System.Drawing.Size(400, 130)
        Me.Groupb97.TabIndex = 138
        Me.Groupb97.TabStop = False
        Me.Groupb97.Text = Nothing
        Me.Label634.Location = New System.Drawing.Point(8, 16)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(376, 16)
        Me.Label634.TabIndex = 51
        Me.Label634.Text = "¿Existen vasos de expansión abiertos?"
        Me.radio_componentes_vasos_expansion_abiertos_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_vasos_expansion_abiertos_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_abiertos_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_abiertos_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_abiertos_no.Location = New System.Drawing.Point(16, 104)
        Me.radio_componentes_vasos_expansion_abiertos_no.Name = "radio_componentes_vasos_expansion_abiertos_no"
        Me.radio_componentes_vasos_expansion_abiertos_no.Size = New System.Drawing.Size(162, 17)
        Me.radio_componentes_vasos_expansion_abiertos_no.TabIndex = 0
        Me.radio_componentes_vasos_expansion_abiertos_no.Tag = "2"
        Me.radio_componentes_vasos_expansion_abiertos_no.Text = "No"
        Me.radio_componentes_vasos_expansion_abiertos_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_vasos_expansion_abiertos_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_abiertos_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_abiertos_si.Checked = True
        Me.radio_componentes_vasos_expansion_abiertos_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_abiertos_si.Location = New System.Drawing.Point(16, 88)
        Me.radio_componentes_vasos_expansion_abiertos_si.Name = "radio_componentes_vasos_expansion_abiertos_si"
        Me.radio_componentes_vasos_expansion_abiertos_si.Size = New System.Drawing.Size(162, 17)
        Me.radio_componentes_vasos_expansion_abiertos_si.sPanel = "TransPanel111"
        Me.radio_componentes_vasos_expansion_abiertos_si.TabIndex = 1
        Me.radio_componentes_vasos_expansion_abiertos_si.TabStop = True
        Me.radio_componentes_vasos_expansion_abiertos_si.Tag = "1"
        Me.radio_componentes_vasos_expansion_abiertos_si.Text = "Si"
        Me.Label700.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label700.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label700.Location = New System.Drawing.Point(16, 8)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(780, 28)
        Me.Label700.TabIndex = 121
        Me.Label700.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes -" & _
            " Vasos de expansión.-Vasos de expansión abierto"
        Me.Label700.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransPanel111.Alto_fijo = 142
        Me.TransPanel111.Ancho_fijo = 370
        Me.TransPanel111.Controls.Add(Me.Groupb98)
        Me.TransPanel111.DATO10 = Nothing
        Me.TransPanel111.DATO11 = Nothing
        Me.TransPanel111.DATO11a = Nothing
        Me.TransPanel111.DATO12 = Nothing
        Me.TransPanel111.DATO3 = Nothing
        Me.TransPanel111.DATO8 = Nothing
        Me.TransPanel111.DATO9 = Nothing
        Me.TransPanel111.Location = New System.Drawing.Point(426, 72)
        Me.TransPanel111.Name = "TransPanel111"
        Me.TransPanel111.Size = New System.Drawing.Size(370, 142)
        Me.TransPanel111.TabIndex = 137
        Me.Groupb98.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb98.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb98.Controls.Add(Me.Label699)
        Me.Groupb98.Controls.Add(Me.radio_componentes_vasos_expansion_abiertos_llenado_no)
        Me.Groupb98.Controls.Add(Me.radio_componentes_vasos_expansion_abiertos_llenado_si)
        Me.Groupb98.Controls.Add(Me.Control_advertencia93)
        Me.Groupb98.Location = New System.Drawing.Point(0, -8)
        Me.Groupb98.Name = "Groupb98"
        Me.Groupb98.Size = New System.Drawing.Size(368, 130)
        Me.Groupb98.TabIndex = 135
        Me.Groupb98.TabStop = False
        Me.Groupb98.Text = Nothing
        Me.Label699.Location = New System.Drawing.Point(8, 16)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(352, 64)
        Me.Label699.TabIndex = 51
        Me.Label699.Text = "¿Los vasos de expansión abiertos, cuando se utilicen como sistemas de llenado o de" & _
            " rellenado, dispondrán de una línea de alimentación, mediante sistemas tipo flot" & _
            "ador o similar?"
        Me.radio_componentes_vasos_expansion_abiertos_llenado_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_vasos_expansion_abiertos_llenado_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_abiertos_llenado_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_abiertos_llenado_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_abiertos_llenado_no.Location = New System.Drawing.Point(16, 104)
        Me.radio_componentes_vasos_expansion_abiertos_llenado_no.Name = "radio_componentes_vasos_expansion_abiertos_llenado_no"
        Me.radio_componentes_vasos_expansion_abiertos_llenado_no.sAdvertencia = "Control_advertencia93"
        Me.radio_componentes_vasos_expansion_abiertos_llenado_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_vasos_expansion_abiertos_llenado_no.TabIndex = 0
        Me.radio_componentes_vasos_expansion_abiertos_llenado_no.Tag = "2"
        Me.radio_componentes_vasos_expansion_abiertos_llenado_no.Text = "No"
        Me.radio_componentes_vasos_expansion_abiertos_llenado_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_vasos_expansion_abiertos_llenado_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_vasos_expansion_abiertos_llenado_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_vasos_expansion_abiertos_llenado_si.Checked = True
        Me.radio_componentes_vasos_expansion_abiertos_llenado_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_vasos_expansion_abiertos_llenado_si.Location = New System.Drawing.Point(16, 88)
        Me.radio_componentes_vasos_expansion_abiertos_llenado_si.Name = "radio_componentes_vasos_expansion_abiertos_llenado_si"
        Me.radio_componentes_vasos_expansion_abiertos_llenado_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_vasos_expansion_abiertos_llenado_si.TabIndex = 1
        Me.radio_componentes_vasos_expansion_abiertos_llenado_si.TabStop = True
        Me.radio_componentes_vasos_expansion_abiertos_llenado_si.Tag = "1"
        Me.radio_componentes_vasos_expansion_abiertos_llenado_si.Text = "Si"
        Me.Control_advertencia93.BackColor = System.Drawing.Color.White
        Me.Control_advertencia93.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia93.Location = New System.Drawing.Point(314, 96)
        Me.Control_advertencia93.mensaxe = "Los vasos de expansión abiertos deben cumplir esas condiciones (apartado 3.4.7.1 " & _
            "– HE4)"
        Me.Control_advertencia93.Name = "Control_advertencia93"
        Me.Control_advertencia93.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia93.TabIndex = 200
        Me.Control_advertencia93.Visible = False
        Me.pnl_HE_Seccion4_39.Controls.Add(Me.Groupb99)
        Me.pnl_HE_Seccion4_39.Controls.Add(Me.Groupb102)
        Me.pnl_HE_Seccion4_39.Controls.Add(Me.Label703)
        Me.pnl_HE_Seccion4_39.Controls.Add(Me.TransPanel138)
        Me.pnl_HE_Seccion4_39.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_39.Location = New System.Drawing.Point(20, 36)
        Me.pnl_HE_Seccion4_39.Name = "pnl_HE_Seccion4_39"
        Me.pnl_HE_Seccion4_39.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_39.TabIndex = 517
        Me.pnl_HE_Seccion4_39.Visible = False
        Me.Groupb99.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb99.Controls.Add(Me.Control_advertencia92)
        Me.Groupb99.Controls.Add(Me.Label726)
        Me.Groupb99.Controls.Add(Me.radio_componentes_valvulas_seguridad_no)
        Me.Groupb99.Controls.Add(Me.radio_componentes_valvulas_seguridad_si)
        Me.Groupb99.Location = New System.Drawing.Point(20, 288)
        Me.Groupb99.Name = "Groupb99"
        Me.Groupb99.Size = New System.Drawing.Size(400, 138)
        Me.Groupb99.TabIndex = 140
        Me.Groupb99.TabStop = False
        Me.Groupb99.Text = Nothing
        Me.Control_advertencia92.BackColor = System.Drawing.Color.White
        Me.Control_advertencia92.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia92.Location = New System.Drawing.Point(354, 106)
        Me.Control_advertencia92.mensaxe = "las válvulas deben ser capaces de derivar la potencia (apartado 3.4.6.2 – HE4)"
        Me.Control_advertencia92.Name = "Control_advertencia92"
        Me.Control_advertencia92.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia92.TabIndex = 199
        Me.Control_advertencia92.Visible = False
        Me.Label726.Location = New System.Drawing.Point(8, 16)
        Me.Label726.Name = "Label726"
        Me.Label726.Size = New System.Drawing.Size(384, 66)
        Me.Label726.TabIndex = 51
        Me.Label726.Text = "¿ Las válvulas de seguridad son capaces de derivar la potencia máxima del captador" & _
            " o grupo de captadores, incluso en forma de vapor, de manera que en ningún caso " & _
            "sobrepase la máxima presión de trabajo del captador o del sistema.? "
        Me.radio_componentes_valvulas_seguridad_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_valvulas_seguridad_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_valvulas_seguridad_no.ButtonColor = System.Drawing.SystemColors.Control
    End Sub

End Class
