Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart31()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        '
        'Groupb250
        '
        Me.Groupb250.Text = Nothing
        '
        'radio_contribucion_solar_minima_si
        '
        Me.radio_contribucion_solar_minima_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_contribucion_solar_minima_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_contribucion_solar_minima_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_contribucion_solar_minima_si.Location = New System.Drawing.Point(16, 16)
        Me.radio_contribucion_solar_minima_si.Name = "radio_contribucion_solar_minima_si"
        Me.radio_contribucion_solar_minima_si.Size = New System.Drawing.Size(80, 17)
        Me.radio_contribucion_solar_minima_si.TabIndex = 1
        Me.radio_contribucion_solar_minima_si.Tag = "1"
        Me.radio_contribucion_solar_minima_si.Text = "Si"
        '
        'radio_contribucion_solar_minima_no
        '
        Me.radio_contribucion_solar_minima_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_contribucion_solar_minima_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_contribucion_solar_minima_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_contribucion_solar_minima_no.Location = New System.Drawing.Point(16, 40)
        Me.radio_contribucion_solar_minima_no.Name = "radio_contribucion_solar_minima_no"
        Me.radio_contribucion_solar_minima_no.Size = New System.Drawing.Size(80, 17)
        Me.radio_contribucion_solar_minima_no.TabIndex = 0
        Me.radio_contribucion_solar_minima_no.Tag = "2"
        Me.radio_contribucion_solar_minima_no.Text = "No"
        '
        'pnl_HE_Seccion5_1
        '
        Me.pnl_HE_Seccion5_1.Controls.Add(Me.TransPanel113)
        Me.pnl_HE_Seccion5_1.Controls.Add(Me.Label632)
        Me.pnl_HE_Seccion5_1.Controls.Add(Me.Label633)
        Me.pnl_HE_Seccion5_1.Controls.Add(Me.Control_informacion_aplicacion_seccion5)
        Me.pnl_HE_Seccion5_1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion5_1.Location = New System.Drawing.Point(20, 32)
        Me.pnl_HE_Seccion5_1.Name = "pnl_HE_Seccion5_1"
        Me.pnl_HE_Seccion5_1.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion5_1.TabIndex = 505
        Me.pnl_HE_Seccion5_1.Visible = False
        '
        'TransPanel113
        '
        Me.TransPanel113.Controls.Add(Me.Groupb131)
        Me.TransPanel113.DATO10 = Nothing
        Me.TransPanel113.DATO11 = Nothing
        Me.TransPanel113.DATO11a = Nothing
        Me.TransPanel113.DATO12 = Nothing
        Me.TransPanel113.DATO3 = Nothing
        Me.TransPanel113.DATO8 = Nothing
        Me.TransPanel113.DATO9 = Nothing
        Me.TransPanel113.Location = New System.Drawing.Point(16, 80)
        Me.TransPanel113.Name = "TransPanel113"
        Me.TransPanel113.Size = New System.Drawing.Size(488, 104)
        Me.TransPanel113.TabIndex = 121
        '
        'Groupb131
        '
        Me.Groupb131.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb131.Controls.Add(Me.Control_advertencia_seccion5)
        Me.Groupb131.Controls.Add(Me.Control_radio_flat197)
        Me.Groupb131.Controls.Add(Me.Control_radio_flat198)
        Me.Groupb131.Location = New System.Drawing.Point(0, -8)
        Me.Groupb131.Name = "Groupb131"
        Me.Groupb131.Size = New System.Drawing.Size(440, 100)
        Me.Groupb131.TabIndex = 132
        Me.Groupb131.TabStop = False
        Me.Groupb131.Text = Nothing
        '
        'Control_advertencia_seccion5
        '
        Me.Control_advertencia_seccion5.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_seccion5.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_seccion5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_seccion5.Location = New System.Drawing.Point(398, 18)
        Me.Control_advertencia_seccion5.mensaxe = "La sección 5 del DB HE no está operativa en esta versión"
        Me.Control_advertencia_seccion5.Name = "Control_advertencia_seccion5"
        Me.Control_advertencia_seccion5.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_seccion5.TabIndex = 218
        Me.Control_advertencia_seccion5.Visible = False
        '
        'Control_radio_flat197
        '
        Me.Control_radio_flat197.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat197.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat197.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat197.Location = New System.Drawing.Point(24, 48)
        Me.Control_radio_flat197.Name = "Control_radio_flat197"
        Me.Control_radio_flat197.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat197.TabIndex = 0
        Me.Control_radio_flat197.Tag = "2"
        Me.Control_radio_flat197.Text = "No"
        '
        'Control_radio_flat198
        '
        Me.Control_radio_flat198.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat198.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat198.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat198.Location = New System.Drawing.Point(24, 24)
        Me.Control_radio_flat198.Name = "Control_radio_flat198"
        Me.Control_radio_flat198.sAdvertencia = "Control_advertencia_seccion5"
        Me.Control_radio_flat198.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat198.TabIndex = 1
        Me.Control_radio_flat198.Tag = "1"
        Me.Control_radio_flat198.Text = "Si"
        '
        'Label632
        '
        Me.Label632.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label632.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label632.Location = New System.Drawing.Point(12, 8)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(780, 28)
        Me.Label632.TabIndex = 120
        Me.Label632.Text = "Sección HE 5. Contribución fotovoltaica mínima de energía eléctrica"
        Me.Label632.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label633
        '
        Me.Label633.Location = New System.Drawing.Point(16, 44)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(424, 36)
        Me.Label633.TabIndex = 51
        Me.Label633.Text = "¿Es de aplicación la exigencia de Contribución fotovoltaica mínima de energía ele" & _
        "ctrica?"
        '
        'Control_informacion_aplicacion_seccion5
        '
        Me.Control_informacion_aplicacion_seccion5.BackColor = System.Drawing.Color.White
        Me.Control_informacion_aplicacion_seccion5.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_aplicacion_seccion5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_aplicacion_seccion5.Location = New System.Drawing.Point(452, 40)
        Me.Control_informacion_aplicacion_seccion5.Name = "Control_informacion_aplicacion_seccion5"
        Me.Control_informacion_aplicacion_seccion5.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_aplicacion_seccion5.TabIndex = 131
        '
        'pnl_HE_Seccion4_final3
        '
        Me.pnl_HE_Seccion4_final3.Controls.Add(Me.Groupb53)
        Me.pnl_HE_Seccion4_final3.Controls.Add(Me.Groupb51)
        Me.pnl_HE_Seccion4_final3.Controls.Add(Me.Groupb50)
        Me.pnl_HE_Seccion4_final3.Controls.Add(Me.Label620)
        Me.pnl_HE_Seccion4_final3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_final3.Location = New System.Drawing.Point(20, 36)
        Me.pnl_HE_Seccion4_final3.Name = "pnl_HE_Seccion4_final3"
        Me.pnl_HE_Seccion4_final3.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_final3.TabIndex = 503
        Me.pnl_HE_Seccion4_final3.Visible = False
        '
        'Groupb53
        '
        Me.Groupb53.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb53.Controls.Add(Me.radio_db_HE4_anexo4_no)
        Me.Groupb53.Controls.Add(Me.radio_db_HE4_anexo4_si)
        Me.Groupb53.Controls.Add(Me.Label619)
        Me.Groupb53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb53.Location = New System.Drawing.Point(24, 302)
        Me.Groupb53.Name = "Groupb53"
        Me.Groupb53.Size = New System.Drawing.Size(760, 112)
        Me.Groupb53.TabIndex = 137
        Me.Groupb53.TabStop = False
        Me.Groupb53.Text = "Anexo de terminología"
        '
        'radio_db_HE4_anexo4_no
        '
        Me.radio_db_HE4_anexo4_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_db_HE4_anexo4_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_db_HE4_anexo4_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_db_HE4_anexo4_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_db_HE4_anexo4_no.Location = New System.Drawing.Point(24, 64)
        Me.radio_db_HE4_anexo4_no.Name = "radio_db_HE4_anexo4_no"
        Me.radio_db_HE4_anexo4_no.Size = New System.Drawing.Size(104, 20)
        Me.radio_db_HE4_anexo4_no.TabIndex = 133
        Me.radio_db_HE4_anexo4_no.Text = "No"
        '
        'radio_db_HE4_anexo4_si
        '
        Me.radio_db_HE4_anexo4_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_db_HE4_anexo4_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_db_HE4_anexo4_si.Checked = True
        Me.radio_db_HE4_anexo4_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_db_HE4_anexo4_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_db_HE4_anexo4_si.Location = New System.Drawing.Point(24, 40)
        Me.radio_db_HE4_anexo4_si.Name = "radio_db_HE4_anexo4_si"
        Me.radio_db_HE4_anexo4_si.Size = New System.Drawing.Size(104, 20)
        Me.radio_db_HE4_anexo4_si.TabIndex = 132
        Me.radio_db_HE4_anexo4_si.TabStop = True
        Me.radio_db_HE4_anexo4_si.Text = "Si"
        '
        'Label619
        '
        Me.Label619.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label619.Location = New System.Drawing.Point(8, 16)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(416, 32)
        Me.Label619.TabIndex = 61
        Me.Label619.Text = "¿Desea incorporar el anexo de terminología?"
        '
        'Groupb51
        '
        Me.Groupb51.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb51.Controls.Add(Me.Control_advertencia110)
        Me.Groupb51.Controls.Add(Me.radio_db_HE4_mantenimiento_no)
        Me.Groupb51.Controls.Add(Me.radio_db_HE4_mantenimiento_si)
        Me.Groupb51.Controls.Add(Me.Label618)
        Me.Groupb51.Controls.Add(Me.Control_informacion6)
        Me.Groupb51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb51.Location = New System.Drawing.Point(24, 166)
        Me.Groupb51.Name = "Groupb51"
        Me.Groupb51.Size = New System.Drawing.Size(760, 112)
        Me.Groupb51.TabIndex = 136
        Me.Groupb51.TabStop = False
        Me.Groupb51.Text = "Mantenimiento"
        '
        'Control_advertencia110
        '
        Me.Control_advertencia110.BackColor = System.Drawing.Color.White
        Me.Control_advertencia110.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia110.Location = New System.Drawing.Point(456, 72)
        Me.Control_advertencia110.mensaxe = "Se deben cumplir las condiciones de mantenimiento"
        Me.Control_advertencia110.Name = "Control_advertencia110"
        Me.Control_advertencia110.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia110.TabIndex = 214
        Me.Control_advertencia110.Visible = False
        '
        'radio_db_HE4_mantenimiento_no
        '
        Me.radio_db_HE4_mantenimiento_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_db_HE4_mantenimiento_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_db_HE4_mantenimiento_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_db_HE4_mantenimiento_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_db_HE4_mantenimiento_no.Location = New System.Drawing.Point(24, 80)
        Me.radio_db_HE4_mantenimiento_no.Name = "radio_db_HE4_mantenimiento_no"
        Me.radio_db_HE4_mantenimiento_no.sAdvertencia = "Control_advertencia110"
        Me.radio_db_HE4_mantenimiento_no.Size = New System.Drawing.Size(104, 20)
        Me.radio_db_HE4_mantenimiento_no.TabIndex = 133
        Me.radio_db_HE4_mantenimiento_no.Text = "No"
        '
        'radio_db_HE4_mantenimiento_si
        '
        Me.radio_db_HE4_mantenimiento_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_db_HE4_mantenimiento_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_db_HE4_mantenimiento_si.Checked = True
        Me.radio_db_HE4_mantenimiento_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_db_HE4_mantenimiento_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_db_HE4_mantenimiento_si.Location = New System.Drawing.Point(24, 56)
        Me.radio_db_HE4_mantenimiento_si.Name = "radio_db_HE4_mantenimiento_si"
        Me.radio_db_HE4_mantenimiento_si.Size = New System.Drawing.Size(104, 20)
        Me.radio_db_HE4_mantenimiento_si.TabIndex = 132
        Me.radio_db_HE4_mantenimiento_si.TabStop = True
        Me.radio_db_HE4_mantenimiento_si.Text = "Si"
        '
        'Label618
        '
        Me.Label618.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label618.Location = New System.Drawing.Point(8, 16)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(416, 32)
        Me.Label618.TabIndex = 61
        Me.Label618.Text = "¿Se cumplirán los escalones complementarios de actuación (mantenimiento)?"
        '
        'Control_informacion6
        '
        Me.Control_informacion6.BackColor = System.Drawing.Color.White
        Me.Control_informacion6.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion6.Location = New System.Drawing.Point(456, 16)
        Me.Control_informacion6.Name = "Control_informacion6"
        Me.Control_informacion6.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion6.TabIndex = 131
        '
        'Groupb50
        '
        Me.Groupb50.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb50.Controls.Add(Me.tb_perdidas_por_sombras)
        Me.Groupb50.Controls.Add(Me.Label614)
        Me.Groupb50.Controls.Add(Me.Control_informacion5)
        Me.Groupb50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb50.Location = New System.Drawing.Point(24, 48)
        Me.Groupb50.Name = "Groupb50"
        Me.Groupb50.Size = New System.Drawing.Size(760, 80)
        Me.Groupb50.TabIndex = 135
        Me.Groupb50.TabStop = False
        Me.Groupb50.Text = "Cálculo de pérdidas de radiación solar por sombras"
        '
        'tb_perdidas_por_sombras
        '
        Me.tb_perdidas_por_sombras.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_perdidas_por_sombras.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_perdidas_por_sombras.Location = New System.Drawing.Point(16, 40)
        Me.tb_perdidas_por_sombras.Name = "tb_perdidas_por_sombras"
        Me.tb_perdidas_por_sombras.Size = New System.Drawing.Size(104, 23)
        Me.tb_perdidas_por_sombras.TabIndex = 66
        Me.tb_perdidas_por_sombras.Text = "0"
        Me.tb_perdidas_por_sombras.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label614
        '
        Me.Label614.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label614.Location = New System.Drawing.Point(8, 16)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(376, 20)
        Me.Label614.TabIndex = 61
        Me.Label614.Text = "¿Cuál es la pérdida de radiación solar por sombras (en %)?"
        '
        'Control_informacion5
        '
        Me.Control_informacion5.BackColor = System.Drawing.Color.White
        Me.Control_informacion5.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion5.Location = New System.Drawing.Point(456, 16)
        Me.Control_informacion5.Name = "Control_informacion5"
        Me.Control_informacion5.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion5.TabIndex = 131
        '
        'Label620
        '
        Me.Label620.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label620.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label620.Location = New System.Drawing.Point(12, 8)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(780, 28)
        Me.Label620.TabIndex = 120
        Me.Label620.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. "
        Me.Label620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion4_final2
        '
        Me.pnl_HE_Seccion4_final2.Controls.Add(Me.Label617)
        Me.pnl_HE_Seccion4_final2.Controls.Add(Me.Groupb52)
        Me.pnl_HE_Seccion4_final2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_final2.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_final2.Name = "pnl_HE_Seccion4_final2"
        Me.pnl_HE_Seccion4_final2.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_final2.TabIndex = 502
        Me.pnl_HE_Seccion4_final2.Visible = False
        '
        'Label617
        '
        Me.Label617.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label617.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label617.Location = New System.Drawing.Point(12, 8)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(780, 28)
        Me.Label617.TabIndex = 120
        Me.Label617.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Pérdidas por " & _
        "orientación e inclinación"
        Me.Label617.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb52
        '
        Me.Groupb52.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb52.Controls.Add(Me.Control_informacion_procedimiento_perdidas_orientacion)
        Me.Groupb52.Controls.Add(Me.Label613)
        Me.Groupb52.Controls.Add(Me.tb_DB_HE4_angulo_inclinacion_grafico)
        Me.Groupb52.Controls.Add(Me.tb_DB_HE4_angulo_orientacion_grafico)
        Me.Groupb52.Controls.Add(Me.tb_DB_HE4_perdidas_orientacion)
        Me.Groupb52.Controls.Add(Me.Label616)
        Me.Groupb52.Controls.Add(Me.PictureBox2)
        Me.Groupb52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb52.Location = New System.Drawing.Point(12, 32)
        Me.Groupb52.Name = "Groupb52"
        Me.Groupb52.Size = New System.Drawing.Size(782, 484)
        Me.Groupb52.TabIndex = 133
        Me.Groupb52.TabStop = False
        Me.Groupb52.Text = Nothing
        '
        'Control_informacion_procedimiento_perdidas_orientacion
        '
        Me.Control_informacion_procedimiento_perdidas_orientacion.BackColor = System.Drawing.Color.White
        Me.Control_informacion_procedimiento_perdidas_orientacion.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_procedimiento_perdidas_orientacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_procedimiento_perdidas_orientacion.Location = New System.Drawing.Point(468, 24)
        Me.Control_informacion_procedimiento_perdidas_orientacion.Name = "Control_informacion_procedimiento_perdidas_orientacion"
        Me.Control_informacion_procedimiento_perdidas_orientacion.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_procedimiento_perdidas_orientacion.TabIndex = 132
        '
        'Label613
        '
        Me.Label613.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label613.Location = New System.Drawing.Point(496, 22)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(272, 48)
        Me.Label613.TabIndex = 69
        Me.Label613.Text = "El procedimiento utilizado para obtener el porcentaje de energía puede consultarl" & _
        "o pulsando en la imagen"
        '
        'tb_DB_HE4_angulo_inclinacion_grafico
        '
        Me.tb_DB_HE4_angulo_inclinacion_grafico.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_DB_HE4_angulo_inclinacion_grafico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_DB_HE4_angulo_inclinacion_grafico.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_DB_HE4_angulo_inclinacion_grafico.Location = New System.Drawing.Point(24, 386)
        Me.tb_DB_HE4_angulo_inclinacion_grafico.Name = "tb_DB_HE4_angulo_inclinacion_grafico"
        Me.tb_DB_HE4_angulo_inclinacion_grafico.ReadOnly = True
        Me.tb_DB_HE4_angulo_inclinacion_grafico.Size = New System.Drawing.Size(120, 23)
        Me.tb_DB_HE4_angulo_inclinacion_grafico.TabIndex = 68
        Me.tb_DB_HE4_angulo_inclinacion_grafico.Text = "0"
        Me.tb_DB_HE4_angulo_inclinacion_grafico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb_DB_HE4_angulo_orientacion_grafico
        '
        Me.tb_DB_HE4_angulo_orientacion_grafico.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_DB_HE4_angulo_orientacion_grafico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_DB_HE4_angulo_orientacion_grafico.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_DB_HE4_angulo_orientacion_grafico.Location = New System.Drawing.Point(174, 458)
        Me.tb_DB_HE4_angulo_orientacion_grafico.Name = "tb_DB_HE4_angulo_orientacion_grafico"
        Me.tb_DB_HE4_angulo_orientacion_grafico.ReadOnly = True
        Me.tb_DB_HE4_angulo_orientacion_grafico.Size = New System.Drawing.Size(184, 23)
        Me.tb_DB_HE4_angulo_orientacion_grafico.TabIndex = 67
        Me.tb_DB_HE4_angulo_orientacion_grafico.Text = "0"
        Me.tb_DB_HE4_angulo_orientacion_grafico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb_DB_HE4_perdidas_orientacion
        '
        Me.tb_DB_HE4_perdidas_orientacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_DB_HE4_perdidas_orientacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_DB_HE4_perdidas_orientacion.Location = New System.Drawing.Point(488, 376)
        Me.tb_DB_HE4_perdidas_orientacion.Name = "tb_DB_HE4_perdidas_orientacion"
        Me.tb_DB_HE4_perdidas_orientacion.Size = New System.Drawing.Size(256, 23)
        Me.tb_DB_HE4_perdidas_orientacion.TabIndex = 65
        Me.tb_DB_HE4_perdidas_orientacion.Text = "0"
        Me.tb_DB_HE4_perdidas_orientacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label616
        '
        Me.Label616.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label616.Location = New System.Drawing.Point(488, 320)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(272, 48)
        Me.Label616.TabIndex = 62
        Me.Label616.Text = "¿Cuál es el porcentaje de energía respecto al máximo como consecuencia de las pér" & _
        "didas por orientación e inclinación según la figura?"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(16, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(624, 448)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 63
        Me.PictureBox2.TabStop = False
        '
        'pnl_HE_Seccion4_final1
        '
        Me.pnl_HE_Seccion4_final1.Controls.Add(Me.Groupb49)
        Me.pnl_HE_Seccion4_final1.Controls.Add(Me.Groupb48)
        Me.pnl_HE_Seccion4_final1.Controls.Add(Me.Groupb47)
        Me.pnl_HE_Seccion4_final1.Controls.Add(Me.Label603)
        Me.pnl_HE_Seccion4_final1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_final1.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_final1.Name = "pnl_HE_Seccion4_final1"
        Me.pnl_HE_Seccion4_final1.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_final1.TabIndex = 501
        Me.pnl_HE_Seccion4_final1.Visible = False
        '
        'Groupb49
        '
        Me.Groupb49.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb49.Controls.Add(Me.Control_informacion_perdidas_captadores)
        Me.Groupb49.Controls.Add(Me.combo_colocacion_captadores)
        Me.Groupb49.Controls.Add(Me.Label569)
        Me.Groupb49.Location = New System.Drawing.Point(56, 424)
        Me.Groupb49.Name = "Groupb49"
        Me.Groupb49.Size = New System.Drawing.Size(672, 80)
        Me.Groupb49.TabIndex = 135
        Me.Groupb49.TabStop = False
        Me.Groupb49.Text = Nothing
        '
        'Control_informacion_perdidas_captadores
        '
        Me.Control_informacion_perdidas_captadores.BackColor = System.Drawing.Color.White
        Me.Control_informacion_perdidas_captadores.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_perdidas_captadores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_perdidas_captadores.Location = New System.Drawing.Point(354, 40)
        Me.Control_informacion_perdidas_captadores.Name = "Control_informacion_perdidas_captadores"
        Me.Control_informacion_perdidas_captadores.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_perdidas_captadores.TabIndex = 133
        '
        'combo_colocacion_captadores
        '
        Me.combo_colocacion_captadores.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.combo_colocacion_captadores.ButtonColor = System.Drawing.SystemColors.Control
        Me.combo_colocacion_captadores.Items.AddRange(New Object() {"General", "Superposición", "Integración arquitectónica"})
        Me.combo_colocacion_captadores.Location = New System.Drawing.Point(16, 40)
        Me.combo_colocacion_captadores.Name = "combo_colocacion_captadores"
        Me.combo_colocacion_captadores.Size = New System.Drawing.Size(328, 24)
        Me.combo_colocacion_captadores.TabIndex = 63
        '
        'Label569
        '
        Me.Label569.Location = New System.Drawing.Point(8, 16)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(432, 20)
        Me.Label569.TabIndex = 61
        Me.Label569.Text = "¿Que caso de colocación de captadores se utiliza?"
        '
        'Groupb48
        '
        Me.Groupb48.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb48.Controls.Add(Me.Control_informacion_perdidas_orientacion)
        Me.Groupb48.Controls.Add(Me.tb_DB_HE4_orientacion)
        Me.Groupb48.Controls.Add(Me.Pict_Imaxe_Orientacion)
        Me.Groupb48.Controls.Add(Me.Label610)
        Me.Groupb48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb48.Location = New System.Drawing.Point(56, 232)
        Me.Groupb48.Name = "Groupb48"
        Me.Groupb48.Size = New System.Drawing.Size(672, 184)
        Me.Groupb48.TabIndex = 134
        Me.Groupb48.TabStop = False
        Me.Groupb48.Text = "Pérdidas por orientación"
        '
        'Control_informacion_perdidas_orientacion
        '
        Me.Control_informacion_perdidas_orientacion.BackColor = System.Drawing.Color.White
        Me.Control_informacion_perdidas_orientacion.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_perdidas_orientacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_perdidas_orientacion.Location = New System.Drawing.Point(352, 54)
        Me.Control_informacion_perdidas_orientacion.Name = "Control_informacion_perdidas_orientacion"
        Me.Control_informacion_perdidas_orientacion.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_perdidas_orientacion.TabIndex = 132
        '
        'tb_DB_HE4_orientacion
        '
        Me.tb_DB_HE4_orientacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_DB_HE4_orientacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_DB_HE4_orientacion.Location = New System.Drawing.Point(240, 56)
        Me.tb_DB_HE4_orientacion.Name = "tb_DB_HE4_orientacion"
        Me.tb_DB_HE4_orientacion.Size = New System.Drawing.Size(104, 23)
        Me.tb_DB_HE4_orientacion.TabIndex = 65
        Me.tb_DB_HE4_orientacion.Text = "0"
        Me.tb_DB_HE4_orientacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pict_Imaxe_Orientacion
        '
        Me.Pict_Imaxe_Orientacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pict_Imaxe_Orientacion.Image = CType(resources.GetObject("Pict_Imaxe_Orientacion.Image"), System.Drawing.Image)
        Me.Pict_Imaxe_Orientacion.Location = New System.Drawing.Point(392, 16)
        Me.Pict_Imaxe_Orientacion.Name = "Pict_Imaxe_Orientacion"
        Me.Pict_Imaxe_Orientacion.Size = New System.Drawing.Size(264, 160)
        Me.Pict_Imaxe_Orientacion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_Imaxe_Orientacion.TabIndex = 63
        Me.Pict_Imaxe_Orientacion.TabStop = False
        '
        'Label610
        '
        Me.Label610.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label610.Location = New System.Drawing.Point(16, 56)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(200, 32)
        Me.Label610.TabIndex = 62
        Me.Label610.Text = "¿Cuál es el ángulo de acimut a (en grados sexagesimales)?"
        '
        'Groupb47
        '
        Me.Groupb47.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb47.Controls.Add(Me.tb_DB_HE4_inclinacion)
        Me.Groupb47.Controls.Add(Me.Pict_Imaxe_Inclinacion)
        Me.Groupb47.Controls.Add(Me.Label612)
        Me.Groupb47.Controls.Add(Me.Control_informacion_perdidas_inclinacion)
        Me.Groupb47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb47.Location = New System.Drawing.Point(56, 40)
        Me.Groupb47.Name = "Groupb47"
        Me.Groupb47.Size = New System.Drawing.Size(672, 184)
        Me.Groupb47.TabIndex = 133
        Me.Groupb47.TabStop = False
        Me.Groupb47.Text = "Pérdidas por inclinación"
        '
        'tb_DB_HE4_inclinacion
        '
        Me.tb_DB_HE4_inclinacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_DB_HE4_inclinacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_DB_HE4_inclinacion.Location = New System.Drawing.Point(240, 56)
        Me.tb_DB_HE4_inclinacion.Name = "tb_DB_HE4_inclinacion"
        Me.tb_DB_HE4_inclinacion.Size = New System.Drawing.Size(104, 23)
        Me.tb_DB_HE4_inclinacion.TabIndex = 65
        Me.tb_DB_HE4_inclinacion.Text = "0"
        Me.tb_DB_HE4_inclinacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pict_Imaxe_Inclinacion
        '
        Me.Pict_Imaxe_Inclinacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pict_Imaxe_Inclinacion.Image = CType(resources.GetObject("Pict_Imaxe_Inclinacion.Image"), System.Drawing.Image)
        Me.Pict_Imaxe_Inclinacion.Location = New System.Drawing.Point(392, 16)
        Me.Pict_Imaxe_Inclinacion.Name = "Pict_Imaxe_Inclinacion"
        Me.Pict_Imaxe_Inclinacion.Size = New System.Drawing.Size(264, 160)
        Me.Pict_Imaxe_Inclinacion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_Imaxe_Inclinacion.TabIndex = 63
        Me.Pict_Imaxe_Inclinacion.TabStop = False
        '
        'Label612
        '
        Me.Label612.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label612.Location = New System.Drawing.Point(16, 56)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(216, 32)
        Me.Label612.TabIndex = 62
        Me.Label612.Text = "¿Cuál es el ángulo de inclinación ß (en grados sexagesimales)?"
        '
        'Control_informacion_perdidas_inclinacion
        '
        Me.Control_informacion_perdidas_inclinacion.BackColor = System.Drawing.Color.White
        Me.Control_informacion_perdidas_inclinacion.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_perdidas_inclinacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_perdidas_inclinacion.Location = New System.Drawing.Point(352, 54)
        Me.Control_informacion_perdidas_inclinacion.Name = "Control_informacion_perdidas_inclinacion"
        Me.Control_informacion_perdidas_inclinacion.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_perdidas_inclinacion.TabIndex = 131
        '
        'Label603
        '
        Me.Label603.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label603.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label603.Location = New System.Drawing.Point(12, 8)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(780, 28)
        Me.Label603.TabIndex = 120
        Me.Label603.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Pérdidas por " & _
        "orientación e inclinación"
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion4_opcion_condiciones_generales
        '
        Me.pnl_HE_Seccion4_opcion_condiciones_generales.Controls.Add(Me.Gb_condiciones_genrales_y_componentes)
        Me.pnl_HE_Seccion4_opcion_condiciones_generales.Controls.Add(Me.Label20)
        Me.pnl_HE_Seccion4_opcion_condiciones_generales.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_opcion_condiciones_generales.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_opcion_condiciones_generales.Name = "pnl_HE_Seccion4_opcion_condiciones_generales"
        Me.pnl_HE_Seccion4_opcion_condiciones_generales.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_opcion_condiciones_generales.TabIndex = 526
        Me.pnl_HE_Seccion4_opcion_condiciones_generales.Visible = False
        '
        'Gb_condiciones_genrales_y_componentes
        '
        Me.Gb_condiciones_genrales_y_componentes.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_condiciones_genrales_y_componentes.Controls.Add(Me.Label14)
        Me.Gb_condiciones_genrales_y_componentes.Controls.Add(Me.Label15)
        Me.Gb_condiciones_genrales_y_componentes.Controls.Add(Me.radio_DB_HE4_condiciones_componentes_usuario)
        Me.Gb_condiciones_genrales_y_componentes.Controls.Add(Me.radio_DB_HE4_condiciones_componentes_memorias)
        Me.Gb_condiciones_genrales_y_componentes.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gb_condiciones_genrales_y_componentes.Location = New System.Drawing.Point(20, 56)
        Me.Gb_condiciones_genrales_y_componentes.Name = "Gb_condiciones_genrales_y_componentes"
        Me.Gb_condiciones_genrales_y_componentes.Size = New System.Drawing.Size(760, 234)
        Me.Gb_condiciones_genrales_y_componentes.TabIndex = 137
        Me.Gb_condiciones_genrales_y_componentes.TabStop = False
        Me.Gb_condiciones_genrales_y_componentes.Text = "Condiciones generales y Componentes"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(18, 82)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(249, 20)
        Me.Label14.TabIndex = 135
        Me.Label14.Text = "¿Que opción desea utilizar?"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(16, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(686, 54)
        Me.Label15.TabIndex = 134
        Me.Label15.Text = "Debido a la gran cantidad de pantallas que son necesarias para la justificación d" & _
        "e ""Condiciones generales"" y  ""Componentes de la instalación"" (Apartados 3.2 y 3.3" & _
        " de la Sección HE 4) ud podrá redactarlo de manera personalizada o utilizar el p" & _
        "rograma"
        '
        'radio_DB_HE4_condiciones_componentes_usuario
        '
        Me.radio_DB_HE4_condiciones_componentes_usuario.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_DB_HE4_condiciones_componentes_usuario.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_DB_HE4_condiciones_componentes_usuario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_DB_HE4_condiciones_componentes_usuario.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_DB_HE4_condiciones_componentes_usuario.Location = New System.Drawing.Point(18, 186)
        Me.radio_DB_HE4_condiciones_componentes_usuario.Name = "radio_DB_HE4_condiciones_componentes_usuario"
        Me.radio_DB_HE4_condiciones_componentes_usuario.Size = New System.Drawing.Size(370, 20)
        Me.radio_DB_HE4_condiciones_componentes_usuario.TabIndex = 133
        Me.radio_DB_HE4_condiciones_componentes_usuario.Text = "Introducir texto creado por el usuario"
        '
        'radio_DB_HE4_condiciones_componentes_memorias
        '
        Me.radio_DB_HE4_condiciones_componentes_memorias.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_DB_HE4_condiciones_componentes_memorias.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_DB_HE4_condiciones_componentes_memorias.Checked = True
        Me.radio_DB_HE4_condiciones_componentes_memorias.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_DB_HE4_condiciones_componentes_memorias.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_DB_HE4_condiciones_componentes_memorias.Location = New System.Drawing.Point(18, 160)
        Me.radio_DB_HE4_condiciones_componentes_memorias.Name = "radio_DB_HE4_condiciones_componentes_memorias"
        Me.radio_DB_HE4_condiciones_componentes_memorias.Size = New System.Drawing.Size(218, 20)
        Me.radio_DB_HE4_condiciones_componentes_memorias.TabIndex = 132
        Me.radio_DB_HE4_condiciones_componentes_memorias.TabStop = True
        Me.radio_DB_HE4_condiciones_componentes_memorias.Text = "Utilizar Memorias 2"
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(12, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(780, 28)
        Me.Label20.TabIndex = 120
        Me.Label20.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion3_6
        '
        Me.pnl_HE_Seccion3_6.Controls.Add(Me.Label157)
    End Sub

End Class
