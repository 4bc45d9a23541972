Partial Class frm_LE_InstalacionTermica
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_LE_InstalacionTermica))
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.TPanel_P00_01 = New controles.TransPanel(Me.components)
        Me.Groupb1 = New controles.Groupb
        Me.btn_P00_01 = New System.Windows.Forms.Button
        Me.Ctrl_ListaImaxen_P00_01 = New ctrl_ListaImaxen
        Me.Label6 = New System.Windows.Forms.Label
        Me.Gb_P00_01 = New controles.Groupb
        Me.Control_informacion_info_04 = New controles.Control_informacion
        Me.Radio_P00_01_separata = New controles.control_radio_flat
        Me.Radio_P00_01_escaneado = New controles.control_radio_flat
        Me.TPanel_P00_03 = New controles.TransPanel(Me.components)
        Me.Groupb6 = New controles.Groupb
        Me.btn_P00_03 = New System.Windows.Forms.Button
        Me.Ctrl_ListaImaxen_P00_03 = New ctrl_ListaImaxen
        Me.TPanel_P00_02 = New controles.TransPanel(Me.components)
        Me.Groupb5 = New controles.Groupb
        Me.btn_P00_02 = New System.Windows.Forms.Button
        Me.Ctrl_ListaImaxen_P00_02 = New ctrl_ListaImaxen
        Me.Groupb3 = New controles.Groupb
        Me.Control_informacion_info_03 = New controles.Control_informacion
        Me.Radio_P00_03_separata = New controles.control_radio_flat
        Me.Radio_P00_03_escaneado = New controles.control_radio_flat
        Me.Label5 = New System.Windows.Forms.Label
        Me.Groupb2 = New controles.Groupb
        Me.Control_informacion_info_05 = New controles.Control_informacion
        Me.Radio_P00_02_separata = New controles.control_radio_flat
        Me.Radio_P00_02_escaneado = New controles.control_radio_flat
        Me.Panel4_new = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.TPanel_P04_01 = New controles.TransPanel(Me.components)
        Me.Groupb7 = New controles.Groupb
        Me.btn_P04_01 = New System.Windows.Forms.Button
        Me.Ctrl_ListaImaxen_P04_01 = New ctrl_ListaImaxen
        Me.Gb_P04_01 = New controles.Groupb
        Me.Control_informacion_info_01 = New controles.Control_informacion
        Me.Radio_P04_01_Separata = New controles.control_radio_flat
        Me.Radio_P04_01_escaneado = New controles.control_radio_flat
        Me.TPanel_P03_01 = New controles.TransPanel(Me.components)
        Me.Groupb9 = New controles.Groupb
        Me.btn_P03_01 = New System.Windows.Forms.Button
        Me.Ctrl_ListaImaxen_P03_01 = New ctrl_ListaImaxen
        Me.Gb_P03_01 = New controles.Groupb
        Me.Control_informacion_info_02 = New controles.Control_informacion
        Me.Radio_P03_01_Separata = New controles.control_radio_flat
        Me.Radio_P03_01_escaneado = New controles.control_radio_flat
        Me.Panel_Titulo_seccion_01 = New System.Windows.Forms.Panel
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Panelcontenedor7 = New System.Windows.Forms.Panel
        Me.lb_Panel01_06 = New System.Windows.Forms.Label
        Me.lb_Panel01_05 = New System.Windows.Forms.Label
        Me.lb_Panel01_04 = New System.Windows.Forms.Label
        Me.lb_Panel01_03 = New System.Windows.Forms.Label
        Me.lb_Panel01_02 = New System.Windows.Forms.Label
        Me.lb_Panel01_01 = New System.Windows.Forms.Label
        Me.Panel_Titulo_seccion_02 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panelcontenedor1 = New System.Windows.Forms.Panel
        Me.lb_Panel02_04 = New System.Windows.Forms.Label
        Me.lb_Panel02_06 = New System.Windows.Forms.Label
        Me.lb_Panel02_05 = New System.Windows.Forms.Label
        Me.lb_Panel02_03 = New System.Windows.Forms.Label
        Me.lb_Panel02_02 = New System.Windows.Forms.Label
        Me.lb_Panel02_01 = New System.Windows.Forms.Label
        Me.Panel_Titulo_seccion_03 = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Panelcontenedor2 = New System.Windows.Forms.Panel
        Me.lb_Panel03_04 = New System.Windows.Forms.Label
        Me.lb_Panel03_06 = New System.Windows.Forms.Label
        Me.lb_Panel03_05 = New System.Windows.Forms.Label
        Me.lb_Panel03_03 = New System.Windows.Forms.Label
        Me.lb_Panel03_02 = New System.Windows.Forms.Label
        Me.lb_Panel03_01 = New System.Windows.Forms.Label
        Me.Panel_Titulo_seccion_04 = New System.Windows.Forms.Panel
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panelcontenedor3 = New System.Windows.Forms.Panel
        Me.lb_Panel04_04 = New System.Windows.Forms.Label
        Me.lb_Panel04_06 = New System.Windows.Forms.Label
        Me.lb_Panel04_05 = New System.Windows.Forms.Label
        Me.lb_Panel04_03 = New System.Windows.Forms.Label
        Me.lb_Panel04_02 = New System.Windows.Forms.Label
        Me.lb_Panel04_01 = New System.Windows.Forms.Label
        Me.Panel_Titulo_seccion_05 = New System.Windows.Forms.Panel
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Panelcontenedor4 = New System.Windows.Forms.Panel
        Me.lb_Panel05_04 = New System.Windows.Forms.Label
        Me.lb_Panel05_06 = New System.Windows.Forms.Label
        Me.lb_Panel05_05 = New System.Windows.Forms.Label
        Me.lb_Panel05_03 = New System.Windows.Forms.Label
        Me.lb_Panel05_02 = New System.Windows.Forms.Label
        Me.lb_Panel05_01 = New System.Windows.Forms.Label
        Me.Panel_Titulo_seccion_06 = New System.Windows.Forms.Panel
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Panelcontenedor5 = New System.Windows.Forms.Panel
        Me.lb_Panel06_04 = New System.Windows.Forms.Label
        Me.lb_Panel06_06 = New System.Windows.Forms.Label
        Me.lb_Panel06_05 = New System.Windows.Forms.Label
        Me.lb_Panel06_03 = New System.Windows.Forms.Label
        Me.lb_Panel06_02 = New System.Windows.Forms.Label
        Me.lb_Panel06_01 = New System.Windows.Forms.Label
        Me.Panel1_new = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel2_new = New System.Windows.Forms.Panel
        Me.Panel3_new = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel5_new = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.TPanel_P05_01 = New controles.TransPanel(Me.components)
        Me.Groupb13 = New controles.Groupb
        Me.btn_P05_01 = New System.Windows.Forms.Button
        Me.Ctrl_ListaImaxen_P05_01 = New ctrl_ListaImaxen
        Me.Gb_P05_01 = New controles.Groupb
        Me.Control_informacion_info_06 = New controles.Control_informacion
        Me.Radio_P05_01_Separata = New controles.control_radio_flat
        Me.Radio_P05_01_escaneado = New controles.control_radio_flat
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel_P00_01.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.Gb_P00_01.SuspendLayout()
        Me.TPanel_P00_03.SuspendLayout()
        Me.Groupb6.SuspendLayout()
        Me.TPanel_P00_02.SuspendLayout()
        Me.Groupb5.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.Panel4_new.SuspendLayout()
        Me.TPanel_P04_01.SuspendLayout()
        Me.Groupb7.SuspendLayout()
        Me.Gb_P04_01.SuspendLayout()
        Me.TPanel_P03_01.SuspendLayout()
        Me.Groupb9.SuspendLayout()
        Me.Gb_P03_01.SuspendLayout()
        Me.Panel_Titulo_seccion_01.SuspendLayout()
        Me.Panelcontenedor7.SuspendLayout()
        Me.Panel_Titulo_seccion_02.SuspendLayout()
        Me.Panelcontenedor1.SuspendLayout()
        Me.Panel_Titulo_seccion_03.SuspendLayout()
        Me.Panelcontenedor2.SuspendLayout()
        Me.Panel_Titulo_seccion_04.SuspendLayout()
        Me.Panelcontenedor3.SuspendLayout()
        Me.Panel_Titulo_seccion_05.SuspendLayout()
        Me.Panelcontenedor4.SuspendLayout()
        Me.Panel_Titulo_seccion_06.SuspendLayout()
        Me.Panelcontenedor5.SuspendLayout()
        Me.Panel1_new.SuspendLayout()
        Me.Panel2_new.SuspendLayout()
        Me.Panel3_new.SuspendLayout()
        Me.Panel5_new.SuspendLayout()
        Me.TPanel_P05_01.SuspendLayout()
        Me.Groupb13.SuspendLayout()
        Me.Gb_P05_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 355
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lb_titulo.TabIndex = 354
        Me.lb_titulo.Text = "Libro del edificio. Instalación térmica"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_finalizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 373
        '
        'btn_visualizar
        '
        Me.btn_visualizar.BackColor = System.Drawing.Color.White
        Me.btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_visualizar.Name = "btn_visualizar"
        Me.btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_visualizar.TabIndex = 45
        Me.btn_visualizar.Text = "Visualizar"
        '
        'btn_finalizar
        '
        Me.btn_finalizar.BackColor = System.Drawing.Color.White
        Me.btn_finalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_finalizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_finalizar.Location = New System.Drawing.Point(6, 6)
        Me.btn_finalizar.Name = "btn_finalizar"
        Me.btn_finalizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_finalizar.TabIndex = 43
        Me.btn_finalizar.Text = "Finalizar"
        '
        'btn_grabar_datos
        '
        Me.btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar_datos.Name = "btn_grabar_datos"
        Me.btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar_datos.TabIndex = 42
        Me.btn_grabar_datos.Text = "grabar datos"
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
        Me.progressCaracteristicas.PasosTotales = 3
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 370
        Me.progressCaracteristicas.Visible = False
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 372
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_seguinte.Visible = False
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 371
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_anterior.Visible = False
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.TPanel_P00_01)
        Me.Panel0.Controls.Add(Me.Label6)
        Me.Panel0.Controls.Add(Me.Gb_P00_01)
        Me.Panel0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel0.Location = New System.Drawing.Point(8, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(818, 528)
        Me.Panel0.TabIndex = 374
        '
        'TPanel_P00_01
        '
        Me.TPanel_P00_01.Alto_fijo = 360
        Me.TPanel_P00_01.Ancho_fijo = 784
        Me.TPanel_P00_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P00_01.Controls.Add(Me.Groupb1)
        Me.TPanel_P00_01.DATO10 = Nothing
        Me.TPanel_P00_01.DATO11 = Nothing
        Me.TPanel_P00_01.DATO11a = Nothing
        Me.TPanel_P00_01.DATO12 = Nothing
        Me.TPanel_P00_01.DATO3 = Nothing
        Me.TPanel_P00_01.DATO8 = Nothing
        Me.TPanel_P00_01.DATO9 = Nothing
        Me.TPanel_P00_01.Location = New System.Drawing.Point(16, 152)
        Me.TPanel_P00_01.Name = "TPanel_P00_01"
        Me.TPanel_P00_01.Size = New System.Drawing.Size(784, 352)
        Me.TPanel_P00_01.TabIndex = 388
        Me.TPanel_P00_01.Tag = "1"
        Me.TPanel_P00_01.Visible = False
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.btn_P00_01)
        Me.Groupb1.Controls.Add(Me.Ctrl_ListaImaxen_P00_01)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb1.Location = New System.Drawing.Point(0, -8)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(784, 360)
        Me.Groupb1.TabIndex = 137
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = Nothing
        '
        'btn_P00_01
        '
        Me.btn_P00_01.BackColor = System.Drawing.Color.White
        Me.btn_P00_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_P00_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P00_01.Location = New System.Drawing.Point(16, 24)
        Me.btn_P00_01.Name = "btn_P00_01"
        Me.btn_P00_01.Size = New System.Drawing.Size(212, 22)
        Me.btn_P00_01.TabIndex = 386
        Me.btn_P00_01.Text = "Añadir documento"
        '
        'Ctrl_ListaImaxen_P00_01
        '
        Me.Ctrl_ListaImaxen_P00_01.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaImaxen_P00_01.Location = New System.Drawing.Point(14, 48)
        Me.Ctrl_ListaImaxen_P00_01.Name = "Ctrl_ListaImaxen_P00_01"
        Me.Ctrl_ListaImaxen_P00_01.RutaDocumentos = Nothing
        Me.Ctrl_ListaImaxen_P00_01.Size = New System.Drawing.Size(754, 294)
        Me.Ctrl_ListaImaxen_P00_01.TabIndex = 382
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(620, 40)
        Me.Label6.TabIndex = 387
        Me.Label6.Text = "proyecto o memoria técnica de la instalación térmica realmente ejecutada (RD 1027/" & _
        "2007, art.24)"
        '
        'Gb_P00_01
        '
        Me.Gb_P00_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_P00_01.Controls.Add(Me.Control_informacion_info_04)
        Me.Gb_P00_01.Controls.Add(Me.Radio_P00_01_separata)
        Me.Gb_P00_01.Controls.Add(Me.Radio_P00_01_escaneado)
        Me.Gb_P00_01.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gb_P00_01.Location = New System.Drawing.Point(15, 24)
        Me.Gb_P00_01.Name = "Gb_P00_01"
        Me.Gb_P00_01.Size = New System.Drawing.Size(785, 120)
        Me.Gb_P00_01.TabIndex = 383
        Me.Gb_P00_01.TabStop = False
        Me.Gb_P00_01.Text = Nothing
        '
        'Control_informacion_info_04
        '
        Me.Control_informacion_info_04.BackColor = System.Drawing.Color.White
        Me.Control_informacion_info_04.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_info_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_info_04.Location = New System.Drawing.Point(336, 75)
        Me.Control_informacion_info_04.Name = "Control_informacion_info_04"
        Me.Control_informacion_info_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_info_04.TabIndex = 382
        '
        'Radio_P00_01_separata
        '
        Me.Radio_P00_01_separata.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_01_separata.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_01_separata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_01_separata.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_01_separata.Location = New System.Drawing.Point(22, 62)
        Me.Radio_P00_01_separata.Name = "Radio_P00_01_separata"
        Me.Radio_P00_01_separata.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P00_01_separata.TabIndex = 380
        Me.Radio_P00_01_separata.Tag = "1"
        Me.Radio_P00_01_separata.Text = "Incorporar separata"
        '
        'Radio_P00_01_escaneado
        '
        Me.Radio_P00_01_escaneado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_01_escaneado.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_01_escaneado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_01_escaneado.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_01_escaneado.Location = New System.Drawing.Point(22, 88)
        Me.Radio_P00_01_escaneado.Name = "Radio_P00_01_escaneado"
        Me.Radio_P00_01_escaneado.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P00_01_escaneado.TabIndex = 381
        Me.Radio_P00_01_escaneado.Tag = "2"
        Me.Radio_P00_01_escaneado.Text = "Incorporar separata y escaneado"
        '
        'TPanel_P00_03
        '
        Me.TPanel_P00_03.Alto_fijo = 352
        Me.TPanel_P00_03.Ancho_fijo = 784
        Me.TPanel_P00_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P00_03.Controls.Add(Me.Groupb6)
        Me.TPanel_P00_03.DATO10 = Nothing
        Me.TPanel_P00_03.DATO11 = Nothing
        Me.TPanel_P00_03.DATO11a = Nothing
        Me.TPanel_P00_03.DATO12 = Nothing
        Me.TPanel_P00_03.DATO3 = Nothing
        Me.TPanel_P00_03.DATO8 = Nothing
        Me.TPanel_P00_03.DATO9 = Nothing
        Me.TPanel_P00_03.Location = New System.Drawing.Point(16, 152)
        Me.TPanel_P00_03.Name = "TPanel_P00_03"
        Me.TPanel_P00_03.Size = New System.Drawing.Size(784, 352)
        Me.TPanel_P00_03.TabIndex = 388
        Me.TPanel_P00_03.Tag = "1"
        Me.TPanel_P00_03.Visible = False
        '
        'Groupb6
        '
        Me.Groupb6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb6.Controls.Add(Me.btn_P00_03)
        Me.Groupb6.Controls.Add(Me.Ctrl_ListaImaxen_P00_03)
        Me.Groupb6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb6.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb6.Name = "Groupb6"
        Me.Groupb6.Size = New System.Drawing.Size(785, 360)
        Me.Groupb6.TabIndex = 137
        Me.Groupb6.TabStop = False
        Me.Groupb6.Text = Nothing
        '
        'btn_P00_03
        '
        Me.btn_P00_03.BackColor = System.Drawing.Color.White
        Me.btn_P00_03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_P00_03.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P00_03.Location = New System.Drawing.Point(16, 26)
        Me.btn_P00_03.Name = "btn_P00_03"
        Me.btn_P00_03.Size = New System.Drawing.Size(214, 22)
        Me.btn_P00_03.TabIndex = 386
        Me.btn_P00_03.Text = "Añadir documento"
        '
        'Ctrl_ListaImaxen_P00_03
        '
        Me.Ctrl_ListaImaxen_P00_03.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaImaxen_P00_03.Location = New System.Drawing.Point(14, 50)
        Me.Ctrl_ListaImaxen_P00_03.Name = "Ctrl_ListaImaxen_P00_03"
        Me.Ctrl_ListaImaxen_P00_03.RutaDocumentos = Nothing
        Me.Ctrl_ListaImaxen_P00_03.Size = New System.Drawing.Size(754, 292)
        Me.Ctrl_ListaImaxen_P00_03.TabIndex = 382
        '
        'TPanel_P00_02
        '
        Me.TPanel_P00_02.Alto_fijo = 360
        Me.TPanel_P00_02.Ancho_fijo = 784
        Me.TPanel_P00_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P00_02.Controls.Add(Me.Groupb5)
        Me.TPanel_P00_02.DATO10 = Nothing
        Me.TPanel_P00_02.DATO11 = Nothing
        Me.TPanel_P00_02.DATO11a = Nothing
        Me.TPanel_P00_02.DATO12 = Nothing
        Me.TPanel_P00_02.DATO3 = Nothing
        Me.TPanel_P00_02.DATO8 = Nothing
        Me.TPanel_P00_02.DATO9 = Nothing
        Me.TPanel_P00_02.Location = New System.Drawing.Point(16, 152)
        Me.TPanel_P00_02.Name = "TPanel_P00_02"
        Me.TPanel_P00_02.Size = New System.Drawing.Size(784, 352)
        Me.TPanel_P00_02.TabIndex = 387
        Me.TPanel_P00_02.Tag = "1"
        Me.TPanel_P00_02.Visible = False
        '
        'Groupb5
        '
        Me.Groupb5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb5.Controls.Add(Me.btn_P00_02)
        Me.Groupb5.Controls.Add(Me.Ctrl_ListaImaxen_P00_02)
        Me.Groupb5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb5.Location = New System.Drawing.Point(0, -8)
        Me.Groupb5.Name = "Groupb5"
        Me.Groupb5.Size = New System.Drawing.Size(784, 360)
        Me.Groupb5.TabIndex = 137
        Me.Groupb5.TabStop = False
        Me.Groupb5.Text = Nothing
        '
        'btn_P00_02
        '
        Me.btn_P00_02.BackColor = System.Drawing.Color.White
        Me.btn_P00_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_P00_02.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P00_02.Location = New System.Drawing.Point(16, 24)
        Me.btn_P00_02.Name = "btn_P00_02"
        Me.btn_P00_02.Size = New System.Drawing.Size(212, 22)
        Me.btn_P00_02.TabIndex = 386
        Me.btn_P00_02.Text = "Añadir documento"
        '
        'Ctrl_ListaImaxen_P00_02
        '
        Me.Ctrl_ListaImaxen_P00_02.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaImaxen_P00_02.Location = New System.Drawing.Point(14, 48)
        Me.Ctrl_ListaImaxen_P00_02.Name = "Ctrl_ListaImaxen_P00_02"
        Me.Ctrl_ListaImaxen_P00_02.RutaDocumentos = Nothing
        Me.Ctrl_ListaImaxen_P00_02.Size = New System.Drawing.Size(754, 294)
        Me.Ctrl_ListaImaxen_P00_02.TabIndex = 382
        '
        'Groupb3
        '
        Me.Groupb3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb3.Controls.Add(Me.Control_informacion_info_03)
        Me.Groupb3.Controls.Add(Me.Radio_P00_03_separata)
        Me.Groupb3.Controls.Add(Me.Radio_P00_03_escaneado)
        Me.Groupb3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb3.Location = New System.Drawing.Point(15, 24)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(785, 120)
        Me.Groupb3.TabIndex = 385
        Me.Groupb3.TabStop = False
        Me.Groupb3.Text = Nothing
        '
        'Control_informacion_info_03
        '
        Me.Control_informacion_info_03.BackColor = System.Drawing.Color.White
        Me.Control_informacion_info_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_info_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_info_03.Location = New System.Drawing.Point(336, 75)
        Me.Control_informacion_info_03.Name = "Control_informacion_info_03"
        Me.Control_informacion_info_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_info_03.TabIndex = 380
        '
        'Radio_P00_03_separata
        '
        Me.Radio_P00_03_separata.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_03_separata.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_03_separata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_03_separata.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_03_separata.Location = New System.Drawing.Point(22, 62)
        Me.Radio_P00_03_separata.Name = "Radio_P00_03_separata"
        Me.Radio_P00_03_separata.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P00_03_separata.TabIndex = 378
        Me.Radio_P00_03_separata.Tag = "1"
        Me.Radio_P00_03_separata.Text = "Incorporar separata"
        '
        'Radio_P00_03_escaneado
        '
        Me.Radio_P00_03_escaneado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_03_escaneado.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_03_escaneado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_03_escaneado.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_03_escaneado.Location = New System.Drawing.Point(22, 88)
        Me.Radio_P00_03_escaneado.Name = "Radio_P00_03_escaneado"
        Me.Radio_P00_03_escaneado.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P00_03_escaneado.TabIndex = 379
        Me.Radio_P00_03_escaneado.Tag = "2"
        Me.Radio_P00_03_escaneado.Text = "Incorporar separata y escaneado"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(690, 40)
        Me.Label5.TabIndex = 380
        Me.Label5.Text = "documentación de origen y garantía de los materiales y equipos del punto anterior" & _
        " (RD 1027/2007, art. 24)"
        '
        'Groupb2
        '
        Me.Groupb2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb2.Controls.Add(Me.Control_informacion_info_05)
        Me.Groupb2.Controls.Add(Me.Radio_P00_02_separata)
        Me.Groupb2.Controls.Add(Me.Radio_P00_02_escaneado)
        Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb2.Location = New System.Drawing.Point(15, 24)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(785, 120)
        Me.Groupb2.TabIndex = 384
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = Nothing
        '
        'Control_informacion_info_05
        '
        Me.Control_informacion_info_05.BackColor = System.Drawing.Color.White
        Me.Control_informacion_info_05.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_info_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_info_05.Location = New System.Drawing.Point(336, 75)
        Me.Control_informacion_info_05.Name = "Control_informacion_info_05"
        Me.Control_informacion_info_05.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_info_05.TabIndex = 380
        '
        'Radio_P00_02_separata
        '
        Me.Radio_P00_02_separata.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_02_separata.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_02_separata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_02_separata.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_02_separata.Location = New System.Drawing.Point(22, 62)
        Me.Radio_P00_02_separata.Name = "Radio_P00_02_separata"
        Me.Radio_P00_02_separata.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P00_02_separata.TabIndex = 378
        Me.Radio_P00_02_separata.Tag = "1"
        Me.Radio_P00_02_separata.Text = "Incorporar separata"
        '
        'Radio_P00_02_escaneado
        '
        Me.Radio_P00_02_escaneado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_02_escaneado.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_02_escaneado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_02_escaneado.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_02_escaneado.Location = New System.Drawing.Point(22, 88)
        Me.Radio_P00_02_escaneado.Name = "Radio_P00_02_escaneado"
        Me.Radio_P00_02_escaneado.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P00_02_escaneado.TabIndex = 379
        Me.Radio_P00_02_escaneado.Tag = "2"
        Me.Radio_P00_02_escaneado.Text = "Incorporar separata y escaneado"
        '
        'Panel4_new
        '
        Me.Panel4_new.BackColor = System.Drawing.Color.White
        Me.Panel4_new.Controls.Add(Me.Label1)
        Me.Panel4_new.Controls.Add(Me.TPanel_P04_01)
        Me.Panel4_new.Controls.Add(Me.Gb_P04_01)
        Me.Panel4_new.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4_new.Location = New System.Drawing.Point(8, 32)
        Me.Panel4_new.Name = "Panel4_new"
        Me.Panel4_new.Size = New System.Drawing.Size(818, 528)
        Me.Panel4_new.TabIndex = 375
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(648, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "certificado de la instalación (o instalaciones) térmica, registrado en el órgano " & _
        "competente de la Comunidad Autónoma (RD 1027/2007, art. 24)"
        '
        'TPanel_P04_01
        '
        Me.TPanel_P04_01.Alto_fijo = 352
        Me.TPanel_P04_01.Ancho_fijo = 784
        Me.TPanel_P04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P04_01.Controls.Add(Me.Groupb7)
        Me.TPanel_P04_01.DATO10 = Nothing
        Me.TPanel_P04_01.DATO11 = Nothing
        Me.TPanel_P04_01.DATO11a = Nothing
        Me.TPanel_P04_01.DATO12 = Nothing
        Me.TPanel_P04_01.DATO3 = Nothing
        Me.TPanel_P04_01.DATO8 = Nothing
        Me.TPanel_P04_01.DATO9 = Nothing
        Me.TPanel_P04_01.Location = New System.Drawing.Point(16, 152)
        Me.TPanel_P04_01.Name = "TPanel_P04_01"
        Me.TPanel_P04_01.Size = New System.Drawing.Size(784, 352)
        Me.TPanel_P04_01.TabIndex = 388
        Me.TPanel_P04_01.Tag = "1"
        Me.TPanel_P04_01.Visible = False
        '
        'Groupb7
        '
        Me.Groupb7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb7.Controls.Add(Me.btn_P04_01)
        Me.Groupb7.Controls.Add(Me.Ctrl_ListaImaxen_P04_01)
        Me.Groupb7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb7.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb7.Name = "Groupb7"
        Me.Groupb7.Size = New System.Drawing.Size(785, 360)
        Me.Groupb7.TabIndex = 137
        Me.Groupb7.TabStop = False
        Me.Groupb7.Text = Nothing
        '
        'btn_P04_01
        '
        Me.btn_P04_01.BackColor = System.Drawing.Color.White
        Me.btn_P04_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_P04_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P04_01.Location = New System.Drawing.Point(20, 24)
        Me.btn_P04_01.Name = "btn_P04_01"
        Me.btn_P04_01.Size = New System.Drawing.Size(214, 22)
        Me.btn_P04_01.TabIndex = 385
        Me.btn_P04_01.Text = "Añadir documento"
        '
        'Ctrl_ListaImaxen_P04_01
        '
        Me.Ctrl_ListaImaxen_P04_01.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaImaxen_P04_01.Location = New System.Drawing.Point(20, 48)
        Me.Ctrl_ListaImaxen_P04_01.Name = "Ctrl_ListaImaxen_P04_01"
        Me.Ctrl_ListaImaxen_P04_01.RutaDocumentos = Nothing
        Me.Ctrl_ListaImaxen_P04_01.Size = New System.Drawing.Size(752, 296)
        Me.Ctrl_ListaImaxen_P04_01.TabIndex = 384
        '
        'Gb_P04_01
        '
        Me.Gb_P04_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_P04_01.Controls.Add(Me.Control_informacion_info_01)
        Me.Gb_P04_01.Controls.Add(Me.Radio_P04_01_Separata)
        Me.Gb_P04_01.Controls.Add(Me.Radio_P04_01_escaneado)
        Me.Gb_P04_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gb_P04_01.Location = New System.Drawing.Point(15, 24)
        Me.Gb_P04_01.Name = "Gb_P04_01"
        Me.Gb_P04_01.Size = New System.Drawing.Size(785, 120)
        Me.Gb_P04_01.TabIndex = 387
        Me.Gb_P04_01.TabStop = False
        Me.Gb_P04_01.Text = Nothing
        '
        'Control_informacion_info_01
        '
        Me.Control_informacion_info_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_info_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_info_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_info_01.Location = New System.Drawing.Point(336, 75)
        Me.Control_informacion_info_01.Name = "Control_informacion_info_01"
        Me.Control_informacion_info_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_info_01.TabIndex = 382
        '
        'Radio_P04_01_Separata
        '
        Me.Radio_P04_01_Separata.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_Separata.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_Separata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_Separata.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P04_01_Separata.Location = New System.Drawing.Point(22, 62)
        Me.Radio_P04_01_Separata.Name = "Radio_P04_01_Separata"
        Me.Radio_P04_01_Separata.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P04_01_Separata.TabIndex = 380
        Me.Radio_P04_01_Separata.Tag = "1"
        Me.Radio_P04_01_Separata.Text = "Incorporar separata"
        '
        'Radio_P04_01_escaneado
        '
        Me.Radio_P04_01_escaneado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_escaneado.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_escaneado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_escaneado.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P04_01_escaneado.Location = New System.Drawing.Point(22, 88)
        Me.Radio_P04_01_escaneado.Name = "Radio_P04_01_escaneado"
        Me.Radio_P04_01_escaneado.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P04_01_escaneado.TabIndex = 381
        Me.Radio_P04_01_escaneado.Tag = "2"
        Me.Radio_P04_01_escaneado.Text = "Incorporar separata y escaneado"
        '
        'TPanel_P03_01
        '
        Me.TPanel_P03_01.Alto_fijo = 352
        Me.TPanel_P03_01.Ancho_fijo = 784
        Me.TPanel_P03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P03_01.Controls.Add(Me.Groupb9)
        Me.TPanel_P03_01.DATO10 = Nothing
        Me.TPanel_P03_01.DATO11 = Nothing
        Me.TPanel_P03_01.DATO11a = Nothing
        Me.TPanel_P03_01.DATO12 = Nothing
        Me.TPanel_P03_01.DATO3 = Nothing
        Me.TPanel_P03_01.DATO8 = Nothing
        Me.TPanel_P03_01.DATO9 = Nothing
        Me.TPanel_P03_01.Location = New System.Drawing.Point(16, 152)
        Me.TPanel_P03_01.Name = "TPanel_P03_01"
        Me.TPanel_P03_01.Size = New System.Drawing.Size(784, 352)
        Me.TPanel_P03_01.TabIndex = 386
        Me.TPanel_P03_01.Tag = "1"
        Me.TPanel_P03_01.Visible = False
        '
        'Groupb9
        '
        Me.Groupb9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb9.Controls.Add(Me.btn_P03_01)
        Me.Groupb9.Controls.Add(Me.Ctrl_ListaImaxen_P03_01)
        Me.Groupb9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb9.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb9.Name = "Groupb9"
        Me.Groupb9.Size = New System.Drawing.Size(785, 360)
        Me.Groupb9.TabIndex = 137
        Me.Groupb9.TabStop = False
        Me.Groupb9.Text = Nothing
        '
        'btn_P03_01
        '
        Me.btn_P03_01.BackColor = System.Drawing.Color.White
        Me.btn_P03_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_P03_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P03_01.Location = New System.Drawing.Point(16, 24)
        Me.btn_P03_01.Name = "btn_P03_01"
        Me.btn_P03_01.Size = New System.Drawing.Size(214, 22)
        Me.btn_P03_01.TabIndex = 385
        Me.btn_P03_01.Text = "Añadir documento"
        '
        'Ctrl_ListaImaxen_P03_01
        '
        Me.Ctrl_ListaImaxen_P03_01.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaImaxen_P03_01.Location = New System.Drawing.Point(16, 48)
        Me.Ctrl_ListaImaxen_P03_01.Name = "Ctrl_ListaImaxen_P03_01"
        Me.Ctrl_ListaImaxen_P03_01.RutaDocumentos = Nothing
        Me.Ctrl_ListaImaxen_P03_01.Size = New System.Drawing.Size(752, 292)
        Me.Ctrl_ListaImaxen_P03_01.TabIndex = 384
        '
        'Gb_P03_01
        '
        Me.Gb_P03_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_P03_01.Controls.Add(Me.Control_informacion_info_02)
        Me.Gb_P03_01.Controls.Add(Me.Radio_P03_01_Separata)
        Me.Gb_P03_01.Controls.Add(Me.Radio_P03_01_escaneado)
        Me.Gb_P03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gb_P03_01.Location = New System.Drawing.Point(15, 24)
        Me.Gb_P03_01.Name = "Gb_P03_01"
        Me.Gb_P03_01.Size = New System.Drawing.Size(785, 120)
        Me.Gb_P03_01.TabIndex = 383
        Me.Gb_P03_01.TabStop = False
        Me.Gb_P03_01.Text = Nothing
        '
        'Control_informacion_info_02
        '
        Me.Control_informacion_info_02.BackColor = System.Drawing.Color.White
        Me.Control_informacion_info_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_info_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_info_02.Location = New System.Drawing.Point(336, 75)
        Me.Control_informacion_info_02.Name = "Control_informacion_info_02"
        Me.Control_informacion_info_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_info_02.TabIndex = 382
        '
        'Radio_P03_01_Separata
        '
        Me.Radio_P03_01_Separata.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_Separata.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_Separata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_Separata.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P03_01_Separata.Location = New System.Drawing.Point(22, 62)
        Me.Radio_P03_01_Separata.Name = "Radio_P03_01_Separata"
        Me.Radio_P03_01_Separata.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P03_01_Separata.TabIndex = 380
        Me.Radio_P03_01_Separata.Tag = "1"
        Me.Radio_P03_01_Separata.Text = "Incorporar separata"
        '
        'Radio_P03_01_escaneado
        '
        Me.Radio_P03_01_escaneado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_escaneado.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_escaneado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_escaneado.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P03_01_escaneado.Location = New System.Drawing.Point(22, 88)
        Me.Radio_P03_01_escaneado.Name = "Radio_P03_01_escaneado"
        Me.Radio_P03_01_escaneado.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P03_01_escaneado.TabIndex = 381
        Me.Radio_P03_01_escaneado.Tag = "2"
        Me.Radio_P03_01_escaneado.Text = "Incorporar separata y escaneado"
        '
        'Panel_Titulo_seccion_01
        '
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label260)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label257)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label251)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label277)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Panelcontenedor7)
        Me.Panel_Titulo_seccion_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_01.Name = "Panel_Titulo_seccion_01"
        Me.Panel_Titulo_seccion_01.Size = New System.Drawing.Size(818, 528)
        Me.Panel_Titulo_seccion_01.TabIndex = 381
        '
        'Label260
        '
        Me.Label260.Location = New System.Drawing.Point(676, 152)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(20, 32)
        Me.Label260.TabIndex = 131
        '
        'Label257
        '
        Me.Label257.Location = New System.Drawing.Point(110, 144)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(20, 40)
        Me.Label257.TabIndex = 130
        '
        'Label251
        '
        Me.Label251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label251.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(128, 152)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(552, 32)
        Me.Label251.TabIndex = 126
        Me.Label251.Text = "Instalación Térmica"
        '
        'Label277
        '
        Me.Label277.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(124, 96)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(560, 56)
        Me.Label277.TabIndex = 128
        Me.Label277.Text = "Documentacion General."
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panelcontenedor7
        '
        Me.Panelcontenedor7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panelcontenedor7.Controls.Add(Me.lb_Panel01_06)
        Me.Panelcontenedor7.Controls.Add(Me.lb_Panel01_05)
        Me.Panelcontenedor7.Controls.Add(Me.lb_Panel01_04)
        Me.Panelcontenedor7.Controls.Add(Me.lb_Panel01_03)
        Me.Panelcontenedor7.Controls.Add(Me.lb_Panel01_02)
        Me.Panelcontenedor7.Controls.Add(Me.lb_Panel01_01)
        Me.Panelcontenedor7.Location = New System.Drawing.Point(128, 184)
        Me.Panelcontenedor7.Name = "Panelcontenedor7"
        Me.Panelcontenedor7.Size = New System.Drawing.Size(552, 288)
        Me.Panelcontenedor7.TabIndex = 127
        '
        'lb_Panel01_06
        '
        Me.lb_Panel01_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel01_06.Location = New System.Drawing.Point(6, 152)
        Me.lb_Panel01_06.Name = "lb_Panel01_06"
        Me.lb_Panel01_06.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel01_06.TabIndex = 5
        Me.lb_Panel01_06.Text = "4. resultados de las pruebas de puesta en servicio de las instalaciones térmicas"
        '
        'lb_Panel01_05
        '
        Me.lb_Panel01_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel01_05.Location = New System.Drawing.Point(6, 224)
        Me.lb_Panel01_05.Name = "lb_Panel01_05"
        Me.lb_Panel01_05.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel01_05.TabIndex = 4
        Me.lb_Panel01_05.Text = "6. certificado de la inspección inicial de la instalación (o instalaciones) térmi" & _
        "ca"
        '
        'lb_Panel01_04
        '
        Me.lb_Panel01_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel01_04.Location = New System.Drawing.Point(6, 200)
        Me.lb_Panel01_04.Name = "lb_Panel01_04"
        Me.lb_Panel01_04.Size = New System.Drawing.Size(540, 24)
        Me.lb_Panel01_04.TabIndex = 3
        Me.lb_Panel01_04.Text = "5. certificado de la instalación (o instalaciones) térmica"
        '
        'lb_Panel01_03
        '
        Me.lb_Panel01_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel01_03.Location = New System.Drawing.Point(6, 104)
        Me.lb_Panel01_03.Name = "lb_Panel01_03"
        Me.lb_Panel01_03.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel01_03.TabIndex = 2
        Me.lb_Panel01_03.Text = "3. documentación de origen y garantía de los materiales y equipos del punto anter" & _
        "ior"
        '
        'lb_Panel01_02
        '
        Me.lb_Panel01_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel01_02.Location = New System.Drawing.Point(6, 56)
        Me.lb_Panel01_02.Name = "lb_Panel01_02"
        Me.lb_Panel01_02.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel01_02.TabIndex = 1
        Me.lb_Panel01_02.Text = "2. relación de materiales y equipos realmente instalados (en las instalaciones tér" & _
        "micas)"
        '
        'lb_Panel01_01
        '
        Me.lb_Panel01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_01.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel01_01.Location = New System.Drawing.Point(6, 8)
        Me.lb_Panel01_01.Name = "lb_Panel01_01"
        Me.lb_Panel01_01.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel01_01.TabIndex = 0
        Me.lb_Panel01_01.Text = "1. proyecto o memoria técnica de la instalación térmica realmente ejecutada"
        '
        'Panel_Titulo_seccion_02
        '
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label8)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label11)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label12)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label13)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Panelcontenedor1)
        Me.Panel_Titulo_seccion_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_02.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_02.Name = "Panel_Titulo_seccion_02"
        Me.Panel_Titulo_seccion_02.Size = New System.Drawing.Size(818, 528)
        Me.Panel_Titulo_seccion_02.TabIndex = 382
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(678, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 32)
        Me.Label8.TabIndex = 135
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(110, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 40)
        Me.Label11.TabIndex = 134
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(128, 152)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(552, 32)
        Me.Label12.TabIndex = 132
        Me.Label12.Text = "Instalación Térmica"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(124, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(560, 56)
        Me.Label13.TabIndex = 133
        Me.Label13.Text = "Documentacion General."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panelcontenedor1
        '
        Me.Panelcontenedor1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panelcontenedor1.Controls.Add(Me.lb_Panel02_04)
        Me.Panelcontenedor1.Controls.Add(Me.lb_Panel02_06)
        Me.Panelcontenedor1.Controls.Add(Me.lb_Panel02_05)
        Me.Panelcontenedor1.Controls.Add(Me.lb_Panel02_03)
        Me.Panelcontenedor1.Controls.Add(Me.lb_Panel02_02)
        Me.Panelcontenedor1.Controls.Add(Me.lb_Panel02_01)
        Me.Panelcontenedor1.Location = New System.Drawing.Point(128, 184)
        Me.Panelcontenedor1.Name = "Panelcontenedor1"
        Me.Panelcontenedor1.Size = New System.Drawing.Size(552, 316)
        Me.Panelcontenedor1.TabIndex = 127
        '
        'lb_Panel02_04
        '
        Me.lb_Panel02_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel02_04.Location = New System.Drawing.Point(6, 152)
        Me.lb_Panel02_04.Name = "lb_Panel02_04"
        Me.lb_Panel02_04.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel02_04.TabIndex = 11
        Me.lb_Panel02_04.Text = "4. resultados de las pruebas de puesta en servicio de las instalaciones térmicas"
        '
        'lb_Panel02_06
        '
        Me.lb_Panel02_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel02_06.Location = New System.Drawing.Point(6, 224)
        Me.lb_Panel02_06.Name = "lb_Panel02_06"
        Me.lb_Panel02_06.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel02_06.TabIndex = 10
        Me.lb_Panel02_06.Text = "6. certificado de la inspección inicial de la instalación (o instalaciones) térmi" & _
        "ca"
        '
        'lb_Panel02_05
        '
        Me.lb_Panel02_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel02_05.Location = New System.Drawing.Point(6, 200)
        Me.lb_Panel02_05.Name = "lb_Panel02_05"
        Me.lb_Panel02_05.Size = New System.Drawing.Size(540, 24)
        Me.lb_Panel02_05.TabIndex = 9
        Me.lb_Panel02_05.Text = "5. certificado de la instalación (o instalaciones) térmica"
        '
        'lb_Panel02_03
        '
        Me.lb_Panel02_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel02_03.Location = New System.Drawing.Point(6, 104)
        Me.lb_Panel02_03.Name = "lb_Panel02_03"
        Me.lb_Panel02_03.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel02_03.TabIndex = 8
        Me.lb_Panel02_03.Text = "3. documentación de origen y garantía de los materiales y equipos del punto anter" & _
        "ior"
        '
        'lb_Panel02_02
        '
        Me.lb_Panel02_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_02.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel02_02.Location = New System.Drawing.Point(6, 56)
        Me.lb_Panel02_02.Name = "lb_Panel02_02"
        Me.lb_Panel02_02.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel02_02.TabIndex = 7
        Me.lb_Panel02_02.Text = "2. relación de materiales y equipos realmente instalados (en las instalaciones tér" & _
        "micas)"
        '
        'lb_Panel02_01
        '
        Me.lb_Panel02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel02_01.Location = New System.Drawing.Point(6, 8)
        Me.lb_Panel02_01.Name = "lb_Panel02_01"
        Me.lb_Panel02_01.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel02_01.TabIndex = 6
        Me.lb_Panel02_01.Text = "1. proyecto o memoria técnica de la instalación térmica realmente ejecutada"
        '
        'Panel_Titulo_seccion_03
        '
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label14)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label21)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label22)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label23)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Panelcontenedor2)
        Me.Panel_Titulo_seccion_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_03.Name = "Panel_Titulo_seccion_03"
        Me.Panel_Titulo_seccion_03.Size = New System.Drawing.Size(818, 528)
        Me.Panel_Titulo_seccion_03.TabIndex = 383
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(677, 152)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 32)
        Me.Label14.TabIndex = 139
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(110, 144)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(20, 40)
        Me.Label21.TabIndex = 138
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(128, 152)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(552, 32)
        Me.Label22.TabIndex = 136
        Me.Label22.Text = "Instalación Térmica"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(124, 96)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(560, 56)
        Me.Label23.TabIndex = 137
        Me.Label23.Text = "Documentacion General."
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panelcontenedor2
        '
        Me.Panelcontenedor2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panelcontenedor2.Controls.Add(Me.lb_Panel03_04)
        Me.Panelcontenedor2.Controls.Add(Me.lb_Panel03_06)
        Me.Panelcontenedor2.Controls.Add(Me.lb_Panel03_05)
        Me.Panelcontenedor2.Controls.Add(Me.lb_Panel03_03)
        Me.Panelcontenedor2.Controls.Add(Me.lb_Panel03_02)
        Me.Panelcontenedor2.Controls.Add(Me.lb_Panel03_01)
        Me.Panelcontenedor2.Location = New System.Drawing.Point(128, 184)
        Me.Panelcontenedor2.Name = "Panelcontenedor2"
        Me.Panelcontenedor2.Size = New System.Drawing.Size(552, 316)
        Me.Panelcontenedor2.TabIndex = 127
        '
        'lb_Panel03_04
        '
        Me.lb_Panel03_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel03_04.Location = New System.Drawing.Point(6, 152)
        Me.lb_Panel03_04.Name = "lb_Panel03_04"
        Me.lb_Panel03_04.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel03_04.TabIndex = 11
        Me.lb_Panel03_04.Text = "4. resultados de las pruebas de puesta en servicio de las instalaciones térmicas"
        '
        'lb_Panel03_06
        '
        Me.lb_Panel03_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel03_06.Location = New System.Drawing.Point(6, 224)
        Me.lb_Panel03_06.Name = "lb_Panel03_06"
        Me.lb_Panel03_06.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel03_06.TabIndex = 10
        Me.lb_Panel03_06.Text = "6. certificado de la inspección inicial de la instalación (o instalaciones) térmi" & _
        "ca"
        '
        'lb_Panel03_05
        '
        Me.lb_Panel03_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel03_05.Location = New System.Drawing.Point(6, 200)
        Me.lb_Panel03_05.Name = "lb_Panel03_05"
        Me.lb_Panel03_05.Size = New System.Drawing.Size(540, 24)
        Me.lb_Panel03_05.TabIndex = 9
        Me.lb_Panel03_05.Text = "5. certificado de la instalación (o instalaciones) térmica"
        '
        'lb_Panel03_03
        '
        Me.lb_Panel03_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_03.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel03_03.Location = New System.Drawing.Point(6, 104)
        Me.lb_Panel03_03.Name = "lb_Panel03_03"
        Me.lb_Panel03_03.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel03_03.TabIndex = 8
        Me.lb_Panel03_03.Text = "3. documentación de origen y garantía de los materiales y equipos del punto anter" & _
        "ior"
        '
        'lb_Panel03_02
        '
        Me.lb_Panel03_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel03_02.Location = New System.Drawing.Point(6, 56)
        Me.lb_Panel03_02.Name = "lb_Panel03_02"
        Me.lb_Panel03_02.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel03_02.TabIndex = 7
        Me.lb_Panel03_02.Text = "2. relación de materiales y equipos realmente instalados (en las instalaciones tér" & _
        "micas)"
        '
        'lb_Panel03_01
        '
        Me.lb_Panel03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel03_01.Location = New System.Drawing.Point(6, 8)
        Me.lb_Panel03_01.Name = "lb_Panel03_01"
        Me.lb_Panel03_01.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel03_01.TabIndex = 6
        Me.lb_Panel03_01.Text = "1. proyecto o memoria técnica de la instalación térmica realmente ejecutada"
        '
        'Panel_Titulo_seccion_04
        '
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label24)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label25)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label32)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label33)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Panelcontenedor3)
        Me.Panel_Titulo_seccion_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_04.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_04.Name = "Panel_Titulo_seccion_04"
        Me.Panel_Titulo_seccion_04.Size = New System.Drawing.Size(818, 528)
        Me.Panel_Titulo_seccion_04.TabIndex = 384
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(676, 152)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 32)
        Me.Label24.TabIndex = 139
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(110, 144)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 40)
        Me.Label25.TabIndex = 138
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(128, 152)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(552, 32)
        Me.Label32.TabIndex = 136
        Me.Label32.Text = "Instalación Térmica"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(124, 96)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(560, 56)
        Me.Label33.TabIndex = 137
        Me.Label33.Text = "Documentacion General."
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panelcontenedor3
        '
        Me.Panelcontenedor3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panelcontenedor3.Controls.Add(Me.lb_Panel04_04)
        Me.Panelcontenedor3.Controls.Add(Me.lb_Panel04_06)
        Me.Panelcontenedor3.Controls.Add(Me.lb_Panel04_05)
        Me.Panelcontenedor3.Controls.Add(Me.lb_Panel04_03)
        Me.Panelcontenedor3.Controls.Add(Me.lb_Panel04_02)
        Me.Panelcontenedor3.Controls.Add(Me.lb_Panel04_01)
        Me.Panelcontenedor3.Location = New System.Drawing.Point(128, 184)
        Me.Panelcontenedor3.Name = "Panelcontenedor3"
        Me.Panelcontenedor3.Size = New System.Drawing.Size(552, 316)
        Me.Panelcontenedor3.TabIndex = 127
        '
        'lb_Panel04_04
        '
        Me.lb_Panel04_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel04_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel04_04.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel04_04.Location = New System.Drawing.Point(6, 152)
        Me.lb_Panel04_04.Name = "lb_Panel04_04"
        Me.lb_Panel04_04.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel04_04.TabIndex = 11
        Me.lb_Panel04_04.Text = "4. resultados de las pruebas de puesta en servicio de las instalaciones térmicas"
        '
        'lb_Panel04_06
        '
        Me.lb_Panel04_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel04_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel04_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel04_06.Location = New System.Drawing.Point(6, 224)
        Me.lb_Panel04_06.Name = "lb_Panel04_06"
        Me.lb_Panel04_06.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel04_06.TabIndex = 10
        Me.lb_Panel04_06.Text = "6. certificado de la inspección inicial de la instalación (o instalaciones) térmi" & _
        "ca"
        '
        'lb_Panel04_05
        '
        Me.lb_Panel04_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel04_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel04_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel04_05.Location = New System.Drawing.Point(6, 200)
        Me.lb_Panel04_05.Name = "lb_Panel04_05"
        Me.lb_Panel04_05.Size = New System.Drawing.Size(540, 24)
        Me.lb_Panel04_05.TabIndex = 9
        Me.lb_Panel04_05.Text = "5. certificado de la instalación (o instalaciones) térmica"
        '
        'lb_Panel04_03
        '
        Me.lb_Panel04_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel04_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel04_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel04_03.Location = New System.Drawing.Point(6, 104)
        Me.lb_Panel04_03.Name = "lb_Panel04_03"
        Me.lb_Panel04_03.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel04_03.TabIndex = 8
        Me.lb_Panel04_03.Text = "3. documentación de origen y garantía de los materiales y equipos del punto anter" & _
        "ior"
        '
        'lb_Panel04_02
        '
        Me.lb_Panel04_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel04_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel04_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel04_02.Location = New System.Drawing.Point(6, 56)
        Me.lb_Panel04_02.Name = "lb_Panel04_02"
        Me.lb_Panel04_02.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel04_02.TabIndex = 7
        Me.lb_Panel04_02.Text = "2. relación de materiales y equipos realmente instalados (en las instalaciones tér" & _
        "micas)"
        '
        'lb_Panel04_01
        '
        Me.lb_Panel04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel04_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel04_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel04_01.Location = New System.Drawing.Point(6, 8)
        Me.lb_Panel04_01.Name = "lb_Panel04_01"
        Me.lb_Panel04_01.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel04_01.TabIndex = 6
        Me.lb_Panel04_01.Text = "1. proyecto o memoria técnica de la instalación térmica realmente ejecutada"
        '
        'Panel_Titulo_seccion_05
        '
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label34)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label35)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label36)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label43)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Panelcontenedor4)
        Me.Panel_Titulo_seccion_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_05.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_05.Name = "Panel_Titulo_seccion_05"
        Me.Panel_Titulo_seccion_05.Size = New System.Drawing.Size(818, 528)
        Me.Panel_Titulo_seccion_05.TabIndex = 385
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(676, 152)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(20, 32)
        Me.Label34.TabIndex = 139
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(110, 144)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(20, 40)
        Me.Label35.TabIndex = 138
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(128, 152)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(552, 32)
        Me.Label36.TabIndex = 136
        Me.Label36.Text = "Instalación Térmica"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(124, 96)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(560, 56)
        Me.Label43.TabIndex = 137
        Me.Label43.Text = "Documentacion General."
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panelcontenedor4
        '
        Me.Panelcontenedor4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panelcontenedor4.Controls.Add(Me.lb_Panel05_04)
        Me.Panelcontenedor4.Controls.Add(Me.lb_Panel05_06)
        Me.Panelcontenedor4.Controls.Add(Me.lb_Panel05_05)
        Me.Panelcontenedor4.Controls.Add(Me.lb_Panel05_03)
        Me.Panelcontenedor4.Controls.Add(Me.lb_Panel05_02)
        Me.Panelcontenedor4.Controls.Add(Me.lb_Panel05_01)
        Me.Panelcontenedor4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panelcontenedor4.Location = New System.Drawing.Point(128, 184)
        Me.Panelcontenedor4.Name = "Panelcontenedor4"
        Me.Panelcontenedor4.Size = New System.Drawing.Size(552, 316)
        Me.Panelcontenedor4.TabIndex = 127
        '
        'lb_Panel05_04
        '
        Me.lb_Panel05_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel05_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel05_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel05_04.Location = New System.Drawing.Point(6, 152)
        Me.lb_Panel05_04.Name = "lb_Panel05_04"
        Me.lb_Panel05_04.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel05_04.TabIndex = 11
        Me.lb_Panel05_04.Text = "4. resultados de las pruebas de puesta en servicio de las instalaciones térmicas"
        '
        'lb_Panel05_06
        '
        Me.lb_Panel05_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel05_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel05_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel05_06.Location = New System.Drawing.Point(6, 224)
        Me.lb_Panel05_06.Name = "lb_Panel05_06"
        Me.lb_Panel05_06.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel05_06.TabIndex = 10
        Me.lb_Panel05_06.Text = "6. certificado de la inspección inicial de la instalación (o instalaciones) térmi" & _
        "ca"
        '
        'lb_Panel05_05
        '
        Me.lb_Panel05_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel05_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel05_05.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel05_05.Location = New System.Drawing.Point(6, 200)
        Me.lb_Panel05_05.Name = "lb_Panel05_05"
        Me.lb_Panel05_05.Size = New System.Drawing.Size(540, 24)
        Me.lb_Panel05_05.TabIndex = 9
        Me.lb_Panel05_05.Text = "5. certificado de la instalación (o instalaciones) térmica"
        '
        'lb_Panel05_03
        '
        Me.lb_Panel05_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel05_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel05_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel05_03.Location = New System.Drawing.Point(6, 104)
        Me.lb_Panel05_03.Name = "lb_Panel05_03"
        Me.lb_Panel05_03.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel05_03.TabIndex = 8
        Me.lb_Panel05_03.Text = "3. documentación de origen y garantía de los materiales y equipos del punto anter" & _
        "ior"
        '
        'lb_Panel05_02
        '
        Me.lb_Panel05_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel05_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel05_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel05_02.Location = New System.Drawing.Point(6, 56)
        Me.lb_Panel05_02.Name = "lb_Panel05_02"
        Me.lb_Panel05_02.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel05_02.TabIndex = 7
        Me.lb_Panel05_02.Text = "2. relación de materiales y equipos realmente instalados (en las instalaciones tér" & _
        "micas)"
        '
        'lb_Panel05_01
        '
        Me.lb_Panel05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel05_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel05_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel05_01.Location = New System.Drawing.Point(6, 8)
        Me.lb_Panel05_01.Name = "lb_Panel05_01"
        Me.lb_Panel05_01.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel05_01.TabIndex = 6
        Me.lb_Panel05_01.Text = "1. proyecto o memoria técnica de la instalación térmica realmente ejecutada"
        '
        'Panel_Titulo_seccion_06
        '
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label44)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label45)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label47)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label48)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Panelcontenedor5)
        Me.Panel_Titulo_seccion_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_06.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_06.Name = "Panel_Titulo_seccion_06"
        Me.Panel_Titulo_seccion_06.Size = New System.Drawing.Size(818, 528)
        Me.Panel_Titulo_seccion_06.TabIndex = 386
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(676, 152)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(20, 32)
        Me.Label44.TabIndex = 139
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(110, 144)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(20, 40)
        Me.Label45.TabIndex = 138
        '
        'Label47
        '
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(128, 152)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(552, 32)
        Me.Label47.TabIndex = 136
        Me.Label47.Text = "Instalación Térmica"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(124, 96)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(560, 56)
        Me.Label48.TabIndex = 137
        Me.Label48.Text = "Documentacion General."
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panelcontenedor5
        '
        Me.Panelcontenedor5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panelcontenedor5.Controls.Add(Me.lb_Panel06_04)
        Me.Panelcontenedor5.Controls.Add(Me.lb_Panel06_06)
        Me.Panelcontenedor5.Controls.Add(Me.lb_Panel06_05)
        Me.Panelcontenedor5.Controls.Add(Me.lb_Panel06_03)
        Me.Panelcontenedor5.Controls.Add(Me.lb_Panel06_02)
        Me.Panelcontenedor5.Controls.Add(Me.lb_Panel06_01)
        Me.Panelcontenedor5.Location = New System.Drawing.Point(128, 184)
        Me.Panelcontenedor5.Name = "Panelcontenedor5"
        Me.Panelcontenedor5.Size = New System.Drawing.Size(552, 316)
        Me.Panelcontenedor5.TabIndex = 127
        '
        'lb_Panel06_04
        '
        Me.lb_Panel06_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel06_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel06_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel06_04.Location = New System.Drawing.Point(6, 152)
        Me.lb_Panel06_04.Name = "lb_Panel06_04"
        Me.lb_Panel06_04.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel06_04.TabIndex = 11
        Me.lb_Panel06_04.Text = "4. resultados de las pruebas de puesta en servicio de las instalaciones térmicas"
        '
        'lb_Panel06_06
        '
        Me.lb_Panel06_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel06_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel06_06.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel06_06.Location = New System.Drawing.Point(6, 224)
        Me.lb_Panel06_06.Name = "lb_Panel06_06"
        Me.lb_Panel06_06.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel06_06.TabIndex = 10
        Me.lb_Panel06_06.Text = "6. certificado de la inspección inicial de la instalación (o instalaciones) térmi" & _
        "ca"
        '
        'lb_Panel06_05
        '
        Me.lb_Panel06_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel06_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel06_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel06_05.Location = New System.Drawing.Point(6, 200)
        Me.lb_Panel06_05.Name = "lb_Panel06_05"
        Me.lb_Panel06_05.Size = New System.Drawing.Size(540, 24)
        Me.lb_Panel06_05.TabIndex = 9
        Me.lb_Panel06_05.Text = "5. certificado de la instalación (o instalaciones) térmica"
        '
        'lb_Panel06_03
        '
        Me.lb_Panel06_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel06_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel06_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel06_03.Location = New System.Drawing.Point(6, 104)
        Me.lb_Panel06_03.Name = "lb_Panel06_03"
        Me.lb_Panel06_03.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel06_03.TabIndex = 8
        Me.lb_Panel06_03.Text = "3. documentación de origen y garantía de los materiales y equipos del punto anter" & _
        "ior"
        '
        'lb_Panel06_02
        '
        Me.lb_Panel06_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel06_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel06_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel06_02.Location = New System.Drawing.Point(6, 56)
        Me.lb_Panel06_02.Name = "lb_Panel06_02"
        Me.lb_Panel06_02.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel06_02.TabIndex = 7
        Me.lb_Panel06_02.Text = "2. relación de materiales y equipos realmente instalados (en las instalaciones tér" & _
        "micas)"
        '
        'lb_Panel06_01
        '
        Me.lb_Panel06_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel06_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel06_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel06_01.Location = New System.Drawing.Point(6, 8)
        Me.lb_Panel06_01.Name = "lb_Panel06_01"
        Me.lb_Panel06_01.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel06_01.TabIndex = 6
        Me.lb_Panel06_01.Text = "1. proyecto o memoria técnica de la instalación térmica realmente ejecutada"
        '
        'Panel1_new
        '
        Me.Panel1_new.Controls.Add(Me.Label3)
        Me.Panel1_new.Controls.Add(Me.Groupb2)
        Me.Panel1_new.Controls.Add(Me.TPanel_P00_02)
        Me.Panel1_new.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1_new.Location = New System.Drawing.Point(8, 32)
        Me.Panel1_new.Name = "Panel1_new"
        Me.Panel1_new.Size = New System.Drawing.Size(818, 528)
        Me.Panel1_new.TabIndex = 387
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(760, 48)
        Me.Label3.TabIndex = 388
        Me.Label3.Text = "relación de materiales y equipos realmente instalados (en las instalaciones térmi" & _
        "cas), en la que se indiquen sus características técnicas y de funcionamiento (RD " & _
        "1027/2007, art. 24)"
        '
        'Panel2_new
        '
        Me.Panel2_new.Controls.Add(Me.Label5)
        Me.Panel2_new.Controls.Add(Me.Groupb3)
        Me.Panel2_new.Controls.Add(Me.TPanel_P00_03)
        Me.Panel2_new.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2_new.Location = New System.Drawing.Point(8, 32)
        Me.Panel2_new.Name = "Panel2_new"
        Me.Panel2_new.Size = New System.Drawing.Size(818, 528)
        Me.Panel2_new.TabIndex = 388
        '
        'Panel3_new
        '
        Me.Panel3_new.Controls.Add(Me.Label7)
        Me.Panel3_new.Controls.Add(Me.TPanel_P03_01)
        Me.Panel3_new.Controls.Add(Me.Gb_P03_01)
        Me.Panel3_new.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3_new.Location = New System.Drawing.Point(8, 32)
        Me.Panel3_new.Name = "Panel3_new"
        Me.Panel3_new.Size = New System.Drawing.Size(818, 528)
        Me.Panel3_new.TabIndex = 389
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(32, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(648, 40)
        Me.Label7.TabIndex = 387
        Me.Label7.Text = "resultados de las pruebas de puesta en servicio de las instalaciones térmicas, rea" & _
        "lizadas de acuerdo con la IT 2 (RD 1027/2007, art. 24)"
        '
        'Panel5_new
        '
        Me.Panel5_new.BackColor = System.Drawing.Color.White
        Me.Panel5_new.Controls.Add(Me.Label15)
        Me.Panel5_new.Controls.Add(Me.TPanel_P05_01)
        Me.Panel5_new.Controls.Add(Me.Gb_P05_01)
        Me.Panel5_new.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5_new.Location = New System.Drawing.Point(8, 32)
        Me.Panel5_new.Name = "Panel5_new"
        Me.Panel5_new.Size = New System.Drawing.Size(818, 528)
        Me.Panel5_new.TabIndex = 390
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(26, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(640, 40)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "certificado de la inspección inicial de la instalación (o instalaciones) térmica," & _
        " cuando sea preceptivo (RD 1027/2007, art. 24)"
        '
        'TPanel_P05_01
        '
        Me.TPanel_P05_01.Alto_fijo = 352
        Me.TPanel_P05_01.Ancho_fijo = 784
        Me.TPanel_P05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P05_01.Controls.Add(Me.Groupb13)
        Me.TPanel_P05_01.DATO10 = Nothing
        Me.TPanel_P05_01.DATO11 = Nothing
        Me.TPanel_P05_01.DATO11a = Nothing
        Me.TPanel_P05_01.DATO12 = Nothing
        Me.TPanel_P05_01.DATO3 = Nothing
        Me.TPanel_P05_01.DATO8 = Nothing
        Me.TPanel_P05_01.DATO9 = Nothing
        Me.TPanel_P05_01.Location = New System.Drawing.Point(16, 152)
        Me.TPanel_P05_01.Name = "TPanel_P05_01"
        Me.TPanel_P05_01.Size = New System.Drawing.Size(784, 352)
        Me.TPanel_P05_01.TabIndex = 388
        Me.TPanel_P05_01.Tag = "1"
        Me.TPanel_P05_01.Visible = False
        '
        'Groupb13
        '
        Me.Groupb13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb13.Controls.Add(Me.btn_P05_01)
        Me.Groupb13.Controls.Add(Me.Ctrl_ListaImaxen_P05_01)
        Me.Groupb13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb13.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb13.Name = "Groupb13"
        Me.Groupb13.Size = New System.Drawing.Size(785, 360)
        Me.Groupb13.TabIndex = 137
        Me.Groupb13.TabStop = False
        Me.Groupb13.Text = Nothing
        '
        'btn_P05_01
        '
        Me.btn_P05_01.BackColor = System.Drawing.Color.White
        Me.btn_P05_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_P05_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P05_01.Location = New System.Drawing.Point(18, 18)
        Me.btn_P05_01.Name = "btn_P05_01"
        Me.btn_P05_01.Size = New System.Drawing.Size(214, 22)
        Me.btn_P05_01.TabIndex = 385
        Me.btn_P05_01.Text = "Añadir documento"
        '
        'Ctrl_ListaImaxen_P05_01
        '
        Me.Ctrl_ListaImaxen_P05_01.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaImaxen_P05_01.Location = New System.Drawing.Point(18, 42)
        Me.Ctrl_ListaImaxen_P05_01.Name = "Ctrl_ListaImaxen_P05_01"
        Me.Ctrl_ListaImaxen_P05_01.RutaDocumentos = Nothing
        Me.Ctrl_ListaImaxen_P05_01.Size = New System.Drawing.Size(752, 302)
        Me.Ctrl_ListaImaxen_P05_01.TabIndex = 384
        '
        'Gb_P05_01
        '
        Me.Gb_P05_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_P05_01.Controls.Add(Me.Control_informacion_info_06)
        Me.Gb_P05_01.Controls.Add(Me.Radio_P05_01_Separata)
        Me.Gb_P05_01.Controls.Add(Me.Radio_P05_01_escaneado)
        Me.Gb_P05_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gb_P05_01.Location = New System.Drawing.Point(15, 24)
        Me.Gb_P05_01.Name = "Gb_P05_01"
        Me.Gb_P05_01.Size = New System.Drawing.Size(785, 120)
        Me.Gb_P05_01.TabIndex = 387
        Me.Gb_P05_01.TabStop = False
        Me.Gb_P05_01.Text = Nothing
        '
        'Control_informacion_info_06
        '
        Me.Control_informacion_info_06.BackColor = System.Drawing.Color.White
        Me.Control_informacion_info_06.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_info_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_info_06.Location = New System.Drawing.Point(336, 75)
        Me.Control_informacion_info_06.Name = "Control_informacion_info_06"
        Me.Control_informacion_info_06.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_info_06.TabIndex = 382
        '
        'Radio_P05_01_Separata
        '
        Me.Radio_P05_01_Separata.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_Separata.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_Separata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_Separata.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_01_Separata.Location = New System.Drawing.Point(22, 62)
        Me.Radio_P05_01_Separata.Name = "Radio_P05_01_Separata"
        Me.Radio_P05_01_Separata.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P05_01_Separata.TabIndex = 380
        Me.Radio_P05_01_Separata.Tag = "1"
        Me.Radio_P05_01_Separata.Text = "Incorporar separata"
        '
        'Radio_P05_01_escaneado
        '
        Me.Radio_P05_01_escaneado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_escaneado.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_escaneado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_escaneado.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_01_escaneado.Location = New System.Drawing.Point(22, 88)
        Me.Radio_P05_01_escaneado.Name = "Radio_P05_01_escaneado"
        Me.Radio_P05_01_escaneado.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P05_01_escaneado.TabIndex = 381
        Me.Radio_P05_01_escaneado.Tag = "2"
        Me.Radio_P05_01_escaneado.Text = "Incorporar separata y escaneado"
        '
        'frm_LE_InstalacionTermica
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.Panel2_new)
        Me.Controls.Add(Me.Panel4_new)
        Me.Controls.Add(Me.Panel1_new)
        Me.Controls.Add(Me.Panel3_new)
        Me.Controls.Add(Me.Panel_Titulo_seccion_01)
        Me.Controls.Add(Me.Panel_Titulo_seccion_05)
        Me.Controls.Add(Me.Panel_Titulo_seccion_04)
        Me.Controls.Add(Me.Panel_Titulo_seccion_02)
        Me.Controls.Add(Me.Panel_Titulo_seccion_03)
        Me.Controls.Add(Me.Panel_Titulo_seccion_06)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Panel5_new)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 108
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_LE_InstalacionTermica"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel_P00_01.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.Gb_P00_01.ResumeLayout(False)
        Me.TPanel_P00_03.ResumeLayout(False)
        Me.Groupb6.ResumeLayout(False)
        Me.TPanel_P00_02.ResumeLayout(False)
        Me.Groupb5.ResumeLayout(False)
        Me.Groupb3.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.Panel4_new.ResumeLayout(False)
        Me.TPanel_P04_01.ResumeLayout(False)
        Me.Groupb7.ResumeLayout(False)
        Me.Gb_P04_01.ResumeLayout(False)
        Me.TPanel_P03_01.ResumeLayout(False)
        Me.Groupb9.ResumeLayout(False)
        Me.Gb_P03_01.ResumeLayout(False)
        Me.Panel_Titulo_seccion_01.ResumeLayout(False)
        Me.Panelcontenedor7.ResumeLayout(False)
        Me.Panel_Titulo_seccion_02.ResumeLayout(False)
        Me.Panelcontenedor1.ResumeLayout(False)
        Me.Panel_Titulo_seccion_03.ResumeLayout(False)
        Me.Panelcontenedor2.ResumeLayout(False)
        Me.Panel_Titulo_seccion_04.ResumeLayout(False)
        Me.Panelcontenedor3.ResumeLayout(False)
        Me.Panel_Titulo_seccion_05.ResumeLayout(False)
        Me.Panelcontenedor4.ResumeLayout(False)
        Me.Panel_Titulo_seccion_06.ResumeLayout(False)
        Me.Panelcontenedor5.ResumeLayout(False)
        Me.Panel1_new.ResumeLayout(False)
        Me.Panel2_new.ResumeLayout(False)
        Me.Panel3_new.ResumeLayout(False)
        Me.Panel5_new.ResumeLayout(False)
        Me.TPanel_P05_01.ResumeLayout(False)
        Me.Groupb13.ResumeLayout(False)
        Me.Gb_P05_01.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
