Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        '
        'Groupb62
        '
        Me.Groupb62.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb62.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb62.Controls.Add(Me.Control_advertencia60)
        Me.Groupb62.Controls.Add(Me.Control_radio_flat235)
        Me.Groupb62.Controls.Add(Me.radio_sistema_control_diferencial_bombas_si)
        Me.Groupb62.Location = New System.Drawing.Point(6, 2)
        Me.Groupb62.Name = "Groupb62"
        Me.Groupb62.Size = New System.Drawing.Size(404, 136)
        Me.Groupb62.TabIndex = 2
        Me.Groupb62.TabStop = False
        Me.Groupb62.Text = Nothing
        '
        'Control_advertencia60
        '
        Me.Control_advertencia60.BackColor = System.Drawing.Color.White
        Me.Control_advertencia60.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia60.Location = New System.Drawing.Point(324, 104)
        Me.Control_advertencia60.mensaxe = "Deben cumplirse estas condiciones.  (apartado 3.3.7.2 - HE4)"
        Me.Control_advertencia60.Name = "Control_advertencia60"
        Me.Control_advertencia60.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia60.TabIndex = 175
        Me.Control_advertencia60.Visible = False
        '
        'Control_radio_flat235
        '
        Me.Control_radio_flat235.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat235.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat235.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat235.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat235.Location = New System.Drawing.Point(16, 112)
        Me.Control_radio_flat235.Name = "Control_radio_flat235"
        Me.Control_radio_flat235.sAdvertencia = "Control_advertencia60"
        Me.Control_radio_flat235.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat235.TabIndex = 2
        Me.Control_radio_flat235.Tag = "2"
        Me.Control_radio_flat235.Text = "No"
        '
        'radio_sistema_control_diferencial_bombas_si
        '
        Me.radio_sistema_control_diferencial_bombas_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_control_diferencial_bombas_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_diferencial_bombas_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_diferencial_bombas_si.Checked = True
        Me.radio_sistema_control_diferencial_bombas_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_diferencial_bombas_si.Location = New System.Drawing.Point(16, 96)
        Me.radio_sistema_control_diferencial_bombas_si.Name = "radio_sistema_control_diferencial_bombas_si"
        Me.radio_sistema_control_diferencial_bombas_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_control_diferencial_bombas_si.TabIndex = 3
        Me.radio_sistema_control_diferencial_bombas_si.TabStop = True
        Me.radio_sistema_control_diferencial_bombas_si.Tag = "1"
        Me.radio_sistema_control_diferencial_bombas_si.Text = "Si"
        '
        'pnl_HE_Seccion4_27
        '
        Me.pnl_HE_Seccion4_27.Controls.Add(Me.TransPanel123)
        Me.pnl_HE_Seccion4_27.Controls.Add(Me.TransPanel124)
        Me.pnl_HE_Seccion4_27.Controls.Add(Me.Label651)
        Me.pnl_HE_Seccion4_27.Controls.Add(Me.Label652)
        Me.pnl_HE_Seccion4_27.Controls.Add(Me.Groupb60)
        Me.pnl_HE_Seccion4_27.Controls.Add(Me.TransPanel125)
        Me.pnl_HE_Seccion4_27.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_27.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_27.Name = "pnl_HE_Seccion4_27"
        Me.pnl_HE_Seccion4_27.Size = New System.Drawing.Size(820, 532)
        Me.pnl_HE_Seccion4_27.TabIndex = 515
        Me.pnl_HE_Seccion4_27.Visible = False
        '
        'TransPanel123
        '
        Me.TransPanel123.Alto_fijo = 152
        Me.TransPanel123.Ancho_fijo = 798
        Me.TransPanel123.Controls.Add(Me.Label655)
        Me.TransPanel123.Controls.Add(Me.Groupb58)
        Me.TransPanel123.Controls.Add(Me.Label656)
        Me.TransPanel123.Controls.Add(Me.Groupb59)
        Me.TransPanel123.DATO10 = Nothing
        Me.TransPanel123.DATO11 = Nothing
        Me.TransPanel123.DATO11a = Nothing
        Me.TransPanel123.DATO12 = Nothing
        Me.TransPanel123.DATO3 = Nothing
        Me.TransPanel123.DATO8 = Nothing
        Me.TransPanel123.DATO9 = Nothing
        Me.TransPanel123.Location = New System.Drawing.Point(12, 380)
        Me.TransPanel123.Name = "TransPanel123"
        Me.TransPanel123.Size = New System.Drawing.Size(796, 152)
        Me.TransPanel123.TabIndex = 138
        '
        'Label655
        '
        Me.Label655.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label655.Location = New System.Drawing.Point(8, 2)
        Me.Label655.Name = "Label655"
        Me.Label655.Size = New System.Drawing.Size(750, 42)
        Me.Label655.TabIndex = 134
        Me.Label655.Text = "¿El sistema de aporte de energía convencional auxiliar en línea dispone de un ter" & _
            "mostato de control sobre la temperatura de preparación que en condiciones normale" & _
            "s de funcionamiento permitirá cumplir con la legislación vigente en cada momento" & _
            " referente a la prevención y control de la legionelosis.?"
        '
        'Groupb58
        '
        Me.Groupb58.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb58.Controls.Add(Me.Control_advertencia57)
        Me.Groupb58.Controls.Add(Me.radio_sistema_energia_convencional_acumulacion_no_termostato_si)
        Me.Groupb58.Controls.Add(Me.Control_radio_flat228)
        Me.Groupb58.Location = New System.Drawing.Point(2, 8)
        Me.Groupb58.Name = "Groupb58"
        Me.Groupb58.Size = New System.Drawing.Size(790, 72)
        Me.Groupb58.TabIndex = 133
        Me.Groupb58.TabStop = False
        Me.Groupb58.Text = Nothing
        '
        'Control_advertencia57
        '
        Me.Control_advertencia57.BackColor = System.Drawing.Color.White
        Me.Control_advertencia57.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia57.Location = New System.Drawing.Point(570, 42)
        Me.Control_advertencia57.mensaxe = "Deben cumplirse estas condiciones.  (apartado 3.3.6.4 - HE4)"
        Me.Control_advertencia57.Name = "Control_advertencia57"
        Me.Control_advertencia57.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia57.TabIndex = 176
        Me.Control_advertencia57.Visible = False
        '
        'radio_sistema_energia_convencional_acumulacion_no_termostato_si
        '
        Me.radio_sistema_energia_convencional_acumulacion_no_termostato_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_energia_convencional_acumulacion_no_termostato_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_energia_convencional_acumulacion_no_termostato_si.Checked = True
        Me.radio_sistema_energia_convencional_acumulacion_no_termostato_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_energia_convencional_acumulacion_no_termostato_si.Location = New System.Drawing.Point(12, 32)
        Me.radio_sistema_energia_convencional_acumulacion_no_termostato_si.Name = "radio_sistema_energia_convencional_acumulacion_no_termostato_si"
        Me.radio_sistema_energia_convencional_acumulacion_no_termostato_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_energia_convencional_acumulacion_no_termostato_si.TabIndex = 1
        Me.radio_sistema_energia_convencional_acumulacion_no_termostato_si.TabStop = True
        Me.radio_sistema_energia_convencional_acumulacion_no_termostato_si.Tag = "1"
        Me.radio_sistema_energia_convencional_acumulacion_no_termostato_si.Text = "Si"
        '
        'Control_radio_flat228
        '
        Me.Control_radio_flat228.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat228.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat228.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat228.Location = New System.Drawing.Point(12, 46)
        Me.Control_radio_flat228.Name = "Control_radio_flat228"
        Me.Control_radio_flat228.sAdvertencia = "Control_advertencia57"
        Me.Control_radio_flat228.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat228.TabIndex = 0
        Me.Control_radio_flat228.Tag = "2"
        Me.Control_radio_flat228.Text = "No"
        '
        'Label656
        '
        Me.Label656.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label656.Location = New System.Drawing.Point(8, 82)
        Me.Label656.Name = "Label656"
        Me.Label656.Size = New System.Drawing.Size(770, 28)
        Me.Label656.TabIndex = 136
        Me.Label656.Text = "En este caso, (con una fuente instantánea).¿El equipo será modulante, es decir, c" & _
            "apaz de regular su potencia de forma que se obtenga la temperatura de manera per" & _
            "manente con independencia de cual sea la temperatura del agua de entrada al cita" & _
            "do equipo."
        '
        'Groupb59
        '
        Me.Groupb59.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb59.Controls.Add(Me.Control_advertencia58)
        Me.Groupb59.Controls.Add(Me.radio_sistema_energia_convencional_acumulacion_no_modulante_si)
        Me.Groupb59.Controls.Add(Me.Control_radio_flat230)
        Me.Groupb59.Location = New System.Drawing.Point(2, 84)
        Me.Groupb59.Name = "Groupb59"
        Me.Groupb59.Size = New System.Drawing.Size(790, 64)
        Me.Groupb59.TabIndex = 135
        Me.Groupb59.TabStop = False
        Me.Groupb59.Text = Nothing
        '
        'Control_advertencia58
        '
        Me.Control_advertencia58.BackColor = System.Drawing.Color.White
        Me.Control_advertencia58.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia58.Location = New System.Drawing.Point(570, 32)
        Me.Control_advertencia58.mensaxe = "Deben cumplirse estas condiciones.  (apartado 3.3.6.5 - HE4)"
        Me.Control_advertencia58.Name = "Control_advertencia58"
        Me.Control_advertencia58.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia58.TabIndex = 176
        Me.Control_advertencia58.Visible = False
        '
        'radio_sistema_energia_convencional_acumulacion_no_modulante_si
        '
        Me.radio_sistema_energia_convencional_acumulacion_no_modulante_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_energia_convencional_acumulacion_no_modulante_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_energia_convencional_acumulacion_no_modulante_si.Checked = True
        Me.radio_sistema_energia_convencional_acumulacion_no_modulante_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_energia_convencional_acumulacion_no_modulante_si.Location = New System.Drawing.Point(12, 24)
        Me.radio_sistema_energia_convencional_acumulacion_no_modulante_si.Name = "radio_sistema_energia_convencional_acumulacion_no_modulante_si"
        Me.radio_sistema_energia_convencional_acumulacion_no_modulante_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_energia_convencional_acumulacion_no_modulante_si.TabIndex = 1
        Me.radio_sistema_energia_convencional_acumulacion_no_modulante_si.TabStop = True
        Me.radio_sistema_energia_convencional_acumulacion_no_modulante_si.Tag = "1"
        Me.radio_sistema_energia_convencional_acumulacion_no_modulante_si.Text = "Si"
        '
        'Control_radio_flat230
        '
        Me.Control_radio_flat230.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat230.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat230.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat230.Location = New System.Drawing.Point(12, 40)
        Me.Control_radio_flat230.Name = "Control_radio_flat230"
        Me.Control_radio_flat230.sAdvertencia = "Control_advertencia58"
        Me.Control_radio_flat230.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat230.TabIndex = 0
        Me.Control_radio_flat230.Tag = "2"
        Me.Control_radio_flat230.Text = "No"
        '
        'TransPanel124
        '
        Me.TransPanel124.Alto_fijo = 278
        Me.TransPanel124.Ancho_fijo = 792
        Me.TransPanel124.Controls.Add(Me.lb_Piscinas_enerxia_auxiliar)
        Me.TransPanel124.Controls.Add(Me.Label654)
        Me.TransPanel124.Controls.Add(Me.Groupb54)
        Me.TransPanel124.Controls.Add(Me.Groupb55)
        Me.TransPanel124.Controls.Add(Me.Groupb56)
        Me.TransPanel124.Controls.Add(Me.Gb_Piscinas_enerxia_auxiliar)
        Me.TransPanel124.DATO10 = Nothing
        Me.TransPanel124.DATO11 = Nothing
        Me.TransPanel124.DATO11a = Nothing
        Me.TransPanel124.DATO12 = Nothing
        Me.TransPanel124.DATO3 = Nothing
        Me.TransPanel124.DATO8 = Nothing
        Me.TransPanel124.DATO9 = Nothing
        Me.TransPanel124.Location = New System.Drawing.Point(12, 104)
        Me.TransPanel124.Name = "TransPanel124"
        Me.TransPanel124.Size = New System.Drawing.Size(792, 278)
        Me.TransPanel124.TabIndex = 132
        '
        'lb_Piscinas_enerxia_auxiliar
        '
        Me.lb_Piscinas_enerxia_auxiliar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Piscinas_enerxia_auxiliar.Location = New System.Drawing.Point(10, 198)
        Me.lb_Piscinas_enerxia_auxiliar.Name = "lb_Piscinas_enerxia_auxiliar"
        Me.lb_Piscinas_enerxia_auxiliar.Size = New System.Drawing.Size(742, 40)
        Me.lb_Piscinas_enerxia_auxiliar.TabIndex = 57
        Me.lb_Piscinas_enerxia_auxiliar.Text = "Para la climatización de piscinas, ¿Para el control de la temperatura del agua se" & _
            " dispondrá una sonda de temperatura en el retorno de agua al intercambiador de c" & _
            "alor y un termostato de seguridad dotado de rearme manual en la impulsión que en" & _
            "clave el sistema de generación de calor donde la temperatura de tarado del termo" & _
            "stato de seguridad será, como máximo, 10 ºC mayor que la temperatura máxima de i" & _
            "mpulsión.?"
        '
        'Label654
        '
        Me.Label654.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label654.Location = New System.Drawing.Point(8, 60)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(738, 28)
        Me.Label654.TabIndex = 54
        Me.Label654.Text = "¿El sistema convencional auxiliar se diseñará para cubrir el servicio como si no " & _
            "se dispusiera de sistema solar y sólo entrará en funcionamiento cuando sea estri" & _
            "ctamente necesario y de forma que se aproveche lo máximo posible la energía extr" & _
            "aída del campo de captación?"
        '
        'Groupb54
        '
        Me.Groupb54.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb54.Controls.Add(Me.radio_sistema_energia_convencional_auxiliar_si)
        Me.Groupb54.Controls.Add(Me.radio_sistema_energia_convencional_auxiliar_no)
        Me.Groupb54.Controls.Add(Me.Control_advertencia54)
        Me.Groupb54.Location = New System.Drawing.Point(4, -4)
        Me.Groupb54.Name = "Groupb54"
        Me.Groupb54.Size = New System.Drawing.Size(782, 64)
        Me.Groupb54.TabIndex = 2
        Me.Groupb54.TabStop = False
        Me.Groupb54.Text = "¿Se instalará un sistema de energía convencional auxiliar en el circuito primario" & _
            " de captadores?"
        '
        'radio_sistema_energia_convencional_auxiliar_si
        '
        Me.radio_sistema_energia_convencional_auxiliar_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_energia_convencional_auxiliar_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_energia_convencional_auxiliar_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_energia_convencional_auxiliar_si.Location = New System.Drawing.Point(12, 20)
        Me.radio_sistema_energia_convencional_auxiliar_si.Name = "radio_sistema_energia_convencional_auxiliar_si"
        Me.radio_sistema_energia_convencional_auxiliar_si.sAdvertencia = "Control_advertencia54"
        Me.radio_sistema_energia_convencional_auxiliar_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_energia_convencional_auxiliar_si.TabIndex = 1
        Me.radio_sistema_energia_convencional_auxiliar_si.Tag = "1"
        Me.radio_sistema_energia_convencional_auxiliar_si.Text = "Si"
        '
        'radio_sistema_energia_convencional_auxiliar_no
        '
        Me.radio_sistema_energia_convencional_auxiliar_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_energia_convencional_auxiliar_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_energia_convencional_auxiliar_no.Checked = True
        Me.radio_sistema_energia_convencional_auxiliar_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_energia_convencional_auxiliar_no.Location = New System.Drawing.Point(12, 36)
        Me.radio_sistema_energia_convencional_auxiliar_no.Name = "radio_sistema_energia_convencional_auxiliar_no"
        Me.radio_sistema_energia_convencional_auxiliar_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_energia_convencional_auxiliar_no.TabIndex = 0
        Me.radio_sistema_energia_convencional_auxiliar_no.TabStop = True
        Me.radio_sistema_energia_convencional_auxiliar_no.Tag = "2"
        Me.radio_sistema_energia_convencional_auxiliar_no.Text = "No"
        '
        'Control_advertencia54
        '
        Me.Control_advertencia54.BackColor = System.Drawing.Color.White
        Me.Control_advertencia54.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia54.Location = New System.Drawing.Point(568, 28)
        Me.Control_advertencia54.mensaxe = "No es posible. Queda prohibido el uso de sistemas de energía convencional auxilia" & _
            "r en el circuito primario de captadores.  (apartado 3.3.6.2 - HE4)"
        Me.Control_advertencia54.Name = "Control_advertencia54"
        Me.Control_advertencia54.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia54.TabIndex = 174
        Me.Control_advertencia54.Visible = False
        '
        'Groupb55
        '
        Me.Groupb55.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb55.Controls.Add(Me.radio_sistema_energia_convencional_necesario_si)
        Me.Groupb55.Controls.Add(Me.radio_sistema_energia_convencional_necesario_no)
        Me.Groupb55.Controls.Add(Me.Control_advertencia55)
        Me.Groupb55.Location = New System.Drawing.Point(4, 60)
        Me.Groupb55.Name = "Groupb55"
        Me.Groupb55.Size = New System.Drawing.Size(782, 72)
        Me.Groupb55.TabIndex = 53
        Me.Groupb55.TabStop = False
        Me.Groupb55.Text = Nothing
        '
        'radio_sistema_energia_convencional_necesario_si
        '
        Me.radio_sistema_energia_convencional_necesario_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_energia_convencional_necesario_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_energia_convencional_necesario_si.Checked = True
        Me.radio_sistema_energia_convencional_necesario_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_energia_convencional_necesario_si.Location = New System.Drawing.Point(12, 30)
        Me.radio_sistema_energia_convencional_necesario_si.Name = "radio_sistema_energia_convencional_necesario_si"
        Me.radio_sistema_energia_convencional_necesario_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_energia_convencional_necesario_si.TabIndex = 1
        Me.radio_sistema_energia_convencional_necesario_si.TabStop = True
        Me.radio_sistema_energia_convencional_necesario_si.Tag = "1"
        Me.radio_sistema_energia_convencional_necesario_si.Text = "Si"
        '
        'radio_sistema_energia_convencional_necesario_no
        '
        Me.radio_sistema_energia_convencional_necesario_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_energia_convencional_necesario_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_energia_convencional_necesario_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_energia_convencional_necesario_no.Location = New System.Drawing.Point(12, 48)
        Me.radio_sistema_energia_convencional_necesario_no.Name = "radio_sistema_energia_convencional_necesario_no"
        Me.radio_sistema_energia_convencional_necesario_no.sAdvertencia = "Control_advertencia55"
        Me.radio_sistema_energia_convencional_necesario_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_energia_convencional_necesario_no.TabIndex = 0
        Me.radio_sistema_energia_convencional_necesario_no.Tag = "2"
        Me.radio_sistema_energia_convencional_necesario_no.Text = "No"
        '
        'Control_advertencia55
        '
        Me.Control_advertencia55.BackColor = System.Drawing.Color.White
        Me.Control_advertencia55.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia55.Location = New System.Drawing.Point(568, 36)
        Me.Control_advertencia55.mensaxe = "Deben cumplirse estas condiciones.  (apartado 3.3.6.3 - HE4)"
        Me.Control_advertencia55.Name = "Control_advertencia55"
        Me.Control_advertencia55.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia55.TabIndex = 175
        Me.Control_advertencia55.Visible = False
        '
        'Groupb56
        '
        Me.Groupb56.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb56.Controls.Add(Me.radio_sistema_energia_convencional_acumulacion_si)
        Me.Groupb56.Controls.Add(Me.radio_sistema_energia_convencional_acumulacion_no)
        Me.Groupb56.Location = New System.Drawing.Point(4, 132)
        Me.Groupb56.Name = "Groupb56"
        Me.Groupb56.Size = New System.Drawing.Size(782, 64)
        Me.Groupb56.TabIndex = 55
        Me.Groupb56.TabStop = False
        Me.Groupb56.Text = "¿El sistema de aporte de energía convencional auxiliar tiene acumulación?"
        '
        'radio_sistema_energia_convencional_acumulacion_si
        '
        Me.radio_sistema_energia_convencional_acumulacion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_energia_convencional_acumulacion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_energia_convencional_acumulacion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_energia_convencional_acumulacion_si.Location = New System.Drawing.Point(12, 20)
        Me.radio_sistema_energia_convencional_acumulacion_si.Name = "radio_sistema_energia_convencional_acumulacion_si"
        Me.radio_sistema_energia_convencional_acumulacion_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_energia_convencional_acumulacion_si.sPanel = "TransPanel125"
        Me.radio_sistema_energia_convencional_acumulacion_si.TabIndex = 1
        Me.radio_sistema_energia_convencional_acumulacion_si.Tag = "1"
        Me.radio_sistema_energia_convencional_acumulacion_si.Text = "Si"
        '
        'radio_sistema_energia_convencional_acumulacion_no
        '
        Me.radio_sistema_energia_convencional_acumulacion_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_energia_convencional_acumulacion_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_energia_convencional_acumulacion_no.Checked = True
        Me.radio_sistema_energia_convencional_acumulacion_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_energia_convencional_acumulacion_no.Location = New System.Drawing.Point(12, 40)
        Me.radio_sistema_energia_convencional_acumulacion_no.Name = "radio_sistema_energia_convencional_acumulacion_no"
        Me.radio_sistema_energia_convencional_acumulacion_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_energia_convencional_acumulacion_no.sPanel = "TransPanel123"
        Me.radio_sistema_energia_convencional_acumulacion_no.TabIndex = 0
        Me.radio_sistema_energia_convencional_acumulacion_no.TabStop = True
        Me.radio_sistema_energia_convencional_acumulacion_no.Tag = "2"
        Me.radio_sistema_energia_convencional_acumulacion_no.Text = "No"
        '
        'Gb_Piscinas_enerxia_auxiliar
        '
        Me.Gb_Piscinas_enerxia_auxiliar.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_Piscinas_enerxia_auxiliar.Controls.Add(Me.radio_sistema_energia_piscinas_si)
        Me.Gb_Piscinas_enerxia_auxiliar.Controls.Add(Me.radio_sistema_energia_piscinas_no)
        Me.Gb_Piscinas_enerxia_auxiliar.Controls.Add(Me.Control_advertencia59)
        Me.Gb_Piscinas_enerxia_auxiliar.Location = New System.Drawing.Point(4, 196)
        Me.Gb_Piscinas_enerxia_auxiliar.Name = "Gb_Piscinas_enerxia_auxiliar"
        Me.Gb_Piscinas_enerxia_auxiliar.Size = New System.Drawing.Size(782, 80)
        Me.Gb_Piscinas_enerxia_auxiliar.TabIndex = 56
        Me.Gb_Piscinas_enerxia_auxiliar.TabStop = False
        Me.Gb_Piscinas_enerxia_auxiliar.Text = Nothing
        '
        'radio_sistema_energia_piscinas_si
        '
        Me.radio_sistema_energia_piscinas_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_energia_piscinas_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_energia_piscinas_si.Checked = True
        Me.radio_sistema_energia_piscinas_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_energia_piscinas_si.Location = New System.Drawing.Point(12, 40)
        Me.radio_sistema_energia_piscinas_si.Name = "radio_sistema_energia_piscinas_si"
        Me.radio_sistema_energia_piscinas_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_energia_piscinas_si.TabIndex = 1
        Me.radio_sistema_energia_piscinas_si.TabStop = True
        Me.radio_sistema_energia_piscinas_si.Tag = "1"
        Me.radio_sistema_energia_piscinas_si.Text = "Si"
        '
        'radio_sistema_energia_piscinas_no
        '
        Me.radio_sistema_energia_piscinas_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_energia_piscinas_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_energia_piscinas_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_energia_piscinas_no.Location = New System.Drawing.Point(12, 56)
        Me.radio_sistema_energia_piscinas_no.Name = "radio_sistema_energia_piscinas_no"
        Me.radio_sistema_energia_piscinas_no.sAdvertencia = "Control_advertencia59"
        Me.radio_sistema_energia_piscinas_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_energia_piscinas_no.TabIndex = 0
        Me.radio_sistema_energia_piscinas_no.Tag = "2"
        Me.radio_sistema_energia_piscinas_no.Text = "No"
        '
        'Control_advertencia59
        '
        Me.Control_advertencia59.BackColor = System.Drawing.Color.White
        Me.Control_advertencia59.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia59.Location = New System.Drawing.Point(568, 46)
        Me.Control_advertencia59.mensaxe = "Deben cumplirse estas condiciones.  (apartado 3.3.6.6 - HE4)"
        Me.Control_advertencia59.Name = "Control_advertencia59"
        Me.Control_advertencia59.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia59.TabIndex = 176
        Me.Control_advertencia59.Visible = False
        '
        'Label651
        '
        Me.Label651.Location = New System.Drawing.Point(24, 32)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(570, 32)
        Me.Label651.TabIndex = 51
        Me.Label651.Text = "Para asegurar la continuidad en el abastecimiento de la demanda térmica.¿Las inst" & _
            "alaciones de energía solar disponen de un sistema de energía convencional auxili" & _
            "ar?"
        '
        'Label652
        '
        Me.Label652.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label652.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label652.Location = New System.Drawing.Point(12, 4)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(786, 28)
        Me.Label652.TabIndex = 121
        Me.Label652.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Sistema de en" & _
            "ergía auxiliar"
        Me.Label652.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb60
        '
        Me.Groupb60.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb60.Controls.Add(Me.Control_radio_flat217)
        Me.Groupb60.Controls.Add(Me.radio_sistema_energia_si)
        Me.Groupb60.Location = New System.Drawing.Point(16, 36)
        Me.Groupb60.Name = "Groupb60"
        Me.Groupb60.Size = New System.Drawing.Size(780, 66)
        Me.Groupb60.TabIndex = 137
        Me.Groupb60.TabStop = False
        Me.Groupb60.Text = Nothing
        '
        'Control_radio_flat217
        '
        Me.Control_radio_flat217.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat217.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat217.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat217.Location = New System.Drawing.Point(10, 42)
        Me.Control_radio_flat217.Name = "Control_radio_flat217"
        Me.Control_radio_flat217.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat217.TabIndex = 0
        Me.Control_radio_flat217.Tag = "2"
        Me.Control_radio_flat217.Text = "No"
        '
        'radio_sistema_energia_si
        '
        Me.radio_sistema_energia_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_energia_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_energia_si.Checked = True
        Me.radio_sistema_energia_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_energia_si.Location = New System.Drawing.Point(10, 26)
        Me.radio_sistema_energia_si.Name = "radio_sistema_energia_si"
        Me.radio_sistema_energia_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_energia_si.sPanel = "TransPanel124"
        Me.radio_sistema_energia_si.TabIndex = 1
        Me.radio_sistema_energia_si.TabStop = True
        Me.radio_sistema_energia_si.Tag = "1"
        Me.radio_sistema_energia_si.Text = "Si"
        '
        'TransPanel125
        '
        Me.TransPanel125.Alto_fijo = 88
        Me.TransPanel125.Ancho_fijo = 798
        Me.TransPanel125.Controls.Add(Me.Label657)
        Me.TransPanel125.DATO10 = Nothing
        Me.TransPanel125.DATO11 = Nothing
        Me.TransPanel125.DATO11a = Nothing
        Me.TransPanel125.DATO12 = Nothing
        Me.TransPanel125.DATO3 = Nothing
        Me.TransPanel125.DATO8 = Nothing
        Me.TransPanel125.DATO9 = Nothing
        Me.TransPanel125.Location = New System.Drawing.Point(14, 380)
        Me.TransPanel125.Name = "TransPanel125"
        Me.TransPanel125.Size = New System.Drawing.Size(798, 88)
        Me.TransPanel125.TabIndex = 139
        '
        'Label657
        '
        Me.Label657.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label657.Location = New System.Drawing.Point(8, 4)
        Me.Label657.Name = "Label657"
        Me.Label657.Size = New System.Drawing.Size(770, 42)
        Me.Label657.TabIndex = 134
        Me.Label657.Text = "¿El sistema de aporte de energía convencional auxiliar con acumulación dispone de" & _
            " un termostato de control sobre la temperatura de preparación que en condiciones" & _
            " normales de funcionamiento permitirá cumplir con la legislación vigente en cada" & _
            " momento referente a la prevención y control de la legionelosis.?"
        '
        'pnl_HE_Seccion4_26
        '
        Me.pnl_HE_Seccion4_26.Controls.Add(Me.Label615)
        Me.pnl_HE_Seccion4_26.Controls.Add(Me.Groupb44)
        Me.pnl_HE_Seccion4_26.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_26.Location = New System.Drawing.Point(16, 36)
        Me.pnl_HE_Seccion4_26.Name = "pnl_HE_Seccion4_26"
        Me.pnl_HE_Seccion4_26.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_26.TabIndex = 500
        Me.pnl_HE_Seccion4_26.Visible = False
        '
        'Label615
        '
        Me.Label615.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label615.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label615.Location = New System.Drawing.Point(14, 8)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(780, 28)
        Me.Label615.TabIndex = 184
        Me.Label615.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Circuito hid" & _
            "ráulico (cont.)"
        Me.Label615.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb44
        '
        Me.Groupb44.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb44.Controls.Add(Me.TransPanel114)
        Me.Groupb44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb44.Location = New System.Drawing.Point(16, 48)
        Me.Groupb44.Name = "Groupb44"
        Me.Groupb44.Size = New System.Drawing.Size(776, 128)
        Me.Groupb44.TabIndex = 185
        Me.Groupb44.TabStop = False
        Me.Groupb44.Text = "Drenaje"
        '
        'TransPanel114
        '
        Me.TransPanel114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel114.Controls.Add(Me.Control_advertencia53)
        Me.TransPanel114.Controls.Add(Me.Control_radio_flat193)
        Me.TransPanel114.Controls.Add(Me.radio_circuito_hidraulico_16_si)
        Me.TransPanel114.DATO10 = Nothing
        Me.TransPanel114.DATO11 = Nothing
        Me.TransPanel114.DATO11a = Nothing
        Me.TransPanel114.DATO12 = Nothing
        Me.TransPanel114.DATO3 = Nothing
        Me.TransPanel114.DATO8 = Nothing
        Me.TransPanel114.DATO9 = Nothing
        Me.TransPanel114.Location = New System.Drawing.Point(12, 28)
        Me.TransPanel114.Name = "TransPanel114"
        Me.TransPanel114.Size = New System.Drawing.Size(432, 80)
        Me.TransPanel114.TabIndex = 165
        '
        'Control_advertencia53
        '
        Me.Control_advertencia53.BackColor = System.Drawing.Color.White
        Me.Control_advertencia53.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia53.Location = New System.Drawing.Point(384, 48)
        Me.Control_advertencia53.mensaxe = "Deben diseñarse de esa manera. (apartado 3.3.5.6 - HE4)"
        Me.Control_advertencia53.Name = "Control_advertencia53"
        Me.Control_advertencia53.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia53.TabIndex = 173
        Me.Control_advertencia53.Visible = False
        '
        'Control_radio_flat193
        '
        Me.Control_radio_flat193.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat193.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat193.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat193.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat193.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat193.Location = New System.Drawing.Point(8, 56)
        Me.Control_radio_flat193.Name = "Control_radio_flat193"
        Me.Control_radio_flat193.sAdvertencia = "Control_advertencia53"
        Me.Control_radio_flat193.Size = New System.Drawing.Size(128, 20)
        Me.Control_radio_flat193.TabIndex = 0
        Me.Control_radio_flat193.Tag = "2"
        Me.Control_radio_flat193.Text = "No"
        '
        'radio_circuito_hidraulico_16_si
        '
        Me.radio_circuito_hidraulico_16_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_16_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_16_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_16_si.Checked = True
        Me.radio_circuito_hidraulico_16_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_hidraulico_16_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_circuito_hidraulico_16_si.Location = New System.Drawing.Point(8, 36)
        Me.radio_circuito_hidraulico_16_si.Name = "radio_circuito_hidraulico_16_si"
        Me.radio_circuito_hidraulico_16_si.Size = New System.Drawing.Size(128, 20)
        Me.radio_circuito_hidraulico_16_si.TabIndex = 1
        Me.radio_circuito_hidraulico_16_si.TabStop = True
        Me.radio_circuito_hidraulico_16_si.Tag = "1"
        Me.radio_circuito_hidraulico_16_si.Text = "Si"
        '
        'pnl_HE_Seccion4_25
        '
        Me.pnl_HE_Seccion4_25.Controls.Add(Me.Groupb43)
        Me.pnl_HE_Seccion4_25.Controls.Add(Me.Groupb42)
        Me.pnl_HE_Seccion4_25.Controls.Add(Me.Label609)
        Me.pnl_HE_Seccion4_25.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_25.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_25.Name = "pnl_HE_Seccion4_25"
        Me.pnl_HE_Seccion4_25.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_25.TabIndex = 499
        Me.pnl_HE_Seccion4_25.Visible = False
        '
        'Groupb43
        '
        Me.Groupb43.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb43.Controls.Add(Me.TransPanel106)
        Me.Groupb43.Controls.Add(Me.TransPanel107)
        Me.Groupb43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb43.Location = New System.Drawing.Point(13, 224)
        Me.Groupb43.Name = "Groupb43"
        Me.Groupb43.Size = New System.Drawing.Size(782, 288)
        Me.Groupb43.TabIndex = 185
        Me.Groupb43.TabStop = False
        Me.Groupb43.Text = "Purga de aire"
        '
        'TransPanel106
        '
        Me.TransPanel106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel106.Controls.Add(Me.Control_advertencia50)
        Me.TransPanel106.Controls.Add(Me.Control_radio_flat179)
        Me.TransPanel106.Controls.Add(Me.radio_circuito_hidraulico_15_si)
        Me.TransPanel106.Controls.Add(Me.Label602)
        Me.TransPanel106.DATO10 = Nothing
        Me.TransPanel106.DATO11 = Nothing
        Me.TransPanel106.DATO11a = Nothing
        Me.TransPanel106.DATO12 = Nothing
        Me.TransPanel106.DATO3 = Nothing
        Me.TransPanel106.DATO8 = Nothing
        Me.TransPanel106.DATO9 = Nothing
        Me.TransPanel106.Location = New System.Drawing.Point(12, 16)
        Me.TransPanel106.Name = "TransPanel106"
        Me.TransPanel106.Size = New System.Drawing.Size(408, 268)
        Me.TransPanel106.TabIndex = 166
        '
        'Control_advertencia50
        '
        Me.Control_advertencia50.BackColor = System.Drawing.Color.White
        Me.Control_advertencia50.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia50.Location = New System.Drawing.Point(364, 232)
        Me.Control_advertencia50.mensaxe = "Deben colocarse estos sistemas. (apartado 3.3.5.5.1 - HE4)"
        Me.Control_advertencia50.Name = "Control_advertencia50"
        Me.Control_advertencia50.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia50.TabIndex = 173
        Me.Control_advertencia50.Visible = False
        '
        'Control_radio_flat179
        '
        Me.Control_radio_flat179.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat179.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat179.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat179.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat179.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat179.Location = New System.Drawing.Point(8, 244)
        Me.Control_radio_flat179.Name = "Control_radio_flat179"
        Me.Control_radio_flat179.sAdvertencia = "Control_advertencia50"
        Me.Control_radio_flat179.Size = New System.Drawing.Size(336, 20)
        Me.Control_radio_flat179.TabIndex = 0
        Me.Control_radio_flat179.Tag = "2"
        Me.Control_radio_flat179.Text = "No"
        '
        'radio_circuito_hidraulico_15_si
        '
        Me.radio_circuito_hidraulico_15_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_circuito_hidraulico_15_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_hidraulico_15_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_hidraulico_15_si.Checked = True
        Me.radio_circuito_hidraulico_15_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
