Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart29()
        Me.radio_fluido_trabajo_fluido_agua_ph20_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_fluido_trabajo_fluido_agua_ph20_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_fluido_trabajo_fluido_agua_ph20_no.Checked = True
        Me.radio_fluido_trabajo_fluido_agua_ph20_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_fluido_trabajo_fluido_agua_ph20_no.Location = New System.Drawing.Point(16, 248)
        Me.radio_fluido_trabajo_fluido_agua_ph20_no.Name = "radio_fluido_trabajo_fluido_agua_ph20_no"
        Me.radio_fluido_trabajo_fluido_agua_ph20_no.Size = New System.Drawing.Size(146, 17)
        Me.radio_fluido_trabajo_fluido_agua_ph20_no.sPanel = "TransPanel14"
        Me.radio_fluido_trabajo_fluido_agua_ph20_no.TabIndex = 0
        Me.radio_fluido_trabajo_fluido_agua_ph20_no.TabStop = True
        Me.radio_fluido_trabajo_fluido_agua_ph20_no.Tag = "2"
        Me.radio_fluido_trabajo_fluido_agua_ph20_no.Text = "No"
        '
        'radio_fluido_trabajo_fluido_agua_ph20_si
        '
        Me.radio_fluido_trabajo_fluido_agua_ph20_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_fluido_trabajo_fluido_agua_ph20_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_fluido_trabajo_fluido_agua_ph20_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_fluido_trabajo_fluido_agua_ph20_si.Location = New System.Drawing.Point(16, 226)
        Me.radio_fluido_trabajo_fluido_agua_ph20_si.Name = "radio_fluido_trabajo_fluido_agua_ph20_si"
        Me.radio_fluido_trabajo_fluido_agua_ph20_si.Size = New System.Drawing.Size(146, 17)
        Me.radio_fluido_trabajo_fluido_agua_ph20_si.TabIndex = 1
        Me.radio_fluido_trabajo_fluido_agua_ph20_si.Tag = "1"
        Me.radio_fluido_trabajo_fluido_agua_ph20_si.Text = "Si"
        '
        'Label473
        '
        Me.Label473.Location = New System.Drawing.Point(4, 10)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(412, 52)
        Me.Label473.TabIndex = 51
        Me.Label473.Text = "¿El fluido de trabajo tendrá un pH a 20ºC entre 5 y 9, y un contenido en sales qu" & _
            "e se ajustará a los señalados en los puntos siguientes?"
        '
        'Label505
        '
        Me.Label505.Location = New System.Drawing.Point(12, 178)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(404, 40)
        Me.Label505.TabIndex = 55
        Me.Label505.Text = "c)el límite de dióxido de carbono libre contenido en el agua no excederá de 50 mg" & _
            "/l."
        '
        'Label472
        '
        Me.Label472.Location = New System.Drawing.Point(12, 142)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(404, 40)
        Me.Label472.TabIndex = 54
        Me.Label472.Text = "b) el contenido en sales de calcio no excederá de 200 mg/l, expresados como conte" & _
            "nido en carbonato cálcico;"
        '
        'Label471
        '
        Me.Label471.Location = New System.Drawing.Point(12, 90)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(404, 52)
        Me.Label471.TabIndex = 53
        Me.Label471.Text = "En el caso de no disponer de este valor se tomará el de  conductividad como vari" & _
            "able limitante, no sobrepasando los 650 µS/cm;"
        '
        'Label470
        '
        Me.Label470.Location = New System.Drawing.Point(12, 58)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(404, 36)
        Me.Label470.TabIndex = 52
        Me.Label470.Text = "a) la salinidad del agua del circuito primario no excederá de 500 mg/l totales de" & _
            " sales solubles"
        '
        'TransPanel30
        '
        Me.TransPanel30.Alto_fijo = 108
        Me.TransPanel30.Ancho_fijo = 342
        Me.TransPanel30.Controls.Add(Me.Groupb159)
        Me.TransPanel30.DATO10 = Nothing
        Me.TransPanel30.DATO11 = Nothing
        Me.TransPanel30.DATO11a = Nothing
        Me.TransPanel30.DATO12 = Nothing
        Me.TransPanel30.DATO3 = Nothing
        Me.TransPanel30.DATO8 = Nothing
        Me.TransPanel30.DATO9 = Nothing
        Me.TransPanel30.Location = New System.Drawing.Point(450, 128)
        Me.TransPanel30.Name = "TransPanel30"
        Me.TransPanel30.Size = New System.Drawing.Size(342, 108)
        Me.TransPanel30.TabIndex = 142
        '
        'Groupb159
        '
        Me.Groupb159.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb159.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb159.Controls.Add(Me.tb_fluido_trabajo_fluido_circuito_primario_otros_calor_especifico)
        Me.Groupb159.Controls.Add(Me.Label504)
        Me.Groupb159.Controls.Add(Me.tb_fluido_trabajo_fluido_circuito_primario_otros_composicion)
        Me.Groupb159.Controls.Add(Me.Label500)
        Me.Groupb159.Location = New System.Drawing.Point(4, -6)
        Me.Groupb159.Name = "Groupb159"
        Me.Groupb159.Size = New System.Drawing.Size(328, 110)
        Me.Groupb159.TabIndex = 147
        Me.Groupb159.TabStop = False
        Me.Groupb159.Text = Nothing
        '
        'tb_fluido_trabajo_fluido_circuito_primario_otros_calor_especifico
        '
        Me.tb_fluido_trabajo_fluido_circuito_primario_otros_calor_especifico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_fluido_trabajo_fluido_circuito_primario_otros_calor_especifico.Location = New System.Drawing.Point(2, 82)
        Me.tb_fluido_trabajo_fluido_circuito_primario_otros_calor_especifico.Name = "tb_fluido_trabajo_fluido_circuito_primario_otros_calor_especifico"
        Me.tb_fluido_trabajo_fluido_circuito_primario_otros_calor_especifico.Size = New System.Drawing.Size(320, 24)
        Me.tb_fluido_trabajo_fluido_circuito_primario_otros_calor_especifico.TabIndex = 54
        Me.tb_fluido_trabajo_fluido_circuito_primario_otros_calor_especifico.Text = ""
        '
        'Label504
        '
        Me.Label504.Location = New System.Drawing.Point(2, 62)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(320, 20)
        Me.Label504.TabIndex = 53
        Me.Label504.Tag = ""
        Me.Label504.Text = "¿Cuál es su calor específico (kJ/kg ºK)?"
        '
        'tb_fluido_trabajo_fluido_circuito_primario_otros_composicion
        '
        Me.tb_fluido_trabajo_fluido_circuito_primario_otros_composicion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_fluido_trabajo_fluido_circuito_primario_otros_composicion.Location = New System.Drawing.Point(2, 30)
        Me.tb_fluido_trabajo_fluido_circuito_primario_otros_composicion.Name = "tb_fluido_trabajo_fluido_circuito_primario_otros_composicion"
        Me.tb_fluido_trabajo_fluido_circuito_primario_otros_composicion.Size = New System.Drawing.Size(320, 24)
        Me.tb_fluido_trabajo_fluido_circuito_primario_otros_composicion.TabIndex = 52
        Me.tb_fluido_trabajo_fluido_circuito_primario_otros_composicion.Text = ""
        '
        'Label500
        '
        Me.Label500.Location = New System.Drawing.Point(2, 10)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(320, 20)
        Me.Label500.TabIndex = 51
        Me.Label500.Text = "Defina su composición"
        '
        'TransPanel14
        '
        Me.TransPanel14.Alto_fijo = 274
        Me.TransPanel14.Ancho_fijo = 350
        Me.TransPanel14.Controls.Add(Me.Groupb161)
        Me.TransPanel14.DATO10 = Nothing
        Me.TransPanel14.DATO11 = Nothing
        Me.TransPanel14.DATO11a = Nothing
        Me.TransPanel14.DATO12 = Nothing
        Me.TransPanel14.DATO3 = Nothing
        Me.TransPanel14.DATO8 = Nothing
        Me.TransPanel14.DATO9 = Nothing
        Me.TransPanel14.Location = New System.Drawing.Point(452, 236)
        Me.TransPanel14.Name = "TransPanel14"
        Me.TransPanel14.Size = New System.Drawing.Size(350, 274)
        Me.TransPanel14.TabIndex = 144
        '
        'Groupb161
        '
        Me.Groupb161.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb161.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb161.Controls.Add(Me.Control_advertencia9)
        Me.Groupb161.Controls.Add(Me.Control_radio_flat5)
        Me.Groupb161.Controls.Add(Me.radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada)
        Me.Groupb161.Controls.Add(Me.Label510)
        Me.Groupb161.Location = New System.Drawing.Point(2, -6)
        Me.Groupb161.Name = "Groupb161"
        Me.Groupb161.Size = New System.Drawing.Size(328, 272)
        Me.Groupb161.TabIndex = 148
        Me.Groupb161.TabStop = False
        Me.Groupb161.Text = Nothing
        '
        'Control_advertencia9
        '
        Me.Control_advertencia9.BackColor = System.Drawing.Color.White
        Me.Control_advertencia9.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia9.Location = New System.Drawing.Point(286, 238)
        Me.Control_advertencia9.mensaxe = "Si el agua no es tratada, los valores del fluido no se permiten. (apartado 3.2.2." & _
            "1 - HE4)."
        Me.Control_advertencia9.Name = "Control_advertencia9"
        Me.Control_advertencia9.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia9.TabIndex = 140
        Me.Control_advertencia9.Visible = False
        '
        'Control_radio_flat5
        '
        Me.Control_radio_flat5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat5.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat5.Location = New System.Drawing.Point(8, 246)
        Me.Control_radio_flat5.Name = "Control_radio_flat5"
        Me.Control_radio_flat5.sAdvertencia = "Control_advertencia9"
        Me.Control_radio_flat5.Size = New System.Drawing.Size(112, 17)
        Me.Control_radio_flat5.TabIndex = 0
        Me.Control_radio_flat5.Tag = "2"
        Me.Control_radio_flat5.Text = "No"
        '
        'radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada
        '
        Me.radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada.Checked = True
        Me.radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada.Location = New System.Drawing.Point(8, 222)
        Me.radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada.Name = "radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada"
        Me.radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada.Size = New System.Drawing.Size(112, 17)
        Me.radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada.TabIndex = 1
        Me.radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada.TabStop = True
        Me.radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada.Tag = "1"
        Me.radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada.Text = "Si"
        '
        'Label510
        '
        Me.Label510.Location = New System.Drawing.Point(2, 10)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(304, 28)
        Me.Label510.TabIndex = 51
        Me.Label510.Text = "¿Se trata el agua para alcanzar esos valores?"
        '
        'pnl_HE_Seccion4_5
        '
        Me.pnl_HE_Seccion4_5.Controls.Add(Me.Label468)
        Me.pnl_HE_Seccion4_5.Controls.Add(Me.Groupb162)
        Me.pnl_HE_Seccion4_5.Controls.Add(Me.Groupb163)
        Me.pnl_HE_Seccion4_5.Controls.Add(Me.Groupb165)
        Me.pnl_HE_Seccion4_5.Controls.Add(Me.Groupb167)
        Me.pnl_HE_Seccion4_5.Controls.Add(Me.Groupb168)
        Me.pnl_HE_Seccion4_5.Controls.Add(Me.TransPanel24)
        Me.pnl_HE_Seccion4_5.Controls.Add(Me.TransPanel22)
        Me.pnl_HE_Seccion4_5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_5.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_5.Name = "pnl_HE_Seccion4_5"
        Me.pnl_HE_Seccion4_5.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_5.TabIndex = 479
        Me.pnl_HE_Seccion4_5.Visible = False
        '
        'Label468
        '
        Me.Label468.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label468.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label468.Location = New System.Drawing.Point(12, 8)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(780, 28)
        Me.Label468.TabIndex = 120
        Me.Label468.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.Condiciones ge" & _
            "nerales"
        Me.Label468.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb162
        '
        Me.Groupb162.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb162.Controls.Add(Me.Control_advertencia3)
        Me.Groupb162.Controls.Add(Me.Control_radio_flat17)
        Me.Groupb162.Controls.Add(Me.radio_condiciones_generales_circuito_primario_si)
        Me.Groupb162.Controls.Add(Me.Label465)
        Me.Groupb162.Location = New System.Drawing.Point(16, 32)
        Me.Groupb162.Name = "Groupb162"
        Me.Groupb162.Size = New System.Drawing.Size(428, 120)
        Me.Groupb162.TabIndex = 139
        Me.Groupb162.TabStop = False
        Me.Groupb162.Text = Nothing
        '
        'Control_advertencia3
        '
        Me.Control_advertencia3.BackColor = System.Drawing.Color.White
        Me.Control_advertencia3.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia3.Location = New System.Drawing.Point(388, 86)
        Me.Control_advertencia3.mensaxe = "Se deben realizar con las condiciones que se describen en la consulta"
        Me.Control_advertencia3.Name = "Control_advertencia3"
        Me.Control_advertencia3.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia3.TabIndex = 135
        Me.Control_advertencia3.Visible = False
        '
        'Control_radio_flat17
        '
        Me.Control_radio_flat17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat17.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat17.Location = New System.Drawing.Point(8, 94)
        Me.Control_radio_flat17.Name = "Control_radio_flat17"
        Me.Control_radio_flat17.sAdvertencia = "Control_advertencia3"
        Me.Control_radio_flat17.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat17.TabIndex = 0
        Me.Control_radio_flat17.Tag = "2"
        Me.Control_radio_flat17.Text = "No"
        '
        'radio_condiciones_generales_circuito_primario_si
        '
        Me.radio_condiciones_generales_circuito_primario_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_condiciones_generales_circuito_primario_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_condiciones_generales_circuito_primario_si.Checked = True
        Me.radio_condiciones_generales_circuito_primario_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_condiciones_generales_circuito_primario_si.Location = New System.Drawing.Point(8, 76)
        Me.radio_condiciones_generales_circuito_primario_si.Name = "radio_condiciones_generales_circuito_primario_si"
        Me.radio_condiciones_generales_circuito_primario_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_condiciones_generales_circuito_primario_si.TabIndex = 1
        Me.radio_condiciones_generales_circuito_primario_si.TabStop = True
        Me.radio_condiciones_generales_circuito_primario_si.Tag = "1"
        Me.radio_condiciones_generales_circuito_primario_si.Text = "Si"
        '
        'Label465
        '
        Me.Label465.Location = New System.Drawing.Point(4, 12)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(422, 66)
        Me.Label465.TabIndex = 51
        Me.Label465.Text = "¿Las instalaciones se realizarán con un circuito primario y un circuito secundari" & _
            "o independientes, con producto químico anticongelante, evitándose cualquier mezc" & _
            "la de los fluidos que pueden operar en la instalación?"
        '
        'Groupb163
        '
        Me.Groupb163.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb163.Controls.Add(Me.radio_condiciones_generales_10m_captacion_si)
        Me.Groupb163.Controls.Add(Me.Label466)
        Me.Groupb163.Controls.Add(Me.Control_radio_flat3)
        Me.Groupb163.Location = New System.Drawing.Point(16, 148)
        Me.Groupb163.Name = "Groupb163"
        Me.Groupb163.Size = New System.Drawing.Size(428, 84)
        Me.Groupb163.TabIndex = 140
        Me.Groupb163.TabStop = False
        Me.Groupb163.Text = Nothing
        '
        'radio_condiciones_generales_10m_captacion_si
        '
        Me.radio_condiciones_generales_10m_captacion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_condiciones_generales_10m_captacion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_condiciones_generales_10m_captacion_si.Checked = True
        Me.radio_condiciones_generales_10m_captacion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_condiciones_generales_10m_captacion_si.Location = New System.Drawing.Point(8, 44)
        Me.radio_condiciones_generales_10m_captacion_si.Name = "radio_condiciones_generales_10m_captacion_si"
        Me.radio_condiciones_generales_10m_captacion_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_condiciones_generales_10m_captacion_si.sPanel = "TransPanel22"
        Me.radio_condiciones_generales_10m_captacion_si.TabIndex = 1
        Me.radio_condiciones_generales_10m_captacion_si.TabStop = True
        Me.radio_condiciones_generales_10m_captacion_si.Tag = "1"
        Me.radio_condiciones_generales_10m_captacion_si.Text = "Si"
        '
        'Label466
        '
        Me.Label466.Location = New System.Drawing.Point(4, 12)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(412, 40)
        Me.Label466.TabIndex = 51
        Me.Label466.Text = "¿Se instalan más de 10 m² de captación correspondiendo a un solo circuito primar" & _
            "io?"
        '
        'Control_radio_flat3
        '
        Me.Control_radio_flat3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat3.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat3.Location = New System.Drawing.Point(8, 60)
        Me.Control_radio_flat3.Name = "Control_radio_flat3"
        Me.Control_radio_flat3.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat3.TabIndex = 0
        Me.Control_radio_flat3.Tag = "2"
        Me.Control_radio_flat3.Text = "No"
        '
        'Groupb165
        '
        Me.Groupb165.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb165.Controls.Add(Me.radio_condiciones_generales_agua_60_si)
        Me.Groupb165.Controls.Add(Me.Label497)
        Me.Groupb165.Controls.Add(Me.Control_radio_flat23)
        Me.Groupb165.Location = New System.Drawing.Point(16, 228)
        Me.Groupb165.Name = "Groupb165"
        Me.Groupb165.Size = New System.Drawing.Size(428, 100)
        Me.Groupb165.TabIndex = 141
        Me.Groupb165.TabStop = False
        Me.Groupb165.Text = Nothing
        '
        'radio_condiciones_generales_agua_60_si
        '
        Me.radio_condiciones_generales_agua_60_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_condiciones_generales_agua_60_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_condiciones_generales_agua_60_si.Checked = True
        Me.radio_condiciones_generales_agua_60_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_condiciones_generales_agua_60_si.Location = New System.Drawing.Point(8, 52)
        Me.radio_condiciones_generales_agua_60_si.Name = "radio_condiciones_generales_agua_60_si"
        Me.radio_condiciones_generales_agua_60_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_condiciones_generales_agua_60_si.sPanel = "TransPanel24"
        Me.radio_condiciones_generales_agua_60_si.TabIndex = 1
        Me.radio_condiciones_generales_agua_60_si.TabStop = True
        Me.radio_condiciones_generales_agua_60_si.Tag = "1"
        Me.radio_condiciones_generales_agua_60_si.Text = "Si"
        '
        'Label497
        '
        Me.Label497.Location = New System.Drawing.Point(4, 12)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(412, 40)
        Me.Label497.TabIndex = 51
        Me.Label497.Text = "¿Se permite que en la instalación el agua alcance una temperatura  de 60 ºC ?"
        '
        'Control_radio_flat23
        '
        Me.Control_radio_flat23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat23.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat23.Location = New System.Drawing.Point(8, 72)
        Me.Control_radio_flat23.Name = "Control_radio_flat23"
        Me.Control_radio_flat23.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat23.TabIndex = 0
        Me.Control_radio_flat23.Tag = "2"
        Me.Control_radio_flat23.Text = "No"
        '
        'Groupb167
        '
        Me.Groupb167.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb167.Controls.Add(Me.Control_advertencia6)
        Me.Groupb167.Controls.Add(Me.Label498)
        Me.Groupb167.Controls.Add(Me.Control_radio_flat25)
        Me.Groupb167.Controls.Add(Me.radio_condiciones_generales_reglamentacion_si)
        Me.Groupb167.Location = New System.Drawing.Point(16, 324)
        Me.Groupb167.Name = "Groupb167"
        Me.Groupb167.Size = New System.Drawing.Size(428, 100)
        Me.Groupb167.TabIndex = 142
        Me.Groupb167.TabStop = False
        Me.Groupb167.Text = Nothing
        '
        'Control_advertencia6
        '
        Me.Control_advertencia6.BackColor = System.Drawing.Color.White
        Me.Control_advertencia6.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia6.Location = New System.Drawing.Point(386, 66)
        Me.Control_advertencia6.mensaxe = "Las instalaciones deben cumplir con lo fijado en la reglamentación vigente y en " & _
            "las normas específicas que la regulen. (apartado 3.2.2 - HE4)"
        Me.Control_advertencia6.Name = "Control_advertencia6"
        Me.Control_advertencia6.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia6.TabIndex = 137
        Me.Control_advertencia6.Visible = False
        '
        'Label498
        '
        Me.Label498.Location = New System.Drawing.Point(8, 12)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(412, 52)
        Me.Label498.TabIndex = 51
        Me.Label498.Text = "¿Respecto a la proteción contra descargas eléctricas, las instalaciones cumplen co" & _
            "n lo fijado en la reglamentación vigente y en las normas especificas que la regu" & _
            "len ?"
        '
        'Control_radio_flat25
        '
        Me.Control_radio_flat25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat25.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat25.Location = New System.Drawing.Point(12, 76)
        Me.Control_radio_flat25.Name = "Control_radio_flat25"
        Me.Control_radio_flat25.sAdvertencia = "Control_advertencia6"
        Me.Control_radio_flat25.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat25.TabIndex = 0
        Me.Control_radio_flat25.Tag = "2"
        Me.Control_radio_flat25.Text = "No"
        '
        'radio_condiciones_generales_reglamentacion_si
        '
        Me.radio_condiciones_generales_reglamentacion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_condiciones_generales_reglamentacion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_condiciones_generales_reglamentacion_si.Checked = True
        Me.radio_condiciones_generales_reglamentacion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_condiciones_generales_reglamentacion_si.Location = New System.Drawing.Point(12, 60)
        Me.radio_condiciones_generales_reglamentacion_si.Name = "radio_condiciones_generales_reglamentacion_si"
        Me.radio_condiciones_generales_reglamentacion_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_condiciones_generales_reglamentacion_si.TabIndex = 1
        Me.radio_condiciones_generales_reglamentacion_si.TabStop = True
        Me.radio_condiciones_generales_reglamentacion_si.Tag = "1"
        Me.radio_condiciones_generales_reglamentacion_si.Text = "Si"
        '
        'Groupb168
        '
        Me.Groupb168.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb168.Controls.Add(Me.Control_advertencia7)
        Me.Groupb168.Controls.Add(Me.Control_radio_flat27)
        Me.Groupb168.Controls.Add(Me.radio_condiciones_generales_manguitos_electroliticos_si)
        Me.Groupb168.Controls.Add(Me.Label499)
        Me.Groupb168.Location = New System.Drawing.Point(16, 420)
        Me.Groupb168.Name = "Groupb168"
        Me.Groupb168.Size = New System.Drawing.Size(428, 92)
        Me.Groupb168.TabIndex = 143
        Me.Groupb168.TabStop = False
        Me.Groupb168.Text = Nothing
        '
        'Control_advertencia7
        '
        Me.Control_advertencia7.BackColor = System.Drawing.Color.White
        Me.Control_advertencia7.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia7.Location = New System.Drawing.Point(386, 60)
        Me.Control_advertencia7.mensaxe = "Se deben instalar manguitos electrolíticos entre elementos de diferentes material" & _
            "es para evitar el par galvánico. (apartado 3.2.2 - HE4)"
        Me.Control_advertencia7.Name = "Control_advertencia7"
        Me.Control_advertencia7.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia7.TabIndex = 138
        Me.Control_advertencia7.Visible = False
        '
        'Control_radio_flat27
        '
        Me.Control_radio_flat27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat27.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat27.Location = New System.Drawing.Point(12, 68)
        Me.Control_radio_flat27.Name = "Control_radio_flat27"
        Me.Control_radio_flat27.sAdvertencia = "Control_advertencia7"
        Me.Control_radio_flat27.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat27.TabIndex = 0
        Me.Control_radio_flat27.Tag = "2"
        Me.Control_radio_flat27.Text = "No"
        '
        'radio_condiciones_generales_manguitos_electroliticos_si
        '
        Me.radio_condiciones_generales_manguitos_electroliticos_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_condiciones_generales_manguitos_electroliticos_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_condiciones_generales_manguitos_electroliticos_si.Checked = True
        Me.radio_condiciones_generales_manguitos_electroliticos_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_condiciones_generales_manguitos_electroliticos_si.Location = New System.Drawing.Point(12, 48)
        Me.radio_condiciones_generales_manguitos_electroliticos_si.Name = "radio_condiciones_generales_manguitos_electroliticos_si"
        Me.radio_condiciones_generales_manguitos_electroliticos_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_condiciones_generales_manguitos_electroliticos_si.TabIndex = 1
        Me.radio_condiciones_generales_manguitos_electroliticos_si.TabStop = True
        Me.radio_condiciones_generales_manguitos_electroliticos_si.Tag = "1"
        Me.radio_condiciones_generales_manguitos_electroliticos_si.Text = "Si"
        '
        'Label499
        '
        Me.Label499.Location = New System.Drawing.Point(4, 10)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(412, 38)
        Me.Label499.TabIndex = 51
        Me.Label499.Text = "¿Se instalarán manguitos electrolíticos entre elementos de diferentes materiales " & _
            "para evitar el par galvánico?"
        '
        'TransPanel24
        '
        Me.TransPanel24.Alto_fijo = 96
        Me.TransPanel24.Ancho_fijo = 340
        Me.TransPanel24.Controls.Add(Me.Groupb166)
        Me.TransPanel24.DATO10 = Nothing
        Me.TransPanel24.DATO11 = Nothing
        Me.TransPanel24.DATO11a = Nothing
        Me.TransPanel24.DATO12 = Nothing
        Me.TransPanel24.DATO3 = Nothing
        Me.TransPanel24.DATO8 = Nothing
        Me.TransPanel24.DATO9 = Nothing
        Me.TransPanel24.Location = New System.Drawing.Point(448, 236)
        Me.TransPanel24.Name = "TransPanel24"
        Me.TransPanel24.Size = New System.Drawing.Size(340, 96)
        Me.TransPanel24.TabIndex = 136
        '
        'Groupb166
        '
        Me.Groupb166.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb166.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb166.Controls.Add(Me.Control_advertencia5)
        Me.Groupb166.Controls.Add(Me.radio_condiciones_generales_agua_60_acero_galvanizado_no)
        Me.Groupb166.Controls.Add(Me.radio_condiciones_generales_agua_60_acero_galvanizado_si)
        Me.Groupb166.Controls.Add(Me.Label469)
        Me.Groupb166.Location = New System.Drawing.Point(0, -8)
        Me.Groupb166.Name = "Groupb166"
        Me.Groupb166.Size = New System.Drawing.Size(336, 100)
        Me.Groupb166.TabIndex = 142
        Me.Groupb166.TabStop = False
        Me.Groupb166.Text = Nothing
        '
        'Control_advertencia5
        '
        Me.Control_advertencia5.BackColor = System.Drawing.Color.White
        Me.Control_advertencia5.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia5.Location = New System.Drawing.Point(296, 68)
        Me.Control_advertencia5.mensaxe = "En instalaciones en las que se permite que en la instalación el agua alcance una " & _
            "temperatura de 60 ºC no se admitirá la presencia de componentes de acero galvan" & _
            "izado. (apartado 3.2.2 - HE4)"
        Me.Control_advertencia5.Name = "Control_advertencia5"
        Me.Control_advertencia5.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia5.TabIndex = 136
        Me.Control_advertencia5.Visible = False
        '
        'radio_condiciones_generales_agua_60_acero_galvanizado_no
        '
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_no.Checked = True
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_no.Location = New System.Drawing.Point(8, 76)
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_no.Name = "radio_condiciones_generales_agua_60_acero_galvanizado_no"
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_no.Size = New System.Drawing.Size(108, 17)
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_no.TabIndex = 0
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_no.TabStop = True
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_no.Tag = "2"
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_no.Text = "No"
        '
        'radio_condiciones_generales_agua_60_acero_galvanizado_si
        '
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_si.Location = New System.Drawing.Point(8, 52)
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_si.Name = "radio_condiciones_generales_agua_60_acero_galvanizado_si"
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_si.sAdvertencia = "Control_advertencia5"
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_si.Size = New System.Drawing.Size(108, 17)
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_si.TabIndex = 1
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_si.Tag = "1"
        Me.radio_condiciones_generales_agua_60_acero_galvanizado_si.Text = "Si"
        '
        'Label469
        '
        Me.Label469.Location = New System.Drawing.Point(4, 12)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(320, 20)
        Me.Label469.TabIndex = 51
        Me.Label469.Text = "¿ Existen componentes de acero galvanizado?"
        '
        'TransPanel22
        '
        Me.TransPanel22.Alto_fijo = 84
        Me.TransPanel22.Ancho_fijo = 340
        Me.TransPanel22.Controls.Add(Me.Groupb164)
        Me.TransPanel22.DATO10 = Nothing
        Me.TransPanel22.DATO11 = Nothing
        Me.TransPanel22.DATO11a = Nothing
        Me.TransPanel22.DATO12 = Nothing
        Me.TransPanel22.DATO3 = Nothing
        Me.TransPanel22.DATO8 = Nothing
        Me.TransPanel22.DATO9 = Nothing
        Me.TransPanel22.Location = New System.Drawing.Point(448, 156)
        Me.TransPanel22.Name = "TransPanel22"
        Me.TransPanel22.Size = New System.Drawing.Size(340, 84)
        Me.TransPanel22.TabIndex = 134
        '
        'Groupb164
        '
        Me.Groupb164.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb164.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb164.Controls.Add(Me.Control_advertencia4)
        Me.Groupb164.Controls.Add(Me.Control_radio_flat19)
        Me.Groupb164.Controls.Add(Me.radio_condiciones_generales_10m_captacion_circulacion_forzada_si)
        Me.Groupb164.Controls.Add(Me.Label467)
        Me.Groupb164.Location = New System.Drawing.Point(0, -8)
        Me.Groupb164.Name = "Groupb164"
        Me.Groupb164.Size = New System.Drawing.Size(336, 84)
        Me.Groupb164.TabIndex = 141
        Me.Groupb164.TabStop = False
        Me.Groupb164.Text = Nothing
        '
        'Control_advertencia4
        '
        Me.Control_advertencia4.BackColor = System.Drawing.Color.White
        Me.Control_advertencia4.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia4.Location = New System.Drawing.Point(298, 48)
        Me.Control_advertencia4.mensaxe = "En instalaciones que cuenten con más de 10 m2 de captación correspondiendo a un s" & _
            "olo circuito primario, éste debe ser de circulación forzada."" (apartado 3.2.2 -" & _
            " HE4)"
        Me.Control_advertencia4.Name = "Control_advertencia4"
        Me.Control_advertencia4.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia4.TabIndex = 136
        Me.Control_advertencia4.Visible = False
        '
        'Control_radio_flat19
        '
        Me.Control_radio_flat19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat19.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat19.Location = New System.Drawing.Point(18, 54)
        Me.Control_radio_flat19.Name = "Control_radio_flat19"
        Me.Control_radio_flat19.sAdvertencia = "Control_advertencia4"
        Me.Control_radio_flat19.Size = New System.Drawing.Size(126, 17)
        Me.Control_radio_flat19.TabIndex = 0
        Me.Control_radio_flat19.Tag = "2"
        Me.Control_radio_flat19.Text = "No"
        '
        'radio_condiciones_generales_10m_captacion_circulacion_forzada_si
        '
        Me.radio_condiciones_generales_10m_captacion_circulacion_forzada_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_condiciones_generales_10m_captacion_circulacion_forzada_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_condiciones_generales_10m_captacion_circulacion_forzada_si.Checked = True
        Me.radio_condiciones_generales_10m_captacion_circulacion_forzada_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_condiciones_generales_10m_captacion_circulacion_forzada_si.Location = New System.Drawing.Point(18, 36)
        Me.radio_condiciones_generales_10m_captacion_circulacion_forzada_si.Name = "radio_condiciones_generales_10m_captacion_circulacion_forzada_si"
        Me.radio_condiciones_generales_10m_captacion_circulacion_forzada_si.Size = New System.Drawing.Size(126, 17)
        Me.radio_condiciones_generales_10m_captacion_circulacion_forzada_si.TabIndex = 1
        Me.radio_condiciones_generales_10m_captacion_circulacion_forzada_si.TabStop = True
        Me.radio_condiciones_generales_10m_captacion_circulacion_forzada_si.Tag = "1"
        Me.radio_condiciones_generales_10m_captacion_circulacion_forzada_si.Text = "Si"
        '
        'Label467
        '
        Me.Label467.Location = New System.Drawing.Point(4, 12)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(320, 20)
        Me.Label467.TabIndex = 51
        Me.Label467.Text = "¿El circuito será de circulación forzada?"
        '
        'pnl_HE_Seccion4_4
        '
        Me.pnl_HE_Seccion4_4.Controls.Add(Me.Groupb209)
        Me.pnl_HE_Seccion4_4.Controls.Add(Me.Groupb207)
        Me.pnl_HE_Seccion4_4.Controls.Add(Me.Groupb205)
        Me.pnl_HE_Seccion4_4.Controls.Add(Me.Label363)
        Me.pnl_HE_Seccion4_4.Controls.Add(Me.TPanel_contribucion_110)
        Me.pnl_HE_Seccion4_4.Controls.Add(Me.TransPanel1)
        Me.pnl_HE_Seccion4_4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_4.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_4.Name = "pnl_HE_Seccion4_4"
        Me.pnl_HE_Seccion4_4.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_4.TabIndex = 478
        Me.pnl_HE_Seccion4_4.Visible = False
        '
        'Groupb209
        '
        Me.Groupb209.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb209.Controls.Add(Me.Control_advertencia2)
        Me.Groupb209.Controls.Add(Me.Control_radio_flat15)
        Me.Groupb209.Controls.Add(Me.radio_db_he4_vigilancia_instalacion_si)
        Me.Groupb209.Controls.Add(Me.Label496)
        Me.Groupb209.Location = New System.Drawing.Point(16, 324)
        Me.Groupb209.Name = "Groupb209"
        Me.Groupb209.Size = New System.Drawing.Size(424, 124)
        Me.Groupb209.TabIndex = 139
        Me.Groupb209.TabStop = False
        Me.Groupb209.Text = Nothing
        '
        'Control_advertencia2
        '
        Me.Control_advertencia2.BackColor = System.Drawing.Color.White
        Me.Control_advertencia2.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia2.Location = New System.Drawing.Point(380, 84)
        Me.Control_advertencia2.mensaxe = "La instalación deberá vigilarse"
        Me.Control_advertencia2.Name = "Control_advertencia2"
        Me.Control_advertencia2.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia2.TabIndex = 134
        Me.Control_advertencia2.Visible = False
        '
        'Control_radio_flat15
        '
        Me.Control_radio_flat15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat15.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat15.Location = New System.Drawing.Point(16, 92)
        Me.Control_radio_flat15.Name = "Control_radio_flat15"
        Me.Control_radio_flat15.sAdvertencia = "Control_advertencia2"
        Me.Control_radio_flat15.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat15.TabIndex = 0
    End Sub

End Class
