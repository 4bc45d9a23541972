Imports Idiomas.IdiomasUtilidades
Imports Tipos_de_datos.Enumerados

Partial Class Form_Codigo_Tecnico_DB_HS_S2
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S2))
        Me.Radio_P18_03_Si.Checked = True
        Me.Radio_P18_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P18_03_Si.Name = "Radio_P18_03_Si"
        Me.Radio_P18_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P18_03_Si.TabIndex = 0
        Me.Radio_P18_03_Si.TabStop = True
        Me.Radio_P18_03_Si.Tag = "1"
        Me.Radio_P18_03_Si.Text = "Si"
        Me.Radio_P18_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P18_03_No.Name = "Radio_P18_03_No"
        Me.Radio_P18_03_No.sAdvertencia = "Control_advertencia_P18_03"
        Me.Radio_P18_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P18_03_No.TabIndex = 1
        Me.Radio_P18_03_No.Tag = "2"
        Me.Radio_P18_03_No.Text = "No"
        Me.Control_advertencia_P18_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P18_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P18_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P18_03.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P18_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P18_03.Name = "Control_advertencia_P18_03"
        Me.Control_advertencia_P18_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P18_03.TabIndex = 74
        Me.Control_advertencia_P18_03.Visible = False
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(8, 12)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(342, 44)
        Me.Label60.TabIndex = 73
        Me.Label60.Text = "¿Se realizarán las operaciones de mantenimiento que, junto con su periodicidad, s" & _
            "e incluyen en la tabla 3.2? (apartado 3.1.2)"
        Me.Panel_DB_HS2_19.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_19.Controls.Add(Me.Label59)
        Me.Panel_DB_HS2_19.Controls.Add(Me.Groupb45)
        Me.Panel_DB_HS2_19.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_19.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_19.Name = "Panel_DB_HS2_19"
        Me.Panel_DB_HS2_19.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_19.TabIndex = 515
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(5, 8)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(807, 40)
        Me.Label59.TabIndex = 128
        Me.Label59.Text = " Sección HS 2 Recogida y evacuación de residuos"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb45.BackColor = System.Drawing.Color.White
        Me.Groupb45.BorderColor = System.Drawing.Color.Black
        Me.Groupb45.Controls.Add(Me.Groupb46)
        Me.Groupb45.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb45.Location = New System.Drawing.Point(4, 60)
        Me.Groupb45.Name = "Groupb45"
        Me.Groupb45.Size = New System.Drawing.Size(809, 456)
        Me.Groupb45.TabIndex = 139
        Me.Groupb45.TabStop = False
        Me.Groupb45.Text = "Apéndice A Terminología"
        Me.Groupb46.BackColor = System.Drawing.Color.White
        Me.Groupb46.BorderColor = System.Drawing.Color.Black
        Me.Groupb46.Controls.Add(Me.Radio_P19_01_Si)
        Me.Groupb46.Controls.Add(Me.Radio_P19_01_No)
        Me.Groupb46.Controls.Add(Me.Label61)
        Me.Groupb46.Controls.Add(Me.Control_informacion_P19_01)
        Me.Groupb46.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb46.Location = New System.Drawing.Point(7, 20)
        Me.Groupb46.Name = "Groupb46"
        Me.Groupb46.Size = New System.Drawing.Size(380, 86)
        Me.Groupb46.TabIndex = 166
        Me.Groupb46.TabStop = False
        Me.Groupb46.Text = Nothing
        Me.Radio_P19_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P19_01_Si.Name = "Radio_P19_01_Si"
        Me.Radio_P19_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_01_Si.TabIndex = 0
        Me.Radio_P19_01_Si.Tag = "1"
        Me.Radio_P19_01_Si.Text = "Si"
        Me.Radio_P19_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_01_No.Checked = True
        Me.Radio_P19_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P19_01_No.Name = "Radio_P19_01_No"
        Me.Radio_P19_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P19_01_No.TabIndex = 1
        Me.Radio_P19_01_No.TabStop = True
        Me.Radio_P19_01_No.Tag = "2"
        Me.Radio_P19_01_No.Text = "No"
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(8, 12)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(342, 30)
        Me.Label61.TabIndex = 73
        Me.Label61.Text = "¿Desea añadir del Apéndice de Terminología? "
        Me.Control_informacion_P19_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P19_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P19_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P19_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P19_01.Name = "Control_informacion_P19_01"
        Me.Control_informacion_P19_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P19_01.TabIndex = 99
        Me.Panel_DB_HS2_04B.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_04B.Controls.Add(Me.Label74)
        Me.Panel_DB_HS2_04B.Controls.Add(Me.Groupb47)
        Me.Panel_DB_HS2_04B.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_04B.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_04B.Name = "Panel_DB_HS2_04B"
        Me.Panel_DB_HS2_04B.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_04B.TabIndex = 516
        Me.Label74.BackColor = System.Drawing.Color.White
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(5, 8)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(807, 40)
        Me.Label74.TabIndex = 128
        Me.Label74.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residuos" & _
            ""
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb47.BackColor = System.Drawing.Color.White
        Me.Groupb47.BorderColor = System.Drawing.Color.Black
        Me.Groupb47.Controls.Add(Me.TPanel_P04B_01)
        Me.Groupb47.Controls.Add(Me.Groupb52)
        Me.Groupb47.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb47.Location = New System.Drawing.Point(4, 60)
        Me.Groupb47.Name = "Groupb47"
        Me.Groupb47.Size = New System.Drawing.Size(809, 456)
        Me.Groupb47.TabIndex = 139
        Me.Groupb47.TabStop = False
        Me.Groupb47.Text = "Almacén de contenedores de edificio y espacio de reserva  (artículo 2.1)"
        Me.TPanel_P04B_01.Alto_fijo = 181
        Me.TPanel_P04B_01.Ancho_fijo = 794
        Me.TPanel_P04B_01.Controls.Add(Me.Ctrl_Espazos_de_reserva)
        Me.TPanel_P04B_01.DATO10 = Nothing
        Me.TPanel_P04B_01.DATO11 = Nothing
        Me.TPanel_P04B_01.DATO11a = Nothing
        Me.TPanel_P04B_01.DATO12 = Nothing
        Me.TPanel_P04B_01.DATO3 = Nothing
        Me.TPanel_P04B_01.DATO8 = Nothing
        Me.TPanel_P04B_01.DATO9 = Nothing
        Me.TPanel_P04B_01.Location = New System.Drawing.Point(8, 112)
        Me.TPanel_P04B_01.Name = "TPanel_P04B_01"
        Me.TPanel_P04B_01.Size = New System.Drawing.Size(794, 181)
        Me.TPanel_P04B_01.TabIndex = 168
        Me.TPanel_P04B_01.Visible = False
        Me.Ctrl_Espazos_de_reserva.BackColor = System.Drawing.Color.White
        Me.Ctrl_Espazos_de_reserva.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_Espazos_de_reserva.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Ctrl_Espazos_de_reserva.Location = New System.Drawing.Point(0, 0)
        Me.Ctrl_Espazos_de_reserva.Modificado = True
        Me.Ctrl_Espazos_de_reserva.Name = "Ctrl_Espazos_de_reserva"
        Me.Ctrl_Espazos_de_reserva.Ocupacion = 0.0R
        Me.Ctrl_Espazos_de_reserva.Size = New System.Drawing.Size(795, 182)
        Me.Ctrl_Espazos_de_reserva.TabIndex = 0
        Me.Ctrl_Espazos_de_reserva.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Residencial_público
        Me.Groupb52.BackColor = System.Drawing.Color.White
        Me.Groupb52.BorderColor = System.Drawing.Color.Black
        Me.Groupb52.Controls.Add(Me.Control_informacion_P04B_01)
        Me.Groupb52.Controls.Add(Me.Radio_P04B_01_Si)
        Me.Groupb52.Controls.Add(Me.Radio_P04B_01_No)
        Me.Groupb52.Controls.Add(Me.Label79)
        Me.Groupb52.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb52.Location = New System.Drawing.Point(7, 20)
        Me.Groupb52.Name = "Groupb52"
        Me.Groupb52.Size = New System.Drawing.Size(795, 86)
        Me.Groupb52.TabIndex = 166
        Me.Groupb52.TabStop = False
        Me.Groupb52.Text = Nothing
        Me.Control_informacion_P04B_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P04B_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P04B_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P04B_01.Location = New System.Drawing.Point(764, 12)
        Me.Control_informacion_P04B_01.Name = "Control_informacion_P04B_01"
        Me.Control_informacion_P04B_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P04B_01.TabIndex = 176
        Me.Radio_P04B_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04B_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04B_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04B_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P04B_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P04B_01_Si.Name = "Radio_P04B_01_Si"
        Me.Radio_P04B_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P04B_01_Si.TabIndex = 0
        Me.Radio_P04B_01_Si.Tag = "1"
        Me.Radio_P04B_01_Si.Text = "Si"
        Me.Radio_P04B_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04B_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04B_01_No.Checked = True
        Me.Radio_P04B_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04B_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P04B_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P04B_01_No.Name = "Radio_P04B_01_No"
        Me.Radio_P04B_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P04B_01_No.TabIndex = 1
        Me.Radio_P04B_01_No.TabStop = True
        Me.Radio_P04B_01_No.Tag = "2"
        Me.Radio_P04B_01_No.Text = "No"
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(8, 12)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(638, 30)
        Me.Label79.TabIndex = 73
        Me.Label79.Text = "¿Se dispondrá un espacio de reserva?"
        Me.TransPanel6.Alto_fijo = 181
        Me.TransPanel6.Ancho_fijo = 788
        Me.TransPanel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel6.DATO10 = Nothing
        Me.TransPanel6.DATO11 = Nothing
        Me.TransPanel6.DATO11a = Nothing
        Me.TransPanel6.DATO12 = Nothing
        Me.TransPanel6.DATO3 = Nothing
        Me.TransPanel6.DATO8 = Nothing
        Me.TransPanel6.DATO9 = Nothing
        Me.TransPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TransPanel6.Name = "TransPanel6"
        Me.TransPanel6.Size = New System.Drawing.Size(788, 181)
        Me.TransPanel6.TabIndex = 103
        Me.Panel_DB_HS2_15.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_15.Controls.Add(Me.Label75)
        Me.Panel_DB_HS2_15.Controls.Add(Me.Groupb48)
        Me.Panel_DB_HS2_15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_15.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_15.Name = "Panel_DB_HS2_15"
        Me.Panel_DB_HS2_15.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_15.TabIndex = 517
        Me.Label75.BackColor = System.Drawing.Color.White
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(5, 8)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(807, 40)
        Me.Label75.TabIndex = 128
        Me.Label75.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residuos" & _
            ""
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb48.BackColor = System.Drawing.Color.White
        Me.Groupb48.BorderColor = System.Drawing.Color.Black
        Me.Groupb48.Controls.Add(Me.Groupb49)
        Me.Groupb48.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb48.Location = New System.Drawing.Point(4, 60)
        Me.Groupb48.Name = "Groupb48"
        Me.Groupb48.Size = New System.Drawing.Size(809, 456)
        Me.Groupb48.TabIndex = 139
        Me.Groupb48.TabStop = False
        Me.Groupb48.Text = "Espacios de almacenamiento inmediato en las viviendas (artículo 2.3)"
        Me.Groupb49.BackColor = System.Drawing.Color.White
        Me.Groupb49.BorderColor = System.Drawing.Color.Black
        Me.Groupb49.Controls.Add(Me.Ctrl_Capacidade_almacenamento)
        Me.Groupb49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb49.Location = New System.Drawing.Point(4, 22)
        Me.Groupb49.Name = "Groupb49"
        Me.Groupb49.Size = New System.Drawing.Size(801, 430)
        Me.Groupb49.TabIndex = 168
        Me.Groupb49.TabStop = False
        Me.Groupb49.Text = "Capacidad de almacenamiento (artículo 2.3.3)"
        Me.Ctrl_Capacidade_almacenamento.BackColor = System.Drawing.Color.White
        Me.Ctrl_Capacidade_almacenamento.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_Capacidade_almacenamento.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Ctrl_Capacidade_almacenamento.Location = New System.Drawing.Point(4, 28)
        Me.Ctrl_Capacidade_almacenamento.Modificado = True
        Me.Ctrl_Capacidade_almacenamento.Name = "Ctrl_Capacidade_almacenamento"
        Me.Ctrl_Capacidade_almacenamento.Ocupacion = 0.0R
        Me.Ctrl_Capacidade_almacenamento.Size = New System.Drawing.Size(792, 244)
        Me.Ctrl_Capacidade_almacenamento.TabIndex = 0
        Me.Ctrl_Capacidade_almacenamento.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Residencial_público
        Me.Lbl_info_sig_ant.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lbl_info_sig_ant.Location = New System.Drawing.Point(14, 614)
        Me.Lbl_info_sig_ant.Name = "Lbl_info_sig_ant"
        Me.Lbl_info_sig_ant.Size = New System.Drawing.Size(368, 16)
        Me.Lbl_info_sig_ant.TabIndex = 518
        Me.Lbl_info_sig_ant.Text = "Pulse ""Siguiente"" para pasar a la sección 2 del DB-HS"
        Me.Lbl_info_sig_ant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_info_sig_ant.Visible = False
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Lbl_info_sig_ant)
        Me.Controls.Add(Me.Panel_DB_HS2_05)
        Me.Controls.Add(Me.Panel_DB_HS2_04B)
        Me.Controls.Add(Me.Panel_DB_HS2_04)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.Lbl_pecha_DB_SU)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Panel_DB_HS2_07)
        Me.Controls.Add(Me.Panel_DB_HS2_08)
        Me.Controls.Add(Me.Panel_DB_HS2_09)
        Me.Controls.Add(Me.Panel_DB_HS2_10)
        Me.Controls.Add(Me.Panel_DB_HS2_16)
        Me.Controls.Add(Me.Panel_DB_HS2_19)
        Me.Controls.Add(Me.Pnl_08_invisible)
        Me.Controls.Add(Me.Panel_DB_HS2_00_indice)
        Me.Controls.Add(Me.Panel_DB_HS2_17)
        Me.Controls.Add(Me.Panel_DB_HS2_18)
        Me.Controls.Add(Me.Panel_DB_HS2_11)
        Me.Controls.Add(Me.Panel_DB_HS2_15)
        Me.Controls.Add(Me.Panel_DB_HS2_13)
        Me.Controls.Add(Me.Panel_DB_HS2_14)
        Me.Controls.Add(Me.Panel_DB_HS2_03)
        Me.Controls.Add(Me.Panel_DB_HS2_02)
        Me.Controls.Add(Me.Panel_DB_HS2_01)
        Me.Controls.Add(Me.Panel_DB_HS2_06)
        Me.Controls.Add(Me.Panel_DB_HS2_12)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 101
        Me.Location = New System.Drawing.Point(100, 186)
        Me.MaximizeBox = False
        Me.Name = "Form_Codigo_Tecnico_DB_HS_S2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Tag = "1"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Groupb158.ResumeLayout(False)
        Me.Panel_DB_HS2_04.ResumeLayout(False)
        Me.Groupb_P83_01.ResumeLayout(False)
        Me.Panel_DB_HS2_03.ResumeLayout(False)
        Me.Groupb_P79_01.ResumeLayout(False)
        Me.TPanel_P03_01.ResumeLayout(False)
        Me.Groupb_P79_01_01_01.ResumeLayout(False)
        Me.Groupb_P79_01_01.ResumeLayout(False)
        Me.Panel_DB_HS2_07.ResumeLayout(False)
        Me.Groupb_P86_01.ResumeLayout(False)
        Me.Groupb_P86_02.ResumeLayout(False)
        Me.TPanel_P07_03.ResumeLayout(False)
        Me.Groupb_P86_01_02_01.ResumeLayout(False)
        Me.TPanel_P86_02_01.ResumeLayout(False)
        Me.Groupb_P86_02_02_01_01.ResumeLayout(False)
        Me.TPanel_P86_02.ResumeLayout(False)
        Me.Groupb_P86_02_02_01.ResumeLayout(False)
        Me.TPanel_P86_01.ResumeLayout(False)
        Me.Groupb_P86_01_02.ResumeLayout(False)
        Me.Panel_DB_HS2_06.ResumeLayout(False)
        Me.Groupb_P82_01.ResumeLayout(False)
        Me.Groupb_P82_01_022.ResumeLayout(False)
        Me.TPanel_P82_04.ResumeLayout(False)
        Me.Groupb_P82_01_02_02.ResumeLayout(False)
        Me.TPanel_P82_03.ResumeLayout(False)
        Me.Groupb_P82_01_02_01.ResumeLayout(False)
        Me.Groupb_P82_02.ResumeLayout(False)
        Me.TPanel_P82_02.ResumeLayout(False)
        Me.Groupb_P82_02_02_01.ResumeLayout(False)
        Me.TPanel_P82_01.ResumeLayout(False)
        Me.Groupb_P82_01_02.ResumeLayout(False)
        Me.Panel_DB_HS2_05.ResumeLayout(False)
        Me.Groupb_P81_01.ResumeLayout(False)
        Me.Groupb_P81_01_01.ResumeLayout(False)
        Me.Panel_DB_HS2_01.ResumeLayout(False)
        Me.Groupb_P78_01.ResumeLayout(False)
        Me.Groupb_P78_01_01.ResumeLayout(False)
        Me.Panel_DB_HS2_00_indice.ResumeLayout(False)
        Me.Panel_indice_P77.ResumeLayout(False)
        Me.Panel_DB_HS2_02.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.TPanel_P01_01_01.ResumeLayout(False)
        Me.Pnl_08_invisible.ResumeLayout(False)
        Me.Panel_DB_HS2_08.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.TPanel_P08_01_01.ResumeLayout(False)
        Me.Groupb4.ResumeLayout(False)
        Me.TPanel_P08_01.ResumeLayout(False)
        Me.Groupb5.ResumeLayout(False)
        Me.TPanel_P08_01_02.ResumeLayout(False)
        Me.Groupb6.ResumeLayout(False)
        Me.Panel_DB_HS2_09.ResumeLayout(False)
        Me.Groupb7.ResumeLayout(False)
        Me.Groupb8.ResumeLayout(False)
        Me.TPanel_P09_01.ResumeLayout(False)
        Me.Groupb9.ResumeLayout(False)
        Me.Panel_DB_HS2_10.ResumeLayout(False)
        Me.Groupb3.ResumeLayout(False)
        Me.Groupb13.ResumeLayout(False)
        Me.TPanel_P10_03.ResumeLayout(False)
        Me.TPanel_P10_02_02.ResumeLayout(False)
        Me.Groupb14.ResumeLayout(False)
        Me.TPanel_P10_02_01.ResumeLayout(False)
        Me.Groupb15.ResumeLayout(False)
        Me.TPanel_P10_02.ResumeLayout(False)
        Me.Groupb16.ResumeLayout(False)
        Me.TPanel_P10_01.ResumeLayout(False)
        Me.Groupb17.ResumeLayout(False)
        Me.Panel_DB_HS2_11.ResumeLayout(False)
        Me.Groupb10.ResumeLayout(False)
        Me.Groupb11.ResumeLayout(False)
        Me.TPanel_P11_06.ResumeLayout(False)
        Me.Groupb21.ResumeLayout(False)
        Me.TPanel_P11_05.ResumeLayout(False)
        Me.Groupb22.ResumeLayout(False)
        Me.TPanel_P11_02.ResumeLayout(False)
        Me.Groupb19.ResumeLayout(False)
        Me.TPanel_P11_04.ResumeLayout(False)
        Me.Groupb12.ResumeLayout(False)
        Me.TPanel_P11_01.ResumeLayout(False)
        Me.Groupb18.ResumeLayout(False)
        Me.TPanel_P11_03.ResumeLayout(False)
        Me.Groupb20.ResumeLayout(False)
        Me.Panel_DB_HS2_12.ResumeLayout(False)
        Me.Groupb23.ResumeLayout(False)
        Me.Groupb24.ResumeLayout(False)
        Me.TPanel_P12_01.ResumeLayout(False)
        Me.Groupb251.ResumeLayout(False)
        Me.TPanel_P12_01_02.ResumeLayout(False)
        Me.Groupb263.ResumeLayout(False)
        Me.TPanel_P12_01_01.ResumeLayout(False)
        Me.Groupb253.ResumeLayout(False)
        Me.TPanel_P12_02.ResumeLayout(False)
        Me.Groupb30.ResumeLayout(False)
        Me.Panel_DB_HS2_13.ResumeLayout(False)
        Me.Groupb25.ResumeLayout(False)
        Me.Groupb26.ResumeLayout(False)
        Me.TPanel_P13_02.ResumeLayout(False)
        Me.Groupb27.ResumeLayout(False)
        Me.TPanel_P13_01.ResumeLayout(False)
        Me.Groupb31.ResumeLayout(False)
        Me.Panel_DB_HS2_14.ResumeLayout(False)
        Me.Groupb28.ResumeLayout(False)
        Me.TPanel_P14_02.ResumeLayout(False)
        Me.Groupb33.ResumeLayout(False)
        Me.Groupb29.ResumeLayout(False)
        Me.TPanel_P14_01.ResumeLayout(False)
        Me.Groupb375.ResumeLayout(False)
        Me.TPanel_P14_01_02.ResumeLayout(False)
        Me.Groupb32.ResumeLayout(False)
        Me.TPanel_P14_01_01.ResumeLayout(False)
        Me.Groupb376.ResumeLayout(False)
        Me.Panel_DB_HS2_16.ResumeLayout(False)
        Me.Groupb34.ResumeLayout(False)
        Me.Groupb39.ResumeLayout(False)
        Me.Groupb35.ResumeLayout(False)
        Me.Panel_DB_HS2_17.ResumeLayout(False)
        Me.Groupb36.ResumeLayout(False)
        Me.TPanel_P17_04.ResumeLayout(False)
        Me.TPanel_P17_01.ResumeLayout(False)
        Me.Groupb40.ResumeLayout(False)
        Me.TransPanel3.ResumeLayout(False)
        Me.Groupb38.ResumeLayout(False)
        Me.TransPanel4.ResumeLayout(False)
        Me.Groupb41.ResumeLayout(False)
        Me.Panel_DB_HS2_18.ResumeLayout(False)
        Me.Groupb37.ResumeLayout(False)
        Me.TPanel_P18_04.ResumeLayout(False)
        Me.TPanel_P18_02.ResumeLayout(False)
        Me.Groupb43.ResumeLayout(False)
        Me.TPanel_P18_01.ResumeLayout(False)
        Me.Groupb42.ResumeLayout(False)
        Me.TPanel_P18_03.ResumeLayout(False)
        Me.Groupb44.ResumeLayout(False)
        Me.Panel_DB_HS2_19.ResumeLayout(False)
        Me.Groupb45.ResumeLayout(False)
        Me.Groupb46.ResumeLayout(False)
        Me.Panel_DB_HS2_04B.ResumeLayout(False)
        Me.Groupb47.ResumeLayout(False)
        Me.TPanel_P04B_01.ResumeLayout(False)
        Me.Groupb52.ResumeLayout(False)
        Me.Panel_DB_HS2_15.ResumeLayout(False)
        Me.Groupb48.ResumeLayout(False)
        Me.Groupb49.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
