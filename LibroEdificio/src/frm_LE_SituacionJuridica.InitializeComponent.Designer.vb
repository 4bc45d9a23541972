Partial Class frm_LE_SituacionJuridica
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_LE_SituacionJuridica))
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
        Me.Groupb4 = New controles.Groupb
        Me.TextControl_011 = New controles.TextControl_01
        Me.Label3 = New System.Windows.Forms.Label
        Me.Gb_P00_01 = New controles.Groupb
        Me.Radio_P00_01_Si = New controles.control_radio_flat
        Me.Radio_P00_01_No = New controles.control_radio_flat
        Me.Label2 = New System.Windows.Forms.Label
        Me.TPanel_P00_03 = New controles.TransPanel(Me.components)
        Me.Groupb6 = New controles.Groupb
        Me.Control_informacion_info_01 = New controles.Control_informacion
        Me.btn_P00_03 = New System.Windows.Forms.Button
        Me.Ctrl_ListaImaxen_P00_03 = New ctrl_ListaImaxen
        Me.Radio_P00_03_si_separata = New controles.control_radio_flat
        Me.Radio_P00_03_si_escaneado = New controles.control_radio_flat
        Me.TPanel_P00_02 = New controles.TransPanel(Me.components)
        Me.Groupb5 = New controles.Groupb
        Me.Control_informacion_info_05 = New controles.Control_informacion
        Me.btn_P00_02 = New System.Windows.Forms.Button
        Me.Ctrl_ListaImaxen_P00_02 = New ctrl_ListaImaxen
        Me.Radio_P00_02_Si_separata = New controles.control_radio_flat
        Me.Radio_P00_02_Si_escaneado = New controles.control_radio_flat
        Me.Groupb3 = New controles.Groupb
        Me.Label5 = New System.Windows.Forms.Label
        Me.Radio_P00_03_si = New controles.control_radio_flat
        Me.Radio_P00_03_No = New controles.control_radio_flat
        Me.Groupb2 = New controles.Groupb
        Me.Label4 = New System.Windows.Forms.Label
        Me.Radio_P00_02_Si = New controles.control_radio_flat
        Me.Radio_P00_02_No = New controles.control_radio_flat
        Me.Panel4_new = New System.Windows.Forms.Panel
        Me.TPanel_P04_01 = New controles.TransPanel(Me.components)
        Me.Groupb7 = New controles.Groupb
        Me.Control_informacion_info_03 = New controles.Control_informacion
        Me.btn_P04_01 = New System.Windows.Forms.Button
        Me.Ctrl_ListaImaxen_P04_01 = New ctrl_ListaImaxen
        Me.Radio_P04_01_Si_separata = New controles.control_radio_flat
        Me.Radio_P04_01_Si_escaneado = New controles.control_radio_flat
        Me.Gb_P04_01 = New controles.Groupb
        Me.Radio_P04_01_Si = New controles.control_radio_flat
        Me.Radio_P04_01_No = New controles.control_radio_flat
        Me.Label1 = New System.Windows.Forms.Label
        Me.TPanel_P03_01 = New controles.TransPanel(Me.components)
        Me.Groupb9 = New controles.Groupb
        Me.Control_informacion_info_02 = New controles.Control_informacion
        Me.btn_P03_01 = New System.Windows.Forms.Button
        Me.Ctrl_ListaImaxen_P03_01 = New ctrl_ListaImaxen
        Me.Radio_P03_01_Si_separata = New controles.control_radio_flat
        Me.Radio_P03_01_Si_escaneado = New controles.control_radio_flat
        Me.Gb_P03_01 = New controles.Groupb
        Me.Radio_P03_01_Si = New controles.control_radio_flat
        Me.Radio_P03_01_No = New controles.control_radio_flat
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel_Titulo_seccion_01 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Panel55 = New System.Windows.Forms.Panel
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
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lb_Panel02_06 = New System.Windows.Forms.Label
        Me.lb_Panel02_05 = New System.Windows.Forms.Label
        Me.lb_Panel02_04 = New System.Windows.Forms.Label
        Me.lb_Panel02_03 = New System.Windows.Forms.Label
        Me.lb_Panel02_02 = New System.Windows.Forms.Label
        Me.lb_Panel02_01 = New System.Windows.Forms.Label
        Me.Panel_Titulo_seccion_03 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.lb_Panel03_06 = New System.Windows.Forms.Label
        Me.lb_Panel03_05 = New System.Windows.Forms.Label
        Me.lb_Panel03_04 = New System.Windows.Forms.Label
        Me.lb_Panel03_03 = New System.Windows.Forms.Label
        Me.lb_Panel03_02 = New System.Windows.Forms.Label
        Me.lb_Panel03_01 = New System.Windows.Forms.Label
        Me.Panel_Titulo_seccion_04 = New System.Windows.Forms.Panel
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.lb_Panel04_06 = New System.Windows.Forms.Label
        Me.lb_Panel04_05 = New System.Windows.Forms.Label
        Me.lb_Panel04_04 = New System.Windows.Forms.Label
        Me.lb_Panel04_03 = New System.Windows.Forms.Label
        Me.lb_Panel04_02 = New System.Windows.Forms.Label
        Me.lb_Panel04_01 = New System.Windows.Forms.Label
        Me.Panel_Titulo_seccion_05 = New System.Windows.Forms.Panel
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.lb_Panel05_06 = New System.Windows.Forms.Label
        Me.lb_Panel05_05 = New System.Windows.Forms.Label
        Me.lb_Panel05_04 = New System.Windows.Forms.Label
        Me.lb_Panel05_03 = New System.Windows.Forms.Label
        Me.lb_Panel05_02 = New System.Windows.Forms.Label
        Me.lb_Panel05_01 = New System.Windows.Forms.Label
        Me.Panel_Titulo_seccion_06 = New System.Windows.Forms.Panel
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.lb_Panel06_06 = New System.Windows.Forms.Label
        Me.lb_Panel06_05 = New System.Windows.Forms.Label
        Me.lb_Panel06_04 = New System.Windows.Forms.Label
        Me.lb_Panel06_03 = New System.Windows.Forms.Label
        Me.lb_Panel06_02 = New System.Windows.Forms.Label
        Me.lb_Panel06_01 = New System.Windows.Forms.Label
        Me.Panel1_new = New System.Windows.Forms.Panel
        Me.Panel2_new = New System.Windows.Forms.Panel
        Me.Panel3_new = New System.Windows.Forms.Panel
        Me.Panel5_new = New System.Windows.Forms.Panel
        Me.TPanel_P05_01 = New controles.TransPanel(Me.components)
        Me.Groupb13 = New controles.Groupb
        Me.Control_informacion_info_04 = New controles.Control_informacion
        Me.btn_P05_01 = New System.Windows.Forms.Button
        Me.Ctrl_ListaImaxen_P05_01 = New ctrl_ListaImaxen
        Me.Radio_P05_01_Si_separata = New controles.control_radio_flat
        Me.Radio_P05_01_Si_escaneado = New controles.control_radio_flat
        Me.Gb_P05_01 = New controles.Groupb
        Me.Radio_P05_01_Si = New controles.control_radio_flat
        Me.Radio_P05_01_No = New controles.control_radio_flat
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel_P00_01.SuspendLayout()
        Me.Groupb4.SuspendLayout()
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
        Me.Panel55.SuspendLayout()
        Me.Panel_Titulo_seccion_02.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel_Titulo_seccion_03.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel_Titulo_seccion_04.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel_Titulo_seccion_05.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel_Titulo_seccion_06.SuspendLayout()
        Me.Panel8.SuspendLayout()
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
        Me.lb_titulo.Text = "Libro del edificio. Situación Jurídica"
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
        Me.Panel0.Controls.Add(Me.Gb_P00_01)
        Me.Panel0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel0.Location = New System.Drawing.Point(8, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(816, 528)
        Me.Panel0.TabIndex = 374
        '
        'TPanel_P00_01
        '
        Me.TPanel_P00_01.Alto_fijo = CType(260, Short)
        Me.TPanel_P00_01.Ancho_fijo = CType(756, Short)
        Me.TPanel_P00_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P00_01.Controls.Add(Me.Groupb4)
        Me.TPanel_P00_01.DATO10 = Nothing
        Me.TPanel_P00_01.DATO11 = Nothing
        Me.TPanel_P00_01.DATO11a = Nothing
        Me.TPanel_P00_01.DATO12 = Nothing
        Me.TPanel_P00_01.DATO3 = Nothing
        Me.TPanel_P00_01.DATO8 = Nothing
        Me.TPanel_P00_01.DATO9 = Nothing
        Me.TPanel_P00_01.Location = New System.Drawing.Point(16, 204)
        Me.TPanel_P00_01.Name = "TPanel_P00_01"
        Me.TPanel_P00_01.Size = New System.Drawing.Size(756, 260)
        Me.TPanel_P00_01.TabIndex = 386
        Me.TPanel_P00_01.Tag = "1"
        Me.TPanel_P00_01.Visible = False
        '
        'Groupb4
        '
        Me.Groupb4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb4.Controls.Add(Me.TextControl_011)
        Me.Groupb4.Controls.Add(Me.Label3)
        Me.Groupb4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb4.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb4.Name = "Groupb4"
        Me.Groupb4.Size = New System.Drawing.Size(757, 268)
        Me.Groupb4.TabIndex = 137
        Me.Groupb4.TabStop = False
        Me.Groupb4.Text = Nothing
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(16, 72)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(724, 184)
        Me.TextControl_011.TabIndex = 65
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(314, 22)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "Indique el régimen de protección."
        '
        'Gb_P00_01
        '
        Me.Gb_P00_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_P00_01.Controls.Add(Me.Radio_P00_01_Si)
        Me.Gb_P00_01.Controls.Add(Me.Radio_P00_01_No)
        Me.Gb_P00_01.Controls.Add(Me.Label2)
        Me.Gb_P00_01.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gb_P00_01.Location = New System.Drawing.Point(12, 32)
        Me.Gb_P00_01.Name = "Gb_P00_01"
        Me.Gb_P00_01.Size = New System.Drawing.Size(760, 148)
        Me.Gb_P00_01.TabIndex = 383
        Me.Gb_P00_01.TabStop = False
        Me.Gb_P00_01.Text = "Régimen jurídico de protección."
        '
        'Radio_P00_01_Si
        '
        Me.Radio_P00_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_01_Si.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_01_Si.Location = New System.Drawing.Point(44, 84)
        Me.Radio_P00_01_Si.Name = "Radio_P00_01_Si"
        Me.Radio_P00_01_Si.Size = New System.Drawing.Size(442, 23)
        Me.Radio_P00_01_Si.TabIndex = 380
        Me.Radio_P00_01_Si.Tag = "1"
        Me.Radio_P00_01_Si.Text = "Sí"
        '
        'Radio_P00_01_No
        '
        Me.Radio_P00_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_01_No.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_01_No.Location = New System.Drawing.Point(44, 108)
        Me.Radio_P00_01_No.Name = "Radio_P00_01_No"
        Me.Radio_P00_01_No.Size = New System.Drawing.Size(442, 23)
        Me.Radio_P00_01_No.TabIndex = 381
        Me.Radio_P00_01_No.Tag = "2"
        Me.Radio_P00_01_No.Text = "No"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(362, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "¿Es una obra sujeta a algún régimen de protección?"
        '
        'TPanel_P00_03
        '
        Me.TPanel_P00_03.Alto_fijo = CType(352, Short)
        Me.TPanel_P00_03.Ancho_fijo = CType(784, Short)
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
        Me.Groupb6.Controls.Add(Me.Control_informacion_info_01)
        Me.Groupb6.Controls.Add(Me.btn_P00_03)
        Me.Groupb6.Controls.Add(Me.Ctrl_ListaImaxen_P00_03)
        Me.Groupb6.Controls.Add(Me.Radio_P00_03_si_separata)
        Me.Groupb6.Controls.Add(Me.Radio_P00_03_si_escaneado)
        Me.Groupb6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb6.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb6.Name = "Groupb6"
        Me.Groupb6.Size = New System.Drawing.Size(785, 360)
        Me.Groupb6.TabIndex = 137
        Me.Groupb6.TabStop = False
        Me.Groupb6.Text = Nothing
        '
        'Control_informacion_info_01
        '
        Me.Control_informacion_info_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_info_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_info_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_info_01.Location = New System.Drawing.Point(312, 26)
        Me.Control_informacion_info_01.Name = "Control_informacion_info_01"
        Me.Control_informacion_info_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_info_01.TabIndex = 387
        '
        'btn_P00_03
        '
        Me.btn_P00_03.BackColor = System.Drawing.Color.White
        Me.btn_P00_03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_P00_03.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P00_03.Location = New System.Drawing.Point(18, 64)
        Me.btn_P00_03.Name = "btn_P00_03"
        Me.btn_P00_03.Size = New System.Drawing.Size(214, 22)
        Me.btn_P00_03.TabIndex = 386
        Me.btn_P00_03.Text = "Añadir documento"
        Me.btn_P00_03.Visible = False
        '
        'Ctrl_ListaImaxen_P00_03
        '
        Me.Ctrl_ListaImaxen_P00_03.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaImaxen_P00_03.Location = New System.Drawing.Point(16, 88)
        Me.Ctrl_ListaImaxen_P00_03.Name = "Ctrl_ListaImaxen_P00_03"
        Me.Ctrl_ListaImaxen_P00_03.RutaDocumentos = Nothing
        Me.Ctrl_ListaImaxen_P00_03.Size = New System.Drawing.Size(762, 250)
        Me.Ctrl_ListaImaxen_P00_03.TabIndex = 382
        '
        'Radio_P00_03_si_separata
        '
        Me.Radio_P00_03_si_separata.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_03_si_separata.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_03_si_separata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_03_si_separata.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_03_si_separata.Location = New System.Drawing.Point(16, 16)
        Me.Radio_P00_03_si_separata.Name = "Radio_P00_03_si_separata"
        Me.Radio_P00_03_si_separata.Size = New System.Drawing.Size(296, 23)
        Me.Radio_P00_03_si_separata.TabIndex = 380
        Me.Radio_P00_03_si_separata.Tag = "1"
        Me.Radio_P00_03_si_separata.Text = "Incorporar separata"
        '
        'Radio_P00_03_si_escaneado
        '
        Me.Radio_P00_03_si_escaneado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_03_si_escaneado.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_03_si_escaneado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_03_si_escaneado.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_03_si_escaneado.Location = New System.Drawing.Point(16, 40)
        Me.Radio_P00_03_si_escaneado.Name = "Radio_P00_03_si_escaneado"
        Me.Radio_P00_03_si_escaneado.Size = New System.Drawing.Size(296, 23)
        Me.Radio_P00_03_si_escaneado.TabIndex = 381
        Me.Radio_P00_03_si_escaneado.Tag = "2"
        Me.Radio_P00_03_si_escaneado.Text = "Incorporar separata y escaneado"
        '
        'TPanel_P00_02
        '
        Me.TPanel_P00_02.Alto_fijo = CType(360, Short)
        Me.TPanel_P00_02.Ancho_fijo = CType(784, Short)
        Me.TPanel_P00_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P00_02.Controls.Add(Me.Groupb5)
        Me.TPanel_P00_02.DATO10 = Nothing
        Me.TPanel_P00_02.DATO11 = Nothing
        Me.TPanel_P00_02.DATO11a = Nothing
        Me.TPanel_P00_02.DATO12 = Nothing
        Me.TPanel_P00_02.DATO3 = Nothing
        Me.TPanel_P00_02.DATO8 = Nothing
        Me.TPanel_P00_02.DATO9 = Nothing
        Me.TPanel_P00_02.Location = New System.Drawing.Point(16, 144)
        Me.TPanel_P00_02.Name = "TPanel_P00_02"
        Me.TPanel_P00_02.Size = New System.Drawing.Size(784, 352)
        Me.TPanel_P00_02.TabIndex = 387
        Me.TPanel_P00_02.Tag = "1"
        Me.TPanel_P00_02.Visible = False
        '
        'Groupb5
        '
        Me.Groupb5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb5.Controls.Add(Me.Control_informacion_info_05)
        Me.Groupb5.Controls.Add(Me.btn_P00_02)
        Me.Groupb5.Controls.Add(Me.Ctrl_ListaImaxen_P00_02)
        Me.Groupb5.Controls.Add(Me.Radio_P00_02_Si_separata)
        Me.Groupb5.Controls.Add(Me.Radio_P00_02_Si_escaneado)
        Me.Groupb5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb5.Location = New System.Drawing.Point(0, -8)
        Me.Groupb5.Name = "Groupb5"
        Me.Groupb5.Size = New System.Drawing.Size(784, 360)
        Me.Groupb5.TabIndex = 137
        Me.Groupb5.TabStop = False
        Me.Groupb5.Text = Nothing
        '
        'Control_informacion_info_05
        '
        Me.Control_informacion_info_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_info_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_info_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_info_05.Location = New System.Drawing.Point(312, 26)
        Me.Control_informacion_info_05.Name = "Control_informacion_info_05"
        Me.Control_informacion_info_05.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_info_05.TabIndex = 387
        '
        'btn_P00_02
        '
        Me.btn_P00_02.BackColor = System.Drawing.Color.White
        Me.btn_P00_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_P00_02.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P00_02.Location = New System.Drawing.Point(16, 64)
        Me.btn_P00_02.Name = "btn_P00_02"
        Me.btn_P00_02.Size = New System.Drawing.Size(212, 22)
        Me.btn_P00_02.TabIndex = 386
        Me.btn_P00_02.Text = "Añadir documento"
        Me.btn_P00_02.Visible = False
        '
        'Ctrl_ListaImaxen_P00_02
        '
        Me.Ctrl_ListaImaxen_P00_02.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaImaxen_P00_02.Location = New System.Drawing.Point(14, 88)
        Me.Ctrl_ListaImaxen_P00_02.Name = "Ctrl_ListaImaxen_P00_02"
        Me.Ctrl_ListaImaxen_P00_02.RutaDocumentos = Nothing
        Me.Ctrl_ListaImaxen_P00_02.Size = New System.Drawing.Size(754, 254)
        Me.Ctrl_ListaImaxen_P00_02.TabIndex = 382
        '
        'Radio_P00_02_Si_separata
        '
        Me.Radio_P00_02_Si_separata.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_02_Si_separata.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_02_Si_separata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_02_Si_separata.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_02_Si_separata.Location = New System.Drawing.Point(16, 16)
        Me.Radio_P00_02_Si_separata.Name = "Radio_P00_02_Si_separata"
        Me.Radio_P00_02_Si_separata.Size = New System.Drawing.Size(296, 23)
        Me.Radio_P00_02_Si_separata.TabIndex = 380
        Me.Radio_P00_02_Si_separata.Tag = "1"
        Me.Radio_P00_02_Si_separata.Text = "Incorporar separata"
        '
        'Radio_P00_02_Si_escaneado
        '
        Me.Radio_P00_02_Si_escaneado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_02_Si_escaneado.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_02_Si_escaneado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_02_Si_escaneado.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_02_Si_escaneado.Location = New System.Drawing.Point(16, 40)
        Me.Radio_P00_02_Si_escaneado.Name = "Radio_P00_02_Si_escaneado"
        Me.Radio_P00_02_Si_escaneado.Size = New System.Drawing.Size(296, 23)
        Me.Radio_P00_02_Si_escaneado.TabIndex = 381
        Me.Radio_P00_02_Si_escaneado.Tag = "2"
        Me.Radio_P00_02_Si_escaneado.Text = "Incorporar separata y escaneado"
        '
        'Groupb3
        '
        Me.Groupb3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb3.Controls.Add(Me.Label5)
        Me.Groupb3.Controls.Add(Me.Radio_P00_03_si)
        Me.Groupb3.Controls.Add(Me.Radio_P00_03_No)
        Me.Groupb3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb3.Location = New System.Drawing.Point(16, 16)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(784, 120)
        Me.Groupb3.TabIndex = 385
        Me.Groupb3.TabStop = False
        Me.Groupb3.Text = "Estatutos de la comunidad "
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(690, 34)
        Me.Label5.TabIndex = 380
        Me.Label5.Text = "¿Existen estatutos de la comunidad con las modificaciones  de las que fuesen obje" & _
            "to?"
        '
        'Radio_P00_03_si
        '
        Me.Radio_P00_03_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_03_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_03_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_03_si.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_03_si.Location = New System.Drawing.Point(14, 64)
        Me.Radio_P00_03_si.Name = "Radio_P00_03_si"
        Me.Radio_P00_03_si.Size = New System.Drawing.Size(360, 23)
        Me.Radio_P00_03_si.TabIndex = 378
        Me.Radio_P00_03_si.Tag = "1"
        Me.Radio_P00_03_si.Text = "Sí"
        '
        'Radio_P00_03_No
        '
        Me.Radio_P00_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_03_No.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_03_No.Location = New System.Drawing.Point(14, 88)
        Me.Radio_P00_03_No.Name = "Radio_P00_03_No"
        Me.Radio_P00_03_No.Size = New System.Drawing.Size(360, 23)
        Me.Radio_P00_03_No.TabIndex = 379
        Me.Radio_P00_03_No.Tag = "2"
        Me.Radio_P00_03_No.Text = "No"
        '
        'Groupb2
        '
        Me.Groupb2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb2.Controls.Add(Me.Label4)
        Me.Groupb2.Controls.Add(Me.Radio_P00_02_Si)
        Me.Groupb2.Controls.Add(Me.Radio_P00_02_No)
        Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb2.Location = New System.Drawing.Point(16, 16)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(784, 120)
        Me.Groupb2.TabIndex = 384
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = "Copia de escritura de división horizontal."
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(496, 23)
        Me.Label4.TabIndex = 380
        Me.Label4.Text = "¿Existe copia de escritua de división horizontal?"
        '
        'Radio_P00_02_Si
        '
        Me.Radio_P00_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_02_Si.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_02_Si.Location = New System.Drawing.Point(20, 64)
        Me.Radio_P00_02_Si.Name = "Radio_P00_02_Si"
        Me.Radio_P00_02_Si.Size = New System.Drawing.Size(324, 23)
        Me.Radio_P00_02_Si.TabIndex = 378
        Me.Radio_P00_02_Si.Tag = "1"
        Me.Radio_P00_02_Si.Text = "Sí"
        '
        'Radio_P00_02_No
        '
        Me.Radio_P00_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_02_No.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_02_No.Location = New System.Drawing.Point(20, 88)
        Me.Radio_P00_02_No.Name = "Radio_P00_02_No"
        Me.Radio_P00_02_No.Size = New System.Drawing.Size(324, 23)
        Me.Radio_P00_02_No.TabIndex = 379
        Me.Radio_P00_02_No.Tag = "2"
        Me.Radio_P00_02_No.Text = "No"
        '
        'Panel4_new
        '
        Me.Panel4_new.BackColor = System.Drawing.Color.White
        Me.Panel4_new.Controls.Add(Me.TPanel_P04_01)
        Me.Panel4_new.Controls.Add(Me.Gb_P04_01)
        Me.Panel4_new.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4_new.Location = New System.Drawing.Point(8, 32)
        Me.Panel4_new.Name = "Panel4_new"
        Me.Panel4_new.Size = New System.Drawing.Size(816, 528)
        Me.Panel4_new.TabIndex = 375
        '
        'TPanel_P04_01
        '
        Me.TPanel_P04_01.Alto_fijo = CType(352, Short)
        Me.TPanel_P04_01.Ancho_fijo = CType(784, Short)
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
        Me.Groupb7.Controls.Add(Me.Control_informacion_info_03)
        Me.Groupb7.Controls.Add(Me.btn_P04_01)
        Me.Groupb7.Controls.Add(Me.Ctrl_ListaImaxen_P04_01)
        Me.Groupb7.Controls.Add(Me.Radio_P04_01_Si_separata)
        Me.Groupb7.Controls.Add(Me.Radio_P04_01_Si_escaneado)
        Me.Groupb7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb7.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb7.Name = "Groupb7"
        Me.Groupb7.Size = New System.Drawing.Size(785, 360)
        Me.Groupb7.TabIndex = 137
        Me.Groupb7.TabStop = False
        Me.Groupb7.Text = Nothing
        '
        'Control_informacion_info_03
        '
        Me.Control_informacion_info_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_info_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_info_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_info_03.Location = New System.Drawing.Point(312, 37)
        Me.Control_informacion_info_03.Name = "Control_informacion_info_03"
        Me.Control_informacion_info_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_info_03.TabIndex = 386
        '
        'btn_P04_01
        '
        Me.btn_P04_01.BackColor = System.Drawing.Color.White
        Me.btn_P04_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_P04_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P04_01.Location = New System.Drawing.Point(20, 80)
        Me.btn_P04_01.Name = "btn_P04_01"
        Me.btn_P04_01.Size = New System.Drawing.Size(214, 22)
        Me.btn_P04_01.TabIndex = 385
        Me.btn_P04_01.Text = "Añadir documento"
        Me.btn_P04_01.Visible = False
        '
        'Ctrl_ListaImaxen_P04_01
        '
        Me.Ctrl_ListaImaxen_P04_01.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaImaxen_P04_01.Location = New System.Drawing.Point(20, 104)
        Me.Ctrl_ListaImaxen_P04_01.Name = "Ctrl_ListaImaxen_P04_01"
        Me.Ctrl_ListaImaxen_P04_01.RutaDocumentos = Nothing
        Me.Ctrl_ListaImaxen_P04_01.Size = New System.Drawing.Size(752, 246)
        Me.Ctrl_ListaImaxen_P04_01.TabIndex = 384
        Me.Ctrl_ListaImaxen_P04_01.Visible = False
        '
        'Radio_P04_01_Si_separata
        '
        Me.Radio_P04_01_Si_separata.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_Si_separata.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_Si_separata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_Si_separata.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P04_01_Si_separata.Location = New System.Drawing.Point(20, 26)
        Me.Radio_P04_01_Si_separata.Name = "Radio_P04_01_Si_separata"
        Me.Radio_P04_01_Si_separata.Size = New System.Drawing.Size(296, 23)
        Me.Radio_P04_01_Si_separata.TabIndex = 382
        Me.Radio_P04_01_Si_separata.Tag = "1"
        Me.Radio_P04_01_Si_separata.Text = "Incorporar separata"
        '
        'Radio_P04_01_Si_escaneado
        '
        Me.Radio_P04_01_Si_escaneado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_Si_escaneado.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_Si_escaneado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_Si_escaneado.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P04_01_Si_escaneado.Location = New System.Drawing.Point(20, 52)
        Me.Radio_P04_01_Si_escaneado.Name = "Radio_P04_01_Si_escaneado"
        Me.Radio_P04_01_Si_escaneado.Size = New System.Drawing.Size(296, 23)
        Me.Radio_P04_01_Si_escaneado.TabIndex = 383
        Me.Radio_P04_01_Si_escaneado.Tag = "2"
        Me.Radio_P04_01_Si_escaneado.Text = "Incorporar separata y escaneado"
        '
        'Gb_P04_01
        '
        Me.Gb_P04_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_P04_01.Controls.Add(Me.Radio_P04_01_Si)
        Me.Gb_P04_01.Controls.Add(Me.Radio_P04_01_No)
        Me.Gb_P04_01.Controls.Add(Me.Label1)
        Me.Gb_P04_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gb_P04_01.Location = New System.Drawing.Point(15, 8)
        Me.Gb_P04_01.Name = "Gb_P04_01"
        Me.Gb_P04_01.Size = New System.Drawing.Size(785, 136)
        Me.Gb_P04_01.TabIndex = 387
        Me.Gb_P04_01.TabStop = False
        Me.Gb_P04_01.Text = Nothing
        '
        'Radio_P04_01_Si
        '
        Me.Radio_P04_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_Si.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P04_01_Si.Location = New System.Drawing.Point(20, 86)
        Me.Radio_P04_01_Si.Name = "Radio_P04_01_Si"
        Me.Radio_P04_01_Si.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P04_01_Si.TabIndex = 380
        Me.Radio_P04_01_Si.Tag = "1"
        Me.Radio_P04_01_Si.Text = "Sí"
        '
        'Radio_P04_01_No
        '
        Me.Radio_P04_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_No.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P04_01_No.Location = New System.Drawing.Point(20, 110)
        Me.Radio_P04_01_No.Name = "Radio_P04_01_No"
        Me.Radio_P04_01_No.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P04_01_No.TabIndex = 381
        Me.Radio_P04_01_No.Tag = "2"
        Me.Radio_P04_01_No.Text = "No"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(734, 68)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "¿Hay garantías constituidas por el edificio en cumplimiento de la legislación vig" & _
            "ente para responder por daños materiales ocasionados por vicios y defectos de la" & _
            " construcción, con indicación del tipo de seguro suscrito y de los datos de la c" & _
            "ompañía aseguradora?."
        '
        'TPanel_P03_01
        '
        Me.TPanel_P03_01.Alto_fijo = CType(352, Short)
        Me.TPanel_P03_01.Ancho_fijo = CType(784, Short)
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
        Me.Groupb9.Controls.Add(Me.Control_informacion_info_02)
        Me.Groupb9.Controls.Add(Me.btn_P03_01)
        Me.Groupb9.Controls.Add(Me.Ctrl_ListaImaxen_P03_01)
        Me.Groupb9.Controls.Add(Me.Radio_P03_01_Si_separata)
        Me.Groupb9.Controls.Add(Me.Radio_P03_01_Si_escaneado)
        Me.Groupb9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb9.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb9.Name = "Groupb9"
        Me.Groupb9.Size = New System.Drawing.Size(785, 360)
        Me.Groupb9.TabIndex = 137
        Me.Groupb9.TabStop = False
        Me.Groupb9.Text = Nothing
        '
        'Control_informacion_info_02
        '
        Me.Control_informacion_info_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_info_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_info_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_info_02.Location = New System.Drawing.Point(312, 37)
        Me.Control_informacion_info_02.Name = "Control_informacion_info_02"
        Me.Control_informacion_info_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_info_02.TabIndex = 386
        '
        'btn_P03_01
        '
        Me.btn_P03_01.BackColor = System.Drawing.Color.White
        Me.btn_P03_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_P03_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P03_01.Location = New System.Drawing.Point(20, 80)
        Me.btn_P03_01.Name = "btn_P03_01"
        Me.btn_P03_01.Size = New System.Drawing.Size(214, 22)
        Me.btn_P03_01.TabIndex = 385
        Me.btn_P03_01.Text = "Añadir documento"
        Me.btn_P03_01.Visible = False
        '
        'Ctrl_ListaImaxen_P03_01
        '
        Me.Ctrl_ListaImaxen_P03_01.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaImaxen_P03_01.Location = New System.Drawing.Point(20, 104)
        Me.Ctrl_ListaImaxen_P03_01.Name = "Ctrl_ListaImaxen_P03_01"
        Me.Ctrl_ListaImaxen_P03_01.RutaDocumentos = Nothing
        Me.Ctrl_ListaImaxen_P03_01.Size = New System.Drawing.Size(742, 242)
        Me.Ctrl_ListaImaxen_P03_01.TabIndex = 384
        Me.Ctrl_ListaImaxen_P03_01.Visible = False
        '
        'Radio_P03_01_Si_separata
        '
        Me.Radio_P03_01_Si_separata.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_Si_separata.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_Si_separata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_Si_separata.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P03_01_Si_separata.Location = New System.Drawing.Point(20, 26)
        Me.Radio_P03_01_Si_separata.Name = "Radio_P03_01_Si_separata"
        Me.Radio_P03_01_Si_separata.Size = New System.Drawing.Size(296, 23)
        Me.Radio_P03_01_Si_separata.TabIndex = 382
        Me.Radio_P03_01_Si_separata.Tag = "1"
        Me.Radio_P03_01_Si_separata.Text = "Incorporar separata"
        '
        'Radio_P03_01_Si_escaneado
        '
        Me.Radio_P03_01_Si_escaneado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_Si_escaneado.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_Si_escaneado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_Si_escaneado.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P03_01_Si_escaneado.Location = New System.Drawing.Point(20, 52)
        Me.Radio_P03_01_Si_escaneado.Name = "Radio_P03_01_Si_escaneado"
        Me.Radio_P03_01_Si_escaneado.Size = New System.Drawing.Size(296, 23)
        Me.Radio_P03_01_Si_escaneado.TabIndex = 383
        Me.Radio_P03_01_Si_escaneado.Tag = "2"
        Me.Radio_P03_01_Si_escaneado.Text = "Incorporar separata y escaneado"
        '
        'Gb_P03_01
        '
        Me.Gb_P03_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_P03_01.Controls.Add(Me.Radio_P03_01_Si)
        Me.Gb_P03_01.Controls.Add(Me.Radio_P03_01_No)
        Me.Gb_P03_01.Controls.Add(Me.Label10)
        Me.Gb_P03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gb_P03_01.Location = New System.Drawing.Point(16, 8)
        Me.Gb_P03_01.Name = "Gb_P03_01"
        Me.Gb_P03_01.Size = New System.Drawing.Size(784, 136)
        Me.Gb_P03_01.TabIndex = 383
        Me.Gb_P03_01.TabStop = False
        Me.Gb_P03_01.Text = Nothing
        '
        'Radio_P03_01_Si
        '
        Me.Radio_P03_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_Si.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P03_01_Si.Location = New System.Drawing.Point(14, 82)
        Me.Radio_P03_01_Si.Name = "Radio_P03_01_Si"
        Me.Radio_P03_01_Si.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P03_01_Si.TabIndex = 380
        Me.Radio_P03_01_Si.Tag = "1"
        Me.Radio_P03_01_Si.Text = "Sí"
        '
        'Radio_P03_01_No
        '
        Me.Radio_P03_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_No.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P03_01_No.Location = New System.Drawing.Point(14, 106)
        Me.Radio_P03_01_No.Name = "Radio_P03_01_No"
        Me.Radio_P03_01_No.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P03_01_No.TabIndex = 381
        Me.Radio_P03_01_No.Tag = "2"
        Me.Radio_P03_01_No.Text = "No"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(750, 78)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "¿Hay garantías constituidas por el edificio en cumplimiento de la legislación vig" & _
            "ente para responder por daños materiales ocasionados por vicios y defectos de la" & _
            " construcción, con indicación del tipo de seguro suscrito y de los datos de la c" & _
            "ompañía aseguradora?."
        '
        'Panel_Titulo_seccion_01
        '
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label7)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label260)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label257)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label251)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label277)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Panel55)
        Me.Panel_Titulo_seccion_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_01.Name = "Panel_Titulo_seccion_01"
        Me.Panel_Titulo_seccion_01.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_01.TabIndex = 381
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(132, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(568, 32)
        Me.Label7.TabIndex = 132
        Me.Label7.Text = "según Ley 4/2003, de vivienda de Galicia"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label260
        '
        Me.Label260.Location = New System.Drawing.Point(676, 144)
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
        Me.Label251.Location = New System.Drawing.Point(128, 144)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(552, 32)
        Me.Label251.TabIndex = 126
        Me.Label251.Text = "Situación jurídica"
        '
        'Label277
        '
        Me.Label277.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(124, 72)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(560, 56)
        Me.Label277.TabIndex = 128
        Me.Label277.Text = "Documentacion Uso Vivienda."
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel55.Controls.Add(Me.lb_Panel01_06)
        Me.Panel55.Controls.Add(Me.lb_Panel01_05)
        Me.Panel55.Controls.Add(Me.lb_Panel01_04)
        Me.Panel55.Controls.Add(Me.lb_Panel01_03)
        Me.Panel55.Controls.Add(Me.lb_Panel01_02)
        Me.Panel55.Controls.Add(Me.lb_Panel01_01)
        Me.Panel55.Location = New System.Drawing.Point(128, 176)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(552, 316)
        Me.Panel55.TabIndex = 127
        '
        'lb_Panel01_06
        '
        Me.lb_Panel01_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel01_06.Location = New System.Drawing.Point(6, 224)
        Me.lb_Panel01_06.Name = "lb_Panel01_06"
        Me.lb_Panel01_06.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel01_06.TabIndex = 5
        Me.lb_Panel01_06.Text = "6. Otras garantías sobre instalaciones o servicios comunes del inmueble"
        '
        'lb_Panel01_05
        '
        Me.lb_Panel01_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel01_05.Location = New System.Drawing.Point(6, 152)
        Me.lb_Panel01_05.Name = "lb_Panel01_05"
        Me.lb_Panel01_05.Size = New System.Drawing.Size(540, 72)
        Me.lb_Panel01_05.TabIndex = 4
        Me.lb_Panel01_05.Text = "5. Garantías constituidas por el edificio en cumplimiento de la legislación vigen" & _
            "te para responder por daños materiales ocasionados por vicios y defectos de la co" & _
            "nstrucción"
        '
        'lb_Panel01_04
        '
        Me.lb_Panel01_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel01_04.Location = New System.Drawing.Point(6, 104)
        Me.lb_Panel01_04.Name = "lb_Panel01_04"
        Me.lb_Panel01_04.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel01_04.TabIndex = 3
        Me.lb_Panel01_04.Text = "4. Descripción de cargas y gravámenes de naturaleza real existentes sobre el pred" & _
            "io."
        '
        'lb_Panel01_03
        '
        Me.lb_Panel01_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel01_03.Location = New System.Drawing.Point(6, 72)
        Me.lb_Panel01_03.Name = "lb_Panel01_03"
        Me.lb_Panel01_03.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel01_03.TabIndex = 2
        Me.lb_Panel01_03.Text = "3. Estatutos de la comunidad"
        '
        'lb_Panel01_02
        '
        Me.lb_Panel01_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel01_02.Location = New System.Drawing.Point(6, 40)
        Me.lb_Panel01_02.Name = "lb_Panel01_02"
        Me.lb_Panel01_02.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel01_02.TabIndex = 1
        Me.lb_Panel01_02.Text = "2. Copia de escritura de la division horizontal"
        '
        'lb_Panel01_01
        '
        Me.lb_Panel01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_01.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel01_01.Location = New System.Drawing.Point(6, 8)
        Me.lb_Panel01_01.Name = "lb_Panel01_01"
        Me.lb_Panel01_01.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel01_01.TabIndex = 0
        Me.lb_Panel01_01.Text = "1. Regimen jurídico de protección"
        '
        'Panel_Titulo_seccion_02
        '
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label8)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label11)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label12)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label13)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label14)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Panel4)
        Me.Panel_Titulo_seccion_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_02.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_02.Name = "Panel_Titulo_seccion_02"
        Me.Panel_Titulo_seccion_02.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_02.TabIndex = 382
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(132, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(568, 32)
        Me.Label8.TabIndex = 132
        Me.Label8.Text = "según Ley 4/2003, de vivienda de Galicia"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(676, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 32)
        Me.Label11.TabIndex = 131
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(110, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 40)
        Me.Label12.TabIndex = 130
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(128, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(552, 32)
        Me.Label13.TabIndex = 126
        Me.Label13.Text = "Situación jurídica"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(124, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(560, 56)
        Me.Label14.TabIndex = 128
        Me.Label14.Text = "Documentación Uso Vivienda."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.Controls.Add(Me.lb_Panel02_06)
        Me.Panel4.Controls.Add(Me.lb_Panel02_05)
        Me.Panel4.Controls.Add(Me.lb_Panel02_04)
        Me.Panel4.Controls.Add(Me.lb_Panel02_03)
        Me.Panel4.Controls.Add(Me.lb_Panel02_02)
        Me.Panel4.Controls.Add(Me.lb_Panel02_01)
        Me.Panel4.Location = New System.Drawing.Point(128, 176)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(552, 316)
        Me.Panel4.TabIndex = 127
        '
        'lb_Panel02_06
        '
        Me.lb_Panel02_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel02_06.Location = New System.Drawing.Point(6, 224)
        Me.lb_Panel02_06.Name = "lb_Panel02_06"
        Me.lb_Panel02_06.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel02_06.TabIndex = 11
        Me.lb_Panel02_06.Text = "6. Otras garantías sobre instalaciones o servicios comunes del inmueble"
        '
        'lb_Panel02_05
        '
        Me.lb_Panel02_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel02_05.Location = New System.Drawing.Point(6, 152)
        Me.lb_Panel02_05.Name = "lb_Panel02_05"
        Me.lb_Panel02_05.Size = New System.Drawing.Size(540, 72)
        Me.lb_Panel02_05.TabIndex = 10
        Me.lb_Panel02_05.Text = "5. Garantías constituidas por el edificio en cumplimiento de la legislación vigen" & _
            "te para responder por daños materiales ocasionados por vicios y defectos de la co" & _
            "nstrucción"
        '
        'lb_Panel02_04
        '
        Me.lb_Panel02_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel02_04.Location = New System.Drawing.Point(6, 104)
        Me.lb_Panel02_04.Name = "lb_Panel02_04"
        Me.lb_Panel02_04.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel02_04.TabIndex = 9
        Me.lb_Panel02_04.Text = "4. Descripción de cargas y gravámenes de naturaleza real existentes sobre el pred" & _
            "io."
        '
        'lb_Panel02_03
        '
        Me.lb_Panel02_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel02_03.Location = New System.Drawing.Point(6, 72)
        Me.lb_Panel02_03.Name = "lb_Panel02_03"
        Me.lb_Panel02_03.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel02_03.TabIndex = 8
        Me.lb_Panel02_03.Text = "3. Estatutos de la comunidad"
        '
        'lb_Panel02_02
        '
        Me.lb_Panel02_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_02.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel02_02.Location = New System.Drawing.Point(6, 40)
        Me.lb_Panel02_02.Name = "lb_Panel02_02"
        Me.lb_Panel02_02.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel02_02.TabIndex = 7
        Me.lb_Panel02_02.Text = "2. Copia de escritura de la division horizontal"
        '
        'lb_Panel02_01
        '
        Me.lb_Panel02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel02_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel02_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel02_01.Location = New System.Drawing.Point(6, 8)
        Me.lb_Panel02_01.Name = "lb_Panel02_01"
        Me.lb_Panel02_01.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel02_01.TabIndex = 6
        Me.lb_Panel02_01.Text = "1. Regimen jurídico de protección"
        '
        'Panel_Titulo_seccion_03
        '
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label21)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label22)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label23)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label24)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Label25)
        Me.Panel_Titulo_seccion_03.Controls.Add(Me.Panel5)
        Me.Panel_Titulo_seccion_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_03.Name = "Panel_Titulo_seccion_03"
        Me.Panel_Titulo_seccion_03.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_03.TabIndex = 383
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(132, 112)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(568, 32)
        Me.Label21.TabIndex = 132
        Me.Label21.Text = "según Ley 4/2003, de vivienda de Galicia"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(676, 144)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 32)
        Me.Label22.TabIndex = 131
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(110, 144)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 40)
        Me.Label23.TabIndex = 130
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(128, 144)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(552, 32)
        Me.Label24.TabIndex = 126
        Me.Label24.Text = "Situación jurídica"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(124, 72)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(560, 56)
        Me.Label25.TabIndex = 128
        Me.Label25.Text = "Documentacion Uso Vivienda."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.Controls.Add(Me.lb_Panel03_06)
        Me.Panel5.Controls.Add(Me.lb_Panel03_05)
        Me.Panel5.Controls.Add(Me.lb_Panel03_04)
        Me.Panel5.Controls.Add(Me.lb_Panel03_03)
        Me.Panel5.Controls.Add(Me.lb_Panel03_02)
        Me.Panel5.Controls.Add(Me.lb_Panel03_01)
        Me.Panel5.Location = New System.Drawing.Point(128, 176)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(552, 316)
        Me.Panel5.TabIndex = 127
        '
        'lb_Panel03_06
        '
        Me.lb_Panel03_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel03_06.Location = New System.Drawing.Point(6, 224)
        Me.lb_Panel03_06.Name = "lb_Panel03_06"
        Me.lb_Panel03_06.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel03_06.TabIndex = 11
        Me.lb_Panel03_06.Text = "6. Otras garantías sobre instalaciones o servicios comunes del inmueble"
        '
        'lb_Panel03_05
        '
        Me.lb_Panel03_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel03_05.Location = New System.Drawing.Point(6, 152)
        Me.lb_Panel03_05.Name = "lb_Panel03_05"
        Me.lb_Panel03_05.Size = New System.Drawing.Size(540, 72)
        Me.lb_Panel03_05.TabIndex = 10
        Me.lb_Panel03_05.Text = "5. Garantías constituidas por el edificio en cumplimiento de la legislación vigen" & _
            "te para responder por daños materiales ocasionados por vicios y defectos de la co" & _
            "nstrucción"
        '
        'lb_Panel03_04
        '
        Me.lb_Panel03_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel03_04.Location = New System.Drawing.Point(6, 104)
        Me.lb_Panel03_04.Name = "lb_Panel03_04"
        Me.lb_Panel03_04.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel03_04.TabIndex = 9
        Me.lb_Panel03_04.Text = "4. Descripción de cargas y gravámenes de naturaleza real existentes sobre el pred" & _
            "io."
        '
        'lb_Panel03_03
        '
        Me.lb_Panel03_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_03.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel03_03.Location = New System.Drawing.Point(6, 72)
        Me.lb_Panel03_03.Name = "lb_Panel03_03"
        Me.lb_Panel03_03.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel03_03.TabIndex = 8
        Me.lb_Panel03_03.Text = "3. Estatutos de la comunidad"
        '
        'lb_Panel03_02
        '
        Me.lb_Panel03_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel03_02.Location = New System.Drawing.Point(6, 40)
        Me.lb_Panel03_02.Name = "lb_Panel03_02"
        Me.lb_Panel03_02.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel03_02.TabIndex = 7
        Me.lb_Panel03_02.Text = "2. Copia de escritura de la division horizontal"
        '
        'lb_Panel03_01
        '
        Me.lb_Panel03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel03_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel03_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel03_01.Location = New System.Drawing.Point(6, 8)
        Me.lb_Panel03_01.Name = "lb_Panel03_01"
        Me.lb_Panel03_01.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel03_01.TabIndex = 6
        Me.lb_Panel03_01.Text = "1. Regimen jurídico de protección"
        '
        'Panel_Titulo_seccion_04
        '
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label32)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label33)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label34)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label35)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Label36)
        Me.Panel_Titulo_seccion_04.Controls.Add(Me.Panel6)
        Me.Panel_Titulo_seccion_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_04.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_04.Name = "Panel_Titulo_seccion_04"
        Me.Panel_Titulo_seccion_04.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_04.TabIndex = 384
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(132, 112)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(568, 32)
        Me.Label32.TabIndex = 132
        Me.Label32.Text = "según Ley 4/2003, de vivienda de Galicia"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(676, 144)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(20, 32)
        Me.Label33.TabIndex = 131
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(110, 144)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(20, 40)
        Me.Label34.TabIndex = 130
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(128, 144)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(552, 32)
        Me.Label35.TabIndex = 126
        Me.Label35.Text = "Situación jurídica"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(124, 72)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(560, 56)
        Me.Label36.TabIndex = 128
        Me.Label36.Text = "Documentacion Uso Vivienda."
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.Controls.Add(Me.lb_Panel04_06)
        Me.Panel6.Controls.Add(Me.lb_Panel04_05)
        Me.Panel6.Controls.Add(Me.lb_Panel04_04)
        Me.Panel6.Controls.Add(Me.lb_Panel04_03)
        Me.Panel6.Controls.Add(Me.lb_Panel04_02)
        Me.Panel6.Controls.Add(Me.lb_Panel04_01)
        Me.Panel6.Location = New System.Drawing.Point(128, 176)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(552, 316)
        Me.Panel6.TabIndex = 127
        '
        'lb_Panel04_06
        '
        Me.lb_Panel04_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel04_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel04_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel04_06.Location = New System.Drawing.Point(6, 224)
        Me.lb_Panel04_06.Name = "lb_Panel04_06"
        Me.lb_Panel04_06.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel04_06.TabIndex = 11
        Me.lb_Panel04_06.Text = "6. Otras garantías sobre instalaciones o servicios comunes del inmueble"
        '
        'lb_Panel04_05
        '
        Me.lb_Panel04_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel04_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel04_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel04_05.Location = New System.Drawing.Point(6, 152)
        Me.lb_Panel04_05.Name = "lb_Panel04_05"
        Me.lb_Panel04_05.Size = New System.Drawing.Size(540, 72)
        Me.lb_Panel04_05.TabIndex = 10
        Me.lb_Panel04_05.Text = "5. Garantías constituidas por el edificio en cumplimiento de la legislación vigen" & _
            "te para responder por daños materiales ocasionados por vicios y defectos de la co" & _
            "nstrucción"
        '
        'lb_Panel04_04
        '
        Me.lb_Panel04_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel04_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel04_04.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel04_04.Location = New System.Drawing.Point(6, 104)
        Me.lb_Panel04_04.Name = "lb_Panel04_04"
        Me.lb_Panel04_04.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel04_04.TabIndex = 9
        Me.lb_Panel04_04.Text = "4. Descripción de cargas y gravámenes de naturaleza real existentes sobre el pred" & _
            "io."
        '
        'lb_Panel04_03
        '
        Me.lb_Panel04_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel04_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel04_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel04_03.Location = New System.Drawing.Point(6, 72)
        Me.lb_Panel04_03.Name = "lb_Panel04_03"
        Me.lb_Panel04_03.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel04_03.TabIndex = 8
        Me.lb_Panel04_03.Text = "3. Estatutos de la comunidad"
        '
        'lb_Panel04_02
        '
        Me.lb_Panel04_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel04_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel04_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel04_02.Location = New System.Drawing.Point(6, 40)
        Me.lb_Panel04_02.Name = "lb_Panel04_02"
        Me.lb_Panel04_02.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel04_02.TabIndex = 7
        Me.lb_Panel04_02.Text = "2. Copia de escritura de la division horizontal"
        '
        'lb_Panel04_01
        '
        Me.lb_Panel04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel04_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel04_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel04_01.Location = New System.Drawing.Point(6, 8)
        Me.lb_Panel04_01.Name = "lb_Panel04_01"
        Me.lb_Panel04_01.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel04_01.TabIndex = 6
        Me.lb_Panel04_01.Text = "1. Regimen jurídico de protección"
        '
        'Panel_Titulo_seccion_05
        '
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label43)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label44)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label45)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label47)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label48)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Panel7)
        Me.Panel_Titulo_seccion_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_05.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_05.Name = "Panel_Titulo_seccion_05"
        Me.Panel_Titulo_seccion_05.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_05.TabIndex = 385
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(132, 112)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(568, 32)
        Me.Label43.TabIndex = 132
        Me.Label43.Text = "según Ley 4/2003, de vivienda de Galicia"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(676, 144)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(20, 32)
        Me.Label44.TabIndex = 131
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(110, 144)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(20, 40)
        Me.Label45.TabIndex = 130
        '
        'Label47
        '
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(128, 144)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(552, 32)
        Me.Label47.TabIndex = 126
        Me.Label47.Text = "Situación jurídica"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(124, 72)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(560, 56)
        Me.Label48.TabIndex = 128
        Me.Label48.Text = "Documentacion Uso Vivienda."
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.Controls.Add(Me.lb_Panel05_06)
        Me.Panel7.Controls.Add(Me.lb_Panel05_05)
        Me.Panel7.Controls.Add(Me.lb_Panel05_04)
        Me.Panel7.Controls.Add(Me.lb_Panel05_03)
        Me.Panel7.Controls.Add(Me.lb_Panel05_02)
        Me.Panel7.Controls.Add(Me.lb_Panel05_01)
        Me.Panel7.Location = New System.Drawing.Point(128, 176)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(552, 316)
        Me.Panel7.TabIndex = 127
        '
        'lb_Panel05_06
        '
        Me.lb_Panel05_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel05_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel05_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel05_06.Location = New System.Drawing.Point(6, 224)
        Me.lb_Panel05_06.Name = "lb_Panel05_06"
        Me.lb_Panel05_06.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel05_06.TabIndex = 11
        Me.lb_Panel05_06.Text = "6. Otras garantías sobre instalaciones o servicios comunes del inmueble"
        '
        'lb_Panel05_05
        '
        Me.lb_Panel05_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel05_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel05_05.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel05_05.Location = New System.Drawing.Point(6, 152)
        Me.lb_Panel05_05.Name = "lb_Panel05_05"
        Me.lb_Panel05_05.Size = New System.Drawing.Size(540, 72)
        Me.lb_Panel05_05.TabIndex = 10
        Me.lb_Panel05_05.Text = "5. Garantías constituidas por el edificio en cumplimiento de la legislación vigen" & _
            "te para responder por daños materiales ocasionados por vicios y defectos de la co" & _
            "nstrucción"
        '
        'lb_Panel05_04
        '
        Me.lb_Panel05_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel05_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel05_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel05_04.Location = New System.Drawing.Point(6, 104)
        Me.lb_Panel05_04.Name = "lb_Panel05_04"
        Me.lb_Panel05_04.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel05_04.TabIndex = 9
        Me.lb_Panel05_04.Text = "4. Descripción de cargas y gravámenes de naturaleza real existentes sobre el pred" & _
            "io."
        '
        'lb_Panel05_03
        '
        Me.lb_Panel05_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel05_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel05_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel05_03.Location = New System.Drawing.Point(6, 72)
        Me.lb_Panel05_03.Name = "lb_Panel05_03"
        Me.lb_Panel05_03.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel05_03.TabIndex = 8
        Me.lb_Panel05_03.Text = "3. Estatutos de la comunidad"
        '
        'lb_Panel05_02
        '
        Me.lb_Panel05_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel05_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel05_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel05_02.Location = New System.Drawing.Point(6, 40)
        Me.lb_Panel05_02.Name = "lb_Panel05_02"
        Me.lb_Panel05_02.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel05_02.TabIndex = 7
        Me.lb_Panel05_02.Text = "2. Copia de escritura de la division horizontal"
        '
        'lb_Panel05_01
        '
        Me.lb_Panel05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel05_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel05_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel05_01.Location = New System.Drawing.Point(6, 8)
        Me.lb_Panel05_01.Name = "lb_Panel05_01"
        Me.lb_Panel05_01.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel05_01.TabIndex = 6
        Me.lb_Panel05_01.Text = "1. Regimen jurídico de protección"
        '
        'Panel_Titulo_seccion_06
        '
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label55)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label56)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label57)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label58)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label59)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Panel8)
        Me.Panel_Titulo_seccion_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_06.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_06.Name = "Panel_Titulo_seccion_06"
        Me.Panel_Titulo_seccion_06.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_06.TabIndex = 386
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(132, 112)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(568, 32)
        Me.Label55.TabIndex = 132
        Me.Label55.Text = "según Ley 4/2003, de vivienda de Galicia"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(676, 144)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(20, 32)
        Me.Label56.TabIndex = 131
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(110, 144)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(20, 40)
        Me.Label57.TabIndex = 130
        '
        'Label58
        '
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(128, 144)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(552, 32)
        Me.Label58.TabIndex = 126
        Me.Label58.Text = "Situación jurídica"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(124, 72)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(560, 56)
        Me.Label59.TabIndex = 128
        Me.Label59.Text = "Documentacion Uso Vivienda."
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel8.Controls.Add(Me.lb_Panel06_06)
        Me.Panel8.Controls.Add(Me.lb_Panel06_05)
        Me.Panel8.Controls.Add(Me.lb_Panel06_04)
        Me.Panel8.Controls.Add(Me.lb_Panel06_03)
        Me.Panel8.Controls.Add(Me.lb_Panel06_02)
        Me.Panel8.Controls.Add(Me.lb_Panel06_01)
        Me.Panel8.Location = New System.Drawing.Point(128, 176)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(552, 316)
        Me.Panel8.TabIndex = 127
        '
        'lb_Panel06_06
        '
        Me.lb_Panel06_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel06_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel06_06.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel06_06.Location = New System.Drawing.Point(6, 224)
        Me.lb_Panel06_06.Name = "lb_Panel06_06"
        Me.lb_Panel06_06.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel06_06.TabIndex = 11
        Me.lb_Panel06_06.Text = "6. Otras garantías sobre instalaciones o servicios comunes del inmueble"
        '
        'lb_Panel06_05
        '
        Me.lb_Panel06_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel06_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel06_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel06_05.Location = New System.Drawing.Point(6, 152)
        Me.lb_Panel06_05.Name = "lb_Panel06_05"
        Me.lb_Panel06_05.Size = New System.Drawing.Size(540, 72)
        Me.lb_Panel06_05.TabIndex = 10
        Me.lb_Panel06_05.Text = "5. Garantías constituidas por el edificio en cumplimiento de la legislación vigen" & _
            "te para responder por daños materiales ocasionados por vicios y defectos de la co" & _
            "nstrucción"
        '
        'lb_Panel06_04
        '
        Me.lb_Panel06_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel06_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel06_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel06_04.Location = New System.Drawing.Point(6, 104)
        Me.lb_Panel06_04.Name = "lb_Panel06_04"
        Me.lb_Panel06_04.Size = New System.Drawing.Size(540, 48)
        Me.lb_Panel06_04.TabIndex = 9
        Me.lb_Panel06_04.Text = "4. Descripción de cargas y gravámenes de naturaleza real existentes sobre el pred" & _
            "io."
        '
        'lb_Panel06_03
        '
        Me.lb_Panel06_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel06_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel06_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel06_03.Location = New System.Drawing.Point(6, 72)
        Me.lb_Panel06_03.Name = "lb_Panel06_03"
        Me.lb_Panel06_03.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel06_03.TabIndex = 8
        Me.lb_Panel06_03.Text = "3. Estatutos de la comunidad"
        '
        'lb_Panel06_02
        '
        Me.lb_Panel06_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel06_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel06_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel06_02.Location = New System.Drawing.Point(6, 40)
        Me.lb_Panel06_02.Name = "lb_Panel06_02"
        Me.lb_Panel06_02.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel06_02.TabIndex = 7
        Me.lb_Panel06_02.Text = "2. Copia de escritura de la division horizontal"
        '
        'lb_Panel06_01
        '
        Me.lb_Panel06_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel06_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel06_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel06_01.Location = New System.Drawing.Point(6, 8)
        Me.lb_Panel06_01.Name = "lb_Panel06_01"
        Me.lb_Panel06_01.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel06_01.TabIndex = 6
        Me.lb_Panel06_01.Text = "1. Regimen jurídico de protección"
        '
        'Panel1_new
        '
        Me.Panel1_new.Controls.Add(Me.Groupb2)
        Me.Panel1_new.Controls.Add(Me.TPanel_P00_02)
        Me.Panel1_new.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1_new.Location = New System.Drawing.Point(8, 32)
        Me.Panel1_new.Name = "Panel1_new"
        Me.Panel1_new.Size = New System.Drawing.Size(816, 528)
        Me.Panel1_new.TabIndex = 387
        '
        'Panel2_new
        '
        Me.Panel2_new.Controls.Add(Me.Groupb3)
        Me.Panel2_new.Controls.Add(Me.TPanel_P00_03)
        Me.Panel2_new.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2_new.Location = New System.Drawing.Point(8, 32)
        Me.Panel2_new.Name = "Panel2_new"
        Me.Panel2_new.Size = New System.Drawing.Size(816, 528)
        Me.Panel2_new.TabIndex = 388
        '
        'Panel3_new
        '
        Me.Panel3_new.Controls.Add(Me.TPanel_P03_01)
        Me.Panel3_new.Controls.Add(Me.Gb_P03_01)
        Me.Panel3_new.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3_new.Location = New System.Drawing.Point(8, 32)
        Me.Panel3_new.Name = "Panel3_new"
        Me.Panel3_new.Size = New System.Drawing.Size(816, 528)
        Me.Panel3_new.TabIndex = 389
        '
        'Panel5_new
        '
        Me.Panel5_new.BackColor = System.Drawing.Color.White
        Me.Panel5_new.Controls.Add(Me.TPanel_P05_01)
        Me.Panel5_new.Controls.Add(Me.Gb_P05_01)
        Me.Panel5_new.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5_new.Location = New System.Drawing.Point(8, 32)
        Me.Panel5_new.Name = "Panel5_new"
        Me.Panel5_new.Size = New System.Drawing.Size(816, 528)
        Me.Panel5_new.TabIndex = 390
        '
        'TPanel_P05_01
        '
        Me.TPanel_P05_01.Alto_fijo = CType(352, Short)
        Me.TPanel_P05_01.Ancho_fijo = CType(784, Short)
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
        Me.Groupb13.Controls.Add(Me.Control_informacion_info_04)
        Me.Groupb13.Controls.Add(Me.btn_P05_01)
        Me.Groupb13.Controls.Add(Me.Ctrl_ListaImaxen_P05_01)
        Me.Groupb13.Controls.Add(Me.Radio_P05_01_Si_separata)
        Me.Groupb13.Controls.Add(Me.Radio_P05_01_Si_escaneado)
        Me.Groupb13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb13.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb13.Name = "Groupb13"
        Me.Groupb13.Size = New System.Drawing.Size(785, 360)
        Me.Groupb13.TabIndex = 137
        Me.Groupb13.TabStop = False
        Me.Groupb13.Text = Nothing
        '
        'Control_informacion_info_04
        '
        Me.Control_informacion_info_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_info_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_info_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_info_04.Location = New System.Drawing.Point(312, 37)
        Me.Control_informacion_info_04.Name = "Control_informacion_info_04"
        Me.Control_informacion_info_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_info_04.TabIndex = 386
        '
        'btn_P05_01
        '
        Me.btn_P05_01.BackColor = System.Drawing.Color.White
        Me.btn_P05_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_P05_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P05_01.Location = New System.Drawing.Point(20, 80)
        Me.btn_P05_01.Name = "btn_P05_01"
        Me.btn_P05_01.Size = New System.Drawing.Size(214, 22)
        Me.btn_P05_01.TabIndex = 385
        Me.btn_P05_01.Text = "Añadir documento"
        Me.btn_P05_01.Visible = False
        '
        'Ctrl_ListaImaxen_P05_01
        '
        Me.Ctrl_ListaImaxen_P05_01.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaImaxen_P05_01.Location = New System.Drawing.Point(20, 104)
        Me.Ctrl_ListaImaxen_P05_01.Name = "Ctrl_ListaImaxen_P05_01"
        Me.Ctrl_ListaImaxen_P05_01.RutaDocumentos = Nothing
        Me.Ctrl_ListaImaxen_P05_01.Size = New System.Drawing.Size(752, 240)
        Me.Ctrl_ListaImaxen_P05_01.TabIndex = 384
        Me.Ctrl_ListaImaxen_P05_01.Visible = False
        '
        'Radio_P05_01_Si_separata
        '
        Me.Radio_P05_01_Si_separata.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_Si_separata.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_Si_separata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_Si_separata.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_01_Si_separata.Location = New System.Drawing.Point(20, 26)
        Me.Radio_P05_01_Si_separata.Name = "Radio_P05_01_Si_separata"
        Me.Radio_P05_01_Si_separata.Size = New System.Drawing.Size(296, 23)
        Me.Radio_P05_01_Si_separata.TabIndex = 382
        Me.Radio_P05_01_Si_separata.Tag = "1"
        Me.Radio_P05_01_Si_separata.Text = "Incorporar separata"
        '
        'Radio_P05_01_Si_escaneado
        '
        Me.Radio_P05_01_Si_escaneado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_Si_escaneado.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_Si_escaneado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_Si_escaneado.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_01_Si_escaneado.Location = New System.Drawing.Point(20, 52)
        Me.Radio_P05_01_Si_escaneado.Name = "Radio_P05_01_Si_escaneado"
        Me.Radio_P05_01_Si_escaneado.Size = New System.Drawing.Size(296, 23)
        Me.Radio_P05_01_Si_escaneado.TabIndex = 383
        Me.Radio_P05_01_Si_escaneado.Tag = "2"
        Me.Radio_P05_01_Si_escaneado.Text = "Incorporar separata y escaneado"
        '
        'Gb_P05_01
        '
        Me.Gb_P05_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_P05_01.Controls.Add(Me.Radio_P05_01_Si)
        Me.Gb_P05_01.Controls.Add(Me.Radio_P05_01_No)
        Me.Gb_P05_01.Controls.Add(Me.Label15)
        Me.Gb_P05_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gb_P05_01.Location = New System.Drawing.Point(15, 8)
        Me.Gb_P05_01.Name = "Gb_P05_01"
        Me.Gb_P05_01.Size = New System.Drawing.Size(785, 136)
        Me.Gb_P05_01.TabIndex = 387
        Me.Gb_P05_01.TabStop = False
        Me.Gb_P05_01.Text = Nothing
        '
        'Radio_P05_01_Si
        '
        Me.Radio_P05_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_Si.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_01_Si.Location = New System.Drawing.Point(20, 86)
        Me.Radio_P05_01_Si.Name = "Radio_P05_01_Si"
        Me.Radio_P05_01_Si.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P05_01_Si.TabIndex = 380
        Me.Radio_P05_01_Si.Tag = "1"
        Me.Radio_P05_01_Si.Text = "Sí"
        '
        'Radio_P05_01_No
        '
        Me.Radio_P05_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_No.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_01_No.Location = New System.Drawing.Point(20, 110)
        Me.Radio_P05_01_No.Name = "Radio_P05_01_No"
        Me.Radio_P05_01_No.Size = New System.Drawing.Size(314, 23)
        Me.Radio_P05_01_No.TabIndex = 381
        Me.Radio_P05_01_No.Tag = "2"
        Me.Radio_P05_01_No.Text = "No"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(734, 68)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "¿Hay otras garantías sobre instalaciones o servicios comunes del inmueble?"
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(36, 56)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(728, 408)
        Me.TextControl_08_invisible.TabIndex = 391
        '
        'frm_LE_SituacionJuridica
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
        Me.Controls.Add(Me.Panel3_new)
        Me.Controls.Add(Me.Panel4_new)
        Me.Controls.Add(Me.Panel5_new)
        Me.Controls.Add(Me.Panel1_new)
        Me.Controls.Add(Me.TextControl_08_invisible)
        Me.Controls.Add(Me.Panel_Titulo_seccion_06)
        Me.Controls.Add(Me.Panel_Titulo_seccion_05)
        Me.Controls.Add(Me.Panel_Titulo_seccion_04)
        Me.Controls.Add(Me.Panel_Titulo_seccion_03)
        Me.Controls.Add(Me.Panel_Titulo_seccion_02)
        Me.Controls.Add(Me.Panel_Titulo_seccion_01)
        Me.Controls.Add(Me.Panel0)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 112
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_LE_SituacionJuridica"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel_P00_01.ResumeLayout(False)
        Me.Groupb4.ResumeLayout(False)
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
        Me.Panel55.ResumeLayout(False)
        Me.Panel_Titulo_seccion_02.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel_Titulo_seccion_03.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel_Titulo_seccion_04.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel_Titulo_seccion_05.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel_Titulo_seccion_06.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel1_new.ResumeLayout(False)
        Me.Panel2_new.ResumeLayout(False)
        Me.Panel3_new.ResumeLayout(False)
        Me.Panel5_new.ResumeLayout(False)
        Me.TPanel_P05_01.ResumeLayout(False)
        Me.Groupb13.ResumeLayout(False)
        Me.Gb_P05_01.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
