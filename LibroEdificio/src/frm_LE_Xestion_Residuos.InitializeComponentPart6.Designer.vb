Imports formularios = formulario_resx.form_resx

Partial Public Class frm_LE_Xestion_Residuos
    Inherits formularios
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_LE_Xestion_Residuos))
        Label74.Location = New System.Drawing.Point(133, 119)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(552, 32)
        Label74.TabIndex = 132
        Label74.Text = "Real Decreto 105/2008"
        Label75.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label75.Location = New System.Drawing.Point(129, 71)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(560, 56)
        Label75.TabIndex = 134
        Label75.Text = "Gestión de residuos"
        Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Panel8.Controls.Add(Me.lb_Titulo_parte_06_11)
        Panel8.Controls.Add(Me.lb_Titulo_parte_06_10)
        Panel8.Controls.Add(Me.lb_Titulo_parte_06_09)
        Panel8.Controls.Add(Me.lb_Titulo_parte_06_08)
        Panel8.Controls.Add(Me.lb_Titulo_parte_06_07)
        Panel8.Controls.Add(Me.lb_Titulo_parte_06_05)
        Panel8.Controls.Add(Me.lb_Titulo_parte_06_04)
        Panel8.Controls.Add(Me.lb_Titulo_parte_06_03)
        Panel8.Controls.Add(Me.lb_Titulo_parte_06_02)
        Panel8.Controls.Add(Me.lb_Titulo_parte_06_06)
        Panel8.Controls.Add(Me.lb_Titulo_parte_06_01)
        Panel8.Location = New System.Drawing.Point(133, 151)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(552, 349)
        Panel8.TabIndex = 133
        '
        'lb_Titulo_parte_06_11
        '
        Me.lb_Titulo_parte_06_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_06_11.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_06_11.ForeColor = System.Drawing.Color.Black
        Me.lb_Titulo_parte_06_11.Location = New System.Drawing.Point(4, 272)
        Me.lb_Titulo_parte_06_11.Name = "lb_Titulo_parte_06_11"
        Me.lb_Titulo_parte_06_11.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_06_11.TabIndex = 12
        Me.lb_Titulo_parte_06_11.Text = "7. Procedimiento de revisión"
        '
        'lb_Titulo_parte_06_10
        '
        Me.lb_Titulo_parte_06_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_06_10.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_06_10.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_06_10.Location = New System.Drawing.Point(4, 244)
        Me.lb_Titulo_parte_06_10.Name = "lb_Titulo_parte_06_10"
        Me.lb_Titulo_parte_06_10.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_06_10.TabIndex = 11
        Me.lb_Titulo_parte_06_10.Text = "6. Medios de financiación"
        '
        'lb_Titulo_parte_06_09
        '
        Me.lb_Titulo_parte_06_09.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_06_09.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_06_09.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_06_09.Location = New System.Drawing.Point(4, 216)
        Me.lb_Titulo_parte_06_09.Name = "lb_Titulo_parte_06_09"
        Me.lb_Titulo_parte_06_09.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_06_09.TabIndex = 10
        Me.lb_Titulo_parte_06_09.Text = "5. Estimación de costes"
        '
        'lb_Titulo_parte_06_08
        '
        Me.lb_Titulo_parte_06_08.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_06_08.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_06_08.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_06_08.Location = New System.Drawing.Point(4, 188)
        Me.lb_Titulo_parte_06_08.Name = "lb_Titulo_parte_06_08"
        Me.lb_Titulo_parte_06_08.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_06_08.TabIndex = 9
        Me.lb_Titulo_parte_06_08.Text = "4. Lugares e instalaciones"
        '
        'lb_Titulo_parte_06_07
        '
        Me.lb_Titulo_parte_06_07.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_06_07.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_06_07.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_06_07.Location = New System.Drawing.Point(4, 160)
        Me.lb_Titulo_parte_06_07.Name = "lb_Titulo_parte_06_07"
        Me.lb_Titulo_parte_06_07.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_06_07.TabIndex = 8
        Me.lb_Titulo_parte_06_07.Text = "3. Medidas a adoptar para conseguir los objetivos"
        '
        'lb_Titulo_parte_06_05
        '
        Me.lb_Titulo_parte_06_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_06_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_06_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_06_05.Location = New System.Drawing.Point(32, 102)
        Me.lb_Titulo_parte_06_05.Name = "lb_Titulo_parte_06_05"
        Me.lb_Titulo_parte_06_05.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_06_05.TabIndex = 7
        Me.lb_Titulo_parte_06_05.Text = "Potencialmente peligrosos y otros"
        '
        'lb_Titulo_parte_06_04
        '
        Me.lb_Titulo_parte_06_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_06_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_06_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_06_04.Location = New System.Drawing.Point(32, 78)
        Me.lb_Titulo_parte_06_04.Name = "lb_Titulo_parte_06_04"
        Me.lb_Titulo_parte_06_04.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_06_04.TabIndex = 6
        Me.lb_Titulo_parte_06_04.Text = "Naturaleza pétrea"
        '
        'lb_Titulo_parte_06_03
        '
        Me.lb_Titulo_parte_06_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_06_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_06_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_06_03.Location = New System.Drawing.Point(32, 54)
        Me.lb_Titulo_parte_06_03.Name = "lb_Titulo_parte_06_03"
        Me.lb_Titulo_parte_06_03.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_06_03.TabIndex = 5
        Me.lb_Titulo_parte_06_03.Text = "Naturaleza no pétrea"
        '
        'lb_Titulo_parte_06_02
        '
        Me.lb_Titulo_parte_06_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_06_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_06_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_06_02.Location = New System.Drawing.Point(32, 30)
        Me.lb_Titulo_parte_06_02.Name = "lb_Titulo_parte_06_02"
        Me.lb_Titulo_parte_06_02.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_06_02.TabIndex = 4
        Me.lb_Titulo_parte_06_02.Text = "Tierras y pétreos de la excavación"
        '
        'lb_Titulo_parte_06_06
        '
        Me.lb_Titulo_parte_06_06.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_06_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_06_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_06_06.Location = New System.Drawing.Point(4, 126)
        Me.lb_Titulo_parte_06_06.Name = "lb_Titulo_parte_06_06"
        Me.lb_Titulo_parte_06_06.Size = New System.Drawing.Size(540, 32)
        Me.lb_Titulo_parte_06_06.TabIndex = 3
        Me.lb_Titulo_parte_06_06.Text = "2. Objetivos específicos de valoración y eliminación"
        '
        'lb_Titulo_parte_06_01
        '
        Me.lb_Titulo_parte_06_01.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_06_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_06_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_06_01.Location = New System.Drawing.Point(4, 8)
        Me.lb_Titulo_parte_06_01.Name = "lb_Titulo_parte_06_01"
        Me.lb_Titulo_parte_06_01.Size = New System.Drawing.Size(540, 24)
        Me.lb_Titulo_parte_06_01.TabIndex = 0
        Me.lb_Titulo_parte_06_01.Text = "1. Previsión de la cantidad de residuos"
        '
        'Panel_09_medidas
        '
        Me.Panel_09_medidas.Controls.Add(Me.TextControl_015)
        Me.Panel_09_medidas.Controls.Add(Me.Label76)
        Me.Panel_09_medidas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_09_medidas.Location = New System.Drawing.Point(4, 32)
        Me.Panel_09_medidas.Name = "Panel_09_medidas"
        Me.Panel_09_medidas.Size = New System.Drawing.Size(817, 536)
        Me.Panel_09_medidas.TabIndex = 407
        '
        'TextControl_015
        '
        Me.TextControl_015.Location = New System.Drawing.Point(50, 50)
        Me.TextControl_015.Name = "TextControl_015"
        Me.TextControl_015.Size = New System.Drawing.Size(712, 472)
        Me.TextControl_015.TabIndex = 2
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(50, 20)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(366, 23)
        Me.Label76.TabIndex = 1
        Me.Label76.Text = "Medidas a adoptar para conseguir los objetivos"
        '
        'Panel_agentes
        '
        Me.Panel_agentes.Controls.Add(Me.Groupb7)
        Me.Panel_agentes.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_agentes.Location = New System.Drawing.Point(5, 32)
        Me.Panel_agentes.Name = "Panel_agentes"
        Me.Panel_agentes.Size = New System.Drawing.Size(817, 540)
        Me.Panel_agentes.TabIndex = 408
        '
        'Groupb7
        '
        Me.Groupb7.BackColor = System.Drawing.Color.White
        Me.Groupb7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb7.Controls.Add(Me.Control_lista_axentes_arquitecto)
        Me.Groupb7.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Groupb7.Controls.Add(Me.Label79)
        Me.Groupb7.Controls.Add(Me.Label80)
        Me.Groupb7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb7.Location = New System.Drawing.Point(20, 36)
        Me.Groupb7.Name = "Groupb7"
        Me.Groupb7.Size = New System.Drawing.Size(761, 262)
        Me.Groupb7.TabIndex = 137
        Me.Groupb7.TabStop = False
        Me.Groupb7.Text = "Agentes"
        '
        'Control_lista_axentes_arquitecto
        '
        Me.Control_lista_axentes_arquitecto.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_arquitecto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_arquitecto.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_arquitecto.Location = New System.Drawing.Point(214, 54)
        Me.Control_lista_axentes_arquitecto.Modificado = False
        Me.Control_lista_axentes_arquitecto.Name = "Control_lista_axentes_arquitecto"
        Me.Control_lista_axentes_arquitecto.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_arquitecto.Size_panel = New System.Drawing.Size(528, 24)
        Me.Control_lista_axentes_arquitecto.TabIndex = 396
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_cliente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_cliente.Location = New System.Drawing.Point(214, 134)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(528, 26)
        Me.Control_lista_axentes_cliente.TabIndex = 397
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(18, 54)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(168, 24)
        Me.Label79.TabIndex = 395
        Me.Label79.Text = "Arquitecto, proyectista"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(18, 134)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(168, 24)
        Me.Label80.TabIndex = 394
        Me.Label80.Text = "Promotor"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_LE_Xestion_Residuos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Panel_07)
        Me.Controls.Add(Me.Panel_06)
        Me.Controls.Add(Me.Panel_08)
        Me.Controls.Add(Me.Pnl_00)
        Me.Controls.Add(Me.Panel_02)
        Me.Controls.Add(Me.Panel_01)
        Me.Controls.Add(Me.Panel_agentes)
        Me.Controls.Add(Me.Panel_11_estimacion)
        Me.Controls.Add(Me.Panel_aplicacion1)
        Me.Controls.Add(Me.Panel_04)
        Me.Controls.Add(Me.Panel_13_procedimiento)
        Me.Controls.Add(Me.Panel_12_financiacion)
        Me.Controls.Add(Me.Panel_10_lugares)
        Me.Controls.Add(Me.Panel_09_medidas)
        Me.Controls.Add(Me.Panel_Titulo_parte_06)
        Me.Controls.Add(Me.Panel_Titulo_parte_04)
        Me.Controls.Add(Me.Panel_Titulo_parte_03)
        Me.Controls.Add(Me.Lkl_Seguinte)
        Me.Controls.Add(Me.Lkl_Anterior)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.lbl_titulo)
        Me.Controls.Add(Me.Panel_05)
        Me.Controls.Add(Me.TextControl_08_invisible)
        Me.Controls.Add(Me.Panel_Titulo_parte_05)
        Me.Controls.Add(Me.Panel_Titulo_parte_02)
        Me.Controls.Add(Me.Panel_03)
        Me.Controls.Add(Me.Panel_Titulo_parte_01)
        Me.Controls.Add(Me.Panel_Titulo_parte_00)
        Me.Controls.Add(Me.Panel_info0)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 122
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_LE_Xestion_Residuos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel_01.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.Panel_Titulo_parte_00.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Pnl_00.ResumeLayout(False)
        Me.Panel_02.ResumeLayout(False)
        Me.Groupb3.ResumeLayout(False)
        Me.Panel_04.ResumeLayout(False)
        Me.Groupb4.ResumeLayout(False)
        Me.Control_XestionResiduos_II.ResumeLayout(False)
        Me.Panel_06.ResumeLayout(False)
        Me.Groupb5.ResumeLayout(False)
        Me.Panel_07.ResumeLayout(False)
        Me.Panel_08.ResumeLayout(False)
        Me.Panel_Titulo_parte_01.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel_03.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.Panel_05.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.Panel_info0.ResumeLayout(False)
        Me.Panel_aplicacion1.ResumeLayout(False)
        Me.Gb_P00_01.ResumeLayout(False)
        Me.Panel_10_lugares.ResumeLayout(False)
        Me.Panel_12_financiacion.ResumeLayout(False)
        Me.Panel_11_estimacion.ResumeLayout(False)
        Me.Groupb6.ResumeLayout(False)
        Me.Panel_13_procedimiento.ResumeLayout(False)
        Me.Panel_Titulo_parte_02.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel_Titulo_parte_03.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel_Titulo_parte_04.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel_Titulo_parte_05.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel_Titulo_parte_06.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel_09_medidas.ResumeLayout(False)
        Me.Panel_agentes.ResumeLayout(False)
        Me.Groupb7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
