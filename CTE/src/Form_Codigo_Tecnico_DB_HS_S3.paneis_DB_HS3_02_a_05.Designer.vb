Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))
    '
    'Label_P78_02
    '
    Me.Label_P78_02.Text = "¿Es de aplicación la sección HS 3 (""Calidad del aire interior"")? (Ver i" & _
        "nformación)"
    '
    'Radio_P01_01_No
    '
    Me.Radio_P01_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P01_01_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P01_01_No.Checked = True
    Me.Radio_P01_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P01_01_No.Location = New System.Drawing.Point(8, 72)
    Me.Radio_P01_01_No.Name = "Radio_P01_01_No"
    Me.Radio_P01_01_No.Size = New System.Drawing.Size(288, 17)
    Me.Radio_P01_01_No.TabIndex = 1
    Me.Radio_P01_01_No.TabStop = True
    Me.Radio_P01_01_No.Tag = "2"
    Me.Radio_P01_01_No.Text = "No"
    '
    'Radio_P01_01_Si
    '
    Me.Radio_P01_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P01_01_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P01_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P01_01_Si.Location = New System.Drawing.Point(8, 56)
    Me.Radio_P01_01_Si.Name = "Radio_P01_01_Si"
    Me.Radio_P01_01_Si.Size = New System.Drawing.Size(288, 17)
    Me.Radio_P01_01_Si.TabIndex = 0
    Me.Radio_P01_01_Si.Tag = "1"
    Me.Radio_P01_01_Si.Text = "Si"
    '
    'Control_informacion_P01_01
    '
    Me.Control_informacion_P01_01.BackColor = System.Drawing.Color.White
    Me.Control_informacion_P01_01.CorDeFondo = System.Drawing.Color.White
    Me.Control_informacion_P01_01.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_informacion_P01_01.Location = New System.Drawing.Point(350, 12)
    Me.Control_informacion_P01_01.Name = "Control_informacion_P01_01"
    Me.Control_informacion_P01_01.Size = New System.Drawing.Size(26, 26)
    Me.Control_informacion_P01_01.TabIndex = 47
    '
    'Lkl_seguinte
    '
    Me.Lkl_seguinte.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Lkl_seguinte.Cursor = System.Windows.Forms.Cursors.Default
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
    Me.Lkl_anterior.Cursor = System.Windows.Forms.Cursors.Default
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
    'Panel_DB_HS3_00_indice
    '
    Me.Panel_DB_HS3_00_indice.BackColor = System.Drawing.Color.White
    Me.Panel_DB_HS3_00_indice.Controls.Add(Me.Lbl_P77_05)
    Me.Panel_DB_HS3_00_indice.Controls.Add(Me.Lbl_P77_04)
    Me.Panel_DB_HS3_00_indice.Controls.Add(Me.Lbl_P77_03)
    Me.Panel_DB_HS3_00_indice.Controls.Add(Me.Lbl_P77_02)
    Me.Panel_DB_HS3_00_indice.Controls.Add(Me.Lbl_P77_01)
    Me.Panel_DB_HS3_00_indice.Controls.Add(Me.Panel_indice_P77)
    Me.Panel_DB_HS3_00_indice.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.Panel_DB_HS3_00_indice.Location = New System.Drawing.Point(8, 32)
    Me.Panel_DB_HS3_00_indice.Name = "Panel_DB_HS3_00_indice"
    Me.Panel_DB_HS3_00_indice.Size = New System.Drawing.Size(817, 520)
    Me.Panel_DB_HS3_00_indice.TabIndex = 504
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
    Me.Lbl_P77_10.ForeColor = System.Drawing.Color.Gray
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
    Me.Lbl_P77_09.ForeColor = System.Drawing.Color.Black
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
    'Panel_DB_HS3_02
    '
    Me.Panel_DB_HS3_02.Controls.Add(Me.Label73)
    Me.Panel_DB_HS3_02.Controls.Add(Me.Gbx_tipo_justificacion)
    Me.Panel_DB_HS3_02.Controls.Add(Me.TPanel_P01_01_01)
    Me.Panel_DB_HS3_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.Panel_DB_HS3_02.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Panel_DB_HS3_02.Location = New System.Drawing.Point(8, 32)
    Me.Panel_DB_HS3_02.Name = "Panel_DB_HS3_02"
    Me.Panel_DB_HS3_02.Size = New System.Drawing.Size(817, 520)
    Me.Panel_DB_HS3_02.TabIndex = 505
    '
    'Label73
    '
    Me.Label73.BackColor = System.Drawing.Color.White
    Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label73.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label73.ForeColor = System.Drawing.Color.Black
    Me.Label73.Location = New System.Drawing.Point(5, 8)
    Me.Label73.Name = "Label73"
    Me.Label73.Size = New System.Drawing.Size(807, 40)
    Me.Label73.TabIndex = 320
    Me.Label73.Text = "Sección HS 3 Calidad del aire interior"
    Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Gbx_tipo_justificacion
    '
    Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
    Me.Gbx_tipo_justificacion.Controls.Add(Me.Label12)
    Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
    Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
    Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 56)
    Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
    Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
    Me.Gbx_tipo_justificacion.TabIndex = 318
    Me.Gbx_tipo_justificacion.TabStop = False
    Me.Gbx_tipo_justificacion.Text = Nothing
    '
    'Label12
    '
    Me.Label12.BackColor = System.Drawing.Color.White
    Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label12.Location = New System.Drawing.Point(8, 12)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(676, 16)
    Me.Label12.TabIndex = 0
    Me.Label12.Text = "¿De que manera desea describir y justificar la Sección HS 3 ""Calidad del aire in" & _
        "terior"" del DB-HS?"
    '
    'Radio_01_asistencia
    '
    Me.Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_01_asistencia.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
    Me.TPanel_P01_01_01.DATO12 = CType(Nothing, controles.control_combo_flat)
    Me.TPanel_P01_01_01.DATO3 = Nothing
    Me.TPanel_P01_01_01.DATO8 = CType(Nothing, controles.control_combo_flat)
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
    'Panel_DB_HS3_03
    '
    Me.Panel_DB_HS3_03.BackColor = System.Drawing.Color.White
    Me.Panel_DB_HS3_03.Controls.Add(Me.Label48)
    Me.Panel_DB_HS3_03.Controls.Add(Me.Groupb28)
    Me.Panel_DB_HS3_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.Panel_DB_HS3_03.Location = New System.Drawing.Point(8, 32)
    Me.Panel_DB_HS3_03.Name = "Panel_DB_HS3_03"
    Me.Panel_DB_HS3_03.Size = New System.Drawing.Size(817, 520)
    Me.Panel_DB_HS3_03.TabIndex = 512
    '
    'Label48
    '
    Me.Label48.BackColor = System.Drawing.Color.White
    Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label48.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label48.ForeColor = System.Drawing.Color.Black
    Me.Label48.Location = New System.Drawing.Point(5, 8)
    Me.Label48.Name = "Label48"
    Me.Label48.Size = New System.Drawing.Size(807, 40)
    Me.Label48.TabIndex = 128
    Me.Label48.Text = "Caracterización y cuantificación de las exigencias (artículo 2). Sección HS 3 Cal" & _
        "idad del aire interior"
    Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Groupb28
    '
    Me.Groupb28.BackColor = System.Drawing.Color.White
    Me.Groupb28.BorderColor = System.Drawing.Color.Black
    Me.Groupb28.Controls.Add(Me.PctBox_P03_01)
    Me.Groupb28.Controls.Add(Me.Groupb29)
    Me.Groupb28.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb28.Location = New System.Drawing.Point(4, 60)
    Me.Groupb28.Name = "Groupb28"
    Me.Groupb28.Size = New System.Drawing.Size(809, 456)
    Me.Groupb28.TabIndex = 139
    Me.Groupb28.TabStop = False
    Me.Groupb28.Text = Nothing
    '
    'PctBox_P03_01
    '
    Me.PctBox_P03_01.BackColor = System.Drawing.Color.White
    Me.PctBox_P03_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PctBox_P03_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PctBox_P03_01.Image = CType(resources.GetObject("PctBox_P03_01.Image"), System.Drawing.Image)
    Me.PctBox_P03_01.Location = New System.Drawing.Point(8, 110)
    Me.PctBox_P03_01.Name = "PctBox_P03_01"
    Me.PctBox_P03_01.Size = New System.Drawing.Size(793, 339)
    Me.PctBox_P03_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PctBox_P03_01.TabIndex = 187
    Me.PctBox_P03_01.TabStop = False
    '
    'Groupb29
    '
    Me.Groupb29.BackColor = System.Drawing.Color.White
    Me.Groupb29.BorderColor = System.Drawing.Color.Black
    Me.Groupb29.Controls.Add(Me.Control_informacion_P03_01)
    Me.Groupb29.Controls.Add(Me.Radio_P03_01_Si)
    Me.Groupb29.Controls.Add(Me.Radio_P03_01_No)
    Me.Groupb29.Controls.Add(Me.Label49)
    Me.Groupb29.Controls.Add(Me.Control_advertencia_P03_01)
    Me.Groupb29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb29.Location = New System.Drawing.Point(8, 20)
    Me.Groupb29.Name = "Groupb29"
    Me.Groupb29.Size = New System.Drawing.Size(794, 86)
    Me.Groupb29.TabIndex = 166
    Me.Groupb29.TabStop = False
    Me.Groupb29.Text = Nothing
    '
    'Control_informacion_P03_01
    '
    Me.Control_informacion_P03_01.BackColor = System.Drawing.Color.White
    Me.Control_informacion_P03_01.CorDeFondo = System.Drawing.Color.White
    Me.Control_informacion_P03_01.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_informacion_P03_01.Location = New System.Drawing.Point(764, 12)
    Me.Control_informacion_P03_01.Name = "Control_informacion_P03_01"
    Me.Control_informacion_P03_01.Size = New System.Drawing.Size(26, 26)
    Me.Control_informacion_P03_01.TabIndex = 75
    '
    'Radio_P03_01_Si
    '
    Me.Radio_P03_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P03_01_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P03_01_Si.Checked = True
    Me.Radio_P03_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P03_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P03_01_Si.Location = New System.Drawing.Point(16, 46)
    Me.Radio_P03_01_Si.Name = "Radio_P03_01_Si"
    Me.Radio_P03_01_Si.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P03_01_Si.TabIndex = 0
    Me.Radio_P03_01_Si.TabStop = True
    Me.Radio_P03_01_Si.Tag = "1"
    Me.Radio_P03_01_Si.Text = "Si"
    '
    'Radio_P03_01_No
    '
    Me.Radio_P03_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P03_01_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P03_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P03_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P03_01_No.Location = New System.Drawing.Point(16, 62)
    Me.Radio_P03_01_No.Name = "Radio_P03_01_No"
    Me.Radio_P03_01_No.sAdvertencia = "Control_advertencia_P03_01"
    Me.Radio_P03_01_No.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P03_01_No.TabIndex = 1
    Me.Radio_P03_01_No.Tag = "2"
    Me.Radio_P03_01_No.Text = "No"
    '
    'Label49
    '
    Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label49.Location = New System.Drawing.Point(8, 12)
    Me.Label49.Name = "Label49"
    Me.Label49.Size = New System.Drawing.Size(738, 30)
    Me.Label49.TabIndex = 73
    Me.Label49.Text = "¿Se cumplen los caudales de ventilación mínimos exigidos según la tabla 2.1 del H" & _
        "S3?"
    '
    'Control_advertencia_P03_01
    '
    Me.Control_advertencia_P03_01.BackColor = System.Drawing.Color.White
    Me.Control_advertencia_P03_01.CorDeFondo = System.Drawing.Color.White
    Me.Control_advertencia_P03_01.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_advertencia_P03_01.Location = New System.Drawing.Point(766, 58)
    Me.Control_advertencia_P03_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse los caudales minimos""."
    Me.Control_advertencia_P03_01.Name = "Control_advertencia_P03_01"
    Me.Control_advertencia_P03_01.Size = New System.Drawing.Size(24, 24)
    Me.Control_advertencia_P03_01.TabIndex = 74
    Me.Control_advertencia_P03_01.Visible = False
    '
    'Panel_DB_HS3_04
    '
    Me.Panel_DB_HS3_04.BackColor = System.Drawing.Color.White
    Me.Panel_DB_HS3_04.Controls.Add(Me.Label1)
    Me.Panel_DB_HS3_04.Controls.Add(Me.Groupb1)
    Me.Panel_DB_HS3_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.Panel_DB_HS3_04.Location = New System.Drawing.Point(8, 32)
    Me.Panel_DB_HS3_04.Name = "Panel_DB_HS3_04"
    Me.Panel_DB_HS3_04.Size = New System.Drawing.Size(817, 520)
    Me.Panel_DB_HS3_04.TabIndex = 513
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.White
    Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.Black
    Me.Label1.Location = New System.Drawing.Point(5, 8)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(807, 40)
    Me.Label1.TabIndex = 128
    Me.Label1.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Groupb1
    '
    Me.Groupb1.BackColor = System.Drawing.Color.White
    Me.Groupb1.BorderColor = System.Drawing.Color.Black
    Me.Groupb1.Controls.Add(Me.Groupb3)
    Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb1.Location = New System.Drawing.Point(4, 60)
    Me.Groupb1.Name = "Groupb1"
    Me.Groupb1.Size = New System.Drawing.Size(809, 456)
    Me.Groupb1.TabIndex = 139
    Me.Groupb1.TabStop = False
    Me.Groupb1.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
    '
    'Groupb3
    '
    Me.Groupb3.BackColor = System.Drawing.Color.White
    Me.Groupb3.BorderColor = System.Drawing.Color.Black
    Me.Groupb3.Controls.Add(Me.TPanel_P04_02)
    Me.Groupb3.Controls.Add(Me.TPanel_P04_01)
    Me.Groupb3.Controls.Add(Me.Groupb2)
    Me.Groupb3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb3.Location = New System.Drawing.Point(4, 22)
    Me.Groupb3.Name = "Groupb3"
    Me.Groupb3.Size = New System.Drawing.Size(801, 430)
    Me.Groupb3.TabIndex = 191
    Me.Groupb3.TabStop = False
    Me.Groupb3.Text = "Viviendas (3.1.1)"
    '
    'TPanel_P04_02
    '
    Me.TPanel_P04_02.Alto_fijo = 77
    Me.TPanel_P04_02.Ancho_fijo = 378
    Me.TPanel_P04_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.TPanel_P04_02.Controls.Add(Me.Groupb33)
    Me.TPanel_P04_02.DATO10 = Nothing
    Me.TPanel_P04_02.DATO11 = Nothing
    Me.TPanel_P04_02.DATO11a = Nothing
    Me.TPanel_P04_02.DATO12 = CType(Nothing, controles.control_combo_flat)
    Me.TPanel_P04_02.DATO3 = Nothing
    Me.TPanel_P04_02.DATO8 = CType(Nothing, controles.control_combo_flat)
    Me.TPanel_P04_02.DATO9 = Nothing
    Me.TPanel_P04_02.Location = New System.Drawing.Point(418, 28)
    Me.TPanel_P04_02.Name = "TPanel_P04_02"
    Me.TPanel_P04_02.Size = New System.Drawing.Size(378, 77)
    Me.TPanel_P04_02.TabIndex = 189
    Me.TPanel_P04_02.Visible = False
    '
    'Groupb33
    '
    Me.Groupb33.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Groupb33.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Groupb33.Controls.Add(Me.Control_informacion_P04_01)
    Me.Groupb33.Controls.Add(Me.Ckb_P04_02)
    Me.Groupb33.Controls.Add(Me.Ckb_P04_01)
    Me.Groupb33.Controls.Add(Me.Control_advertencia_P14_03)
    Me.Groupb33.Controls.Add(Me.Label51)
    Me.Groupb33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb33.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb33.Name = "Groupb33"
    Me.Groupb33.Size = New System.Drawing.Size(380, 86)
    Me.Groupb33.TabIndex = 166
    Me.Groupb33.TabStop = False
    Me.Groupb33.Text = Nothing
    '
    'Control_informacion_P04_01
    '
    Me.Control_informacion_P04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_informacion_P04_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_informacion_P04_01.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_informacion_P04_01.Location = New System.Drawing.Point(350, 12)
    Me.Control_informacion_P04_01.Name = "Control_informacion_P04_01"
    Me.Control_informacion_P04_01.Size = New System.Drawing.Size(26, 26)
    Me.Control_informacion_P04_01.TabIndex = 77
    '
    'Ckb_P04_02
    '
    Me.Ckb_P04_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Ckb_P04_02.Location = New System.Drawing.Point(16, 64)
    Me.Ckb_P04_02.Name = "Ckb_P04_02"
    Me.Ckb_P04_02.Size = New System.Drawing.Size(305, 18)
    Me.Ckb_P04_02.TabIndex = 76
    Me.Ckb_P04_02.Tag = "1"
    Me.Ckb_P04_02.Text = "Mecánico"
    '
    'Ckb_P04_01
    '
    Me.Ckb_P04_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Ckb_P04_01.Location = New System.Drawing.Point(16, 46)
    Me.Ckb_P04_01.Name = "Ckb_P04_01"
    Me.Ckb_P04_01.Size = New System.Drawing.Size(305, 18)
    Me.Ckb_P04_01.TabIndex = 75
    Me.Ckb_P04_01.Tag = "1"
    Me.Ckb_P04_01.Text = "Híbrido"
    '
    'Control_advertencia_P14_03
    '
    Me.Control_advertencia_P14_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_advertencia_P14_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_advertencia_P14_03.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_advertencia_P14_03.Location = New System.Drawing.Point(352, 58)
    Me.Control_advertencia_P14_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
    Me.Control_advertencia_P14_03.Name = "Control_advertencia_P14_03"
    Me.Control_advertencia_P14_03.Size = New System.Drawing.Size(24, 24)
    Me.Control_advertencia_P14_03.TabIndex = 74
    Me.Control_advertencia_P14_03.Visible = False
    '
    'Label51
    '
    Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label51.Location = New System.Drawing.Point(8, 12)
    Me.Label51.Name = "Label51"
    Me.Label51.Size = New System.Drawing.Size(342, 30)
    Me.Label51.TabIndex = 73
    Me.Label51.Text = "¿Cómo será el sistema general de ventilación de las viviendas?"
    '
    'TPanel_P04_01
    '
    Me.TPanel_P04_01.Alto_fijo = 315
    Me.TPanel_P04_01.Ancho_fijo = 790
    Me.TPanel_P04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.TPanel_P04_01.Controls.Add(Me.PictureBox1)
    Me.TPanel_P04_01.DATO10 = Nothing
    Me.TPanel_P04_01.DATO11 = Nothing
    Me.TPanel_P04_01.DATO11a = Nothing
    Me.TPanel_P04_01.DATO12 = CType(Nothing, controles.control_combo_flat)
    Me.TPanel_P04_01.DATO3 = Nothing
    Me.TPanel_P04_01.DATO8 = CType(Nothing, controles.control_combo_flat)
    Me.TPanel_P04_01.DATO9 = Nothing
    Me.TPanel_P04_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TPanel_P04_01.Location = New System.Drawing.Point(5, 110)
    Me.TPanel_P04_01.Name = "TPanel_P04_01"
    Me.TPanel_P04_01.Size = New System.Drawing.Size(791, 315)
    Me.TPanel_P04_01.TabIndex = 190
    Me.TPanel_P04_01.Visible = False
    '
    'PictureBox1
    '
    Me.PictureBox1.BackColor = System.Drawing.Color.White
    Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PictureBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
    Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(791, 315)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox1.TabIndex = 187
    Me.PictureBox1.TabStop = False
    '
    'Groupb2
    '
    Me.Groupb2.BackColor = System.Drawing.Color.White
    Me.Groupb2.BorderColor = System.Drawing.Color.Black
    Me.Groupb2.Controls.Add(Me.Radio_P04_01_Si)
    Me.Groupb2.Controls.Add(Me.Radio_P04_01_No)
    Me.Groupb2.Controls.Add(Me.Label3)
    Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb2.Location = New System.Drawing.Point(4, 20)
    Me.Groupb2.Name = "Groupb2"
    Me.Groupb2.Size = New System.Drawing.Size(380, 86)
    Me.Groupb2.TabIndex = 166
    Me.Groupb2.TabStop = False
    Me.Groupb2.Text = Nothing
    '
    'Radio_P04_01_Si
    '
    Me.Radio_P04_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P04_01_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P04_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P04_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P04_01_Si.Location = New System.Drawing.Point(16, 46)
    Me.Radio_P04_01_Si.Name = "Radio_P04_01_Si"
    Me.Radio_P04_01_Si.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P04_01_Si.TabIndex = 0
    Me.Radio_P04_01_Si.Tag = "1"
    Me.Radio_P04_01_Si.Text = "Si"
    '
    'Radio_P04_01_No
    '
    Me.Radio_P04_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P04_01_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P04_01_No.Checked = True
    Me.Radio_P04_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P04_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P04_01_No.Location = New System.Drawing.Point(16, 62)
    Me.Radio_P04_01_No.Name = "Radio_P04_01_No"
    Me.Radio_P04_01_No.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P04_01_No.TabIndex = 1
    Me.Radio_P04_01_No.TabStop = True
    Me.Radio_P04_01_No.Tag = "2"
    Me.Radio_P04_01_No.Text = "No"
    '
    'Label3
    '
    Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(8, 12)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(342, 30)
    Me.Label3.TabIndex = 73
    Me.Label3.Text = "¿En el proyecto existen viviendas?"
    '
    'Panel_DB_HS3_05
    '
    Me.Panel_DB_HS3_05.BackColor = System.Drawing.Color.White
    Me.Panel_DB_HS3_05.Controls.Add(Me.Label19)
    Me.Panel_DB_HS3_05.Controls.Add(Me.Groupb10)
    Me.Panel_DB_HS3_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.Panel_DB_HS3_05.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.Panel_DB_HS3_05.Location = New System.Drawing.Point(8, 32)
    Me.Panel_DB_HS3_05.Name = "Panel_DB_HS3_05"
    Me.Panel_DB_HS3_05.Size = New System.Drawing.Size(817, 520)
    Me.Panel_DB_HS3_05.TabIndex = 514
    '
    'Label19
    '
    Me.Label19.BackColor = System.Drawing.Color.White
    Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label19.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label19.ForeColor = System.Drawing.Color.Black
    Me.Label19.Location = New System.Drawing.Point(5, 8)
    Me.Label19.Name = "Label19"
    Me.Label19.Size = New System.Drawing.Size(807, 40)
    Me.Label19.TabIndex = 128
    Me.Label19.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
    Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Groupb10
    '
    Me.Groupb10.BackColor = System.Drawing.Color.White
    Me.Groupb10.BorderColor = System.Drawing.Color.Black
    Me.Groupb10.Controls.Add(Me.Groupb11)
    Me.Groupb10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb10.Location = New System.Drawing.Point(4, 60)
    Me.Groupb10.Name = "Groupb10"
    Me.Groupb10.Size = New System.Drawing.Size(809, 456)
    Me.Groupb10.TabIndex = 139
    Me.Groupb10.TabStop = False
    Me.Groupb10.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
    '
    'Groupb11
    '
    Me.Groupb11.BackColor = System.Drawing.Color.White
    Me.Groupb11.BorderColor = System.Drawing.Color.Black
    Me.Groupb11.Controls.Add(Me.Ctrl_imagen_P05_01)
    Me.Groupb11.Controls.Add(Me.TPanel_P05_04_01)
    Me.Groupb11.Controls.Add(Me.TPanel_P05_03)
    Me.Groupb11.Controls.Add(Me.TPanel_P05_04)
    Me.Groupb11.Controls.Add(Me.TPanel_P05_01)
    Me.Groupb11.Controls.Add(Me.TPanel_P05_02)
    Me.Groupb11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb11.Location = New System.Drawing.Point(4, 22)
    Me.Groupb11.Name = "Groupb11"
    Me.Groupb11.Size = New System.Drawing.Size(801, 430)
    Me.Groupb11.TabIndex = 167
    Me.Groupb11.TabStop = False
    Me.Groupb11.Text = "Viviendas (3.1.1)"
    '
    'Ctrl_imagen_P05_01
    '
    Me.Ctrl_imagen_P05_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Ctrl_imagen_P05_01.Cursor = System.Windows.Forms.Cursors.Hand

    End Sub

End Class
