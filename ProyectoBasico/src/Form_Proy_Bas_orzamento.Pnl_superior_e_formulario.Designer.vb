Partial Class Form_Proy_Bas_orzamento
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proy_Bas_orzamento))
        '
        'Txt_p_41
        '
        Me.Txt_p_41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(596, 310)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(20, 20)
        Me.Label145.TabIndex = 288
        Me.Label145.Text = "%"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_42
        '
        Me.Txt_p_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_42.Location = New System.Drawing.Point(252, 332)
        Me.Txt_p_42.Name = "Txt_p_42"
        Me.Txt_p_42.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_42.TabIndex = 285
        Me.Txt_p_42.Text = ""
        Me.Txt_p_42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(294, 332)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(20, 20)
        Me.Label143.TabIndex = 286
        Me.Label143.Text = "%"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_40
        '
        Me.Txt_p_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_40.Location = New System.Drawing.Point(252, 308)
        Me.Txt_p_40.Name = "Txt_p_40"
        Me.Txt_p_40.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_40.TabIndex = 283
        Me.Txt_p_40.Text = ""
        Me.Txt_p_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(294, 308)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(20, 20)
        Me.Label144.TabIndex = 284
        Me.Label144.Text = "%"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb42
        '
        Me.tb42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb42.Location = New System.Drawing.Point(138, 332)
        Me.tb42.Name = "tb42"
        Me.tb42.Size = New System.Drawing.Size(110, 20)
        Me.tb42.TabIndex = 219
        Me.tb42.Text = ""
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(8, 332)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(130, 20)
        Me.Label48.TabIndex = 245
        Me.Label48.Text = "Techos"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb41
        '
        Me.tb41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb41.Location = New System.Drawing.Point(440, 310)
        Me.tb41.Name = "tb41"
        Me.tb41.Size = New System.Drawing.Size(110, 20)
        Me.tb41.TabIndex = 218
        Me.tb41.Text = ""
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(318, 310)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(130, 20)
        Me.Label62.TabIndex = 240
        Me.Label62.Text = "Suelos y escaleras"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb40
        '
        Me.tb40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb40.Location = New System.Drawing.Point(138, 308)
        Me.tb40.Name = "tb40"
        Me.tb40.Size = New System.Drawing.Size(110, 20)
        Me.tb40.TabIndex = 217
        Me.tb40.Text = ""
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(8, 308)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(130, 20)
        Me.Label63.TabIndex = 239
        Me.Label63.Text = "Paramentos"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(8, 288)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(600, 16)
        Me.Label64.TabIndex = 238
        Me.Label64.Text = "REVESTIMIENTOS"
        '
        'lb_edif
        '
        Me.lb_edif.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lb_edif.Location = New System.Drawing.Point(138, 436)
        Me.lb_edif.Name = "lb_edif"
        Me.lb_edif.Size = New System.Drawing.Size(94, 20)
        Me.lb_edif.TabIndex = 249
        Me.lb_edif.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Control_advertencia_edif
        '
        Me.Control_advertencia_edif.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_edif.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_edif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_edif.Location = New System.Drawing.Point(312, 434)
        Me.Control_advertencia_edif.mensaxe = "ADVERTENCIA: ""El porcentaje tiene que ser igual al 100%"""
        Me.Control_advertencia_edif.Name = "Control_advertencia_edif"
        Me.Control_advertencia_edif.Size = New System.Drawing.Size(26, 24)
        Me.Control_advertencia_edif.TabIndex = 293
        Me.Control_advertencia_edif.Visible = False
        '
        'Label167
        '
        Me.Label167.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(294, 436)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(22, 20)
        Me.Label167.TabIndex = 292
        Me.Label167.Text = "%"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_tot_edif
        '
        Me.Txt_p_tot_edif.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_p_tot_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_tot_edif.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_tot_edif.Location = New System.Drawing.Point(252, 436)
        Me.Txt_p_tot_edif.Name = "Txt_p_tot_edif"
        Me.Txt_p_tot_edif.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_tot_edif.TabIndex = 291
        Me.Txt_p_tot_edif.Text = ""
        Me.Txt_p_tot_edif.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(232, 436)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 20)
        Me.Label5.TabIndex = 248
        Me.Label5.Text = "€"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(6, 438)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(116, 20)
        Me.Label73.TabIndex = 247
        Me.Label73.Text = "Total Edificación"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.White
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label126.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Location = New System.Drawing.Point(0, 2)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(468, 22)
        Me.Label126.TabIndex = 250
        Me.Label126.Text = "Edificación"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label126.Visible = False
        '
        'Pnl_superior
        '
        Me.Pnl_superior.Controls.Add(Me.Panel1)
        Me.Pnl_superior.Controls.Add(Me.pnl_porcentaxe_restante)
        Me.Pnl_superior.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_superior.Name = "Pnl_superior"
        Me.Pnl_superior.Size = New System.Drawing.Size(817, 40)
        Me.Pnl_superior.TabIndex = 339
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Radio_orzamento_porcentaxes)
        Me.Panel1.Controls.Add(Me.Radio_orzamento_valores)
        Me.Panel1.Location = New System.Drawing.Point(0, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(618, 32)
        Me.Panel1.TabIndex = 295
        '
        'Radio_orzamento_porcentaxes
        '
        Me.Radio_orzamento_porcentaxes.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_orzamento_porcentaxes.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_orzamento_porcentaxes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_orzamento_porcentaxes.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_orzamento_porcentaxes.Location = New System.Drawing.Point(314, 4)
        Me.Radio_orzamento_porcentaxes.Name = "Radio_orzamento_porcentaxes"
        Me.Radio_orzamento_porcentaxes.Size = New System.Drawing.Size(300, 23)
        Me.Radio_orzamento_porcentaxes.TabIndex = 1
        Me.Radio_orzamento_porcentaxes.Text = "Presupuesto mediante porcentajes"
        '
        'Radio_orzamento_valores
        '
        Me.Radio_orzamento_valores.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_orzamento_valores.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_orzamento_valores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_orzamento_valores.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_orzamento_valores.Location = New System.Drawing.Point(8, 4)
        Me.Radio_orzamento_valores.Name = "Radio_orzamento_valores"
        Me.Radio_orzamento_valores.Size = New System.Drawing.Size(294, 23)
        Me.Radio_orzamento_valores.TabIndex = 0
        Me.Radio_orzamento_valores.Text = "Presupuesto mediante importes"
        '
        'pnl_porcentaxe_restante
        '
        Me.pnl_porcentaxe_restante.Controls.Add(Me.lb_porcentaxe_restante_valor)
        Me.pnl_porcentaxe_restante.Controls.Add(Me.lb_porcentaxe_restante)
        Me.pnl_porcentaxe_restante.Controls.Add(Me.advertencia_porcentaxe_restante)
        Me.pnl_porcentaxe_restante.Location = New System.Drawing.Point(634, 10)
        Me.pnl_porcentaxe_restante.Name = "pnl_porcentaxe_restante"
        Me.pnl_porcentaxe_restante.Size = New System.Drawing.Size(184, 24)
        Me.pnl_porcentaxe_restante.TabIndex = 4
        Me.pnl_porcentaxe_restante.Visible = False
        '
        'lb_porcentaxe_restante_valor
        '
        Me.lb_porcentaxe_restante_valor.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_porcentaxe_restante_valor.ForeColor = System.Drawing.Color.Gray
        Me.lb_porcentaxe_restante_valor.Location = New System.Drawing.Point(80, 2)
        Me.lb_porcentaxe_restante_valor.Name = "lb_porcentaxe_restante_valor"
        Me.lb_porcentaxe_restante_valor.Size = New System.Drawing.Size(66, 20)
        Me.lb_porcentaxe_restante_valor.TabIndex = 3
        Me.lb_porcentaxe_restante_valor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_porcentaxe_restante
        '
        Me.lb_porcentaxe_restante.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_porcentaxe_restante.ForeColor = System.Drawing.Color.Gray
        Me.lb_porcentaxe_restante.Location = New System.Drawing.Point(2, 2)
        Me.lb_porcentaxe_restante.Name = "lb_porcentaxe_restante"
        Me.lb_porcentaxe_restante.Size = New System.Drawing.Size(78, 20)
        Me.lb_porcentaxe_restante.TabIndex = 2
        Me.lb_porcentaxe_restante.Text = "% restante:"
        Me.lb_porcentaxe_restante.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'advertencia_porcentaxe_restante
        '
        Me.advertencia_porcentaxe_restante.BackColor = System.Drawing.Color.White
        Me.advertencia_porcentaxe_restante.CorDeFondo = System.Drawing.Color.White
        Me.advertencia_porcentaxe_restante.Cursor = System.Windows.Forms.Cursors.Hand
        Me.advertencia_porcentaxe_restante.Location = New System.Drawing.Point(148, 0)
        Me.advertencia_porcentaxe_restante.mensaxe = "ADVERTENCIA: ""El porcentaje tiene que ser igual al 100%"""
        Me.advertencia_porcentaxe_restante.Name = "advertencia_porcentaxe_restante"
        Me.advertencia_porcentaxe_restante.Size = New System.Drawing.Size(26, 24)
        Me.advertencia_porcentaxe_restante.TabIndex = 294
        '
        'Form_Proy_Bas_orzamento
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.LinkLabelSig)
        Me.Controls.Add(Me.LinkLabelAnt)
        Me.Controls.Add(Me.Pnl_superior)
        Me.Controls.Add(Me.Pnl_05)
        Me.Controls.Add(Me.Pnl_02)
        Me.Controls.Add(Me.Pnl_01)
        Me.Controls.Add(Me.Pnl_03)
        Me.Controls.Add(Me.Pnl_04)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 21
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proy_Bas_orzamento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_Estudio_Previo_datos_finca"
        Me.Pnl_01.ResumeLayout(False)
        Me.Gb_01.ResumeLayout(False)
        Me.Pnl_03.ResumeLayout(False)
        Me.Gb_03.ResumeLayout(False)
        Me.Pnl_05.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Pnl_04.ResumeLayout(False)
        Me.Gb_04.ResumeLayout(False)
        Me.Pnl_02.ResumeLayout(False)
        Me.Gb_02.ResumeLayout(False)
        Me.Pnl_superior.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnl_porcentaxe_restante.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
