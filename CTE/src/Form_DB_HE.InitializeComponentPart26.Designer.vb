Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        '
        'radio_sistema_captacion_serieparalelo
        '
        Me.radio_sistema_captacion_serieparalelo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_serieparalelo.Location = New System.Drawing.Point(12, 56)
        Me.radio_sistema_captacion_serieparalelo.Name = "radio_sistema_captacion_serieparalelo"
        Me.radio_sistema_captacion_serieparalelo.Size = New System.Drawing.Size(156, 20)
        Me.radio_sistema_captacion_serieparalelo.TabIndex = 0
        Me.radio_sistema_captacion_serieparalelo.Tag = "2"
        Me.radio_sistema_captacion_serieparalelo.Text = "En serieparalelo"
        '
        'radio_sistema_captacion_serie
        '
        Me.radio_sistema_captacion_serie.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_serie.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_serie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_serie.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_serie.Location = New System.Drawing.Point(12, 40)
        Me.radio_sistema_captacion_serie.Name = "radio_sistema_captacion_serie"
        Me.radio_sistema_captacion_serie.Size = New System.Drawing.Size(156, 20)
        Me.radio_sistema_captacion_serie.TabIndex = 1
        Me.radio_sistema_captacion_serie.Tag = "1"
        Me.radio_sistema_captacion_serie.Text = "En serie"
        '
        'Label582
        '
        Me.Label582.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label582.Location = New System.Drawing.Point(4, 4)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(352, 20)
        Me.Label582.TabIndex = 51
        Me.Label582.Text = "¿Cómo se instalarán las filas de captadores? "
        '
        'TransPanel69
        '
        Me.TransPanel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel69.Controls.Add(Me.radio_sistema_captacion_3_no)
        Me.TransPanel69.Controls.Add(Me.radio_sistema_captacion_3_si)
        Me.TransPanel69.Controls.Add(Me.lb_HE4_sistema_captacion_info_conexionado)
        Me.TransPanel69.DATO10 = Nothing
        Me.TransPanel69.DATO11 = Nothing
        Me.TransPanel69.DATO11a = Nothing
        Me.TransPanel69.DATO12 = Nothing
        Me.TransPanel69.DATO3 = Nothing
        Me.TransPanel69.DATO8 = Nothing
        Me.TransPanel69.DATO9 = Nothing
        Me.TransPanel69.Location = New System.Drawing.Point(16, 100)
        Me.TransPanel69.Name = "TransPanel69"
        Me.TransPanel69.Size = New System.Drawing.Size(364, 76)
        Me.TransPanel69.TabIndex = 163
        '
        'radio_sistema_captacion_3_no
        '
        Me.radio_sistema_captacion_3_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_3_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_3_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_3_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_3_no.Location = New System.Drawing.Point(12, 56)
        Me.radio_sistema_captacion_3_no.Name = "radio_sistema_captacion_3_no"
        Me.radio_sistema_captacion_3_no.Size = New System.Drawing.Size(132, 20)
        Me.radio_sistema_captacion_3_no.TabIndex = 0
        Me.radio_sistema_captacion_3_no.Tag = "2"
        Me.radio_sistema_captacion_3_no.Text = "No"
        '
        'radio_sistema_captacion_3_si
        '
        Me.radio_sistema_captacion_3_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_3_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_3_si.Checked = True
        Me.radio_sistema_captacion_3_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_3_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_3_si.Location = New System.Drawing.Point(12, 40)
        Me.radio_sistema_captacion_3_si.Name = "radio_sistema_captacion_3_si"
        Me.radio_sistema_captacion_3_si.Size = New System.Drawing.Size(132, 20)
        Me.radio_sistema_captacion_3_si.TabIndex = 1
        Me.radio_sistema_captacion_3_si.TabStop = True
        Me.radio_sistema_captacion_3_si.Tag = "1"
        Me.radio_sistema_captacion_3_si.Text = "Si (recomendado)"
        '
        'lb_HE4_sistema_captacion_info_conexionado
        '
        Me.lb_HE4_sistema_captacion_info_conexionado.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_HE4_sistema_captacion_info_conexionado.Location = New System.Drawing.Point(4, 4)
        Me.lb_HE4_sistema_captacion_info_conexionado.Name = "lb_HE4_sistema_captacion_info_conexionado"
        Me.lb_HE4_sistema_captacion_info_conexionado.Size = New System.Drawing.Size(352, 32)
        Me.lb_HE4_sistema_captacion_info_conexionado.TabIndex = 51
        Me.lb_HE4_sistema_captacion_info_conexionado.Text = "¿Los captadores se dispondrán en filas constituidas por el mismo número de elemen" & _
            "tos?"
        '
        'TransPanel70
        '
        Me.TransPanel70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel70.Controls.Add(Me.Control_advertencia25)
        Me.TransPanel70.Controls.Add(Me.Control_radio_flat105)
        Me.TransPanel70.Controls.Add(Me.radio_sistema_captacion_2_si)
        Me.TransPanel70.Controls.Add(Me.Label581)
        Me.TransPanel70.DATO10 = Nothing
        Me.TransPanel70.DATO11 = Nothing
        Me.TransPanel70.DATO11a = Nothing
        Me.TransPanel70.DATO12 = Nothing
        Me.TransPanel70.DATO3 = Nothing
        Me.TransPanel70.DATO8 = Nothing
        Me.TransPanel70.DATO9 = Nothing
        Me.TransPanel70.Location = New System.Drawing.Point(16, 16)
        Me.TransPanel70.Name = "TransPanel70"
        Me.TransPanel70.Size = New System.Drawing.Size(364, 80)
        Me.TransPanel70.TabIndex = 162
        '
        'Control_advertencia25
        '
        Me.Control_advertencia25.BackColor = System.Drawing.Color.White
        Me.Control_advertencia25.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia25.Location = New System.Drawing.Point(328, 48)
        Me.Control_advertencia25.mensaxe = "Se debe prestar especial atención en la estanqueidad y durabilidad de las conexio" & _
            "nes del captador. (apartado 3.3.2.2.1 – HE4)"
        Me.Control_advertencia25.Name = "Control_advertencia25"
        Me.Control_advertencia25.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia25.TabIndex = 154
        Me.Control_advertencia25.Visible = False
        '
        'Control_radio_flat105
        '
        Me.Control_radio_flat105.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat105.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat105.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat105.Location = New System.Drawing.Point(12, 56)
        Me.Control_radio_flat105.Name = "Control_radio_flat105"
        Me.Control_radio_flat105.sAdvertencia = "Control_advertencia25"
        Me.Control_radio_flat105.Size = New System.Drawing.Size(124, 20)
        Me.Control_radio_flat105.TabIndex = 0
        Me.Control_radio_flat105.Tag = "2"
        Me.Control_radio_flat105.Text = "No"
        '
        'radio_sistema_captacion_2_si
        '
        Me.radio_sistema_captacion_2_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_2_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_2_si.Checked = True
        Me.radio_sistema_captacion_2_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_2_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_2_si.Location = New System.Drawing.Point(12, 40)
        Me.radio_sistema_captacion_2_si.Name = "radio_sistema_captacion_2_si"
        Me.radio_sistema_captacion_2_si.Size = New System.Drawing.Size(124, 20)
        Me.radio_sistema_captacion_2_si.TabIndex = 1
        Me.radio_sistema_captacion_2_si.TabStop = True
        Me.radio_sistema_captacion_2_si.Tag = "1"
        Me.radio_sistema_captacion_2_si.Text = "Si"
        '
        'Label581
        '
        Me.Label581.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label581.Location = New System.Drawing.Point(4, 4)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(352, 32)
        Me.Label581.TabIndex = 51
        Me.Label581.Text = "¿Se prestará especial atención en la estanqueidad y durabilidad de las conexiones " & _
            "del captador?"
        '
        'Groupb26
        '
        Me.Groupb26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb26.Controls.Add(Me.TransPanel63)
        Me.Groupb26.Controls.Add(Me.TransPanel64)
        Me.Groupb26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb26.Location = New System.Drawing.Point(16, 40)
        Me.Groupb26.Name = "Groupb26"
        Me.Groupb26.Size = New System.Drawing.Size(776, 216)
        Me.Groupb26.TabIndex = 163
        Me.Groupb26.TabStop = False
        Me.Groupb26.Text = "Generalidades"
        '
        'TransPanel63
        '
        Me.TransPanel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel63.Controls.Add(Me.Control_advertencia24)
        Me.TransPanel63.Controls.Add(Me.Control_radio_flat103)
        Me.TransPanel63.Controls.Add(Me.radio_sistema_captacion_1_si)
        Me.TransPanel63.Controls.Add(Me.Label561)
        Me.TransPanel63.DATO10 = Nothing
        Me.TransPanel63.DATO11 = Nothing
        Me.TransPanel63.DATO11a = Nothing
        Me.TransPanel63.DATO12 = Nothing
        Me.TransPanel63.DATO3 = Nothing
        Me.TransPanel63.DATO8 = Nothing
        Me.TransPanel63.DATO9 = Nothing
        Me.TransPanel63.Location = New System.Drawing.Point(16, 16)
        Me.TransPanel63.Name = "TransPanel63"
        Me.TransPanel63.Size = New System.Drawing.Size(364, 192)
        Me.TransPanel63.TabIndex = 162
        '
        'Control_advertencia24
        '
        Me.Control_advertencia24.BackColor = System.Drawing.Color.White
        Me.Control_advertencia24.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia24.Location = New System.Drawing.Point(328, 160)
        Me.Control_advertencia24.mensaxe = "El captador deberá poseer la certificación (apartado 3.3.2.1 - HE4)"
        Me.Control_advertencia24.Name = "Control_advertencia24"
        Me.Control_advertencia24.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia24.TabIndex = 153
        Me.Control_advertencia24.Visible = False
        '
        'Control_radio_flat103
        '
        Me.Control_radio_flat103.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat103.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat103.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat103.Location = New System.Drawing.Point(12, 168)
        Me.Control_radio_flat103.Name = "Control_radio_flat103"
        Me.Control_radio_flat103.sAdvertencia = "Control_advertencia24"
        Me.Control_radio_flat103.Size = New System.Drawing.Size(124, 20)
        Me.Control_radio_flat103.TabIndex = 0
        Me.Control_radio_flat103.Tag = "2"
        Me.Control_radio_flat103.Text = "No"
        '
        'radio_sistema_captacion_1_si
        '
        Me.radio_sistema_captacion_1_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_1_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_1_si.Checked = True
        Me.radio_sistema_captacion_1_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_1_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_1_si.Location = New System.Drawing.Point(12, 152)
        Me.radio_sistema_captacion_1_si.Name = "radio_sistema_captacion_1_si"
        Me.radio_sistema_captacion_1_si.Size = New System.Drawing.Size(124, 20)
        Me.radio_sistema_captacion_1_si.sPanel = "TransPanel64"
        Me.radio_sistema_captacion_1_si.TabIndex = 1
        Me.radio_sistema_captacion_1_si.TabStop = True
        Me.radio_sistema_captacion_1_si.Tag = "1"
        Me.radio_sistema_captacion_1_si.Text = "Si"
        '
        'Label561
        '
        Me.Label561.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label561.Location = New System.Drawing.Point(4, 4)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(352, 140)
        Me.Label561.TabIndex = 51
        Me.Label561.Text = "¿El captador seleccionado poseerá la certificación emitida por el organismo compe" & _
            "tente en la materia según lo regulado en el RD 891/1980 de 14 de Abril, sobre ho" & _
            "mologación de los captadores solares y en la Orden de 28 de Julio de 1980 por la" & _
            " que se aprueban las normas e instrucciones técnicas complementarias para la homo" & _
            "logación de los captadores solares, o la certificación o condiciones que consider" & _
            "e la reglamentación que lo sustituya?"
        '
        'TransPanel64
        '
        Me.TransPanel64.Alto_fijo = 192
        Me.TransPanel64.Ancho_fijo = 364
        Me.TransPanel64.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel64.Controls.Add(Me.Control_informacion_HE4_captador)
        Me.TransPanel64.Controls.Add(Me.RichTb_captador)
        Me.TransPanel64.Controls.Add(Me.Label563)
        Me.TransPanel64.DATO10 = Nothing
        Me.TransPanel64.DATO11 = Nothing
        Me.TransPanel64.DATO11a = Nothing
        Me.TransPanel64.DATO12 = Nothing
        Me.TransPanel64.DATO3 = Nothing
        Me.TransPanel64.DATO8 = Nothing
        Me.TransPanel64.DATO9 = Nothing
        Me.TransPanel64.Location = New System.Drawing.Point(392, 16)
        Me.TransPanel64.Name = "TransPanel64"
        Me.TransPanel64.Size = New System.Drawing.Size(364, 192)
        Me.TransPanel64.TabIndex = 163
        '
        'Control_informacion_HE4_captador
        '
        Me.Control_informacion_HE4_captador.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_captador.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_captador.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_captador.Location = New System.Drawing.Point(196, 0)
        Me.Control_informacion_HE4_captador.Name = "Control_informacion_HE4_captador"
        Me.Control_informacion_HE4_captador.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_captador.TabIndex = 133
        '
        'RichTb_captador
        '
        Me.RichTb_captador.AcceptsTab = True
        Me.RichTb_captador.Location = New System.Drawing.Point(4, 28)
        Me.RichTb_captador.Name = "RichTb_captador"
        Me.RichTb_captador.Size = New System.Drawing.Size(356, 156)
        Me.RichTb_captador.TabIndex = 52
        Me.RichTb_captador.Text = ""
        '
        'Label563
        '
        Me.Label563.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label563.Location = New System.Drawing.Point(4, 4)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(172, 20)
        Me.Label563.TabIndex = 51
        Me.Label563.Text = "¿Que captador se utilizará?"
        '
        'Label562
        '
        Me.Label562.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label562.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label562.Location = New System.Drawing.Point(14, 8)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(780, 28)
        Me.Label562.TabIndex = 161
        Me.Label562.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Sistema de ca" & _
            "ptación"
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion4_12
        '
        Me.pnl_HE_Seccion4_12.Controls.Add(Me.Groupb25)
        Me.pnl_HE_Seccion4_12.Controls.Add(Me.Label574)
        Me.pnl_HE_Seccion4_12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_12.Location = New System.Drawing.Point(16, 36)
        Me.pnl_HE_Seccion4_12.Name = "pnl_HE_Seccion4_12"
        Me.pnl_HE_Seccion4_12.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_12.TabIndex = 498
        Me.pnl_HE_Seccion4_12.Visible = False
        '
        'Groupb25
        '
        Me.Groupb25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb25.Controls.Add(Me.Control_informacion_HE4_criterios_generales)
        Me.Groupb25.Controls.Add(Me.RichTextBox1)
        Me.Groupb25.Controls.Add(Me.Label573)
        Me.Groupb25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb25.Location = New System.Drawing.Point(16, 64)
        Me.Groupb25.Name = "Groupb25"
        Me.Groupb25.Size = New System.Drawing.Size(768, 368)
        Me.Groupb25.TabIndex = 162
        Me.Groupb25.TabStop = False
        Me.Groupb25.Text = "Dimensionado básico"
        '
        'Control_informacion_HE4_criterios_generales
        '
        Me.Control_informacion_HE4_criterios_generales.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_criterios_generales.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_criterios_generales.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_criterios_generales.Location = New System.Drawing.Point(304, 16)
        Me.Control_informacion_HE4_criterios_generales.Name = "Control_informacion_HE4_criterios_generales"
        Me.Control_informacion_HE4_criterios_generales.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_criterios_generales.TabIndex = 132
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox1.Location = New System.Drawing.Point(8, 48)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(752, 304)
        Me.RichTextBox1.TabIndex = 52
        Me.RichTextBox1.Text = ""
        '
        'Label573
        '
        Me.Label573.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label573.Location = New System.Drawing.Point(8, 24)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(256, 20)
        Me.Label573.TabIndex = 51
        Me.Label573.Text = "¿Cuál es el método de cálculo?"
        '
        'Label574
        '
        Me.Label574.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label574.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label574.Location = New System.Drawing.Point(8, 11)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(780, 28)
        Me.Label574.TabIndex = 153
        Me.Label574.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Criterios ge" & _
            "nerales de cálculo"
        Me.Label574.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion4_11
        '
        Me.pnl_HE_Seccion4_11.Controls.Add(Me.Groupb172)
        Me.pnl_HE_Seccion4_11.Controls.Add(Me.Groupb170)
        Me.pnl_HE_Seccion4_11.Controls.Add(Me.Groupb169)
        Me.pnl_HE_Seccion4_11.Controls.Add(Me.Label568)
        Me.pnl_HE_Seccion4_11.Controls.Add(Me.TransPanel75)
        Me.pnl_HE_Seccion4_11.Controls.Add(Me.TransPanel76)
        Me.pnl_HE_Seccion4_11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_11.Location = New System.Drawing.Point(16, 36)
        Me.pnl_HE_Seccion4_11.Name = "pnl_HE_Seccion4_11"
        Me.pnl_HE_Seccion4_11.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_11.TabIndex = 496
        Me.pnl_HE_Seccion4_11.Visible = False
        '
        'Groupb172
        '
        Me.Groupb172.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb172.Controls.Add(Me.radio_flujo_natural_no)
        Me.Groupb172.Controls.Add(Me.radio_flujo_natural_si)
        Me.Groupb172.Controls.Add(Me.Label580)
        Me.Groupb172.Location = New System.Drawing.Point(24, 320)
        Me.Groupb172.Name = "Groupb172"
        Me.Groupb172.Size = New System.Drawing.Size(366, 118)
        Me.Groupb172.TabIndex = 167
        Me.Groupb172.TabStop = False
        Me.Groupb172.Text = Nothing
        '
        'radio_flujo_natural_no
        '
        Me.radio_flujo_natural_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_flujo_natural_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_flujo_natural_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_flujo_natural_no.Location = New System.Drawing.Point(14, 92)
        Me.radio_flujo_natural_no.Name = "radio_flujo_natural_no"
        Me.radio_flujo_natural_no.Size = New System.Drawing.Size(98, 17)
        Me.radio_flujo_natural_no.sPanel = "TransPanel76"
        Me.radio_flujo_natural_no.TabIndex = 0
        Me.radio_flujo_natural_no.Tag = "2"
        Me.radio_flujo_natural_no.Text = "No"
        '
        'radio_flujo_natural_si
        '
        Me.radio_flujo_natural_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_flujo_natural_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_flujo_natural_si.Checked = True
        Me.radio_flujo_natural_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_flujo_natural_si.Location = New System.Drawing.Point(14, 76)
        Me.radio_flujo_natural_si.Name = "radio_flujo_natural_si"
        Me.radio_flujo_natural_si.Size = New System.Drawing.Size(98, 17)
        Me.radio_flujo_natural_si.TabIndex = 1
        Me.radio_flujo_natural_si.TabStop = True
        Me.radio_flujo_natural_si.Tag = "1"
        Me.radio_flujo_natural_si.Text = "Si"
        '
        'Label580
        '
        Me.Label580.Location = New System.Drawing.Point(4, 12)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(352, 20)
        Me.Label580.TabIndex = 51
        Me.Label580.Text = "¿El equipo es por circulación natural?"
        '
        'Groupb170
        '
        Me.Groupb170.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb170.Controls.Add(Me.radio_acumulador_debajo_captador_no)
        Me.Groupb170.Controls.Add(Me.radio_acumulador_debajo_captador_si)
        Me.Groupb170.Controls.Add(Me.Label577)
        Me.Groupb170.Location = New System.Drawing.Point(24, 180)
        Me.Groupb170.Name = "Groupb170"
        Me.Groupb170.Size = New System.Drawing.Size(366, 120)
        Me.Groupb170.TabIndex = 166
        Me.Groupb170.TabStop = False
        Me.Groupb170.Text = Nothing
        '
        'radio_acumulador_debajo_captador_no
        '
        Me.radio_acumulador_debajo_captador_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_acumulador_debajo_captador_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_acumulador_debajo_captador_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_acumulador_debajo_captador_no.Location = New System.Drawing.Point(16, 96)
        Me.radio_acumulador_debajo_captador_no.Name = "radio_acumulador_debajo_captador_no"
        Me.radio_acumulador_debajo_captador_no.Size = New System.Drawing.Size(84, 17)
        Me.radio_acumulador_debajo_captador_no.TabIndex = 0
        Me.radio_acumulador_debajo_captador_no.Tag = "2"
        Me.radio_acumulador_debajo_captador_no.Text = "No"
        '
        'radio_acumulador_debajo_captador_si
        '
        Me.radio_acumulador_debajo_captador_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_acumulador_debajo_captador_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_acumulador_debajo_captador_si.Checked = True
        Me.radio_acumulador_debajo_captador_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_acumulador_debajo_captador_si.Location = New System.Drawing.Point(16, 80)
        Me.radio_acumulador_debajo_captador_si.Name = "radio_acumulador_debajo_captador_si"
        Me.radio_acumulador_debajo_captador_si.Size = New System.Drawing.Size(84, 17)
        Me.radio_acumulador_debajo_captador_si.sPanel = "TransPanel75"
        Me.radio_acumulador_debajo_captador_si.TabIndex = 1
        Me.radio_acumulador_debajo_captador_si.TabStop = True
        Me.radio_acumulador_debajo_captador_si.Tag = "1"
        Me.radio_acumulador_debajo_captador_si.Text = "Si"
        '
        'Label577
        '
        Me.Label577.Location = New System.Drawing.Point(8, 12)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(352, 20)
        Me.Label577.TabIndex = 51
        Me.Label577.Text = "¿El acumulador se encuentra por debajo del captador?"
        '
        'Groupb169
        '
        Me.Groupb169.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb169.Controls.Add(Me.Control_advertencia21)
        Me.Groupb169.Controls.Add(Me.radio_perdidas_flujo_inverso_si)
        Me.Groupb169.Controls.Add(Me.Label566)
        Me.Groupb169.Controls.Add(Me.radio_perdidas_flujo_inverso_no)
        Me.Groupb169.Location = New System.Drawing.Point(24, 48)
        Me.Groupb169.Name = "Groupb169"
        Me.Groupb169.Size = New System.Drawing.Size(364, 120)
        Me.Groupb169.TabIndex = 165
        Me.Groupb169.TabStop = False
        Me.Groupb169.Text = Nothing
        '
        'Control_advertencia21
        '
        Me.Control_advertencia21.BackColor = System.Drawing.Color.White
        Me.Control_advertencia21.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia21.Location = New System.Drawing.Point(328, 88)
        Me.Control_advertencia21.mensaxe = """.La instalación del sistema deberá asegurar que no se produzcan pérdidas energéti" & _
            "cas relevantes debidas a flujos inversos no intencionados en ningún circuito hid" & _
            "ráulico del sistema.  (apartado 3.2.2.5.1 - HE4)"
        Me.Control_advertencia21.Name = "Control_advertencia21"
        Me.Control_advertencia21.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia21.TabIndex = 150
        Me.Control_advertencia21.Visible = False
        '
        'radio_perdidas_flujo_inverso_si
        '
        Me.radio_perdidas_flujo_inverso_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_perdidas_flujo_inverso_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_perdidas_flujo_inverso_si.Checked = True
        Me.radio_perdidas_flujo_inverso_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_perdidas_flujo_inverso_si.Location = New System.Drawing.Point(16, 78)
        Me.radio_perdidas_flujo_inverso_si.Name = "radio_perdidas_flujo_inverso_si"
        Me.radio_perdidas_flujo_inverso_si.Size = New System.Drawing.Size(104, 17)
        Me.radio_perdidas_flujo_inverso_si.TabIndex = 1
        Me.radio_perdidas_flujo_inverso_si.TabStop = True
        Me.radio_perdidas_flujo_inverso_si.Tag = "1"
        Me.radio_perdidas_flujo_inverso_si.Text = "Si"
        '
        'Label566
        '
        Me.Label566.Location = New System.Drawing.Point(4, 10)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(352, 68)
        Me.Label566.TabIndex = 51
        Me.Label566.Text = "¿ La instalación del sistema asegurará que no se produzcan pérdidas energéticas r" & _
            "elevantes debidas a flujos inversos no intencionados en ningún circuito hidráuli" & _
            "co del sistema. ?"
        '
        'radio_perdidas_flujo_inverso_no
        '
        Me.radio_perdidas_flujo_inverso_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_perdidas_flujo_inverso_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_perdidas_flujo_inverso_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_perdidas_flujo_inverso_no.Location = New System.Drawing.Point(16, 94)
        Me.radio_perdidas_flujo_inverso_no.Name = "radio_perdidas_flujo_inverso_no"
        Me.radio_perdidas_flujo_inverso_no.sAdvertencia = "Control_advertencia21"
        Me.radio_perdidas_flujo_inverso_no.Size = New System.Drawing.Size(104, 17)
        Me.radio_perdidas_flujo_inverso_no.TabIndex = 0
        Me.radio_perdidas_flujo_inverso_no.Tag = "2"
        Me.radio_perdidas_flujo_inverso_no.Text = "No"
        '
        'Label568
        '
        Me.Label568.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label568.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label568.Location = New System.Drawing.Point(8, 11)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(780, 28)
        Me.Label568.TabIndex = 153
        Me.Label568.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Prevención d" & _
            "e flujo inverso"
        Me.Label568.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel75
        '
        Me.TransPanel75.Alto_fijo = 120
        Me.TransPanel75.Ancho_fijo = 364
        Me.TransPanel75.Controls.Add(Me.Groupb171)
        Me.TransPanel75.DATO10 = Nothing
        Me.TransPanel75.DATO11 = Nothing
        Me.TransPanel75.DATO11a = Nothing
        Me.TransPanel75.DATO12 = Nothing
        Me.TransPanel75.DATO3 = Nothing
        Me.TransPanel75.DATO8 = Nothing
        Me.TransPanel75.DATO9 = Nothing
        Me.TransPanel75.Location = New System.Drawing.Point(400, 188)
        Me.TransPanel75.Name = "TransPanel75"
        Me.TransPanel75.Size = New System.Drawing.Size(364, 120)
        Me.TransPanel75.TabIndex = 162
        '
        'Groupb171
        '
        Me.Groupb171.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb171.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb171.Controls.Add(Me.Control_advertencia22)
        Me.Groupb171.Controls.Add(Me.radio_flujo_inverso_precauciones_si)
        Me.Groupb171.Controls.Add(Me.Label578)
        Me.Groupb171.Controls.Add(Me.radio_flujo_inverso_precauciones_no)
        Me.Groupb171.Location = New System.Drawing.Point(0, -8)
        Me.Groupb171.Name = "Groupb171"
        Me.Groupb171.Size = New System.Drawing.Size(360, 118)
        Me.Groupb171.TabIndex = 167
        Me.Groupb171.TabStop = False
        Me.Groupb171.Text = Nothing
        '
        'Control_advertencia22
        '
        Me.Control_advertencia22.BackColor = System.Drawing.Color.White
        Me.Control_advertencia22.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia22.Location = New System.Drawing.Point(318, 86)
        Me.Control_advertencia22.mensaxe = "En estos casos, deben tomarse las medidas oportunas.  (apartado 3.2.2.5.2 - HE4)"
        Me.Control_advertencia22.Name = "Control_advertencia22"
        Me.Control_advertencia22.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia22.TabIndex = 151
        Me.Control_advertencia22.Visible = False
        '
        'radio_flujo_inverso_precauciones_si
        '
        Me.radio_flujo_inverso_precauciones_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_flujo_inverso_precauciones_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_flujo_inverso_precauciones_si.Checked = True
        Me.radio_flujo_inverso_precauciones_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_flujo_inverso_precauciones_si.Location = New System.Drawing.Point(16, 78)
        Me.radio_flujo_inverso_precauciones_si.Name = "radio_flujo_inverso_precauciones_si"
        Me.radio_flujo_inverso_precauciones_si.Size = New System.Drawing.Size(106, 17)
        Me.radio_flujo_inverso_precauciones_si.TabIndex = 1
        Me.radio_flujo_inverso_precauciones_si.TabStop = True
        Me.radio_flujo_inverso_precauciones_si.Tag = "1"
        Me.radio_flujo_inverso_precauciones_si.Text = "Si"
        '
        'Label578
        '
        Me.Label578.Location = New System.Drawing.Point(4, 10)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(352, 68)
        Me.Label578.TabIndex = 51
        Me.Label578.Text = "La circulación natural que produce el flujo inverso se puede favorecer cuando el a" & _
            "cumulador se encuentra por debajo del captador.¿Tomará , en esos casos, las prec" & _
            "auciones oportunas para evitarlo.?"
        '
        'radio_flujo_inverso_precauciones_no
        '
        Me.radio_flujo_inverso_precauciones_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_flujo_inverso_precauciones_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_flujo_inverso_precauciones_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_flujo_inverso_precauciones_no.Location = New System.Drawing.Point(16, 94)
        Me.radio_flujo_inverso_precauciones_no.Name = "radio_flujo_inverso_precauciones_no"
        Me.radio_flujo_inverso_precauciones_no.sAdvertencia = "Control_advertencia22"
        Me.radio_flujo_inverso_precauciones_no.Size = New System.Drawing.Size(106, 17)
        Me.radio_flujo_inverso_precauciones_no.TabIndex = 0
        Me.radio_flujo_inverso_precauciones_no.Tag = "2"
        Me.radio_flujo_inverso_precauciones_no.Text = "No"
        '
        'TransPanel76
        '
        Me.TransPanel76.Alto_fijo = 120
        Me.TransPanel76.Ancho_fijo = 364
        Me.TransPanel76.Controls.Add(Me.Groupb173)
        Me.TransPanel76.DATO10 = Nothing
        Me.TransPanel76.DATO11 = Nothing
        Me.TransPanel76.DATO11a = Nothing
        Me.TransPanel76.DATO12 = Nothing
        Me.TransPanel76.DATO3 = Nothing
        Me.TransPanel76.DATO8 = Nothing
        Me.TransPanel76.DATO9 = Nothing
        Me.TransPanel76.Location = New System.Drawing.Point(400, 328)
        Me.TransPanel76.Name = "TransPanel76"
        Me.TransPanel76.Size = New System.Drawing.Size(364, 120)
        Me.TransPanel76.TabIndex = 164
        '
        'Groupb173
        '
        Me.Groupb173.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb173.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb173.Controls.Add(Me.Control_advertencia23)
        Me.Groupb173.Controls.Add(Me.Label579)
        Me.Groupb173.Controls.Add(Me.radio_flujo_natural_valvulas_antirretorno_no)
        Me.Groupb173.Controls.Add(Me.radio_flujo_natural_valvulas_antirretorno_si)
        Me.Groupb173.Location = New System.Drawing.Point(0, -8)
        Me.Groupb173.Name = "Groupb173"
        Me.Groupb173.Size = New System.Drawing.Size(360, 120)
        Me.Groupb173.TabIndex = 168
        Me.Groupb173.TabStop = False
        Me.Groupb173.Text = Nothing
        '
        'Control_advertencia23
        '
        Me.Control_advertencia23.BackColor = System.Drawing.Color.White
        Me.Control_advertencia23.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia23.Location = New System.Drawing.Point(318, 88)
        Me.Control_advertencia23.mensaxe = "En estos casos, deben tomarse las medidas oportunas.  (apartado 3.2.2.5.3 - HE4)"
        Me.Control_advertencia23.Name = "Control_advertencia23"
        Me.Control_advertencia23.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia23.TabIndex = 152
        Me.Control_advertencia23.Visible = False
        '
        'Label579
        '
        Me.Label579.Location = New System.Drawing.Point(4, 10)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(352, 68)
        Me.Label579.TabIndex = 51
        Me.Label579.Text = "Para evitar flujos inversos es aconsejable la utilización de válvulas antirretorno" & _
            ", salvo que el equipo sea por circulación natural. (no es el caso)¿Utilizará vál" & _
            "vulas antirretorno.?"
        '
        'radio_flujo_natural_valvulas_antirretorno_no
        '
        Me.radio_flujo_natural_valvulas_antirretorno_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_flujo_natural_valvulas_antirretorno_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_flujo_natural_valvulas_antirretorno_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_flujo_natural_valvulas_antirretorno_no.Location = New System.Drawing.Point(14, 96)
        Me.radio_flujo_natural_valvulas_antirretorno_no.Name = "radio_flujo_natural_valvulas_antirretorno_no"
        Me.radio_flujo_natural_valvulas_antirretorno_no.sAdvertencia = "Control_advertencia23"
        Me.radio_flujo_natural_valvulas_antirretorno_no.Size = New System.Drawing.Size(112, 17)
        Me.radio_flujo_natural_valvulas_antirretorno_no.TabIndex = 0
        Me.radio_flujo_natural_valvulas_antirretorno_no.Tag = "2"
        Me.radio_flujo_natural_valvulas_antirretorno_no.Text = "No"
        '
        'radio_flujo_natural_valvulas_antirretorno_si
        '
        Me.radio_flujo_natural_valvulas_antirretorno_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_flujo_natural_valvulas_antirretorno_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_flujo_natural_valvulas_antirretorno_si.Checked = True
        Me.radio_flujo_natural_valvulas_antirretorno_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_flujo_natural_valvulas_antirretorno_si.Location = New System.Drawing.Point(14, 80)
        Me.radio_flujo_natural_valvulas_antirretorno_si.Name = "radio_flujo_natural_valvulas_antirretorno_si"
        Me.radio_flujo_natural_valvulas_antirretorno_si.Size = New System.Drawing.Size(112, 17)
        Me.radio_flujo_natural_valvulas_antirretorno_si.TabIndex = 1
        Me.radio_flujo_natural_valvulas_antirretorno_si.TabStop = True
        Me.radio_flujo_natural_valvulas_antirretorno_si.Tag = "1"
        Me.radio_flujo_natural_valvulas_antirretorno_si.Text = "Si"
        '
        'pnl_HE_Seccion4_10
        '
        Me.pnl_HE_Seccion4_10.Controls.Add(Me.Groupb176)
        Me.pnl_HE_Seccion4_10.Controls.Add(Me.Groupb175)
        Me.pnl_HE_Seccion4_10.Controls.Add(Me.Groupb174)
        Me.pnl_HE_Seccion4_10.Controls.Add(Me.Label572)
        Me.pnl_HE_Seccion4_10.Controls.Add(Me.TransPanel73)
        Me.pnl_HE_Seccion4_10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_10.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_10.Name = "pnl_HE_Seccion4_10"
        Me.pnl_HE_Seccion4_10.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_10.TabIndex = 497
        Me.pnl_HE_Seccion4_10.Visible = False
        '
        'Groupb176
        '
        Me.Groupb176.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb176.Controls.Add(Me.radio_sistemas_consumo_abierto_no)
        Me.Groupb176.Controls.Add(Me.radio_sistemas_consumo_abierto_si)
        Me.Groupb176.Controls.Add(Me.Label575)
        Me.Groupb176.Location = New System.Drawing.Point(20, 360)
        Me.Groupb176.Name = "Groupb176"
        Me.Groupb176.Size = New System.Drawing.Size(364, 104)
        Me.Groupb176.TabIndex = 164
    End Sub
End Class
