Imports Proyecto_Basico.sistema
Imports Proyecto_Basico.Idiomas_proyecto_basico

Imports Agentes.funciones_


Imports formulario_resx
Imports funciones
Imports controles

Partial Public Class Form_Proyecto_Basico_habitabilidad_viviendas_galicia
    Inherits form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proyecto_Basico_habitabilidad_viviendas_galicia))

        Me.Label219.TabIndex = 137
        Me.Label219.Text = "Habitante/día"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel12.AutoScroll = True
        Me.Panel12.Controls.Add(Me.advertencia_rb47)
        Me.Panel12.Controls.Add(Me.advertencia_tb48)
        Me.Panel12.Controls.Add(Me.Panel47)
        Me.Panel12.Controls.Add(Me.Label240)
        Me.Panel12.Controls.Add(Me.DateTimePicker2)
        Me.Panel12.Controls.Add(Me.Label235)
        Me.Panel12.Controls.Add(Me.Label236)
        Me.Panel12.Controls.Add(Me.Label237)
        Me.Panel12.Controls.Add(Me.Label238)
        Me.Panel12.Controls.Add(Me.tb_hab_98)
        Me.Panel12.Controls.Add(Me.Label239)
        Me.Panel12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel12.Location = New System.Drawing.Point(8, 32)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(817, 520)
        Me.Panel12.TabIndex = 202
        '
        'advertencia_rb47
        '
        Me.advertencia_rb47.Image = CType(resources.GetObject("advertencia_rb47.Image"), System.Drawing.Image)
        Me.advertencia_rb47.Location = New System.Drawing.Point(768, 40)
        Me.advertencia_rb47.Name = "advertencia_rb47"
        Me.advertencia_rb47.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb47.TabIndex = 296
        Me.advertencia_rb47.TabStop = False
        Me.advertencia_rb47.Visible = False
        '
        'advertencia_tb48
        '
        Me.advertencia_tb48.Image = CType(resources.GetObject("advertencia_tb48.Image"), System.Drawing.Image)
        Me.advertencia_tb48.Location = New System.Drawing.Point(768, 72)
        Me.advertencia_tb48.Name = "advertencia_tb48"
        Me.advertencia_tb48.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb48.TabIndex = 295
        Me.advertencia_tb48.TabStop = False
        Me.advertencia_tb48.Visible = False
        '
        'Panel47
        '
        Me.Panel47.Controls.Add(Me.rd_no_47)
        Me.Panel47.Controls.Add(Me.rd_si_47)
        Me.Panel47.Location = New System.Drawing.Point(576, 40)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(168, 24)
        Me.Panel47.TabIndex = 294
        '
        'rd_no_47
        '
        Me.rd_no_47.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_47.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_47.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_47.Name = "rd_no_47"
        Me.rd_no_47.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_47.TabIndex = 38
        Me.rd_no_47.Text = "No"
        '
        'rd_si_47
        '
        Me.rd_si_47.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_47.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_47.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_47.Name = "rd_si_47"
        Me.rd_si_47.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_47.TabIndex = 37
        Me.rd_si_47.Text = "Si"
        '
        'Label240
        '
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label240.Location = New System.Drawing.Point(16, 192)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(264, 16)
        Me.Label240.TabIndex = 293
        Me.Label240.Text = "Fecha de firma del documento"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker2.CalendarTitleBackColor = System.Drawing.Color.Orange
        Me.DateTimePicker2.Location = New System.Drawing.Point(336, 184)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(232, 24)
        Me.DateTimePicker2.TabIndex = 292
        '
        'Label235
        '
        Me.Label235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label235.Location = New System.Drawing.Point(336, 40)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(232, 24)
        Me.Label235.TabIndex = 170
        Me.Label235.Text = "SI"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label236
        '
        Me.Label236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label236.Location = New System.Drawing.Point(8, 16)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(736, 16)
        Me.Label236.TabIndex = 168
        Me.Label236.Text = "Instalaciones"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label237
        '
        Me.Label237.Location = New System.Drawing.Point(16, 40)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(304, 32)
        Me.Label237.TabIndex = 167
        Me.Label237.Text = "Tratamiento de aguas residuales según NTE-ISD"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label238
        '
        Me.Label238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label238.Location = New System.Drawing.Point(336, 72)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(232, 24)
        Me.Label238.TabIndex = 166
        Me.Label238.Text = "20,00 m"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_98
        '
        Me.tb_hab_98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_98.Location = New System.Drawing.Point(576, 72)
        Me.tb_hab_98.Multiline = True
        Me.tb_hab_98.Name = "tb_hab_98"
        Me.tb_hab_98.Size = New System.Drawing.Size(168, 24)
        Me.tb_hab_98.TabIndex = 165
        Me.tb_hab_98.Text = ""
        '
        'Label239
        '
        Me.Label239.Location = New System.Drawing.Point(16, 72)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(304, 32)
        Me.Label239.TabIndex = 164
        Me.Label239.Text = "Distancia mínima del pozo a fosa séptica o estercolero"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_titulo
        '
        Me.lbl_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_titulo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.lbl_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lbl_titulo.Name = "lbl_titulo"
        Me.lbl_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lbl_titulo.TabIndex = 334
        Me.lbl_titulo.Text = "Habitabilidad de las viviendas de Galicia"
        Me.lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 341
        '
        'tooltip_adv
        '
        Me.tooltip_adv.AutomaticDelay = 0
        Me.tooltip_adv.AutoPopDelay = 0
        Me.tooltip_adv.InitialDelay = 200
        Me.tooltip_adv.ReshowDelay = 100
        '
        'Form_Proyecto_Basico_habitabilidad_viviendas_galicia
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lbl_titulo)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 27
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proyecto_Basico_habitabilidad_viviendas_galicia"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel59.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel51.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.Panel48.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel57.ResumeLayout(False)
        Me.Panel56.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.Panel54.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.Panel52.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel58.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
