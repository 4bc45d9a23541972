Partial Class ficha_estadistica_edificacion
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ficha_estadistica_edificacion))
        '
        'Textbox_num194
        '
        Me.Textbox_num194.Location = New System.Drawing.Point(512, 304)
        Me.Textbox_num194.Name = "Textbox_num194"
        Me.Textbox_num194.Size = New System.Drawing.Size(120, 24)
        Me.Textbox_num194.TabIndex = 421
        Me.Textbox_num194.Text = "0"
        Me.Textbox_num194.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num193
        '
        Me.Textbox_num193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num193.Location = New System.Drawing.Point(512, 152)
        Me.Textbox_num193.Name = "Textbox_num193"
        Me.Textbox_num193.Size = New System.Drawing.Size(120, 24)
        Me.Textbox_num193.TabIndex = 420
        Me.Textbox_num193.Text = "0"
        Me.Textbox_num193.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num191
        '
        Me.Textbox_num191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num191.Location = New System.Drawing.Point(640, 104)
        Me.Textbox_num191.Name = "Textbox_num191"
        Me.Textbox_num191.Size = New System.Drawing.Size(120, 24)
        Me.Textbox_num191.TabIndex = 419
        Me.Textbox_num191.Text = "0"
        Me.Textbox_num191.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num192
        '
        Me.Textbox_num192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num192.Location = New System.Drawing.Point(512, 104)
        Me.Textbox_num192.Name = "Textbox_num192"
        Me.Textbox_num192.Size = New System.Drawing.Size(120, 24)
        Me.Textbox_num192.TabIndex = 418
        Me.Textbox_num192.Text = "0"
        Me.Textbox_num192.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num190
        '
        Me.Textbox_num190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num190.Location = New System.Drawing.Point(640, 72)
        Me.Textbox_num190.Name = "Textbox_num190"
        Me.Textbox_num190.Size = New System.Drawing.Size(120, 24)
        Me.Textbox_num190.TabIndex = 417
        Me.Textbox_num190.Text = "0"
        Me.Textbox_num190.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num189
        '
        Me.Textbox_num189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num189.Location = New System.Drawing.Point(512, 72)
        Me.Textbox_num189.Name = "Textbox_num189"
        Me.Textbox_num189.Size = New System.Drawing.Size(120, 24)
        Me.Textbox_num189.TabIndex = 416
        Me.Textbox_num189.Text = "0"
        Me.Textbox_num189.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label183
        '
        Me.Label183.Location = New System.Drawing.Point(24, 304)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(384, 23)
        Me.Label183.TabIndex = 168
        Me.Label183.Text = "Superficie, en m², que se vai demolir"
        '
        'Label182
        '
        Me.Label182.Location = New System.Drawing.Point(640, 40)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(120, 23)
        Me.Label182.TabIndex = 167
        Me.Label182.Text = "Superficie en m²"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.Location = New System.Drawing.Point(520, 40)
        Me.Label181.Name = "Label181"
        Me.Label181.TabIndex = 166
        Me.Label181.Text = "Número"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Me.Label180.Location = New System.Drawing.Point(24, 160)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(456, 32)
        Me.Label180.TabIndex = 160
        Me.Label180.Text = "Prazas q deben demolirse (en edificios residenciais colectivos)"
        '
        'Label179
        '
        Me.Label179.Location = New System.Drawing.Point(24, 112)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(248, 23)
        Me.Label179.TabIndex = 159
        Me.Label179.Text = "Vivendas que deben demolirse"
        '
        'Label178
        '
        Me.Label178.Location = New System.Drawing.Point(24, 72)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(248, 23)
        Me.Label178.TabIndex = 158
        Me.Label178.Text = "Edificios que se van  demolir"
        '
        'Label177
        '
        Me.Label177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label177.Location = New System.Drawing.Point(8, 252)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(752, 16)
        Me.Label177.TabIndex = 157
        Me.Label177.Text = "Demolición parcial"
        '
        'Label192
        '
        Me.Label192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label192.Location = New System.Drawing.Point(8, 16)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(752, 16)
        Me.Label192.TabIndex = 156
        Me.Label192.Text = "Demolición total"
        '
        'Panel2bis
        '
        Me.Panel2bis.Controls.Add(Me.Control_ir_a_01)
        Me.Panel2bis.Controls.Add(Me.lbl_info)
        Me.Panel2bis.Controls.Add(Me.TextBox20)
        Me.Panel2bis.Controls.Add(Me.lb_presupuesto)
        Me.Panel2bis.Controls.Add(Me.GroupBox4)
        Me.Panel2bis.Controls.Add(Me.Label_PEM)
        Me.Panel2bis.Controls.Add(Me.Label37)
        Me.Panel2bis.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2bis.Location = New System.Drawing.Point(8, 32)
        Me.Panel2bis.Name = "Panel2bis"
        Me.Panel2bis.Size = New System.Drawing.Size(818, 530)
        Me.Panel2bis.TabIndex = 171
        '
        'Control_ir_a_01
        '
        Me.Control_ir_a_01.BackColor = System.Drawing.Color.White
        Me.Control_ir_a_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_01.Location = New System.Drawing.Point(370, 110)
        Me.Control_ir_a_01.Name = "Control_ir_a_01"
        Me.Control_ir_a_01.Size = New System.Drawing.Size(32, 28)
        Me.Control_ir_a_01.TabIndex = 369
        '
        'lbl_info
        '
        Me.lbl_info.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_info.Location = New System.Drawing.Point(404, 108)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(360, 32)
        Me.lbl_info.TabIndex = 343
        Me.lbl_info.Text = "Los datos del presupuesto se obtienen del presupuesto del Proyecto Básico, para m" & _
            "odificarlos pulse la imagen"
        Me.lbl_info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox20
        '
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox20.Location = New System.Drawing.Point(304, 52)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(352, 24)
        Me.TextBox20.TabIndex = 162
        Me.TextBox20.Text = "0"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox20.Visible = False
        '
        'lb_presupuesto
        '
        Me.lb_presupuesto.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_presupuesto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_presupuesto.Location = New System.Drawing.Point(404, 80)
        Me.lb_presupuesto.Name = "lb_presupuesto"
        Me.lb_presupuesto.Size = New System.Drawing.Size(352, 24)
        Me.lb_presupuesto.TabIndex = 165
        Me.lb_presupuesto.Text = "0"
        Me.lb_presupuesto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.radio_29)
        Me.GroupBox4.Controls.Add(Me.radio_28)
        Me.GroupBox4.Controls.Add(Me.radio_27)
        Me.GroupBox4.Controls.Add(Me.Panel3_2)
        Me.GroupBox4.Controls.Add(Me.Panel3_1)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 180)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(752, 212)
        Me.GroupBox4.TabIndex = 163
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Tipo de obra para o que se pide licencia"
        '
        'radio_29
        '
        Me.radio_29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_29.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_29.Location = New System.Drawing.Point(24, 88)
        Me.radio_29.Name = "radio_29"
        Me.radio_29.Size = New System.Drawing.Size(288, 17)
        Me.radio_29.TabIndex = 7
        Me.radio_29.Text = "De demolición total exclusivamente"
        '
        'radio_28
        '
        Me.radio_28.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_28.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_28.Location = New System.Drawing.Point(24, 56)
        Me.radio_28.Name = "radio_28"
        Me.radio_28.Size = New System.Drawing.Size(288, 30)
        Me.radio_28.TabIndex = 6
        Me.radio_28.Text = "De rehabilitación( ampliación, reforma e/ou restauración de edificios)"
        '
        'radio_27
        '
        Me.radio_27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_27.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_27.Location = New System.Drawing.Point(24, 32)
        Me.radio_27.Name = "radio_27"
        Me.radio_27.Size = New System.Drawing.Size(288, 17)
        Me.radio_27.TabIndex = 5
        Me.radio_27.Text = "De nova planta"
        '
        'Panel3_2
        '
        Me.Panel3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3_2.Controls.Add(Me.radio_33)
        Me.Panel3_2.Controls.Add(Me.radio_32)
        Me.Panel3_2.Location = New System.Drawing.Point(392, 24)
        Me.Panel3_2.Name = "Panel3_2"
        Me.Panel3_2.Size = New System.Drawing.Size(352, 56)
        Me.Panel3_2.TabIndex = 4
        Me.Panel3_2.Visible = False
        '
        'radio_33
        '
        Me.radio_33.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_33.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_33.Location = New System.Drawing.Point(40, 32)
        Me.radio_33.Name = "radio_33"
        Me.radio_33.Size = New System.Drawing.Size(192, 17)
        Me.radio_33.TabIndex = 9
        Me.radio_33.Text = "Sen demolición"
        '
        'radio_32
        '
        Me.radio_32.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_32.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_32.Location = New System.Drawing.Point(40, 8)
        Me.radio_32.Name = "radio_32"
        Me.radio_32.Size = New System.Drawing.Size(192, 17)
        Me.radio_32.TabIndex = 8
        Me.radio_32.Text = "Con demolición parcial"
        '
        'Panel3_1
        '
        Me.Panel3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3_1.Controls.Add(Me.radio_31)
        Me.Panel3_1.Controls.Add(Me.radio_30)
        Me.Panel3_1.Location = New System.Drawing.Point(392, 24)
        Me.Panel3_1.Name = "Panel3_1"
        Me.Panel3_1.Size = New System.Drawing.Size(352, 56)
        Me.Panel3_1.TabIndex = 3
        Me.Panel3_1.Visible = False
        '
        'radio_31
        '
        Me.radio_31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_31.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_31.Location = New System.Drawing.Point(40, 32)
        Me.radio_31.Name = "radio_31"
        Me.radio_31.Size = New System.Drawing.Size(192, 17)
        Me.radio_31.TabIndex = 9
        Me.radio_31.Text = "Sen demolición"
        '
        'radio_30
        '
        Me.radio_30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_30.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_30.Location = New System.Drawing.Point(40, 8)
        Me.radio_30.Name = "radio_30"
        Me.radio_30.Size = New System.Drawing.Size(192, 17)
        Me.radio_30.TabIndex = 8
        Me.radio_30.Text = "Con demolición total"
        '
        'Label_PEM
        '
        Me.Label_PEM.Location = New System.Drawing.Point(20, 88)
        Me.Label_PEM.Name = "Label_PEM"
        Me.Label_PEM.Size = New System.Drawing.Size(376, 16)
        Me.Label_PEM.TabIndex = 161
        Me.Label_PEM.Text = "Orzamento de execución material da obra, en euros (€)"
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(8, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(752, 16)
        Me.Label37.TabIndex = 160
        Me.Label37.Text = "Clasificación segundo o tipo de obra e o seu presuposto"
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label187.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.Location = New System.Drawing.Point(4, 8)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(825, 24)
        Me.Label187.TabIndex = 319
        Me.Label187.Text = "Estadística de edificación"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(696, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 350
        '
        'Label188
        '
        Me.Label188.Image = CType(resources.GetObject("Label188.Image"), System.Drawing.Image)
        Me.Label188.Location = New System.Drawing.Point(705, 12)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(120, 16)
        Me.Label188.TabIndex = 352
        '
        'ficha_estadistica_edificacion
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2bis)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 57
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "ficha_estadistica_edificacion"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ficha_oficio_direccion"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1_1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Group_vivienda.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8_2.ResumeLayout(False)
        Me.Panel8_1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel2bis.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel3_2.ResumeLayout(False)
        Me.Panel3_1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
