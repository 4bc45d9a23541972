Imports formulario_resx.form_resx

Imports Tipos_de_datos
Imports Acceso_datos
Imports Idiomas.DicIdiomas
Imports TextControlBoxNS

Imports Proyecto_Basico
Imports Libro_Edificio.RutinasComunes
Imports Libro_Edificio.ctrl_cabecera
Imports Libro_Edificio.BD_funciones
Imports Libro_Edificio.Agentes


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_LE_Agentes
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_LE_Agentes))
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_Rematar = New System.Windows.Forms.Button
        Me.btn_Visualizar = New System.Windows.Forms.Button
        Me.btn_Grabar = New System.Windows.Forms.Button
        Me.Groupb1 = New controles.Groupb
        Me.Lkl_engadir_04 = New System.Windows.Forms.LinkLabel
        Me.Lkl_eliminar_04 = New System.Windows.Forms.LinkLabel
        Me.Ctrl_ListaAxente1 = New Libro_Edificio.ctrl_ListaAxente
        Me.Control_informacion_01 = New controles.Control_informacion
        Me.Panel_Titulo_seccion_01 = New System.Windows.Forms.Panel
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Panel55 = New System.Windows.Forms.Panel
        Me.Lb_PanelTitulo1_link9 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo1_link8 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo1_link7 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo1_link6 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo1_link5 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo1_link4 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo1_link3 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo1_link2 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo1_link1 = New System.Windows.Forms.Label
        Me.PanelAgente1 = New System.Windows.Forms.Panel
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel
        Me.Panel_Titulo_seccion_02 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Lb_PanelTitulo2_link9 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo2_link8 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo2_link7 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo2_link6 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo2_link5 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo2_link4 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo2_link3 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo2_link2 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo2_link1 = New System.Windows.Forms.Label
        Me.PanelAgente2 = New System.Windows.Forms.Panel
        Me.Control_informacion_02 = New controles.Control_informacion
        Me.Groupb2 = New controles.Groupb
        Me.Lkl_engadir_03 = New System.Windows.Forms.LinkLabel
        Me.Lkl_elimina_03 = New System.Windows.Forms.LinkLabel
        Me.Ctrl_ListaAxente_Proyectista = New Libro_Edificio.ctrl_ListaAxente
        Me.Panel_Titulo_seccion_03 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Lb_PanelTitulo3_link9 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo3_link8 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo3_link7 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo3_link6 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo3_link5 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo3_link4 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo3_link3 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo3_link2 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo3_link1 = New System.Windows.Forms.Label
        Me.PanelAgente3 = New System.Windows.Forms.Panel
        Me.Control_informacion_03 = New controles.Control_informacion
        Me.Groupb3 = New controles.Groupb
        Me.Lkl_engadir_02 = New System.Windows.Forms.LinkLabel
        Me.Lkl_eliminar_02 = New System.Windows.Forms.LinkLabel
        Me.Ctrl_ListaAxente_Constructor = New Libro_Edificio.ctrl_ListaAxente
        Me.Panel_Titulo_seccion_04 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Lb_PanelTitulo4_link9 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo4_link8 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo4_link7 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo4_link6 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo4_link5 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo4_link4 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo4_link3 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo4_link2 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo4_link1 = New System.Windows.Forms.Label
        Me.PanelAgente4 = New System.Windows.Forms.Panel
        Me.Control_informacion_04 = New controles.Control_informacion
        Me.Groupb4 = New controles.Groupb
        Me.Lkl_Engadir_01 = New System.Windows.Forms.LinkLabel
        Me.Lkl_Eliminar_01 = New System.Windows.Forms.LinkLabel
        Me.Ctrl_ListaAxente_DirectorObra = New Libro_Edificio.ctrl_ListaAxente
        Me.PanelAgente5 = New System.Windows.Forms.Panel
        Me.Control_informacion_05 = New controles.Control_informacion
        Me.Groupb5 = New controles.Groupb
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.Ctrl_ListaAxente_DirectorEjecucion_Obra = New Libro_Edificio.ctrl_ListaAxente
        Me.Panel_Titulo_seccion_05 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Lb_PanelTitulo5_link9 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo5_link8 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo5_link7 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo5_link6 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo5_link5 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo5_link4 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo5_link3 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo5_link2 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo5_link1 = New System.Windows.Forms.Label
        Me.PanelAgente6 = New System.Windows.Forms.Panel
        Me.Control_informacion_06 = New controles.Control_informacion
        Me.Groupb6 = New controles.Groupb
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.Ctrl_ListaAxente_ControlCalidad = New Libro_Edificio.ctrl_ListaAxente
        Me.Panel_Titulo_seccion_06 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Lb_PanelTitulo6_link9 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo6_link8 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo6_link7 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo6_link6 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo6_link5 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo6_link4 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo6_link3 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo6_link2 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo6_link1 = New System.Windows.Forms.Label
        Me.PanelAgente7 = New System.Windows.Forms.Panel
        Me.Control_informacion_07 = New controles.Control_informacion
        Me.Groupb7 = New controles.Groupb
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.Ctrl_ListaAxente_Suministrador = New Libro_Edificio.ctrl_ListaAxente
        Me.Panel_Titulo_seccion_07 = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Lb_PanelTitulo7_link9 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo7_link8 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo7_link7 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo7_link6 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo7_link5 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo7_link4 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo7_link3 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo7_link2 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo7_link1 = New System.Windows.Forms.Label
        Me.PanelAgente8 = New System.Windows.Forms.Panel
        Me.Control_informacion_08 = New controles.Control_informacion
        Me.Groupb8 = New controles.Groupb
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.Ctrl_ListaAxente_Propietarios = New Libro_Edificio.ctrl_ListaAxente
        Me.Panel_Titulo_seccion_08 = New System.Windows.Forms.Panel
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Lb_PanelTitulo8_link9 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo8_link8 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo8_link7 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo8_link6 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo8_link5 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo8_link4 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo8_link3 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo8_link2 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo8_link1 = New System.Windows.Forms.Label
        Me.PanelAgente9 = New System.Windows.Forms.Panel
        Me.Control_informacion_09 = New controles.Control_informacion
        Me.Groupb9 = New controles.Groupb
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Ctrl_ListaAxente_OutrosAxentes = New Libro_Edificio.ctrl_ListaAxente
        Me.Panel_Titulo_seccion_09 = New System.Windows.Forms.Panel
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Lb_PanelTitulo9_link9 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo9_link8 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo9_link7 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo9_link6 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo9_link5 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo9_link4 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo9_link3 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo9_link2 = New System.Windows.Forms.Label
        Me.Lb_PanelTitulo9_link1 = New System.Windows.Forms.Label
        Me.Pnl_08_invisible = New System.Windows.Forms.Panel
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.PanelAgente0 = New System.Windows.Forms.Panel
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label5 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.WinRoundPanel1.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.Panel_Titulo_seccion_01.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.PanelAgente1.SuspendLayout()
        Me.Panel_Titulo_seccion_02.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.PanelAgente2.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.Panel_Titulo_seccion_03.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.PanelAgente3.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.Panel_Titulo_seccion_04.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelAgente4.SuspendLayout()
        Me.Groupb4.SuspendLayout()
        Me.PanelAgente5.SuspendLayout()
        Me.Groupb5.SuspendLayout()
        Me.Panel_Titulo_seccion_05.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.PanelAgente6.SuspendLayout()
        Me.Groupb6.SuspendLayout()
        Me.Panel_Titulo_seccion_06.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.PanelAgente7.SuspendLayout()
        Me.Groupb7.SuspendLayout()
        Me.Panel_Titulo_seccion_07.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.PanelAgente8.SuspendLayout()
        Me.Groupb8.SuspendLayout()
        Me.Panel_Titulo_seccion_08.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.PanelAgente9.SuspendLayout()
        Me.Groupb9.SuspendLayout()
        Me.Panel_Titulo_seccion_09.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Pnl_08_invisible.SuspendLayout()
        Me.PanelAgente0.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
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
        Me.lb_titulo.Text = "Libro do edificio. Agentes"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_Rematar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_Visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_Grabar)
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
        Me.WinRoundPanel1.TabIndex = 376
        '
        'btn_Rematar
        '
        Me.btn_Rematar.BackColor = System.Drawing.Color.White
        Me.btn_Rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Rematar.Location = New System.Drawing.Point(6, 6)
        Me.btn_Rematar.Name = "btn_Rematar"
        Me.btn_Rematar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Rematar.TabIndex = 401
        Me.btn_Rematar.Text = "Finalizar"
        '
        'btn_Visualizar
        '
        Me.btn_Visualizar.BackColor = System.Drawing.Color.White
        Me.btn_Visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Visualizar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_Visualizar.Name = "btn_Visualizar"
        Me.btn_Visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Visualizar.TabIndex = 400
        Me.btn_Visualizar.Text = "Visualizar"
        '
        'btn_Grabar
        '
        Me.btn_Grabar.BackColor = System.Drawing.Color.White
        Me.btn_Grabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Grabar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Grabar.Location = New System.Drawing.Point(254, 6)
        Me.btn_Grabar.Name = "btn_Grabar"
        Me.btn_Grabar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Grabar.TabIndex = 456
        Me.btn_Grabar.Text = "Grabar"
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.Lkl_engadir_04)
        Me.Groupb1.Controls.Add(Me.Lkl_eliminar_04)
        Me.Groupb1.Controls.Add(Me.Ctrl_ListaAxente1)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb1.Location = New System.Drawing.Point(10, 16)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(784, 486)
        Me.Groupb1.TabIndex = 380
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = "PROMOTOR (art.9)"
        '
        'Lkl_engadir_04
        '
        Me.Lkl_engadir_04.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_engadir_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_engadir_04.ForeColor = System.Drawing.Color.Black
        Me.Lkl_engadir_04.Image = CType(resources.GetObject("Lkl_engadir_04.Image"), System.Drawing.Image)
        Me.Lkl_engadir_04.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_engadir_04.LinkColor = System.Drawing.Color.Black
        Me.Lkl_engadir_04.Location = New System.Drawing.Point(80, 440)
        Me.Lkl_engadir_04.Name = "Lkl_engadir_04"
        Me.Lkl_engadir_04.Size = New System.Drawing.Size(102, 16)
        Me.Lkl_engadir_04.TabIndex = 390
        Me.Lkl_engadir_04.TabStop = True
        Me.Lkl_engadir_04.Text = "Añadir agente"
        Me.Lkl_engadir_04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_eliminar_04
        '
        Me.Lkl_eliminar_04.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_eliminar_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_eliminar_04.ForeColor = System.Drawing.Color.Black
        Me.Lkl_eliminar_04.Image = CType(resources.GetObject("Lkl_eliminar_04.Image"), System.Drawing.Image)
        Me.Lkl_eliminar_04.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_eliminar_04.LinkColor = System.Drawing.Color.Black
        Me.Lkl_eliminar_04.Location = New System.Drawing.Point(208, 440)
        Me.Lkl_eliminar_04.Name = "Lkl_eliminar_04"
        Me.Lkl_eliminar_04.Size = New System.Drawing.Size(118, 16)
        Me.Lkl_eliminar_04.TabIndex = 391
        Me.Lkl_eliminar_04.TabStop = True
        Me.Lkl_eliminar_04.Text = "Eliminar agente"
        Me.Lkl_eliminar_04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ctrl_ListaAxente1
        '
        Me.Ctrl_ListaAxente1.BackColor = System.Drawing.Color.White
        Me.Ctrl_ListaAxente1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_ListaAxente1.Location = New System.Drawing.Point(8, 20)
        Me.Ctrl_ListaAxente1.Name = "Ctrl_ListaAxente1"
        Me.Ctrl_ListaAxente1.RutaDocumentos = Nothing
        Me.Ctrl_ListaAxente1.Size = New System.Drawing.Size(760, 408)
        Me.Ctrl_ListaAxente1.TabIndex = 381
        '
        'Control_informacion_01
        '
        Me.Control_informacion_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_01.Location = New System.Drawing.Point(224, 14)
        Me.Control_informacion_01.Name = "Control_informacion_01"
        Me.Control_informacion_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_01.TabIndex = 381
        '
        'Panel_Titulo_seccion_01
        '
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label260)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label257)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label251)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label277)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Panel55)
        Me.Panel_Titulo_seccion_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_01.Name = "Panel_Titulo_seccion_01"
        Me.Panel_Titulo_seccion_01.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_01.TabIndex = 383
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
        Me.Label251.Text = "Libro de subcontratación"
        '
        'Label277
        '
        Me.Label277.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(124, 80)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(560, 56)
        Me.Label277.TabIndex = 128
        Me.Label277.Text = "Documentacion Xeral."
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel55.Controls.Add(Me.Lb_PanelTitulo1_link9)
        Me.Panel55.Controls.Add(Me.Lb_PanelTitulo1_link8)
        Me.Panel55.Controls.Add(Me.Lb_PanelTitulo1_link7)
        Me.Panel55.Controls.Add(Me.Lb_PanelTitulo1_link6)
        Me.Panel55.Controls.Add(Me.Lb_PanelTitulo1_link5)
        Me.Panel55.Controls.Add(Me.Lb_PanelTitulo1_link4)
        Me.Panel55.Controls.Add(Me.Lb_PanelTitulo1_link3)
        Me.Panel55.Controls.Add(Me.Lb_PanelTitulo1_link2)
        Me.Panel55.Controls.Add(Me.Lb_PanelTitulo1_link1)
        Me.Panel55.Location = New System.Drawing.Point(128, 176)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(552, 316)
        Me.Panel55.TabIndex = 127
        '
        'Lb_PanelTitulo1_link9
        '
        Me.Lb_PanelTitulo1_link9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo1_link9.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo1_link9.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo1_link9.Location = New System.Drawing.Point(6, 275)
        Me.Lb_PanelTitulo1_link9.Name = "Lb_PanelTitulo1_link9"
        Me.Lb_PanelTitulo1_link9.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo1_link9.TabIndex = 17
        Me.Lb_PanelTitulo1_link9.Text = "9. Otros tipos de Agentes"
        '
        'Lb_PanelTitulo1_link8
        '
        Me.Lb_PanelTitulo1_link8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo1_link8.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo1_link8.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo1_link8.Location = New System.Drawing.Point(6, 243)
        Me.Lb_PanelTitulo1_link8.Name = "Lb_PanelTitulo1_link8"
        Me.Lb_PanelTitulo1_link8.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo1_link8.TabIndex = 16
        Me.Lb_PanelTitulo1_link8.Text = "8. Los propietarios e los usuarios"
        '
        'Lb_PanelTitulo1_link7
        '
        Me.Lb_PanelTitulo1_link7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo1_link7.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo1_link7.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo1_link7.Location = New System.Drawing.Point(6, 211)
        Me.Lb_PanelTitulo1_link7.Name = "Lb_PanelTitulo1_link7"
        Me.Lb_PanelTitulo1_link7.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo1_link7.TabIndex = 15
        Me.Lb_PanelTitulo1_link7.Text = "7. Los suministradores de productos"
        '
        'Lb_PanelTitulo1_link6
        '
        Me.Lb_PanelTitulo1_link6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo1_link6.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo1_link6.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo1_link6.Location = New System.Drawing.Point(6, 165)
        Me.Lb_PanelTitulo1_link6.Name = "Lb_PanelTitulo1_link6"
        Me.Lb_PanelTitulo1_link6.Size = New System.Drawing.Size(540, 46)
        Me.Lb_PanelTitulo1_link6.TabIndex = 14
        Me.Lb_PanelTitulo1_link6.Text = "6. Las entidades e los laboratorios de control de calidade da edificación"
        '
        'Lb_PanelTitulo1_link5
        '
        Me.Lb_PanelTitulo1_link5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo1_link5.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo1_link5.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo1_link5.Location = New System.Drawing.Point(6, 137)
        Me.Lb_PanelTitulo1_link5.Name = "Lb_PanelTitulo1_link5"
        Me.Lb_PanelTitulo1_link5.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo1_link5.TabIndex = 13
        Me.Lb_PanelTitulo1_link5.Text = "5. Director de ejecución da obra"
        '
        'Lb_PanelTitulo1_link4
        '
        Me.Lb_PanelTitulo1_link4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo1_link4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo1_link4.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo1_link4.Location = New System.Drawing.Point(6, 105)
        Me.Lb_PanelTitulo1_link4.Name = "Lb_PanelTitulo1_link4"
        Me.Lb_PanelTitulo1_link4.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo1_link4.TabIndex = 12
        Me.Lb_PanelTitulo1_link4.Text = "4. Director de Obra"
        '
        'Lb_PanelTitulo1_link3
        '
        Me.Lb_PanelTitulo1_link3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo1_link3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo1_link3.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo1_link3.Location = New System.Drawing.Point(6, 73)
        Me.Lb_PanelTitulo1_link3.Name = "Lb_PanelTitulo1_link3"
        Me.Lb_PanelTitulo1_link3.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo1_link3.TabIndex = 11
        Me.Lb_PanelTitulo1_link3.Text = "3. Constructor"
        '
        'Lb_PanelTitulo1_link2
        '
        Me.Lb_PanelTitulo1_link2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo1_link2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo1_link2.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo1_link2.Location = New System.Drawing.Point(6, 41)
        Me.Lb_PanelTitulo1_link2.Name = "Lb_PanelTitulo1_link2"
        Me.Lb_PanelTitulo1_link2.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo1_link2.TabIndex = 10
        Me.Lb_PanelTitulo1_link2.Text = "2. Proyectista"
        '
        'Lb_PanelTitulo1_link1
        '
        Me.Lb_PanelTitulo1_link1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo1_link1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo1_link1.ForeColor = System.Drawing.Color.Black
        Me.Lb_PanelTitulo1_link1.Location = New System.Drawing.Point(6, 9)
        Me.Lb_PanelTitulo1_link1.Name = "Lb_PanelTitulo1_link1"
        Me.Lb_PanelTitulo1_link1.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo1_link1.TabIndex = 9
        Me.Lb_PanelTitulo1_link1.Text = "1. Promotor"
        '
        'PanelAgente1
        '
        Me.PanelAgente1.Controls.Add(Me.Control_informacion_01)
        Me.PanelAgente1.Controls.Add(Me.Groupb1)
        Me.PanelAgente1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PanelAgente1.Location = New System.Drawing.Point(8, 32)
        Me.PanelAgente1.Name = "PanelAgente1"
        Me.PanelAgente1.Size = New System.Drawing.Size(816, 528)
        Me.PanelAgente1.TabIndex = 384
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
        Me.progressCaracteristicas.TabIndex = 385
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
        Me.Lkl_seguinte.TabIndex = 387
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
        Me.Lkl_anterior.TabIndex = 386
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_anterior.Visible = False
        '
        'Panel_Titulo_seccion_02
        '
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label1)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label2)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label3)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Label4)
        Me.Panel_Titulo_seccion_02.Controls.Add(Me.Panel3)
        Me.Panel_Titulo_seccion_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_02.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_02.Name = "Panel_Titulo_seccion_02"
        Me.Panel_Titulo_seccion_02.Size = New System.Drawing.Size(816, 528)
        Me.Panel_Titulo_seccion_02.TabIndex = 388
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(676, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 32)
        Me.Label1.TabIndex = 131
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(110, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 40)
        Me.Label2.TabIndex = 130
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(128, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(552, 32)
        Me.Label3.TabIndex = 126
        Me.Label3.Text = "Libro de subcontratación"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(124, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(560, 56)
        Me.Label4.TabIndex = 128
        Me.Label4.Text = "Documentacion Xeral."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.Lb_PanelTitulo2_link9)
        Me.Panel3.Controls.Add(Me.Lb_PanelTitulo2_link8)
        Me.Panel3.Controls.Add(Me.Lb_PanelTitulo2_link7)
        Me.Panel3.Controls.Add(Me.Lb_PanelTitulo2_link6)
        Me.Panel3.Controls.Add(Me.Lb_PanelTitulo2_link5)
        Me.Panel3.Controls.Add(Me.Lb_PanelTitulo2_link4)
        Me.Panel3.Controls.Add(Me.Lb_PanelTitulo2_link3)
        Me.Panel3.Controls.Add(Me.Lb_PanelTitulo2_link2)
        Me.Panel3.Controls.Add(Me.Lb_PanelTitulo2_link1)
        Me.Panel3.Location = New System.Drawing.Point(128, 176)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(552, 316)
        Me.Panel3.TabIndex = 127
        '
        'Lb_PanelTitulo2_link9
        '
        Me.Lb_PanelTitulo2_link9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo2_link9.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo2_link9.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo2_link9.Location = New System.Drawing.Point(6, 275)
        Me.Lb_PanelTitulo2_link9.Name = "Lb_PanelTitulo2_link9"
        Me.Lb_PanelTitulo2_link9.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo2_link9.TabIndex = 17
        Me.Lb_PanelTitulo2_link9.Text = "9. Otros tipos de Agentes"
        '
        'Lb_PanelTitulo2_link8
        '
        Me.Lb_PanelTitulo2_link8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo2_link8.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo2_link8.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo2_link8.Location = New System.Drawing.Point(6, 243)
        Me.Lb_PanelTitulo2_link8.Name = "Lb_PanelTitulo2_link8"
        Me.Lb_PanelTitulo2_link8.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo2_link8.TabIndex = 16
        Me.Lb_PanelTitulo2_link8.Text = "8. Los propietarios e los usuarios"
        '
        'Lb_PanelTitulo2_link7
        '
        Me.Lb_PanelTitulo2_link7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo2_link7.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo2_link7.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo2_link7.Location = New System.Drawing.Point(6, 211)
        Me.Lb_PanelTitulo2_link7.Name = "Lb_PanelTitulo2_link7"
        Me.Lb_PanelTitulo2_link7.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo2_link7.TabIndex = 15
        Me.Lb_PanelTitulo2_link7.Text = "7. Los suministradores de productos"
        '
        'Lb_PanelTitulo2_link6
        '
        Me.Lb_PanelTitulo2_link6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo2_link6.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo2_link6.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo2_link6.Location = New System.Drawing.Point(6, 165)
        Me.Lb_PanelTitulo2_link6.Name = "Lb_PanelTitulo2_link6"
        Me.Lb_PanelTitulo2_link6.Size = New System.Drawing.Size(540, 46)
        Me.Lb_PanelTitulo2_link6.TabIndex = 14
        Me.Lb_PanelTitulo2_link6.Text = "6. Las entidades e los laboratorios de control de calidade da edificación"
        '
        'Lb_PanelTitulo2_link5
        '
        Me.Lb_PanelTitulo2_link5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo2_link5.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo2_link5.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo2_link5.Location = New System.Drawing.Point(6, 137)
        Me.Lb_PanelTitulo2_link5.Name = "Lb_PanelTitulo2_link5"
        Me.Lb_PanelTitulo2_link5.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo2_link5.TabIndex = 13
        Me.Lb_PanelTitulo2_link5.Text = "5. Director de ejecución da obra"
        '
        'Lb_PanelTitulo2_link4
        '
        Me.Lb_PanelTitulo2_link4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo2_link4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo2_link4.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo2_link4.Location = New System.Drawing.Point(6, 105)
        Me.Lb_PanelTitulo2_link4.Name = "Lb_PanelTitulo2_link4"
        Me.Lb_PanelTitulo2_link4.Size = New System.Drawing.Size(540, 32)
        Me.Lb_PanelTitulo2_link4.TabIndex = 12
        Me.Lb_PanelTitulo2_link4.Text = "4. Director de Obra"
        '
        'Lb_PanelTitulo2_link3
        '
        Me.Lb_PanelTitulo2_link3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lb_PanelTitulo2_link3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_PanelTitulo2_link3.ForeColor = System.Drawing.Color.Gray
        Me.Lb_PanelTitulo2_link3.Location = New System.Drawing.Point(6, 73)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
