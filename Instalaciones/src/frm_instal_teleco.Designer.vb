<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frm_instal_teleco
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente método
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_instal_teleco))
        Me.Lkl_Seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_Anterior = New System.Windows.Forms.LinkLabel
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label_num_viviendas = New System.Windows.Forms.Label
        Me.Tb_num_viviendas = New controles.TextBox_Int(Me.components)
        Me.Label_serviciios_vivienda = New System.Windows.Forms.Label
        Me.Panel_servicios_previstos = New System.Windows.Forms.Panel
        Me.Label_normativa = New System.Windows.Forms.Label
        Me.Panel_normativa = New System.Windows.Forms.Panel
        Me.Panel_objeto = New System.Windows.Forms.Panel
        Me.LabelObjeto = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.WinButton3 = New System.Windows.Forms.Button
        Me.WinButton2 = New System.Windows.Forms.Button
        Me.WinButton1 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label_desc_infraestruct = New System.Windows.Forms.Label
        Me.Label_inf_rdsi = New System.Windows.Forms.Label
        Me.Panel_inf_rdsi = New System.Windows.Forms.Panel
        Me.Label_infraestruct_rtv = New System.Windows.Forms.Label
        Me.Panel_infraest_rtv = New System.Windows.Forms.Panel
        Me.Panel_desc_infraestruct = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.LinkLabel_Anhadir_plano = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Eliminar_plano = New System.Windows.Forms.LinkLabel
        Me.Label_Inf_banda_ancha = New System.Windows.Forms.Label
        Me.Panel_inf_banda_ancha = New System.Windows.Forms.Panel
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Lbl_P06_01 = New System.Windows.Forms.Label
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label12 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.Pnl_08_invisible = New System.Windows.Forms.Panel
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.Panel1.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.Pnl_08_invisible.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lkl_Seguinte
        '
        Me.Lkl_Seguinte.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Lkl_Seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_Seguinte.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lkl_Seguinte.LinkArea = New System.Windows.Forms.LinkArea(0, 255)
        Me.Lkl_Seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_Seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_Seguinte.Name = "Lkl_Seguinte"
        Me.Lkl_Seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_Seguinte.TabIndex = 41
        Me.Lkl_Seguinte.TabStop = True
        Me.Lkl_Seguinte.Text = "Siguiente"
        Me.Lkl_Seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_Anterior
        '
        Me.Lkl_Anterior.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lkl_Anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_Anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_Anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_Anterior.Name = "Lkl_Anterior"
        Me.Lkl_Anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_Anterior.TabIndex = 40
        Me.Lkl_Anterior.TabStop = True
        Me.Lkl_Anterior.Text = "Anterior"
        Me.Lkl_Anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.progressCaracteristicas.PasosTotales = 1
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 39
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label_num_viviendas)
        Me.Panel1.Controls.Add(Me.Tb_num_viviendas)
        Me.Panel1.Controls.Add(Me.Label_serviciios_vivienda)
        Me.Panel1.Controls.Add(Me.Panel_servicios_previstos)
        Me.Panel1.Controls.Add(Me.Label_normativa)
        Me.Panel1.Controls.Add(Me.Panel_normativa)
        Me.Panel1.Controls.Add(Me.Panel_objeto)
        Me.Panel1.Controls.Add(Me.LabelObjeto)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(816, 520)
        Me.Panel1.TabIndex = 42
        '
        'Label_num_viviendas
        '
        Me.Label_num_viviendas.Location = New System.Drawing.Point(8, 232)
        Me.Label_num_viviendas.Name = "Label_num_viviendas"
        Me.Label_num_viviendas.Size = New System.Drawing.Size(384, 16)
        Me.Label_num_viviendas.TabIndex = 28
        Me.Label_num_viviendas.Text = "Numero total de viviendas de la urbanización (si es el caso)"
        '
        'Tb_num_viviendas
        '
        Me.Tb_num_viviendas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tb_num_viviendas.Location = New System.Drawing.Point(408, 224)
        Me.Tb_num_viviendas.Name = "Tb_num_viviendas"
        Me.Tb_num_viviendas.Size = New System.Drawing.Size(360, 24)
        Me.Tb_num_viviendas.TabIndex = 27
        Me.Tb_num_viviendas.Tag = "1"
        Me.Tb_num_viviendas.Text = ""
        '
        'Label_serviciios_vivienda
        '
        Me.Label_serviciios_vivienda.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_serviciios_vivienda.Location = New System.Drawing.Point(8, 256)
        Me.Label_serviciios_vivienda.Name = "Label_serviciios_vivienda"
        Me.Label_serviciios_vivienda.Size = New System.Drawing.Size(264, 16)
        Me.Label_serviciios_vivienda.TabIndex = 26
        Me.Label_serviciios_vivienda.Text = "Servicios previstos en la vivienda"
        '
        'Panel_servicios_previstos
        '
        Me.Panel_servicios_previstos.AutoScroll = True
        Me.Panel_servicios_previstos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_servicios_previstos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_servicios_previstos.Location = New System.Drawing.Point(8, 272)
        Me.Panel_servicios_previstos.Name = "Panel_servicios_previstos"
        Me.Panel_servicios_previstos.Size = New System.Drawing.Size(392, 232)
        Me.Panel_servicios_previstos.TabIndex = 25
        '
        'Label_normativa
        '
        Me.Label_normativa.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_normativa.Location = New System.Drawing.Point(8, 120)
        Me.Label_normativa.Name = "Label_normativa"
        Me.Label_normativa.Size = New System.Drawing.Size(168, 16)
        Me.Label_normativa.TabIndex = 24
        Me.Label_normativa.Text = "Normativa"
        '
        'Panel_normativa
        '
        Me.Panel_normativa.AutoScroll = True
        Me.Panel_normativa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_normativa.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_normativa.Location = New System.Drawing.Point(8, 136)
        Me.Panel_normativa.Name = "Panel_normativa"
        Me.Panel_normativa.Size = New System.Drawing.Size(392, 80)
        Me.Panel_normativa.TabIndex = 22
        '
        'Panel_objeto
        '
        Me.Panel_objeto.AutoScroll = True
        Me.Panel_objeto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_objeto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_objeto.Location = New System.Drawing.Point(8, 32)
        Me.Panel_objeto.Name = "Panel_objeto"
        Me.Panel_objeto.Size = New System.Drawing.Size(392, 88)
        Me.Panel_objeto.TabIndex = 18
        '
        'LabelObjeto
        '
        Me.LabelObjeto.BackColor = System.Drawing.Color.White
        Me.LabelObjeto.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelObjeto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelObjeto.Location = New System.Drawing.Point(8, 8)
        Me.LabelObjeto.Name = "LabelObjeto"
        Me.LabelObjeto.Size = New System.Drawing.Size(88, 16)
        Me.LabelObjeto.TabIndex = 1
        Me.LabelObjeto.Text = "Objeto"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = CType(1, Short)
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.WinButton3)
        Me.WinRoundPanel1.Controls.Add(Me.WinButton2)
        Me.WinRoundPanel1.Controls.Add(Me.WinButton1)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = CType(4, Short)
        Me.WinRoundPanel1.RadioOY = CType(4, Short)
        Me.WinRoundPanel1.RadioXO = CType(4, Short)
        Me.WinRoundPanel1.RadioXY = CType(4, Short)
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 61
        '
        'WinButton3
        '
        Me.WinButton3.BackColor = System.Drawing.Color.White
        Me.WinButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton3.Location = New System.Drawing.Point(6, 6)
        Me.WinButton3.Name = "WinButton3"
        Me.WinButton3.Size = New System.Drawing.Size(120, 24)
        Me.WinButton3.TabIndex = 31
        Me.WinButton3.Text = "Finalizar"
        '
        'WinButton2
        '
        Me.WinButton2.BackColor = System.Drawing.Color.White
        Me.WinButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton2.Location = New System.Drawing.Point(130, 6)
        Me.WinButton2.Name = "WinButton2"
        Me.WinButton2.Size = New System.Drawing.Size(120, 24)
        Me.WinButton2.TabIndex = 30
        Me.WinButton2.Text = "Visualizar"
        '
        'WinButton1
        '
        Me.WinButton1.BackColor = System.Drawing.Color.White
        Me.WinButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton1.Location = New System.Drawing.Point(254, 6)
        Me.WinButton1.Name = "WinButton1"
        Me.WinButton1.Size = New System.Drawing.Size(120, 24)
        Me.WinButton1.TabIndex = 29
        Me.WinButton1.Text = "&Grabar"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label_desc_infraestruct)
        Me.Panel2.Controls.Add(Me.Label_inf_rdsi)
        Me.Panel2.Controls.Add(Me.Panel_inf_rdsi)
        Me.Panel2.Controls.Add(Me.Label_infraestruct_rtv)
        Me.Panel2.Controls.Add(Me.Panel_infraest_rtv)
        Me.Panel2.Controls.Add(Me.Panel_desc_infraestruct)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(816, 520)
        Me.Panel2.TabIndex = 62
        '
        'Label_desc_infraestruct
        '
        Me.Label_desc_infraestruct.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_desc_infraestruct.Location = New System.Drawing.Point(8, 16)
        Me.Label_desc_infraestruct.Name = "Label_desc_infraestruct"
        Me.Label_desc_infraestruct.Size = New System.Drawing.Size(520, 16)
        Me.Label_desc_infraestruct.TabIndex = 27
        Me.Label_desc_infraestruct.Text = "Descripción de la infraestructura para la instalación de telecomunicaciones"
        '
        'Label_inf_rdsi
        '
        Me.Label_inf_rdsi.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_inf_rdsi.Location = New System.Drawing.Point(8, 352)
        Me.Label_inf_rdsi.Name = "Label_inf_rdsi"
        Me.Label_inf_rdsi.Size = New System.Drawing.Size(264, 16)
        Me.Label_inf_rdsi.TabIndex = 26
        Me.Label_inf_rdsi.Text = "Infraestructura de TB+RDSI"
        '
        'Panel_inf_rdsi
        '
        Me.Panel_inf_rdsi.AutoScroll = True
        Me.Panel_inf_rdsi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_inf_rdsi.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_inf_rdsi.Location = New System.Drawing.Point(8, 376)
        Me.Panel_inf_rdsi.Name = "Panel_inf_rdsi"
        Me.Panel_inf_rdsi.Size = New System.Drawing.Size(392, 96)
        Me.Panel_inf_rdsi.TabIndex = 25
        '
        'Label_infraestruct_rtv
        '
        Me.Label_infraestruct_rtv.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_infraestruct_rtv.Location = New System.Drawing.Point(8, 264)
        Me.Label_infraestruct_rtv.Name = "Label_infraestruct_rtv"
        Me.Label_infraestruct_rtv.Size = New System.Drawing.Size(168, 16)
        Me.Label_infraestruct_rtv.TabIndex = 24
        Me.Label_infraestruct_rtv.Text = "Infraestructura de rtv"
        '
        'Panel_infraest_rtv
        '
        Me.Panel_infraest_rtv.AutoScroll = True
        Me.Panel_infraest_rtv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_infraest_rtv.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_infraest_rtv.Location = New System.Drawing.Point(8, 288)
        Me.Panel_infraest_rtv.Name = "Panel_infraest_rtv"
        Me.Panel_infraest_rtv.Size = New System.Drawing.Size(392, 56)
        Me.Panel_infraest_rtv.TabIndex = 22
        '
        'Panel_desc_infraestruct
        '
        Me.Panel_desc_infraestruct.AutoScroll = True
        Me.Panel_desc_infraestruct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_desc_infraestruct.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_desc_infraestruct.Location = New System.Drawing.Point(8, 40)
        Me.Panel_desc_infraestruct.Name = "Panel_desc_infraestruct"
        Me.Panel_desc_infraestruct.Size = New System.Drawing.Size(392, 200)
        Me.Panel_desc_infraestruct.TabIndex = 18
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.LinkLabel_Anhadir_plano)
        Me.Panel3.Controls.Add(Me.LinkLabel_Eliminar_plano)
        Me.Panel3.Controls.Add(Me.Label_Inf_banda_ancha)
        Me.Panel3.Controls.Add(Me.Panel_inf_banda_ancha)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.Location = New System.Drawing.Point(8, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(816, 520)
        Me.Panel3.TabIndex = 63
        '
        'LinkLabel_Anhadir_plano
        '
        Me.LinkLabel_Anhadir_plano.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.LinkLabel_Anhadir_plano.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_Anhadir_plano.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_Anhadir_plano.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_Anhadir_plano.Location = New System.Drawing.Point(600, 424)
        Me.LinkLabel_Anhadir_plano.Name = "LinkLabel_Anhadir_plano"
        Me.LinkLabel_Anhadir_plano.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel_Anhadir_plano.TabIndex = 72
        Me.LinkLabel_Anhadir_plano.TabStop = True
        Me.LinkLabel_Anhadir_plano.Text = "Añadir"
        Me.LinkLabel_Anhadir_plano.Visible = False
        '
        'LinkLabel_Eliminar_plano
        '
        Me.LinkLabel_Eliminar_plano.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.LinkLabel_Eliminar_plano.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_Eliminar_plano.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_Eliminar_plano.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_Eliminar_plano.Location = New System.Drawing.Point(688, 424)
        Me.LinkLabel_Eliminar_plano.Name = "LinkLabel_Eliminar_plano"
        Me.LinkLabel_Eliminar_plano.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel_Eliminar_plano.TabIndex = 73
        Me.LinkLabel_Eliminar_plano.TabStop = True
        Me.LinkLabel_Eliminar_plano.Text = "Eliminar"
        Me.LinkLabel_Eliminar_plano.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkLabel_Eliminar_plano.Visible = False
        '
        'Label_Inf_banda_ancha
        '
        Me.Label_Inf_banda_ancha.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inf_banda_ancha.Location = New System.Drawing.Point(16, 88)
        Me.Label_Inf_banda_ancha.Name = "Label_Inf_banda_ancha"
        Me.Label_Inf_banda_ancha.Size = New System.Drawing.Size(520, 16)
        Me.Label_Inf_banda_ancha.TabIndex = 27
        Me.Label_Inf_banda_ancha.Text = "Descripción de la infraestructura para la instalación de telecomunicaciones"
        '
        'Panel_inf_banda_ancha
        '
        Me.Panel_inf_banda_ancha.AutoScroll = True
        Me.Panel_inf_banda_ancha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_inf_banda_ancha.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_inf_banda_ancha.Location = New System.Drawing.Point(16, 128)
        Me.Panel_inf_banda_ancha.Name = "Panel_inf_banda_ancha"
        Me.Panel_inf_banda_ancha.Size = New System.Drawing.Size(392, 88)
        Me.Panel_inf_banda_ancha.TabIndex = 18
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lb_titulo.TabIndex = 339
        Me.lb_titulo.Text = "Memoria de instalaciones para vivienda unifamiliar. Telecomunicaciones"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 340
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.Lbl_P06_01)
        Me.Panel0.Controls.Add(Me.TPanel)
        Me.Panel0.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel0.Location = New System.Drawing.Point(8, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(816, 520)
        Me.Panel0.TabIndex = 343
        '
        'Lbl_P06_01
        '
        Me.Lbl_P06_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P06_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_01.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P06_01.Location = New System.Drawing.Point(45, 8)
        Me.Lbl_P06_01.Name = "Lbl_P06_01"
        Me.Lbl_P06_01.Size = New System.Drawing.Size(723, 40)
        Me.Lbl_P06_01.TabIndex = 321
        Me.Lbl_P06_01.Text = "Telecomunicaciones"
        Me.Lbl_P06_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TPanel
        '
        Me.TPanel.Alto_fijo = 384
        Me.TPanel.Ancho_fijo = 725
        Me.TPanel.Controls.Add(Me.TextControl_011)
        Me.TPanel.DATO10 = Nothing
        Me.TPanel.DATO11 = Nothing
        Me.TPanel.DATO11a = Nothing
        Me.TPanel.DATO12 = Nothing
        Me.TPanel.DATO3 = Nothing
        Me.TPanel.DATO8 = Nothing
        Me.TPanel.DATO9 = Nothing
        Me.TPanel.Location = New System.Drawing.Point(45, 120)
        Me.TPanel.Name = "TPanel"
        Me.TPanel.Size = New System.Drawing.Size(725, 384)
        Me.TPanel.TabIndex = 319
        Me.TPanel.Visible = False
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 384)
        Me.TextControl_011.TabIndex = 0
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label12)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 24)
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
        Me.Label12.Size = New System.Drawing.Size(560, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "¿De que manera desea describir y justificar esta instalación?"
        '
        'Radio_01_asistencia
        '
        Me.Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_asistencia.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_asistencia.Location = New System.Drawing.Point(16, 30)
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
        Me.Radio_01_texto.Location = New System.Drawing.Point(16, 47)
        Me.Radio_01_texto.Name = "Radio_01_texto"
        Me.Radio_01_texto.Size = New System.Drawing.Size(656, 20)
        Me.Radio_01_texto.TabIndex = 2
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'Pnl_08_invisible
        '
        Me.Pnl_08_invisible.Controls.Add(Me.TextControl_08_invisible)
        Me.Pnl_08_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_08_invisible.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_08_invisible.Name = "Pnl_08_invisible"
        Me.Pnl_08_invisible.Size = New System.Drawing.Size(816, 520)
        Me.Pnl_08_invisible.TabIndex = 370
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(52, 56)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(692, 394)
        Me.TextControl_08_invisible.TabIndex = 0
        '
        'frm_instal_teleco
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Lkl_Seguinte)
        Me.Controls.Add(Me.Lkl_Anterior)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Pnl_08_invisible)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 37
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_instal_teleco"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_instal_teleco"
        Me.Panel1.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.Pnl_08_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents WinButton2 As System.Windows.Forms.Button
    Friend WithEvents WinButton1 As System.Windows.Forms.Button
    Friend WithEvents Panel_servicios_previstos As System.Windows.Forms.Panel
    Friend WithEvents Label_normativa As System.Windows.Forms.Label
    Friend WithEvents Panel_normativa As System.Windows.Forms.Panel
    Friend WithEvents Panel_objeto As System.Windows.Forms.Panel
    Friend WithEvents LabelObjeto As System.Windows.Forms.Label
    Friend WithEvents Label_serviciios_vivienda As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label_inf_rdsi As System.Windows.Forms.Label
    Friend WithEvents Panel_inf_rdsi As System.Windows.Forms.Panel
    Friend WithEvents Label_infraestruct_rtv As System.Windows.Forms.Label
    Friend WithEvents Panel_infraest_rtv As System.Windows.Forms.Panel
    Friend WithEvents Panel_desc_infraestruct As System.Windows.Forms.Panel
    Friend WithEvents Label_desc_infraestruct As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label_Inf_banda_ancha As System.Windows.Forms.Label
    Friend WithEvents Panel_inf_banda_ancha As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel_Anhadir_plano As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Eliminar_plano As System.Windows.Forms.LinkLabel
    Friend WithEvents Tb_num_viviendas As controles.TextBox_Int
    Friend WithEvents Label_num_viviendas As System.Windows.Forms.Label
    Friend WithEvents WinButton3 As System.Windows.Forms.Button
    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_P06_01 As System.Windows.Forms.Label
    Friend WithEvents TPanel As controles.TransPanel
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents Pnl_08_invisible As System.Windows.Forms.Panel
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents Lkl_Seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Anterior As System.Windows.Forms.LinkLabel
End Class
