Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Radio_P01_01_Si
        '
        Me.Radio_P01_01_Si.TabIndex = 0
        Me.Radio_P01_01_Si.Tag = "1"
        Me.Radio_P01_01_Si.Text = "Si"
        '
        'Control_informacion_P01_01
        '
        Me.Control_informacion_P01_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_informacion_P01_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P01_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P01_01.Location = New System.Drawing.Point(763, 12)
        Me.Control_informacion_P01_01.Name = "Control_informacion_P01_01"
        Me.Control_informacion_P01_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P01_01.TabIndex = 47
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(150, 592)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 503
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "&Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_anterior.Location = New System.Drawing.Point(14, 592)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 502
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "&Anterior"
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 2
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 501
        '
        'Panel_DB_HS4_00_indice
        '
        Me.Panel_DB_HS4_00_indice.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_00_indice.Controls.Add(Me.Lbl_P77_05)
        Me.Panel_DB_HS4_00_indice.Controls.Add(Me.Lbl_P77_04)
        Me.Panel_DB_HS4_00_indice.Controls.Add(Me.Lbl_P77_03)
        Me.Panel_DB_HS4_00_indice.Controls.Add(Me.Lbl_P77_02)
        Me.Panel_DB_HS4_00_indice.Controls.Add(Me.Lbl_P77_01)
        Me.Panel_DB_HS4_00_indice.Controls.Add(Me.Panel_indice_P77)
        Me.Panel_DB_HS4_00_indice.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_00_indice.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_00_indice.Name = "Panel_DB_HS4_00_indice"
        Me.Panel_DB_HS4_00_indice.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_00_indice.TabIndex = 504
        '
        'Lbl_P77_05
        '
        Me.Lbl_P77_05.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lbl_P77_05.Location = New System.Drawing.Point(676, 116)
        Me.Lbl_P77_05.Name = "Lbl_P77_05"
        Me.Lbl_P77_05.Size = New System.Drawing.Size(20, 32)
        Me.Lbl_P77_05.TabIndex = 131
        '
        'Lbl_P77_04
        '
        Me.Lbl_P77_04.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lbl_P77_04.Location = New System.Drawing.Point(110, 112)
        Me.Lbl_P77_04.Name = "Lbl_P77_04"
        Me.Lbl_P77_04.Size = New System.Drawing.Size(20, 40)
        Me.Lbl_P77_04.TabIndex = 130
        '
        'Lbl_P77_03
        '
        Me.Lbl_P77_03.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P77_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_03.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_03.Location = New System.Drawing.Point(128, 116)
        Me.Lbl_P77_03.Name = "Lbl_P77_03"
        Me.Lbl_P77_03.Size = New System.Drawing.Size(552, 32)
        Me.Lbl_P77_03.TabIndex = 126
        Me.Lbl_P77_03.Text = "Salubridad"
        '
        'Lbl_P77_02
        '
        Me.Lbl_P77_02.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_02.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_02.Location = New System.Drawing.Point(524, 60)
        Me.Lbl_P77_02.Name = "Lbl_P77_02"
        Me.Lbl_P77_02.Size = New System.Drawing.Size(168, 56)
        Me.Lbl_P77_02.TabIndex = 129
        Me.Lbl_P77_02.Text = "HS"
        Me.Lbl_P77_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_P77_01
        '
        Me.Lbl_P77_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P77_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_01.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_01.Location = New System.Drawing.Point(120, 64)
        Me.Lbl_P77_01.Name = "Lbl_P77_01"
        Me.Lbl_P77_01.Size = New System.Drawing.Size(428, 56)
        Me.Lbl_P77_01.TabIndex = 128
        Me.Lbl_P77_01.Text = "Documento Básico "
        Me.Lbl_P77_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_indice_P77
        '
        Me.Panel_indice_P77.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_P77_11)
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_P77_10)
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_P77_09)
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_P77_08)
        Me.Panel_indice_P77.Controls.Add(Me.Lbl_P77_07)
        Me.Panel_indice_P77.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_indice_P77.Location = New System.Drawing.Point(128, 144)
        Me.Panel_indice_P77.Name = "Panel_indice_P77"
        Me.Panel_indice_P77.Size = New System.Drawing.Size(552, 345)
        Me.Panel_indice_P77.TabIndex = 127
        '
        'Lbl_P77_11
        '
        Me.Lbl_P77_11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_11.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_11.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_P77_11.Location = New System.Drawing.Point(4, 136)
        Me.Lbl_P77_11.Name = "Lbl_P77_11"
        Me.Lbl_P77_11.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_P77_11.TabIndex = 4
        Me.Lbl_P77_11.Text = "HS 5 Evacuación de aguas"
        '
        'Lbl_P77_10
        '
        Me.Lbl_P77_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_10.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_10.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P77_10.Location = New System.Drawing.Point(4, 106)
        Me.Lbl_P77_10.Name = "Lbl_P77_10"
        Me.Lbl_P77_10.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_P77_10.TabIndex = 3
        Me.Lbl_P77_10.Text = "HS 4 Suministro de agua"
        '
        'Lbl_P77_09
        '
        Me.Lbl_P77_09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_09.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_09.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_P77_09.Location = New System.Drawing.Point(4, 76)
        Me.Lbl_P77_09.Name = "Lbl_P77_09"
        Me.Lbl_P77_09.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_P77_09.TabIndex = 2
        Me.Lbl_P77_09.Text = "HS 3 Calidad del aire interior"
        '
        'Lbl_P77_08
        '
        Me.Lbl_P77_08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_08.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_08.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_P77_08.Location = New System.Drawing.Point(4, 46)
        Me.Lbl_P77_08.Name = "Lbl_P77_08"
        Me.Lbl_P77_08.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_P77_08.TabIndex = 1
        Me.Lbl_P77_08.Text = "HS 2 Recogida y evacuación de residuos"
        '
        'Lbl_P77_07
        '
        Me.Lbl_P77_07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P77_07.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P77_07.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_P77_07.Location = New System.Drawing.Point(4, 16)
        Me.Lbl_P77_07.Name = "Lbl_P77_07"
        Me.Lbl_P77_07.Size = New System.Drawing.Size(540, 30)
        Me.Lbl_P77_07.TabIndex = 0
        Me.Lbl_P77_07.Text = "HS 1 Protección frente a la humedad"
        '
        'Panel_DB_HS4_02
        '
        Me.Panel_DB_HS4_02.Controls.Add(Me.Lbl_P2_titulo)
        Me.Panel_DB_HS4_02.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel_DB_HS4_02.Controls.Add(Me.TPanel_P01_01_01)
        Me.Panel_DB_HS4_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel_DB_HS4_02.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_02.Name = "Panel_DB_HS4_02"
        Me.Panel_DB_HS4_02.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_02.TabIndex = 506
        '
        'Lbl_P2_titulo
        '
        Me.Lbl_P2_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P2_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P2_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P2_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P2_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P2_titulo.Name = "Lbl_P2_titulo"
        Me.Lbl_P2_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P2_titulo.TabIndex = 320
        Me.Lbl_P2_titulo.Text = "Sección HS 4 Suministro de agua"
        Me.Lbl_P2_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Lbl_P2_01)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 56)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 318
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        '
        'Lbl_P2_01
        '
        Me.Lbl_P2_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P2_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P2_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P2_01.Name = "Lbl_P2_01"
        Me.Lbl_P2_01.Size = New System.Drawing.Size(676, 16)
        Me.Lbl_P2_01.TabIndex = 0
        Me.Lbl_P2_01.Text = "¿De que manera desea describir y justificar la Sección HS 4 ""Suministro de agua""" & _
            " del DB-HS?"
        '
        'Radio_01_asistencia
        '
        Me.Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_asistencia.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_asistencia.ForeColor = System.Drawing.Color.Black
        Me.Radio_01_asistencia.Location = New System.Drawing.Point(16, 32)
        Me.Radio_01_asistencia.Name = "Radio_01_asistencia"
        Me.Radio_01_asistencia.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_asistencia.TabIndex = 3
        Me.Radio_01_asistencia.Tag = "1"
        Me.Radio_01_asistencia.Text = "Mediante asistencia del programa"
        '
        'Radio_01_texto
        '
        Me.Radio_01_texto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_texto.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_texto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_texto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_texto.Location = New System.Drawing.Point(16, 52)
        Me.Radio_01_texto.Name = "Radio_01_texto"
        Me.Radio_01_texto.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_texto.TabIndex = 2
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'TPanel_P01_01_01
        '
        Me.TPanel_P01_01_01.Alto_fijo = 374
        Me.TPanel_P01_01_01.Ancho_fijo = 725
        Me.TPanel_P01_01_01.Controls.Add(Me.TextControl_011)
        Me.TPanel_P01_01_01.DATO10 = Nothing
        Me.TPanel_P01_01_01.DATO11 = Nothing
        Me.TPanel_P01_01_01.DATO11a = Nothing
        Me.TPanel_P01_01_01.DATO12 = Nothing
        Me.TPanel_P01_01_01.DATO3 = Nothing
        Me.TPanel_P01_01_01.DATO8 = Nothing
        Me.TPanel_P01_01_01.DATO9 = Nothing
        Me.TPanel_P01_01_01.Location = New System.Drawing.Point(45, 140)
        Me.TPanel_P01_01_01.Name = "TPanel_P01_01_01"
        Me.TPanel_P01_01_01.Size = New System.Drawing.Size(725, 374)
        Me.TPanel_P01_01_01.TabIndex = 319
        Me.TPanel_P01_01_01.Visible = False
        '
        'TextControl_011
        '
        Me.TextControl_011.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 374)
        Me.TextControl_011.TabIndex = 11
        '
        'Panel_DB_HS4_03
        '
        Me.Panel_DB_HS4_03.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_03.Controls.Add(Me.Groupb_P03_01)
        Me.Panel_DB_HS4_03.Controls.Add(Me.Lbl_P03_titulo)
        Me.Panel_DB_HS4_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_03.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_03.Name = "Panel_DB_HS4_03"
        Me.Panel_DB_HS4_03.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_03.TabIndex = 507
        '
        'Groupb_P03_01
        '
        Me.Groupb_P03_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P03_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P03_01.Controls.Add(Me.Groupb_P03_02)
        Me.Groupb_P03_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P03_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P03_01.Name = "Groupb_P03_01"
        Me.Groupb_P03_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P03_01.TabIndex = 139
        Me.Groupb_P03_01.TabStop = False
        Me.Groupb_P03_01.Text = "Propiedades de la instalación (artículo 2.1)"
        '
        'Groupb_P03_02
        '
        Me.Groupb_P03_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P03_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P03_02.Controls.Add(Me.Groupb_P82_01_02)
        Me.Groupb_P03_02.Controls.Add(Me.Groupb_P82_02_02_01)
        Me.Groupb_P03_02.Controls.Add(Me.Groupb1)
        Me.Groupb_P03_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P03_02.Location = New System.Drawing.Point(4, 22)
        Me.Groupb_P03_02.Name = "Groupb_P03_02"
        Me.Groupb_P03_02.Size = New System.Drawing.Size(801, 430)
        Me.Groupb_P03_02.TabIndex = 167
        Me.Groupb_P03_02.TabStop = False
        Me.Groupb_P03_02.Text = "Calidad del agua (artículo 2.1.1)"
        '
        'Groupb_P82_01_02
        '
        Me.Groupb_P82_01_02.BackColor = System.Drawing.Color.White
        Me.Groupb_P82_01_02.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P82_01_02.Controls.Add(Me.Radio_P03_01_Si)
        Me.Groupb_P82_01_02.Controls.Add(Me.Radio_P03_01_No)
        Me.Groupb_P82_01_02.Controls.Add(Me.Control_advertencia_P03_01)
        Me.Groupb_P82_01_02.Controls.Add(Me.Lbl_P03_01)
        Me.Groupb_P82_01_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P82_01_02.Location = New System.Drawing.Point(4, 20)
        Me.Groupb_P82_01_02.Name = "Groupb_P82_01_02"
        Me.Groupb_P82_01_02.Size = New System.Drawing.Size(793, 72)
        Me.Groupb_P82_01_02.TabIndex = 166
        Me.Groupb_P82_01_02.TabStop = False
        Me.Groupb_P82_01_02.Text = Nothing
        '
        'Radio_P03_01_Si
        '
        Me.Radio_P03_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P03_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_Si.Checked = True
        Me.Radio_P03_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P03_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P03_01_Si.Name = "Radio_P03_01_Si"
        Me.Radio_P03_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P03_01_Si.TabIndex = 0
        Me.Radio_P03_01_Si.TabStop = True
        Me.Radio_P03_01_Si.Tag = "1"
        Me.Radio_P03_01_Si.Text = "Si"
        '
        'Radio_P03_01_No
        '
        Me.Radio_P03_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P03_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P03_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P03_01_No.Name = "Radio_P03_01_No"
        Me.Radio_P03_01_No.sAdvertencia = "Control_advertencia_P03_01"
        Me.Radio_P03_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P03_01_No.TabIndex = 1
        Me.Radio_P03_01_No.Tag = "2"
        Me.Radio_P03_01_No.Text = "No"
        '
        'Control_advertencia_P03_01
        '
        Me.Control_advertencia_P03_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P03_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P03_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P03_01.Location = New System.Drawing.Point(764, 44)
        Me.Control_advertencia_P03_01.mensaxe = "ADVERTENCIA: ""Debe cumplir lo establecido""."
        Me.Control_advertencia_P03_01.Name = "Control_advertencia_P03_01"
        Me.Control_advertencia_P03_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P03_01.TabIndex = 74
        Me.Control_advertencia_P03_01.Visible = False
        '
        'Lbl_P03_01
        '
        Me.Lbl_P03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P03_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P03_01.Name = "Lbl_P03_01"
        Me.Lbl_P03_01.Size = New System.Drawing.Size(750, 16)
        Me.Lbl_P03_01.TabIndex = 73
        Me.Lbl_P03_01.Text = "¿El agua de la instalación cumplirá lo establecido en la legislación vigente sobr" & _
            "e el agua para consumo humano? (apartado 2.1.1.1 HS4)"
        '
        'Groupb_P82_02_02_01
        '
        Me.Groupb_P82_02_02_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P82_02_02_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P82_02_02_01.Controls.Add(Me.Control_interrogacion_P03_01)
        Me.Groupb_P82_02_02_01.Controls.Add(Me.Txt_caudal)
        Me.Groupb_P82_02_02_01.Controls.Add(Me.Lbl_P03_02)
        Me.Groupb_P82_02_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P82_02_02_01.Location = New System.Drawing.Point(4, 88)
        Me.Groupb_P82_02_02_01.Name = "Groupb_P82_02_02_01"
        Me.Groupb_P82_02_02_01.Size = New System.Drawing.Size(793, 84)
        Me.Groupb_P82_02_02_01.TabIndex = 166
        Me.Groupb_P82_02_02_01.TabStop = False
        Me.Groupb_P82_02_02_01.Text = Nothing
        '
        'Control_interrogacion_P03_01
        '
        Me.Control_interrogacion_P03_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_interrogacion_P03_01.BackColor = System.Drawing.Color.White
        Me.Control_interrogacion_P03_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_interrogacion_P03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P03_01.Location = New System.Drawing.Point(763, 12)
        Me.Control_interrogacion_P03_01.mensaxe = "Las compañías suministradoras facilitarán los datos de caudal y presión que servi" & _
            "rán de base para el dimensionado de la instalación."
        Me.Control_interrogacion_P03_01.Name = "Control_interrogacion_P03_01"
        Me.Control_interrogacion_P03_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P03_01.TabIndex = 179
        '
        'Txt_caudal
        '
        Me.Txt_caudal.AutoSize = False
        Me.Txt_caudal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_caudal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_caudal.Location = New System.Drawing.Point(314, 44)
        Me.Txt_caudal.Name = "Txt_caudal"
        Me.Txt_caudal.Size = New System.Drawing.Size(166, 20)
        Me.Txt_caudal.TabIndex = 178
        Me.Txt_caudal.Tag = "1"
        Me.Txt_caudal.Text = "0"
        Me.Txt_caudal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_P03_02
        '
        Me.Lbl_P03_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P03_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P03_02.Name = "Lbl_P03_02"
        Me.Lbl_P03_02.Size = New System.Drawing.Size(750, 16)
        Me.Lbl_P03_02.TabIndex = 73
        Me.Lbl_P03_02.Text = "¿Caudal que servirá de base para el dimensionado de la instalación (en dm³/s)?"
        '
        'Groupb1
        '
        Me.Groupb1.BackColor = System.Drawing.Color.White
        Me.Groupb1.BorderColor = System.Drawing.Color.Black
        Me.Groupb1.Controls.Add(Me.Control_interrogacion_P03_02)
        Me.Groupb1.Controls.Add(Me.Txt_presion)
        Me.Groupb1.Controls.Add(Me.Label1)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb1.Location = New System.Drawing.Point(4, 168)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(793, 84)
        Me.Groupb1.TabIndex = 166
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = Nothing
        '
        'Control_interrogacion_P03_02
        '
        Me.Control_interrogacion_P03_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_interrogacion_P03_02.BackColor = System.Drawing.Color.White
        Me.Control_interrogacion_P03_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_interrogacion_P03_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P03_02.Location = New System.Drawing.Point(763, 12)
        Me.Control_interrogacion_P03_02.mensaxe = "Las compañías suministradoras facilitarán los datos de caudal y presión que servi" & _
            "rán de base para el dimensionado de la instalación."
        Me.Control_interrogacion_P03_02.Name = "Control_interrogacion_P03_02"
        Me.Control_interrogacion_P03_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P03_02.TabIndex = 180
        '
        'Txt_presion
        '
        Me.Txt_presion.AutoSize = False
        Me.Txt_presion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_presion.Location = New System.Drawing.Point(314, 44)
        Me.Txt_presion.Name = "Txt_presion"
        Me.Txt_presion.Size = New System.Drawing.Size(166, 20)
        Me.Txt_presion.TabIndex = 178
        Me.Txt_presion.Tag = "1"
        Me.Txt_presion.Text = "0"
        Me.Txt_presion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(750, 16)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "¿Presión que servirá de base para el dimensionado de la instalación (en kPa)?"
        '
        'Lbl_P03_titulo
        '
        Me.Lbl_P03_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P03_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P03_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P03_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P03_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P03_titulo.Name = "Lbl_P03_titulo"
        Me.Lbl_P03_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P03_titulo.TabIndex = 128
        Me.Lbl_P03_titulo.Text = "Caracterización y cuantificación de las exigencias (artículo 2). Sección HS 4 Sum" & _
            "inistro de agua"
        Me.Lbl_P03_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_04
        '
        Me.Panel_DB_HS4_04.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_04.Controls.Add(Me.Lbl_P04_titulo)
        Me.Panel_DB_HS4_04.Controls.Add(Me.Groupb2)
        Me.Panel_DB_HS4_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_04.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_04.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_04.Name = "Panel_DB_HS4_04"
        Me.Panel_DB_HS4_04.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_04.TabIndex = 508
        '
        'Lbl_P04_titulo
        '
        Me.Lbl_P04_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P04_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P04_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P04_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P04_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P04_titulo.Name = "Lbl_P04_titulo"
        Me.Lbl_P04_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P04_titulo.TabIndex = 128
        Me.Lbl_P04_titulo.Text = "Caracterización y cuantificación de las exigencias (artículo 2). Sección HS 4 Sum" & _
            "inistro de agua"
        Me.Lbl_P04_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb2
        '
        Me.Groupb2.BackColor = System.Drawing.Color.White
        Me.Groupb2.BorderColor = System.Drawing.Color.Black
        Me.Groupb2.Controls.Add(Me.Groupb3)
        Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb2.Location = New System.Drawing.Point(4, 60)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(809, 456)
        Me.Groupb2.TabIndex = 139
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = "Propiedades de la instalación (artículo 2.1)"
        '
        'Groupb3
        '
        Me.Groupb3.BackColor = System.Drawing.Color.White
        Me.Groupb3.BorderColor = System.Drawing.Color.Black
        Me.Groupb3.Controls.Add(Me.Groupb4)
        Me.Groupb3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb3.Location = New System.Drawing.Point(4, 22)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(801, 430)
        Me.Groupb3.TabIndex = 167
        Me.Groupb3.TabStop = False
        Me.Groupb3.Text = "Calidad del agua (artículo 2.1.1)"
        '
        'Groupb4
        '
        Me.Groupb4.BackColor = System.Drawing.Color.White
        Me.Groupb4.BorderColor = System.Drawing.Color.Black
        Me.Groupb4.Controls.Add(Me.Lbl_P04_10)
        Me.Groupb4.Controls.Add(Me.Label25)
        Me.Groupb4.Controls.Add(Me.Lbl_P04_09)
        Me.Groupb4.Controls.Add(Me.Label23)
        Me.Groupb4.Controls.Add(Me.Lbl_P04_08)
        Me.Groupb4.Controls.Add(Me.Label21)
        Me.Groupb4.Controls.Add(Me.Lbl_P04_07)
        Me.Groupb4.Controls.Add(Me.Label19)
        Me.Groupb4.Controls.Add(Me.Lbl_P04_06)
        Me.Groupb4.Controls.Add(Me.Label12)
        Me.Groupb4.Controls.Add(Me.Lbl_P04_05)
        Me.Groupb4.Controls.Add(Me.Label6)
        Me.Groupb4.Controls.Add(Me.Lbl_P04_04)
        Me.Groupb4.Controls.Add(Me.Label8)
        Me.Groupb4.Controls.Add(Me.Lbl_P04_02)
        Me.Groupb4.Controls.Add(Me.Label10)
        Me.Groupb4.Controls.Add(Me.Radio_P04_01_Si)
        Me.Groupb4.Controls.Add(Me.Radio_P04_01_No)
        Me.Groupb4.Controls.Add(Me.Control_advertencia_P04_01)
        Me.Groupb4.Controls.Add(Me.Lbl_P04_01)
        Me.Groupb4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb4.Location = New System.Drawing.Point(4, 20)
        Me.Groupb4.Name = "Groupb4"
        Me.Groupb4.Size = New System.Drawing.Size(793, 274)
        Me.Groupb4.TabIndex = 166
        Me.Groupb4.TabStop = False
        Me.Groupb4.Text = Nothing
        '
        'Lbl_P04_10
        '
        Me.Lbl_P04_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P04_10.Location = New System.Drawing.Point(40, 200)
        Me.Lbl_P04_10.Name = "Lbl_P04_10"
        Me.Lbl_P04_10.Size = New System.Drawing.Size(722, 30)
        Me.Lbl_P04_10.TabIndex = 115
        Me.Lbl_P04_10.Text = "su envejecimiento, fatiga, durabilidad y las restantes características mecánicas, " & _
            "físicas o químicas, no deben disminuir la vida útil prevista de la instalación."
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(24, 200)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 16)
        Me.Label25.TabIndex = 114
        Me.Label25.Text = "h)"
        '
        'Lbl_P04_09
        '
        Me.Lbl_P04_09.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P04_09.Location = New System.Drawing.Point(40, 168)
        Me.Lbl_P04_09.Name = "Lbl_P04_09"
        Me.Lbl_P04_09.Size = New System.Drawing.Size(722, 30)
        Me.Lbl_P04_09.TabIndex = 113
        Me.Lbl_P04_09.Text = "deben ser compatibles con el agua suministrada y no deben favorecer la migración " & _
            "de sustancias de los materiales en cantidades que sean un riesgo para la salubri" & _
            "dad y limpieza del agua de consumo humano;"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(24, 168)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 16)
        Me.Label23.TabIndex = 112
        Me.Label23.Text = "g)"
        '
        'Lbl_P04_08
        '
        Me.Lbl_P04_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P04_08.Location = New System.Drawing.Point(40, 150)
        Me.Lbl_P04_08.Name = "Lbl_P04_08"
        Me.Lbl_P04_08.Size = New System.Drawing.Size(722, 16)
        Me.Lbl_P04_08.TabIndex = 111
        Me.Lbl_P04_08.Text = "deben ser resistentes a temperaturas de hasta 40ºC, y a las temperaturas exterior" & _
            "es de su entorno inmediato;"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(24, 150)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 16)
        Me.Label21.TabIndex = 110
        Me.Label21.Text = "f)"
        '
        'Lbl_P04_07
        '
        Me.Lbl_P04_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P04_07.Location = New System.Drawing.Point(40, 132)
        Me.Lbl_P04_07.Name = "Lbl_P04_07"
        Me.Lbl_P04_07.Size = New System.Drawing.Size(722, 16)
        Me.Lbl_P04_07.TabIndex = 109
        Me.Lbl_P04_07.Text = "no deben presentar incompatibilidad electroquímica entre sí;"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(24, 132)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 16)
        Me.Label19.TabIndex = 108
        Me.Label19.Text = "e)"
        '
        'Lbl_P04_06
        '
        Me.Lbl_P04_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P04_06.Location = New System.Drawing.Point(40, 114)
        Me.Lbl_P04_06.Name = "Lbl_P04_06"
        Me.Lbl_P04_06.Size = New System.Drawing.Size(722, 16)
        Me.Lbl_P04_06.TabIndex = 107
        Me.Lbl_P04_06.Text = "deben ser capaces de funcionar eficazmente en las condiciones de servicio previst" & _
            "as;"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(24, 114)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 16)
        Me.Label12.TabIndex = 106
        Me.Label12.Text = "d)"
        '
        'Lbl_P04_05
        '
        Me.Lbl_P04_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P04_05.Location = New System.Drawing.Point(40, 96)
        Me.Lbl_P04_05.Name = "Lbl_P04_05"
        Me.Lbl_P04_05.Size = New System.Drawing.Size(722, 16)
        Me.Lbl_P04_05.TabIndex = 105
        Me.Lbl_P04_05.Text = "deben ser resistentes a la corrosión interior;"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
