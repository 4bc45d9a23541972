Partial Public Class Form_Auga_Quente
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Auga_Quente))
        Me.pnl_xeracion_calor = New System.Windows.Forms.Panel
        Me.pnl_des_datos_vaillant = New controles.Panel_des(Me.components)
        Me.lnk_vaillant = New System.Windows.Forms.LinkLabel
        Me.pct_imaxe_vaillant = New System.Windows.Forms.PictureBox
        Me.pnl_opcion_xeracion = New System.Windows.Forms.Panel
        Me.radio_outro = New controles.control_radio_flat
        Me.radio_Vaillant = New controles.control_radio_flat
        Me.lbl_tipo_xeracion = New System.Windows.Forms.Label
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.WinLinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel_partes_tuberia_soporte = New System.Windows.Forms.Panel
        Me.Label_distrib_inferio = New System.Windows.Forms.Label
        Me.Panel_partes_distribucion_interior = New System.Windows.Forms.Panel
        Me.Panel_partes_tuberia_retorno = New System.Windows.Forms.Panel
        Me.Panel_partes_tuberia = New System.Windows.Forms.Panel
        Me.WinLabel4 = New System.Windows.Forms.Label
        Me.LabelTubería = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Lbl_axuda = New System.Windows.Forms.Label
        Me.Panel_aparatos = New System.Windows.Forms.Panel
        Me.LinkLabel_Eliminar_aparato = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Anhadir_Aparato = New System.Windows.Forms.LinkLabel
        Me.Panel_Normativa = New System.Windows.Forms.Panel
        Me.Label_Normativa = New System.Windows.Forms.Label
        Me.Label_caudal = New System.Windows.Forms.Label
        Me.Label_ubicacion = New System.Windows.Forms.Label
        Me.Label_Aparato_san = New System.Windows.Forms.Label
        Me.LabelPrograma_previsto = New System.Windows.Forms.Label
        Me.Buttonvisualizar = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel_tuberia_retorno = New System.Windows.Forms.Panel
        Me.TextBoxCaudal_aparato = New System.Windows.Forms.TextBox
        Me.Panel_Equipo_productor_calor = New System.Windows.Forms.Panel
        Me.Label_equip_product_calor = New System.Windows.Forms.Label
        Me.LabelJustif_calculo = New System.Windows.Forms.Label
        Me.WinLabel6 = New System.Windows.Forms.Label
        Me.WinButton1 = New System.Windows.Forms.Button
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Button1 = New System.Windows.Forms.Button
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.panel_descripcion = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnl_caldeiras_vaillant = New System.Windows.Forms.Panel
        Me.pnl_tipo_xerador = New System.Windows.Forms.Panel
        Me.radio_acumulador_agua_gas = New controles.control_radio_flat
        Me.radio_sistema_solar = New controles.control_radio_flat
        Me.radio_caldeira_pe_quemador_atmosferico = New controles.control_radio_flat
        Me.radio_caldeira_gas_elec_mixta_acumulacion = New controles.control_radio_flat
        Me.radio_caldeira_gas_elec_mixta = New controles.control_radio_flat
        Me.radio_caldeira_gas_elec_condensacion = New controles.control_radio_flat
        Me.radio_Acumulador_de_ACS_indirecto = New controles.control_radio_flat
        Me.radio_calentadores_agua_a_gas = New controles.control_radio_flat
        Me.lbl_tipos_xeradores = New System.Windows.Forms.Label
        Me.pnl_tipo_xerador_1 = New controles.Panel_des(Me.components)
        Me.Pict_modelo1 = New System.Windows.Forms.PictureBox
        Me.Gb_ubicacion_1 = New controles.Groupb
        Me.tb_otros_ubicacion_1 = New System.Windows.Forms.TextBox
        Me.radio_ubicacion_otros_1 = New controles.control_radio_flat
        Me.radio_ubicacion_local_1 = New controles.control_radio_flat
        Me.Gb_combustible_1 = New controles.Groupb
        Me.radio_combustible_propano1 = New controles.control_radio_flat
        Me.radio_combustible_gasnatural1 = New controles.control_radio_flat
        Me.radio_combustible_butano1 = New controles.control_radio_flat
        Me.ccf_modelo_1 = New controles.control_combo_flat
        Me.lb_modelo_1 = New System.Windows.Forms.Label
        Me.pnl_tipo_xerador_7 = New controles.Panel_des(Me.components)
        Me.Pict_modelo7 = New System.Windows.Forms.PictureBox
        Me.Gb_ubicacion_6 = New controles.Groupb
        Me.tb_otros_ubicacion_7 = New System.Windows.Forms.TextBox
        Me.radio_ubicacion_otros_7 = New controles.control_radio_flat
        Me.radio_ubicacion_local_7 = New controles.control_radio_flat
        Me.Gb_combustible_6 = New controles.Groupb
        Me.radio_combustible_propano_7 = New controles.control_radio_flat
        Me.radio_combustible_gasnatural_7 = New controles.control_radio_flat
        Me.radio_combustible_butano_7 = New controles.control_radio_flat
        Me.ccb_modelo_7 = New controles.control_combo_flat
        Me.lb_modelo_7 = New System.Windows.Forms.Label
        Me.pnl_tipo_xerador_2 = New controles.Panel_des(Me.components)
        Me.Pict_modelo2 = New System.Windows.Forms.PictureBox
        Me.radio_acumulador_indirecto_acero = New controles.control_radio_flat
        Me.radio_acumulador_indirecto_cobre = New controles.control_radio_flat
        Me.ccf_modelo_2 = New controles.control_combo_flat
        Me.lb_modelo_2 = New System.Windows.Forms.Label
        Me.pnl_tipo_xerador_3 = New controles.Panel_des(Me.components)
        Me.Pict_modelo3 = New System.Windows.Forms.PictureBox
        Me.ccb_modelo_3 = New controles.control_combo_flat
        Me.lb_modelo_3 = New System.Windows.Forms.Label
        Me.Gb_ubicacion_local_3 = New controles.Groupb
        Me.tb_otros_ubicacion_3 = New System.Windows.Forms.TextBox
        Me.radio_ubicacion_otros_3 = New controles.control_radio_flat
        Me.radio_ubicacion_local_3 = New controles.control_radio_flat
        Me.pnl_tipo_xerador_8_solar = New controles.Panel_des(Me.components)
        Me.Pict_modelo8 = New System.Windows.Forms.PictureBox
        Me.Groupb1 = New controles.Groupb
        Me.tb_otros_ubicacion_8 = New System.Windows.Forms.TextBox
        Me.radio_ubicacion_otros_8 = New controles.control_radio_flat
        Me.radio_ubicacion_local_8 = New controles.control_radio_flat
        Me.Groupb2 = New controles.Groupb
        Me.radio_combustible_propano_8 = New controles.control_radio_flat
        Me.radio_combustible_gas_natural_8 = New controles.control_radio_flat
        Me.radio_combustible_butano_8 = New controles.control_radio_flat
        Me.ccb_modelo_8_ACS = New controles.control_combo_flat
        Me.Label2 = New System.Windows.Forms.Label
        Me.pnl_tipo_xerador_4 = New controles.Panel_des(Me.components)
        Me.Pict_modelo4 = New System.Windows.Forms.PictureBox
        Me.Gb_ubicacion_4 = New controles.Groupb
        Me.tb_otros_ubicacion_4 = New System.Windows.Forms.TextBox
        Me.radio_ubicacion_otros_4 = New controles.control_radio_flat
        Me.radio_ubicacion_local_4 = New controles.control_radio_flat
        Me.Gb_combustible_4 = New controles.Groupb
        Me.radio_combustible_GLP_4 = New controles.control_radio_flat
        Me.radio_combustible_gasnatural_4 = New controles.control_radio_flat
        Me.ccb_modelo_4 = New controles.control_combo_flat
        Me.lb_modelo_4 = New System.Windows.Forms.Label
        Me.pnl_tipo_xerador_5 = New controles.Panel_des(Me.components)
        Me.Pict_modelo5 = New System.Windows.Forms.PictureBox
        Me.ccb_modelo_5 = New controles.control_combo_flat
        Me.lb_modelo_5 = New System.Windows.Forms.Label
        Me.Gb_ubicacion_5 = New controles.Groupb
        Me.tb_otros_ubicacion_5 = New System.Windows.Forms.TextBox
        Me.radio_ubicacion_otros_5 = New controles.control_radio_flat
        Me.radio_ubicacion_local_5 = New controles.control_radio_flat
        Me.pnl_tipo_xerador_6 = New controles.Panel_des(Me.components)
        Me.Pict_modelo6 = New System.Windows.Forms.PictureBox
        Me.Gb_otra_ubicacion = New controles.Groupb
        Me.tb_otros_ventilacion_6 = New System.Windows.Forms.TextBox
        Me.radio_otra_ubicacion_local2_5 = New controles.control_radio_flat
        Me.radio_otra_ubicacion_local2_4 = New controles.control_radio_flat
        Me.radio_otra_ubicacion_local2_3 = New controles.control_radio_flat
        Me.radio_otra_ubicacion_local2_2 = New controles.control_radio_flat
        Me.radio_otra_ubicacion_local2_1 = New controles.control_radio_flat
        Me.Gb_ubicacion_7 = New controles.Groupb
        Me.tb_otros_ubicacion_6 = New System.Windows.Forms.TextBox
        Me.radio_ubicacion_otros_6 = New controles.control_radio_flat
        Me.radio_ubicacion_local_6 = New controles.control_radio_flat
        Me.Gb_combustible_7 = New controles.Groupb
        Me.radio_combustible_propano_6 = New controles.control_radio_flat
        Me.radio_combustible_gasnatural_6 = New controles.control_radio_flat
        Me.radio_combustible_butano_6 = New controles.control_radio_flat
        Me.ccb_modelo_6 = New controles.control_combo_flat
        Me.lb_modelo_6 = New System.Windows.Forms.Label
        Me.pnl_tipo_xerador_8 = New controles.Panel_des(Me.components)
        Me.radio_sistema_solar_6 = New controles.control_radio_flat
        Me.radio_sistema_solar_4 = New controles.control_radio_flat
        Me.radio_sistema_solar_5 = New controles.control_radio_flat
        Me.radio_sistema_solar_3 = New controles.control_radio_flat
        Me.radio_sistema_solar_2 = New controles.control_radio_flat
        Me.radio_sistema_solar_1 = New controles.control_radio_flat
        Me.pnl_xeracion_calor.SuspendLayout()
        Me.pnl_des_datos_vaillant.SuspendLayout()
        Me.pnl_opcion_xeracion.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnl_caldeiras_vaillant.SuspendLayout()
        Me.pnl_tipo_xerador.SuspendLayout()
        Me.pnl_tipo_xerador_1.SuspendLayout()
        Me.Gb_ubicacion_1.SuspendLayout()
        Me.Gb_combustible_1.SuspendLayout()
        Me.pnl_tipo_xerador_7.SuspendLayout()
        Me.Gb_ubicacion_6.SuspendLayout()
        Me.Gb_combustible_6.SuspendLayout()
        Me.pnl_tipo_xerador_2.SuspendLayout()
        Me.pnl_tipo_xerador_3.SuspendLayout()
        Me.Gb_ubicacion_local_3.SuspendLayout()
        Me.pnl_tipo_xerador_8_solar.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.pnl_tipo_xerador_4.SuspendLayout()
        Me.Gb_ubicacion_4.SuspendLayout()
        Me.Gb_combustible_4.SuspendLayout()
        Me.pnl_tipo_xerador_5.SuspendLayout()
        Me.Gb_ubicacion_5.SuspendLayout()
        Me.pnl_tipo_xerador_6.SuspendLayout()
        Me.Gb_otra_ubicacion.SuspendLayout()
        Me.Gb_ubicacion_7.SuspendLayout()
        Me.Gb_combustible_7.SuspendLayout()
        Me.pnl_tipo_xerador_8.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_xeracion_calor
        '
        Me.pnl_xeracion_calor.Controls.Add(Me.pnl_des_datos_vaillant)
        Me.pnl_xeracion_calor.Controls.Add(Me.pnl_opcion_xeracion)
        Me.pnl_xeracion_calor.Controls.Add(Me.lbl_tipo_xeracion)
        Me.pnl_xeracion_calor.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_xeracion_calor.Location = New System.Drawing.Point(8, 32)
        Me.pnl_xeracion_calor.Name = "pnl_xeracion_calor"
        Me.pnl_xeracion_calor.Size = New System.Drawing.Size(816, 520)
        Me.pnl_xeracion_calor.TabIndex = 17
        '
        'pnl_des_datos_vaillant
        '
        Me.pnl_des_datos_vaillant.Alto_fijo = 144
        Me.pnl_des_datos_vaillant.Ancho_fijo = 360
        Me.pnl_des_datos_vaillant.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnl_des_datos_vaillant.Controls.Add(Me.lnk_vaillant)
        Me.pnl_des_datos_vaillant.Controls.Add(Me.pct_imaxe_vaillant)
        Me.pnl_des_datos_vaillant.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_des_datos_vaillant.Location = New System.Drawing.Point(424, 32)
        Me.pnl_des_datos_vaillant.Name = "pnl_des_datos_vaillant"
        Me.pnl_des_datos_vaillant.Size = New System.Drawing.Size(360, 144)
        Me.pnl_des_datos_vaillant.TabIndex = 52
        '
        'lnk_vaillant
        '
        Me.lnk_vaillant.Location = New System.Drawing.Point(16, 80)
        Me.lnk_vaillant.Name = "lnk_vaillant"
        Me.lnk_vaillant.Size = New System.Drawing.Size(328, 24)
        Me.lnk_vaillant.TabIndex = 1
        Me.lnk_vaillant.TabStop = True
        Me.lnk_vaillant.Text = "www.vaillant.es"
        Me.lnk_vaillant.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pct_imaxe_vaillant
        '
        Me.pct_imaxe_vaillant.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pct_imaxe_vaillant.Image = CType(resources.GetObject("pct_imaxe_vaillant.Image"), System.Drawing.Image)
        Me.pct_imaxe_vaillant.Location = New System.Drawing.Point(104, 16)
        Me.pct_imaxe_vaillant.Name = "pct_imaxe_vaillant"
        Me.pct_imaxe_vaillant.Size = New System.Drawing.Size(152, 64)
        Me.pct_imaxe_vaillant.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pct_imaxe_vaillant.TabIndex = 0
        Me.pct_imaxe_vaillant.TabStop = False
        '
        'pnl_opcion_xeracion
        '
        Me.pnl_opcion_xeracion.AutoScroll = True
        Me.pnl_opcion_xeracion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_opcion_xeracion.Controls.Add(Me.radio_outro)
        Me.pnl_opcion_xeracion.Controls.Add(Me.radio_Vaillant)
        Me.pnl_opcion_xeracion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_opcion_xeracion.Location = New System.Drawing.Point(8, 32)
        Me.pnl_opcion_xeracion.Name = "pnl_opcion_xeracion"
        Me.pnl_opcion_xeracion.Size = New System.Drawing.Size(376, 144)
        Me.pnl_opcion_xeracion.TabIndex = 50
        '
        'radio_outro
        '
        Me.radio_outro.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_outro.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_outro.Checked = True
        Me.radio_outro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_outro.Location = New System.Drawing.Point(8, 16)
        Me.radio_outro.Name = "radio_outro"
        Me.radio_outro.Size = New System.Drawing.Size(328, 17)
        Me.radio_outro.TabIndex = 1
        Me.radio_outro.TabStop = True
        Me.radio_outro.Tag = "1"
        Me.radio_outro.Text = "Caldera o acumulador personalizado"
        '
        'radio_Vaillant
        '
        Me.radio_Vaillant.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_Vaillant.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_Vaillant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_Vaillant.Location = New System.Drawing.Point(8, 48)
        Me.radio_Vaillant.Name = "radio_Vaillant"
        Me.radio_Vaillant.Size = New System.Drawing.Size(328, 17)
        Me.radio_Vaillant.TabIndex = 0
        Me.radio_Vaillant.Tag = "2"
        Me.radio_Vaillant.Text = "Caldeira ou acumulador marca Vaillant"
        '
        'lbl_tipo_xeracion
        '
        Me.lbl_tipo_xeracion.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tipo_xeracion.Location = New System.Drawing.Point(8, 8)
        Me.lbl_tipo_xeracion.Name = "lbl_tipo_xeracion"
        Me.lbl_tipo_xeracion.Size = New System.Drawing.Size(232, 24)
        Me.lbl_tipo_xeracion.TabIndex = 17
        Me.lbl_tipo_xeracion.Text = "Xeración de calor"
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
        Me.progressCaracteristicas.PasosTotales = 5
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 35
        '
        'WinLinkLabel1
        '
        Me.WinLinkLabel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel1.Location = New System.Drawing.Point(14, 596)
        Me.WinLinkLabel1.Name = "WinLinkLabel1"
        Me.WinLinkLabel1.Size = New System.Drawing.Size(112, 16)
        Me.WinLinkLabel1.TabIndex = 36
        Me.WinLinkLabel1.TabStop = True
        Me.WinLinkLabel1.Text = "Anterior"
        Me.WinLinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinLinkLabel2
        '
        Me.WinLinkLabel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel2.Location = New System.Drawing.Point(150, 596)
        Me.WinLinkLabel2.Name = "WinLinkLabel2"
        Me.WinLinkLabel2.Size = New System.Drawing.Size(112, 16)
        Me.WinLinkLabel2.TabIndex = 37
        Me.WinLinkLabel2.TabStop = True
        Me.WinLinkLabel2.Text = "Siguiente"
        Me.WinLinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel_partes_tuberia_soporte)
        Me.Panel3.Controls.Add(Me.Label_distrib_inferio)
        Me.Panel3.Controls.Add(Me.Panel_partes_distribucion_interior)
        Me.Panel3.Controls.Add(Me.Panel_partes_tuberia_retorno)
        Me.Panel3.Controls.Add(Me.Panel_partes_tuberia)
        Me.Panel3.Controls.Add(Me.WinLabel4)
        Me.Panel3.Controls.Add(Me.LabelTubería)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.Location = New System.Drawing.Point(8, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(816, 520)
        Me.Panel3.TabIndex = 38
        '
        'Panel_partes_tuberia_soporte
        '
        Me.Panel_partes_tuberia_soporte.AutoScroll = True
        Me.Panel_partes_tuberia_soporte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_partes_tuberia_soporte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_partes_tuberia_soporte.Location = New System.Drawing.Point(8, 440)
        Me.Panel_partes_tuberia_soporte.Name = "Panel_partes_tuberia_soporte"
        Me.Panel_partes_tuberia_soporte.Size = New System.Drawing.Size(376, 72)
        Me.Panel_partes_tuberia_soporte.TabIndex = 25
        '
        'Label_distrib_inferio
        '
        Me.Label_distrib_inferio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_distrib_inferio.Location = New System.Drawing.Point(8, 264)
        Me.Label_distrib_inferio.Name = "Label_distrib_inferio"
        Me.Label_distrib_inferio.Size = New System.Drawing.Size(240, 16)
        Me.Label_distrib_inferio.TabIndex = 24
        Me.Label_distrib_inferio.Text = "Distribución inferior"
        '
        'Panel_partes_distribucion_interior
        '
        Me.Panel_partes_distribucion_interior.AutoScroll = True
        Me.Panel_partes_distribucion_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_partes_distribucion_interior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_partes_distribucion_interior.Location = New System.Drawing.Point(8, 284)
        Me.Panel_partes_distribucion_interior.Name = "Panel_partes_distribucion_interior"
        Me.Panel_partes_distribucion_interior.Size = New System.Drawing.Size(376, 128)
        Me.Panel_partes_distribucion_interior.TabIndex = 22
        '
        'Panel_partes_tuberia_retorno
        '
        Me.Panel_partes_tuberia_retorno.AutoScroll = True
        Me.Panel_partes_tuberia_retorno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_partes_tuberia_retorno.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_partes_tuberia_retorno.Location = New System.Drawing.Point(8, 200)
        Me.Panel_partes_tuberia_retorno.Name = "Panel_partes_tuberia_retorno"
        Me.Panel_partes_tuberia_retorno.Size = New System.Drawing.Size(376, 64)
        Me.Panel_partes_tuberia_retorno.TabIndex = 20
        '
        'Panel_partes_tuberia
        '
        Me.Panel_partes_tuberia.AutoScroll = True
        Me.Panel_partes_tuberia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_partes_tuberia.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_partes_tuberia.Location = New System.Drawing.Point(8, 24)
        Me.Panel_partes_tuberia.Name = "Panel_partes_tuberia"
        Me.Panel_partes_tuberia.Size = New System.Drawing.Size(376, 172)
        Me.Panel_partes_tuberia.TabIndex = 18
        '
        'WinLabel4
        '
        Me.WinLabel4.BackColor = System.Drawing.Color.White
        Me.WinLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel4.Location = New System.Drawing.Point(16, 416)
        Me.WinLabel4.Name = "WinLabel4"
        Me.WinLabel4.Size = New System.Drawing.Size(712, 24)
        Me.WinLabel4.TabIndex = 5
        Me.WinLabel4.Text = "Distancias entre soportes de tuberías y dilataciones de las mismas  se ajustarán " & _
            "a lo indicado en"
        '
        'LabelTubería
        '
        Me.LabelTubería.BackColor = System.Drawing.Color.White
        Me.LabelTubería.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTubería.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTubería.Location = New System.Drawing.Point(8, 8)
        Me.LabelTubería.Name = "LabelTubería"
        Me.LabelTubería.Size = New System.Drawing.Size(192, 16)
        Me.LabelTubería.TabIndex = 1
        Me.LabelTubería.Text = "Tubería"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Lbl_axuda)
        Me.Panel1.Controls.Add(Me.Panel_aparatos)
        Me.Panel1.Controls.Add(Me.LinkLabel_Eliminar_aparato)
        Me.Panel1.Controls.Add(Me.LinkLabel_Anhadir_Aparato)
        Me.Panel1.Controls.Add(Me.Panel_Normativa)
        Me.Panel1.Controls.Add(Me.Label_Normativa)
        Me.Panel1.Controls.Add(Me.Label_caudal)
        Me.Panel1.Controls.Add(Me.Label_ubicacion)
        Me.Panel1.Controls.Add(Me.Label_Aparato_san)
        Me.Panel1.Controls.Add(Me.LabelPrograma_previsto)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(816, 520)
        Me.Panel1.TabIndex = 40
        '
        'Lbl_axuda
        '
        Me.Lbl_axuda.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_axuda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_axuda.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_axuda.ForeColor = System.Drawing.Color.White
        Me.Lbl_axuda.Image = CType(resources.GetObject("Lbl_axuda.Image"), System.Drawing.Image)
        Me.Lbl_axuda.Location = New System.Drawing.Point(528, 168)
        Me.Lbl_axuda.Name = "Lbl_axuda"
        Me.Lbl_axuda.Size = New System.Drawing.Size(26, 26)
        Me.Lbl_axuda.TabIndex = 348
        Me.Lbl_axuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_aparatos
        '
        Me.Panel_aparatos.AutoScroll = True
        Me.Panel_aparatos.Location = New System.Drawing.Point(8, 42)
        Me.Panel_aparatos.Name = "Panel_aparatos"
        Me.Panel_aparatos.Size = New System.Drawing.Size(788, 120)
        Me.Panel_aparatos.TabIndex = 81
        '
        'LinkLabel_Eliminar_aparato
        '
        Me.LinkLabel_Eliminar_aparato.Image = CType(resources.GetObject("LinkLabel_Eliminar_aparato.Image"), System.Drawing.Image)
        Me.LinkLabel_Eliminar_aparato.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Eliminar_aparato.LinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel_Eliminar_aparato.Location = New System.Drawing.Point(680, 168)
        Me.LinkLabel_Eliminar_aparato.Name = "LinkLabel_Eliminar_aparato"
        Me.LinkLabel_Eliminar_aparato.Size = New System.Drawing.Size(88, 16)
        Me.LinkLabel_Eliminar_aparato.TabIndex = 80
        Me.LinkLabel_Eliminar_aparato.TabStop = True
        Me.LinkLabel_Eliminar_aparato.Text = "Eliminar"
        Me.LinkLabel_Eliminar_aparato.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel_Anhadir_Aparato
        '
        Me.LinkLabel_Anhadir_Aparato.Image = CType(resources.GetObject("LinkLabel_Anhadir_Aparato.Image"), System.Drawing.Image)
        Me.LinkLabel_Anhadir_Aparato.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Anhadir_Aparato.LinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel_Anhadir_Aparato.Location = New System.Drawing.Point(576, 168)
        Me.LinkLabel_Anhadir_Aparato.Name = "LinkLabel_Anhadir_Aparato"
        Me.LinkLabel_Anhadir_Aparato.Size = New System.Drawing.Size(72, 16)
        Me.LinkLabel_Anhadir_Aparato.TabIndex = 79
        Me.LinkLabel_Anhadir_Aparato.TabStop = True
        Me.LinkLabel_Anhadir_Aparato.Text = "Añadir "
        Me.LinkLabel_Anhadir_Aparato.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Normativa
        '
        Me.Panel_Normativa.AutoScroll = True
        Me.Panel_Normativa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Normativa.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Normativa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel_Normativa.Location = New System.Drawing.Point(8, 188)
        Me.Panel_Normativa.Name = "Panel_Normativa"
        Me.Panel_Normativa.Size = New System.Drawing.Size(376, 316)
        Me.Panel_Normativa.TabIndex = 48
        '
        'Label_Normativa
        '
        Me.Label_Normativa.BackColor = System.Drawing.Color.White
        Me.Label_Normativa.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Normativa.Location = New System.Drawing.Point(16, 188)
        Me.Label_Normativa.Name = "Label_Normativa"
        Me.Label_Normativa.Size = New System.Drawing.Size(160, 16)
        Me.Label_Normativa.TabIndex = 46
        Me.Label_Normativa.Text = "Normativa"
        '
        'Label_caudal
        '
        Me.Label_caudal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_caudal.Location = New System.Drawing.Point(664, 16)
        Me.Label_caudal.Name = "Label_caudal"
        Me.Label_caudal.Size = New System.Drawing.Size(112, 24)
        Me.Label_caudal.TabIndex = 45
        Me.Label_caudal.Text = "Caudal(l/s)"
        Me.Label_caudal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_ubicacion
        '
        Me.Label_ubicacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ubicacion.Location = New System.Drawing.Point(360, 16)
        Me.Label_ubicacion.Name = "Label_ubicacion"
        Me.Label_ubicacion.Size = New System.Drawing.Size(296, 24)
        Me.Label_ubicacion.TabIndex = 44
        Me.Label_ubicacion.Text = "Ubicación"
        Me.Label_ubicacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Aparato_san
        '
        Me.Label_Aparato_san.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Aparato_san.Location = New System.Drawing.Point(16, 16)
        Me.Label_Aparato_san.Name = "Label_Aparato_san"
        Me.Label_Aparato_san.Size = New System.Drawing.Size(336, 24)
        Me.Label_Aparato_san.TabIndex = 43
        Me.Label_Aparato_san.Text = "Aparato sanitario o uso"
        Me.Label_Aparato_san.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPrograma_previsto
        '
        Me.LabelPrograma_previsto.BackColor = System.Drawing.Color.White
        Me.LabelPrograma_previsto.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPrograma_previsto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelPrograma_previsto.Location = New System.Drawing.Point(16, 0)
        Me.LabelPrograma_previsto.Name = "LabelPrograma_previsto"
        Me.LabelPrograma_previsto.Size = New System.Drawing.Size(284, 20)
        Me.LabelPrograma_previsto.TabIndex = 27
        Me.LabelPrograma_previsto.Text = "Programa previsto y necesidades"
        '
        'Buttonvisualizar
        '
        Me.Buttonvisualizar.BackColor = System.Drawing.Color.White
        Me.Buttonvisualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Buttonvisualizar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonvisualizar.Location = New System.Drawing.Point(130, 6)
        Me.Buttonvisualizar.Name = "Buttonvisualizar"
        Me.Buttonvisualizar.Size = New System.Drawing.Size(120, 24)
        Me.Buttonvisualizar.TabIndex = 41
        Me.Buttonvisualizar.Text = "Visualizar"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.Panel_tuberia_retorno)
        Me.Panel4.Controls.Add(Me.TextBoxCaudal_aparato)
        Me.Panel4.Controls.Add(Me.Panel_Equipo_productor_calor)
        Me.Panel4.Controls.Add(Me.Label_equip_product_calor)
        Me.Panel4.Controls.Add(Me.LabelJustif_calculo)
        Me.Panel4.Controls.Add(Me.WinLabel6)
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel4.Location = New System.Drawing.Point(8, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(816, 520)
        Me.Panel4.TabIndex = 42
        '
        'Panel_tuberia_retorno
        '
        Me.Panel_tuberia_retorno.AutoScroll = True
        Me.Panel_tuberia_retorno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_tuberia_retorno.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_tuberia_retorno.Location = New System.Drawing.Point(8, 72)
        Me.Panel_tuberia_retorno.Name = "Panel_tuberia_retorno"
        Me.Panel_tuberia_retorno.Size = New System.Drawing.Size(376, 40)
        Me.Panel_tuberia_retorno.TabIndex = 58
        '
        'TextBoxCaudal_aparato
        '
        Me.TextBoxCaudal_aparato.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxCaudal_aparato.Location = New System.Drawing.Point(392, 24)
        Me.TextBoxCaudal_aparato.Name = "TextBoxCaudal_aparato"
        Me.TextBoxCaudal_aparato.Size = New System.Drawing.Size(376, 24)
        Me.TextBoxCaudal_aparato.TabIndex = 56
        Me.TextBoxCaudal_aparato.Text = ""
        '
        'Panel_Equipo_productor_calor
        '
        Me.Panel_Equipo_productor_calor.AutoScroll = True
        Me.Panel_Equipo_productor_calor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Equipo_productor_calor.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Equipo_productor_calor.Location = New System.Drawing.Point(8, 144)
        Me.Panel_Equipo_productor_calor.Name = "Panel_Equipo_productor_calor"
        Me.Panel_Equipo_productor_calor.Size = New System.Drawing.Size(376, 352)
        Me.Panel_Equipo_productor_calor.TabIndex = 52
        '
        'Label_equip_product_calor
        '
        Me.Label_equip_product_calor.BackColor = System.Drawing.Color.White
        Me.Label_equip_product_calor.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_equip_product_calor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_equip_product_calor.Location = New System.Drawing.Point(16, 120)
        Me.Label_equip_product_calor.Name = "Label_equip_product_calor"
        Me.Label_equip_product_calor.Size = New System.Drawing.Size(280, 24)
        Me.Label_equip_product_calor.TabIndex = 57
        Me.Label_equip_product_calor.Text = "Equipo productor de calor"
        '
        'LabelJustif_calculo
        '
        Me.LabelJustif_calculo.BackColor = System.Drawing.Color.White
        Me.LabelJustif_calculo.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJustif_calculo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelJustif_calculo.Location = New System.Drawing.Point(8, 8)
        Me.LabelJustif_calculo.Name = "LabelJustif_calculo"
        Me.LabelJustif_calculo.Size = New System.Drawing.Size(320, 24)
        Me.LabelJustif_calculo.TabIndex = 55
        Me.LabelJustif_calculo.Text = "Justificación del cálculo y dimensionado"
        '
        'WinLabel6
        '
        Me.WinLabel6.BackColor = System.Drawing.Color.White
        Me.WinLabel6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel6.Location = New System.Drawing.Point(16, 32)
        Me.WinLabel6.Name = "WinLabel6"
        Me.WinLabel6.Size = New System.Drawing.Size(368, 24)
        Me.WinLabel6.TabIndex = 54
        Me.WinLabel6.Text = "Caudales en aparatos no definidos (l/s)"
        '
        'WinButton1
        '
        Me.WinButton1.BackColor = System.Drawing.Color.White
        Me.WinButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton1.Location = New System.Drawing.Point(254, 6)
        Me.WinButton1.Name = "WinButton1"
        Me.WinButton1.Size = New System.Drawing.Size(120, 24)
        Me.WinButton1.TabIndex = 43
        Me.WinButton1.Text = "Grabar"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Button1)
        Me.WinRoundPanel1.Controls.Add(Me.Buttonvisualizar)
        Me.WinRoundPanel1.Controls.Add(Me.WinButton1)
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
        Me.WinRoundPanel1.TabIndex = 45
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(6, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 24)
        Me.Button1.TabIndex = 44
        Me.Button1.Text = "Finalizar"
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
        Me.lb_titulo.TabIndex = 335
        Me.lb_titulo.Text = "Memoria de instalaciones de agua caliente sanitaria para vivienda unifamiliar"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 338
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.panel_descripcion)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(816, 520)
        Me.Panel2.TabIndex = 51
        '
        'panel_descripcion
        '
        Me.panel_descripcion.AutoScroll = True
        Me.panel_descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel_descripcion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.panel_descripcion.Location = New System.Drawing.Point(0, 32)
        Me.panel_descripcion.Name = "panel_descripcion"
        Me.panel_descripcion.Size = New System.Drawing.Size(376, 424)
        Me.panel_descripcion.TabIndex = 50
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 24)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Descripción de la instalación"
        '
        'pnl_caldeiras_vaillant
        '
        Me.pnl_caldeiras_vaillant.Controls.Add(Me.pnl_tipo_xerador)
        Me.pnl_caldeiras_vaillant.Controls.Add(Me.lbl_tipos_xeradores)
        Me.pnl_caldeiras_vaillant.Controls.Add(Me.pnl_tipo_xerador_1)
        Me.pnl_caldeiras_vaillant.Controls.Add(Me.pnl_tipo_xerador_7)
        Me.pnl_caldeiras_vaillant.Controls.Add(Me.pnl_tipo_xerador_2)
        Me.pnl_caldeiras_vaillant.Controls.Add(Me.pnl_tipo_xerador_3)
        Me.pnl_caldeiras_vaillant.Controls.Add(Me.pnl_tipo_xerador_8_solar)
        Me.pnl_caldeiras_vaillant.Controls.Add(Me.pnl_tipo_xerador_4)
        Me.pnl_caldeiras_vaillant.Controls.Add(Me.pnl_tipo_xerador_5)
        Me.pnl_caldeiras_vaillant.Controls.Add(Me.pnl_tipo_xerador_6)
        Me.pnl_caldeiras_vaillant.Controls.Add(Me.pnl_tipo_xerador_8)
        Me.pnl_caldeiras_vaillant.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_caldeiras_vaillant.Location = New System.Drawing.Point(8, 32)
        Me.pnl_caldeiras_vaillant.Name = "pnl_caldeiras_vaillant"
        Me.pnl_caldeiras_vaillant.Size = New System.Drawing.Size(816, 520)
        Me.pnl_caldeiras_vaillant.TabIndex = 339
        '
        'pnl_tipo_xerador
        '
        Me.pnl_tipo_xerador.AutoScroll = True
        Me.pnl_tipo_xerador.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_tipo_xerador.Controls.Add(Me.radio_acumulador_agua_gas)
        Me.pnl_tipo_xerador.Controls.Add(Me.radio_sistema_solar)
        Me.pnl_tipo_xerador.Controls.Add(Me.radio_caldeira_pe_quemador_atmosferico)
        Me.pnl_tipo_xerador.Controls.Add(Me.radio_caldeira_gas_elec_mixta_acumulacion)
        Me.pnl_tipo_xerador.Controls.Add(Me.radio_caldeira_gas_elec_mixta)
        Me.pnl_tipo_xerador.Controls.Add(Me.radio_caldeira_gas_elec_condensacion)
        Me.pnl_tipo_xerador.Controls.Add(Me.radio_Acumulador_de_ACS_indirecto)
        Me.pnl_tipo_xerador.Controls.Add(Me.radio_calentadores_agua_a_gas)
        Me.pnl_tipo_xerador.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_tipo_xerador.Location = New System.Drawing.Point(8, 32)
        Me.pnl_tipo_xerador.Name = "pnl_tipo_xerador"
        Me.pnl_tipo_xerador.Size = New System.Drawing.Size(384, 336)
        Me.pnl_tipo_xerador.TabIndex = 50
        '
        'radio_acumulador_agua_gas
        '
        Me.radio_acumulador_agua_gas.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_acumulador_agua_gas.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_acumulador_agua_gas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_acumulador_agua_gas.Location = New System.Drawing.Point(8, 256)
        Me.radio_acumulador_agua_gas.Name = "radio_acumulador_agua_gas"
        Me.radio_acumulador_agua_gas.Size = New System.Drawing.Size(364, 17)
        Me.radio_acumulador_agua_gas.TabIndex = 6
        Me.radio_acumulador_agua_gas.Tag = "7"
        Me.radio_acumulador_agua_gas.Text = "Acumulador de agua a Gas (atmoSTOR)"
        '
        'radio_sistema_solar
        '
        Me.radio_sistema_solar.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_solar.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_solar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_solar.Location = New System.Drawing.Point(8, 284)
        Me.radio_sistema_solar.Name = "radio_sistema_solar"
        Me.radio_sistema_solar.Size = New System.Drawing.Size(364, 17)
        Me.radio_sistema_solar.TabIndex = 7
        Me.radio_sistema_solar.Tag = "8"
        Me.radio_sistema_solar.Text = "Sistema solar"
        '
        'radio_caldeira_pe_quemador_atmosferico
        '
        Me.radio_caldeira_pe_quemador_atmosferico.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_caldeira_pe_quemador_atmosferico.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_caldeira_pe_quemador_atmosferico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_caldeira_pe_quemador_atmosferico.Location = New System.Drawing.Point(8, 212)
        Me.radio_caldeira_pe_quemador_atmosferico.Name = "radio_caldeira_pe_quemador_atmosferico"
        Me.radio_caldeira_pe_quemador_atmosferico.Size = New System.Drawing.Size(364, 17)
        Me.radio_caldeira_pe_quemador_atmosferico.TabIndex = 5
        Me.radio_caldeira_pe_quemador_atmosferico.Tag = "6"
        Me.radio_caldeira_pe_quemador_atmosferico.Text = "Caldera de pie con quemador atmosférico de gas. Mixta (atmoVIT)"
        '
        'radio_caldeira_gas_elec_mixta_acumulacion
        '
        Me.radio_caldeira_gas_elec_mixta_acumulacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_caldeira_gas_elec_mixta_acumulacion.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_caldeira_gas_elec_mixta_acumulacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_caldeira_gas_elec_mixta_acumulacion.Location = New System.Drawing.Point(8, 124)
        Me.radio_caldeira_gas_elec_mixta_acumulacion.Name = "radio_caldeira_gas_elec_mixta_acumulacion"
        Me.radio_caldeira_gas_elec_mixta_acumulacion.Size = New System.Drawing.Size(364, 30)
        Me.radio_caldeira_gas_elec_mixta_acumulacion.TabIndex = 3
        Me.radio_caldeira_gas_elec_mixta_acumulacion.Tag = "4"
        Me.radio_caldeira_gas_elec_mixta_acumulacion.Text = "Caldera mural a gas electrónica. Mixta con acumulación incorporada (aquaBLOCK)"
        '
        'radio_caldeira_gas_elec_mixta
        '
        Me.radio_caldeira_gas_elec_mixta.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_caldeira_gas_elec_mixta.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_caldeira_gas_elec_mixta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_caldeira_gas_elec_mixta.Location = New System.Drawing.Point(8, 168)
        Me.radio_caldeira_gas_elec_mixta.Name = "radio_caldeira_gas_elec_mixta"
        Me.radio_caldeira_gas_elec_mixta.Size = New System.Drawing.Size(364, 17)
        Me.radio_caldeira_gas_elec_mixta.TabIndex = 4
        Me.radio_caldeira_gas_elec_mixta.Tag = "5"
        Me.radio_caldeira_gas_elec_mixta.Text = "Caldera mural a gas electrónica. Mixta (MAXplus)-(MAXpro)"
        '
        'radio_caldeira_gas_elec_condensacion
        '
        Me.radio_caldeira_gas_elec_condensacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_caldeira_gas_elec_condensacion.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_caldeira_gas_elec_condensacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_caldeira_gas_elec_condensacion.Location = New System.Drawing.Point(8, 80)
        Me.radio_caldeira_gas_elec_condensacion.Name = "radio_caldeira_gas_elec_condensacion"
        Me.radio_caldeira_gas_elec_condensacion.Size = New System.Drawing.Size(364, 17)
        Me.radio_caldeira_gas_elec_condensacion.TabIndex = 2
        Me.radio_caldeira_gas_elec_condensacion.Tag = "3"
        Me.radio_caldeira_gas_elec_condensacion.Text = "Caldera mural a gas electrónica de condensación mixta (ecoTEC)"
        '
        'radio_Acumulador_de_ACS_indirecto
        '
        Me.radio_Acumulador_de_ACS_indirecto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_Acumulador_de_ACS_indirecto.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_Acumulador_de_ACS_indirecto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_Acumulador_de_ACS_indirecto.Location = New System.Drawing.Point(8, 36)
        Me.radio_Acumulador_de_ACS_indirecto.Name = "radio_Acumulador_de_ACS_indirecto"
        Me.radio_Acumulador_de_ACS_indirecto.Size = New System.Drawing.Size(364, 30)
        Me.radio_Acumulador_de_ACS_indirecto.TabIndex = 1
        Me.radio_Acumulador_de_ACS_indirecto.Tag = "2"
        Me.radio_Acumulador_de_ACS_indirecto.Text = "Acumulador de agua Caliente Sanitaria Indirecto      (VAC y uniSTOR)"
        '
        'radio_calentadores_agua_a_gas
        '
        Me.radio_calentadores_agua_a_gas.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_calentadores_agua_a_gas.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_calentadores_agua_a_gas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_calentadores_agua_a_gas.Location = New System.Drawing.Point(8, 8)
        Me.radio_calentadores_agua_a_gas.Name = "radio_calentadores_agua_a_gas"
        Me.radio_calentadores_agua_a_gas.Size = New System.Drawing.Size(364, 17)
        Me.radio_calentadores_agua_a_gas.TabIndex = 0
        Me.radio_calentadores_agua_a_gas.Tag = "1"
        Me.radio_calentadores_agua_a_gas.Text = "Calentador agua a gas (mini,performance,standard)"
        '
        'lbl_tipos_xeradores
        '
        Me.lbl_tipos_xeradores.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tipos_xeradores.Location = New System.Drawing.Point(8, 8)
        Me.lbl_tipos_xeradores.Name = "lbl_tipos_xeradores"
        Me.lbl_tipos_xeradores.Size = New System.Drawing.Size(464, 24)
        Me.lbl_tipos_xeradores.TabIndex = 17
        Me.lbl_tipos_xeradores.Text = "Tipos de xeradores"
        '
        'pnl_tipo_xerador_1
        '
        Me.pnl_tipo_xerador_1.Alto_fijo = 336
        Me.pnl_tipo_xerador_1.Ancho_fijo = 384
        Me.pnl_tipo_xerador_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnl_tipo_xerador_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_tipo_xerador_1.Controls.Add(Me.Pict_modelo1)
        Me.pnl_tipo_xerador_1.Controls.Add(Me.Gb_ubicacion_1)
        Me.pnl_tipo_xerador_1.Controls.Add(Me.Gb_combustible_1)
        Me.pnl_tipo_xerador_1.Controls.Add(Me.ccf_modelo_1)
        Me.pnl_tipo_xerador_1.Controls.Add(Me.lb_modelo_1)
        Me.pnl_tipo_xerador_1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_tipo_xerador_1.Location = New System.Drawing.Point(400, 32)
        Me.pnl_tipo_xerador_1.Name = "pnl_tipo_xerador_1"
        Me.pnl_tipo_xerador_1.Size = New System.Drawing.Size(384, 336)
        Me.pnl_tipo_xerador_1.TabIndex = 52
        '
        'Pict_modelo1
        '
        Me.Pict_modelo1.Location = New System.Drawing.Point(328, 12)
        Me.Pict_modelo1.Name = "Pict_modelo1"
        Me.Pict_modelo1.Size = New System.Drawing.Size(24, 24)
        Me.Pict_modelo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_modelo1.TabIndex = 116
        Me.Pict_modelo1.TabStop = False
        '
        'Gb_ubicacion_1
        '
        Me.Gb_ubicacion_1.BorderColor = System.Drawing.Color.White
        Me.Gb_ubicacion_1.Controls.Add(Me.tb_otros_ubicacion_1)
        Me.Gb_ubicacion_1.Controls.Add(Me.radio_ubicacion_otros_1)
        Me.Gb_ubicacion_1.Controls.Add(Me.radio_ubicacion_local_1)
        Me.Gb_ubicacion_1.Location = New System.Drawing.Point(16, 192)
        Me.Gb_ubicacion_1.Name = "Gb_ubicacion_1"
        Me.Gb_ubicacion_1.Size = New System.Drawing.Size(336, 136)
        Me.Gb_ubicacion_1.TabIndex = 3
        Me.Gb_ubicacion_1.TabStop = False
        Me.Gb_ubicacion_1.Text = "Ubicación"
        '
        'tb_otros_ubicacion_1
        '
        Me.tb_otros_ubicacion_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_otros_ubicacion_1.Location = New System.Drawing.Point(32, 100)
        Me.tb_otros_ubicacion_1.Name = "tb_otros_ubicacion_1"
        Me.tb_otros_ubicacion_1.Size = New System.Drawing.Size(292, 24)
        Me.tb_otros_ubicacion_1.TabIndex = 10
        Me.tb_otros_ubicacion_1.Tag = "7"
        Me.tb_otros_ubicacion_1.Text = ""
        Me.tb_otros_ubicacion_1.Visible = False
        '
        'radio_ubicacion_otros_1
        '
        Me.radio_ubicacion_otros_1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ubicacion_otros_1.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ubicacion_otros_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ubicacion_otros_1.Location = New System.Drawing.Point(16, 84)
        Me.radio_ubicacion_otros_1.Name = "radio_ubicacion_otros_1"
        Me.radio_ubicacion_otros_1.Size = New System.Drawing.Size(312, 17)
        Me.radio_ubicacion_otros_1.TabIndex = 9
        Me.radio_ubicacion_otros_1.Tag = "6"
        Me.radio_ubicacion_otros_1.Text = "Otros"
        '
        'radio_ubicacion_local_1
        '
        Me.radio_ubicacion_local_1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ubicacion_local_1.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ubicacion_local_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ubicacion_local_1.Location = New System.Drawing.Point(16, 24)
        Me.radio_ubicacion_local_1.Name = "radio_ubicacion_local_1"
        Me.radio_ubicacion_local_1.Size = New System.Drawing.Size(304, 30)
        Me.radio_ubicacion_local_1.TabIndex = 8
        Me.radio_ubicacion_local_1.Tag = "5"
        Me.radio_ubicacion_local_1.Text = "Local dedicado exclusivamente a la caldera y equipamiento de la instalación de AC" & _
            "S y calefacción"
        '
        'Gb_combustible_1
        '
        Me.Gb_combustible_1.BorderColor = System.Drawing.Color.White
        Me.Gb_combustible_1.Controls.Add(Me.radio_combustible_propano1)
        Me.Gb_combustible_1.Controls.Add(Me.radio_combustible_gasnatural1)
        Me.Gb_combustible_1.Controls.Add(Me.radio_combustible_butano1)
        Me.Gb_combustible_1.Location = New System.Drawing.Point(16, 72)
        Me.Gb_combustible_1.Name = "Gb_combustible_1"
        Me.Gb_combustible_1.Size = New System.Drawing.Size(336, 104)
        Me.Gb_combustible_1.TabIndex = 2
        Me.Gb_combustible_1.TabStop = False
        Me.Gb_combustible_1.Text = "Combustible"
        '
        'radio_combustible_propano1
        '
        Me.radio_combustible_propano1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_combustible_propano1.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_combustible_propano1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_combustible_propano1.Location = New System.Drawing.Point(16, 48)
        Me.radio_combustible_propano1.Name = "radio_combustible_propano1"
        Me.radio_combustible_propano1.Size = New System.Drawing.Size(312, 17)
        Me.radio_combustible_propano1.TabIndex = 9
        Me.radio_combustible_propano1.Tag = "3"
        Me.radio_combustible_propano1.Text = "Gas propano"
        '
        'radio_combustible_gasnatural1
        '
        Me.radio_combustible_gasnatural1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_combustible_gasnatural1.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_combustible_gasnatural1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_combustible_gasnatural1.Location = New System.Drawing.Point(16, 72)
        Me.radio_combustible_gasnatural1.Name = "radio_combustible_gasnatural1"
        Me.radio_combustible_gasnatural1.Size = New System.Drawing.Size(304, 17)
        Me.radio_combustible_gasnatural1.TabIndex = 10
        Me.radio_combustible_gasnatural1.Tag = "4"
        Me.radio_combustible_gasnatural1.Text = "Gas natural"
        '
        'radio_combustible_butano1
        '
        Me.radio_combustible_butano1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_combustible_butano1.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_combustible_butano1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_combustible_butano1.Location = New System.Drawing.Point(16, 24)
        Me.radio_combustible_butano1.Name = "radio_combustible_butano1"
        Me.radio_combustible_butano1.Size = New System.Drawing.Size(304, 17)
        Me.radio_combustible_butano1.TabIndex = 8
        Me.radio_combustible_butano1.Tag = "2"
        Me.radio_combustible_butano1.Text = "Gas butano"
        '
        'ccf_modelo_1
        '
        Me.ccf_modelo_1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_modelo_1.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_modelo_1.Items.AddRange(New Object() {"MAG mini 11-0/0XF", "MAG mini 11-0/0XI", "ES 11-2/0 E"})
        Me.ccf_modelo_1.Location = New System.Drawing.Point(16, 40)
        Me.ccf_modelo_1.Name = "ccf_modelo_1"
        Me.ccf_modelo_1.Size = New System.Drawing.Size(336, 24)
        Me.ccf_modelo_1.TabIndex = 1
        Me.ccf_modelo_1.Tag = "1"
        '
        'lb_modelo_1
        '
        Me.lb_modelo_1.Location = New System.Drawing.Point(16, 16)
        Me.lb_modelo_1.Name = "lb_modelo_1"
        Me.lb_modelo_1.TabIndex = 0
        Me.lb_modelo_1.Text = "Modelo:"
        '
        'pnl_tipo_xerador_7
        '
        Me.pnl_tipo_xerador_7.Alto_fijo = 336
        Me.pnl_tipo_xerador_7.Ancho_fijo = 384
        Me.pnl_tipo_xerador_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnl_tipo_xerador_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_tipo_xerador_7.Controls.Add(Me.Pict_modelo7)
        Me.pnl_tipo_xerador_7.Controls.Add(Me.Gb_ubicacion_6)
        Me.pnl_tipo_xerador_7.Controls.Add(Me.Gb_combustible_6)
        Me.pnl_tipo_xerador_7.Controls.Add(Me.ccb_modelo_7)
        Me.pnl_tipo_xerador_7.Controls.Add(Me.lb_modelo_7)
        Me.pnl_tipo_xerador_7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_tipo_xerador_7.Location = New System.Drawing.Point(400, 112)
        Me.pnl_tipo_xerador_7.Name = "pnl_tipo_xerador_7"
        Me.pnl_tipo_xerador_7.Size = New System.Drawing.Size(400, 336)
        Me.pnl_tipo_xerador_7.TabIndex = 58
        '
        'Pict_modelo7
        '
        Me.Pict_modelo7.Location = New System.Drawing.Point(324, 8)
        Me.Pict_modelo7.Name = "Pict_modelo7"
        Me.Pict_modelo7.Size = New System.Drawing.Size(24, 24)
        Me.Pict_modelo7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_modelo7.TabIndex = 115
        Me.Pict_modelo7.TabStop = False
        '
        'Gb_ubicacion_6
        '
        Me.Gb_ubicacion_6.BorderColor = System.Drawing.Color.White
        Me.Gb_ubicacion_6.Controls.Add(Me.tb_otros_ubicacion_7)
        Me.Gb_ubicacion_6.Controls.Add(Me.radio_ubicacion_otros_7)
        Me.Gb_ubicacion_6.Controls.Add(Me.radio_ubicacion_local_7)
        Me.Gb_ubicacion_6.Location = New System.Drawing.Point(12, 188)
        Me.Gb_ubicacion_6.Name = "Gb_ubicacion_6"
        Me.Gb_ubicacion_6.Size = New System.Drawing.Size(336, 132)
        Me.Gb_ubicacion_6.TabIndex = 11
        Me.Gb_ubicacion_6.TabStop = False
        Me.Gb_ubicacion_6.Text = "Ubicación"
        '
        'tb_otros_ubicacion_7
        '
        Me.tb_otros_ubicacion_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_otros_ubicacion_7.Location = New System.Drawing.Point(32, 100)
        Me.tb_otros_ubicacion_7.Name = "tb_otros_ubicacion_7"
        Me.tb_otros_ubicacion_7.Size = New System.Drawing.Size(292, 24)
        Me.tb_otros_ubicacion_7.TabIndex = 13
        Me.tb_otros_ubicacion_7.Tag = "7"
        Me.tb_otros_ubicacion_7.Text = ""
        Me.tb_otros_ubicacion_7.Visible = False
        '
        'radio_ubicacion_otros_7
        '
        Me.radio_ubicacion_otros_7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ubicacion_otros_7.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ubicacion_otros_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ubicacion_otros_7.Location = New System.Drawing.Point(16, 84)
        Me.radio_ubicacion_otros_7.Name = "radio_ubicacion_otros_7"
        Me.radio_ubicacion_otros_7.Size = New System.Drawing.Size(312, 17)
        Me.radio_ubicacion_otros_7.TabIndex = 9
        Me.radio_ubicacion_otros_7.Tag = "6"
        Me.radio_ubicacion_otros_7.Text = "Otros"
        '
        'radio_ubicacion_local_7
        '
        Me.radio_ubicacion_local_7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ubicacion_local_7.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ubicacion_local_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ubicacion_local_7.Location = New System.Drawing.Point(16, 24)
        Me.radio_ubicacion_local_7.Name = "radio_ubicacion_local_7"
        Me.radio_ubicacion_local_7.Size = New System.Drawing.Size(304, 30)
        Me.radio_ubicacion_local_7.TabIndex = 8
        Me.radio_ubicacion_local_7.Tag = "5"
        Me.radio_ubicacion_local_7.Text = "Local dedicado exclusivamente a la caldera y equipamiento de la instalación de AC" & _
            "S y calefacción"
        '
        'Gb_combustible_6
        '
        Me.Gb_combustible_6.BorderColor = System.Drawing.Color.White
        Me.Gb_combustible_6.Controls.Add(Me.radio_combustible_propano_7)
        Me.Gb_combustible_6.Controls.Add(Me.radio_combustible_gasnatural_7)
        Me.Gb_combustible_6.Controls.Add(Me.radio_combustible_butano_7)
        Me.Gb_combustible_6.Location = New System.Drawing.Point(12, 68)
        Me.Gb_combustible_6.Name = "Gb_combustible_6"
        Me.Gb_combustible_6.Size = New System.Drawing.Size(336, 104)
        Me.Gb_combustible_6.TabIndex = 10
        Me.Gb_combustible_6.TabStop = False
        Me.Gb_combustible_6.Text = "Combustible"
        '
        'radio_combustible_propano_7
        '
        Me.radio_combustible_propano_7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_combustible_propano_7.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_combustible_propano_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_combustible_propano_7.Location = New System.Drawing.Point(16, 48)
        Me.radio_combustible_propano_7.Name = "radio_combustible_propano_7"
        Me.radio_combustible_propano_7.Size = New System.Drawing.Size(312, 17)
        Me.radio_combustible_propano_7.TabIndex = 9
        Me.radio_combustible_propano_7.Tag = "3"
        Me.radio_combustible_propano_7.Text = "Gas propano"
        '
        'radio_combustible_gasnatural_7
        '
        Me.radio_combustible_gasnatural_7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_combustible_gasnatural_7.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_combustible_gasnatural_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_combustible_gasnatural_7.Location = New System.Drawing.Point(16, 72)
        Me.radio_combustible_gasnatural_7.Name = "radio_combustible_gasnatural_7"
        Me.radio_combustible_gasnatural_7.Size = New System.Drawing.Size(304, 17)
        Me.radio_combustible_gasnatural_7.TabIndex = 10
        Me.radio_combustible_gasnatural_7.Tag = "4"
        Me.radio_combustible_gasnatural_7.Text = "Gas natural"
        '
        'radio_combustible_butano_7
        '
        Me.radio_combustible_butano_7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_combustible_butano_7.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_combustible_butano_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_combustible_butano_7.Location = New System.Drawing.Point(16, 24)
        Me.radio_combustible_butano_7.Name = "radio_combustible_butano_7"
        Me.radio_combustible_butano_7.Size = New System.Drawing.Size(304, 17)
        Me.radio_combustible_butano_7.TabIndex = 8
        Me.radio_combustible_butano_7.Tag = "2"
        Me.radio_combustible_butano_7.Text = "Gas butano"
        '
        'ccb_modelo_7
        '
        Me.ccb_modelo_7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccb_modelo_7.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccb_modelo_7.Location = New System.Drawing.Point(12, 36)
        Me.ccb_modelo_7.Name = "ccb_modelo_7"
        Me.ccb_modelo_7.Size = New System.Drawing.Size(336, 24)
        Me.ccb_modelo_7.TabIndex = 9
        Me.ccb_modelo_7.Tag = "1"
        '
        'lb_modelo_7
        '
        Me.lb_modelo_7.Location = New System.Drawing.Point(16, 12)
        Me.lb_modelo_7.Name = "lb_modelo_7"
        Me.lb_modelo_7.TabIndex = 8
        Me.lb_modelo_7.Text = "Modelo:"
        '
        'pnl_tipo_xerador_2
        '
        Me.pnl_tipo_xerador_2.Alto_fijo = 336
        Me.pnl_tipo_xerador_2.Ancho_fijo = 384
        Me.pnl_tipo_xerador_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnl_tipo_xerador_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_tipo_xerador_2.Controls.Add(Me.Pict_modelo2)
        Me.pnl_tipo_xerador_2.Controls.Add(Me.radio_acumulador_indirecto_acero)
        Me.pnl_tipo_xerador_2.Controls.Add(Me.radio_acumulador_indirecto_cobre)
        Me.pnl_tipo_xerador_2.Controls.Add(Me.ccf_modelo_2)
        Me.pnl_tipo_xerador_2.Controls.Add(Me.lb_modelo_2)
        Me.pnl_tipo_xerador_2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_tipo_xerador_2.Location = New System.Drawing.Point(400, 56)
        Me.pnl_tipo_xerador_2.Name = "pnl_tipo_xerador_2"
        Me.pnl_tipo_xerador_2.Size = New System.Drawing.Size(400, 336)
        Me.pnl_tipo_xerador_2.TabIndex = 53
        '
        'Pict_modelo2
        '
        Me.Pict_modelo2.Location = New System.Drawing.Point(340, 64)
        Me.Pict_modelo2.Name = "Pict_modelo2"
        Me.Pict_modelo2.Size = New System.Drawing.Size(24, 24)
        Me.Pict_modelo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_modelo2.TabIndex = 116
        Me.Pict_modelo2.TabStop = False
        '
        'radio_acumulador_indirecto_acero
        '
        Me.radio_acumulador_indirecto_acero.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_acumulador_indirecto_acero.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_acumulador_indirecto_acero.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_acumulador_indirecto_acero.Location = New System.Drawing.Point(16, 44)
        Me.radio_acumulador_indirecto_acero.Name = "radio_acumulador_indirecto_acero"
        Me.radio_acumulador_indirecto_acero.Size = New System.Drawing.Size(348, 17)
        Me.radio_acumulador_indirecto_acero.TabIndex = 3
        Me.radio_acumulador_indirecto_acero.Tag = "2"
        Me.radio_acumulador_indirecto_acero.Text = "Indirecto de acero vitrificado ( uniSTOR)"
        '
        'radio_acumulador_indirecto_cobre
        '
        Me.radio_acumulador_indirecto_cobre.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_acumulador_indirecto_cobre.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_acumulador_indirecto_cobre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_acumulador_indirecto_cobre.Location = New System.Drawing.Point(16, 20)
        Me.radio_acumulador_indirecto_cobre.Name = "radio_acumulador_indirecto_cobre"
        Me.radio_acumulador_indirecto_cobre.Size = New System.Drawing.Size(348, 17)
        Me.radio_acumulador_indirecto_cobre.TabIndex = 2
        Me.radio_acumulador_indirecto_cobre.Tag = "1"
        Me.radio_acumulador_indirecto_cobre.Text = "Indirecto de cobre (VAC)"
        '
        'ccf_modelo_2
        '
        Me.ccf_modelo_2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_modelo_2.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_modelo_2.Location = New System.Drawing.Point(16, 92)
        Me.ccf_modelo_2.Name = "ccf_modelo_2"
        Me.ccf_modelo_2.Size = New System.Drawing.Size(348, 24)
        Me.ccf_modelo_2.TabIndex = 5
        Me.ccf_modelo_2.Tag = "3"
        '
        'lb_modelo_2
        '
        Me.lb_modelo_2.Location = New System.Drawing.Point(16, 68)
        Me.lb_modelo_2.Name = "lb_modelo_2"
        Me.lb_modelo_2.TabIndex = 4
        Me.lb_modelo_2.Text = "Modelo:"
        '
        'pnl_tipo_xerador_3
        '
        Me.pnl_tipo_xerador_3.Alto_fijo = 336
        Me.pnl_tipo_xerador_3.Ancho_fijo = 384
        Me.pnl_tipo_xerador_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnl_tipo_xerador_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_tipo_xerador_3.Controls.Add(Me.Pict_modelo3)
        Me.pnl_tipo_xerador_3.Controls.Add(Me.ccb_modelo_3)
        Me.pnl_tipo_xerador_3.Controls.Add(Me.lb_modelo_3)
        Me.pnl_tipo_xerador_3.Controls.Add(Me.Gb_ubicacion_local_3)
        Me.pnl_tipo_xerador_3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_tipo_xerador_3.Location = New System.Drawing.Point(400, 88)
        Me.pnl_tipo_xerador_3.Name = "pnl_tipo_xerador_3"
        Me.pnl_tipo_xerador_3.Size = New System.Drawing.Size(400, 336)
        Me.pnl_tipo_xerador_3.TabIndex = 54
        '
        'Pict_modelo3
        '
        Me.Pict_modelo3.Location = New System.Drawing.Point(316, 8)
        Me.Pict_modelo3.Name = "Pict_modelo3"
        Me.Pict_modelo3.Size = New System.Drawing.Size(24, 24)
        Me.Pict_modelo3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_modelo3.TabIndex = 116
        Me.Pict_modelo3.TabStop = False
        '
        'ccb_modelo_3
        '
        Me.ccb_modelo_3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccb_modelo_3.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccb_modelo_3.Location = New System.Drawing.Point(12, 36)
        Me.ccb_modelo_3.Name = "ccb_modelo_3"
        Me.ccb_modelo_3.Size = New System.Drawing.Size(328, 24)
        Me.ccb_modelo_3.TabIndex = 6
        Me.ccb_modelo_3.Tag = "1"
        '
        'lb_modelo_3
        '
        Me.lb_modelo_3.Location = New System.Drawing.Point(16, 12)
        Me.lb_modelo_3.Name = "lb_modelo_3"
        Me.lb_modelo_3.TabIndex = 5
        Me.lb_modelo_3.Text = "Modelo:"
        '
        'Gb_ubicacion_local_3
        '
        Me.Gb_ubicacion_local_3.BorderColor = System.Drawing.Color.White
        Me.Gb_ubicacion_local_3.Controls.Add(Me.tb_otros_ubicacion_3)
        Me.Gb_ubicacion_local_3.Controls.Add(Me.radio_ubicacion_otros_3)
        Me.Gb_ubicacion_local_3.Controls.Add(Me.radio_ubicacion_local_3)
        Me.Gb_ubicacion_local_3.Location = New System.Drawing.Point(12, 76)
        Me.Gb_ubicacion_local_3.Name = "Gb_ubicacion_local_3"
        Me.Gb_ubicacion_local_3.Size = New System.Drawing.Size(336, 136)
        Me.Gb_ubicacion_local_3.TabIndex = 4
        Me.Gb_ubicacion_local_3.TabStop = False
        Me.Gb_ubicacion_local_3.Text = "Ubicación"
        '
        'tb_otros_ubicacion_3
        '
        Me.tb_otros_ubicacion_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_otros_ubicacion_3.Location = New System.Drawing.Point(32, 100)
        Me.tb_otros_ubicacion_3.Name = "tb_otros_ubicacion_3"
        Me.tb_otros_ubicacion_3.Size = New System.Drawing.Size(292, 24)
        Me.tb_otros_ubicacion_3.TabIndex = 11
        Me.tb_otros_ubicacion_3.Tag = "4"
        Me.tb_otros_ubicacion_3.Text = ""
        Me.tb_otros_ubicacion_3.Visible = False
        '
        'radio_ubicacion_otros_3
        '
        Me.radio_ubicacion_otros_3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ubicacion_otros_3.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ubicacion_otros_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ubicacion_otros_3.Location = New System.Drawing.Point(16, 84)
        Me.radio_ubicacion_otros_3.Name = "radio_ubicacion_otros_3"
        Me.radio_ubicacion_otros_3.Size = New System.Drawing.Size(312, 17)
        Me.radio_ubicacion_otros_3.TabIndex = 9
        Me.radio_ubicacion_otros_3.Tag = "3"
        Me.radio_ubicacion_otros_3.Text = "Otros"
        '
        'radio_ubicacion_local_3
        '
        Me.radio_ubicacion_local_3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ubicacion_local_3.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ubicacion_local_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ubicacion_local_3.Location = New System.Drawing.Point(16, 24)
        Me.radio_ubicacion_local_3.Name = "radio_ubicacion_local_3"
        Me.radio_ubicacion_local_3.Size = New System.Drawing.Size(304, 30)
        Me.radio_ubicacion_local_3.TabIndex = 8
        Me.radio_ubicacion_local_3.Tag = "2"
        Me.radio_ubicacion_local_3.Text = "Local dedicado exclusivamente a la caldera y equipamiento de la instalación de AC" & _
            "S y calefacción"
        '
        'pnl_tipo_xerador_8_solar
        '
        Me.pnl_tipo_xerador_8_solar.Alto_fijo = 304
        Me.pnl_tipo_xerador_8_solar.Ancho_fijo = 384
        Me.pnl_tipo_xerador_8_solar.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnl_tipo_xerador_8_solar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_tipo_xerador_8_solar.Controls.Add(Me.Pict_modelo8)
        Me.pnl_tipo_xerador_8_solar.Controls.Add(Me.Groupb1)
        Me.pnl_tipo_xerador_8_solar.Controls.Add(Me.Groupb2)
        Me.pnl_tipo_xerador_8_solar.Controls.Add(Me.ccb_modelo_8_ACS)
        Me.pnl_tipo_xerador_8_solar.Controls.Add(Me.Label2)
        Me.pnl_tipo_xerador_8_solar.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_tipo_xerador_8_solar.Location = New System.Drawing.Point(400, 192)
        Me.pnl_tipo_xerador_8_solar.Name = "pnl_tipo_xerador_8_solar"
        Me.pnl_tipo_xerador_8_solar.Size = New System.Drawing.Size(400, 304)
        Me.pnl_tipo_xerador_8_solar.TabIndex = 60
        Me.pnl_tipo_xerador_8_solar.Visible = False
        '
        'Pict_modelo8
        '
        Me.Pict_modelo8.Location = New System.Drawing.Point(328, 4)
        Me.Pict_modelo8.Name = "Pict_modelo8"
        Me.Pict_modelo8.Size = New System.Drawing.Size(24, 24)
        Me.Pict_modelo8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_modelo8.TabIndex = 116
        Me.Pict_modelo8.TabStop = False
        Me.Pict_modelo8.Visible = False
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.White
        Me.Groupb1.Controls.Add(Me.tb_otros_ubicacion_8)
        Me.Groupb1.Controls.Add(Me.radio_ubicacion_otros_8)
        Me.Groupb1.Controls.Add(Me.radio_ubicacion_local_8)
        Me.Groupb1.Location = New System.Drawing.Point(12, 156)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(340, 136)
        Me.Groupb1.TabIndex = 7
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = "Ubicación de la caldera"
        '
        'tb_otros_ubicacion_8
        '
        Me.tb_otros_ubicacion_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_otros_ubicacion_8.Location = New System.Drawing.Point(32, 100)
        Me.tb_otros_ubicacion_8.Name = "tb_otros_ubicacion_8"
        Me.tb_otros_ubicacion_8.Size = New System.Drawing.Size(292, 24)
        Me.tb_otros_ubicacion_8.TabIndex = 11
        Me.tb_otros_ubicacion_8.Tag = "7"
        Me.tb_otros_ubicacion_8.Text = ""
        Me.tb_otros_ubicacion_8.Visible = False
        '
        'radio_ubicacion_otros_8
        '
        Me.radio_ubicacion_otros_8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ubicacion_otros_8.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ubicacion_otros_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ubicacion_otros_8.Location = New System.Drawing.Point(16, 80)
        Me.radio_ubicacion_otros_8.Name = "radio_ubicacion_otros_8"
        Me.radio_ubicacion_otros_8.Size = New System.Drawing.Size(312, 17)
        Me.radio_ubicacion_otros_8.TabIndex = 9
        Me.radio_ubicacion_otros_8.Tag = "6"
        Me.radio_ubicacion_otros_8.Text = "Otros"
        '
        'radio_ubicacion_local_8
        '
        Me.radio_ubicacion_local_8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ubicacion_local_8.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ubicacion_local_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ubicacion_local_8.Location = New System.Drawing.Point(16, 24)
        Me.radio_ubicacion_local_8.Name = "radio_ubicacion_local_8"
        Me.radio_ubicacion_local_8.Size = New System.Drawing.Size(304, 30)
        Me.radio_ubicacion_local_8.TabIndex = 8
        Me.radio_ubicacion_local_8.Tag = "5"
        Me.radio_ubicacion_local_8.Text = "Local dedicado exclusivamente a la caldera y equipamiento de la instalación de AC" & _
            "S y calefacción"
        '
        'Groupb2
        '
        Me.Groupb2.BorderColor = System.Drawing.Color.White
        Me.Groupb2.Controls.Add(Me.radio_combustible_propano_8)
        Me.Groupb2.Controls.Add(Me.radio_combustible_gas_natural_8)
        Me.Groupb2.Controls.Add(Me.radio_combustible_butano_8)
        Me.Groupb2.Location = New System.Drawing.Point(12, 52)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(340, 104)
        Me.Groupb2.TabIndex = 6
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = "Combustible"
        '
        'radio_combustible_propano_8
        '
        Me.radio_combustible_propano_8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_combustible_propano_8.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_combustible_propano_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_combustible_propano_8.Location = New System.Drawing.Point(16, 48)
        Me.radio_combustible_propano_8.Name = "radio_combustible_propano_8"
        Me.radio_combustible_propano_8.Size = New System.Drawing.Size(312, 17)
        Me.radio_combustible_propano_8.TabIndex = 9
        Me.radio_combustible_propano_8.Tag = "3"
        Me.radio_combustible_propano_8.Text = "Gas propano"
        '
        'radio_combustible_gas_natural_8
        '
        Me.radio_combustible_gas_natural_8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_combustible_gas_natural_8.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_combustible_gas_natural_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_combustible_gas_natural_8.Location = New System.Drawing.Point(16, 72)
        Me.radio_combustible_gas_natural_8.Name = "radio_combustible_gas_natural_8"
        Me.radio_combustible_gas_natural_8.Size = New System.Drawing.Size(304, 17)
        Me.radio_combustible_gas_natural_8.TabIndex = 10
        Me.radio_combustible_gas_natural_8.Tag = "4"
        Me.radio_combustible_gas_natural_8.Text = "Gas natural"
        '
        'radio_combustible_butano_8
        '
        Me.radio_combustible_butano_8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_combustible_butano_8.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_combustible_butano_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_combustible_butano_8.Location = New System.Drawing.Point(16, 24)
        Me.radio_combustible_butano_8.Name = "radio_combustible_butano_8"
        Me.radio_combustible_butano_8.Size = New System.Drawing.Size(304, 17)
        Me.radio_combustible_butano_8.TabIndex = 8
        Me.radio_combustible_butano_8.Tag = "2"
        Me.radio_combustible_butano_8.Text = "Gas butano"
        '
        'ccb_modelo_8_ACS
        '
        Me.ccb_modelo_8_ACS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccb_modelo_8_ACS.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccb_modelo_8_ACS.Location = New System.Drawing.Point(16, 28)
        Me.ccb_modelo_8_ACS.Name = "ccb_modelo_8_ACS"
        Me.ccb_modelo_8_ACS.Size = New System.Drawing.Size(336, 24)
        Me.ccb_modelo_8_ACS.TabIndex = 1
        Me.ccb_modelo_8_ACS.Tag = "1"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Modelo de la caldera de apoyo:"
        '
        'pnl_tipo_xerador_4
        '
        Me.pnl_tipo_xerador_4.Alto_fijo = 336
        Me.pnl_tipo_xerador_4.Ancho_fijo = 384
        Me.pnl_tipo_xerador_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnl_tipo_xerador_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_tipo_xerador_4.Controls.Add(Me.Pict_modelo4)
        Me.pnl_tipo_xerador_4.Controls.Add(Me.Gb_ubicacion_4)
        Me.pnl_tipo_xerador_4.Controls.Add(Me.Gb_combustible_4)
        Me.pnl_tipo_xerador_4.Controls.Add(Me.ccb_modelo_4)
        Me.pnl_tipo_xerador_4.Controls.Add(Me.lb_modelo_4)
        Me.pnl_tipo_xerador_4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_tipo_xerador_4.Location = New System.Drawing.Point(400, 112)
        Me.pnl_tipo_xerador_4.Name = "pnl_tipo_xerador_4"
        Me.pnl_tipo_xerador_4.Size = New System.Drawing.Size(400, 304)
        Me.pnl_tipo_xerador_4.TabIndex = 55
        '
        'Pict_modelo4
        '
        Me.Pict_modelo4.Location = New System.Drawing.Point(328, 20)
        Me.Pict_modelo4.Name = "Pict_modelo4"
        Me.Pict_modelo4.Size = New System.Drawing.Size(24, 24)
        Me.Pict_modelo4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_modelo4.TabIndex = 116
        Me.Pict_modelo4.TabStop = False
        '
        'Gb_ubicacion_4
        '
        Me.Gb_ubicacion_4.BorderColor = System.Drawing.Color.White
        Me.Gb_ubicacion_4.Controls.Add(Me.tb_otros_ubicacion_4)
        Me.Gb_ubicacion_4.Controls.Add(Me.radio_ubicacion_otros_4)
        Me.Gb_ubicacion_4.Controls.Add(Me.radio_ubicacion_local_4)
        Me.Gb_ubicacion_4.Location = New System.Drawing.Point(12, 164)
        Me.Gb_ubicacion_4.Name = "Gb_ubicacion_4"
        Me.Gb_ubicacion_4.Size = New System.Drawing.Size(336, 128)
        Me.Gb_ubicacion_4.TabIndex = 7
        Me.Gb_ubicacion_4.TabStop = False
        Me.Gb_ubicacion_4.Text = "Ubicación"
        '
        'tb_otros_ubicacion_4
        '
        Me.tb_otros_ubicacion_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_otros_ubicacion_4.Location = New System.Drawing.Point(32, 96)
        Me.tb_otros_ubicacion_4.Name = "tb_otros_ubicacion_4"
        Me.tb_otros_ubicacion_4.Size = New System.Drawing.Size(292, 24)
        Me.tb_otros_ubicacion_4.TabIndex = 11
        Me.tb_otros_ubicacion_4.Tag = "6"
        Me.tb_otros_ubicacion_4.Text = ""
        Me.tb_otros_ubicacion_4.Visible = False
        '
        'radio_ubicacion_otros_4
        '
        Me.radio_ubicacion_otros_4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ubicacion_otros_4.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ubicacion_otros_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ubicacion_otros_4.Location = New System.Drawing.Point(16, 80)
        Me.radio_ubicacion_otros_4.Name = "radio_ubicacion_otros_4"
        Me.radio_ubicacion_otros_4.Size = New System.Drawing.Size(312, 17)
        Me.radio_ubicacion_otros_4.TabIndex = 9
        Me.radio_ubicacion_otros_4.Tag = "5"
        Me.radio_ubicacion_otros_4.Text = "Otros"
        '
        'radio_ubicacion_local_4
        '
        Me.radio_ubicacion_local_4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ubicacion_local_4.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ubicacion_local_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ubicacion_local_4.Location = New System.Drawing.Point(16, 24)
        Me.radio_ubicacion_local_4.Name = "radio_ubicacion_local_4"
        Me.radio_ubicacion_local_4.Size = New System.Drawing.Size(304, 30)
        Me.radio_ubicacion_local_4.TabIndex = 8
        Me.radio_ubicacion_local_4.Tag = "4"
        Me.radio_ubicacion_local_4.Text = "Local dedicado exclusivamente a la caldera y equipamiento de la instalación de AC" & _
            "S y calefacción"
        '
        'Gb_combustible_4
        '
        Me.Gb_combustible_4.BorderColor = System.Drawing.Color.White
        Me.Gb_combustible_4.Controls.Add(Me.radio_combustible_GLP_4)
        Me.Gb_combustible_4.Controls.Add(Me.radio_combustible_gasnatural_4)
        Me.Gb_combustible_4.Location = New System.Drawing.Point(12, 76)
        Me.Gb_combustible_4.Name = "Gb_combustible_4"
        Me.Gb_combustible_4.Size = New System.Drawing.Size(336, 80)
        Me.Gb_combustible_4.TabIndex = 6
        Me.Gb_combustible_4.TabStop = False
        Me.Gb_combustible_4.Text = "Combustible"
        '
        'radio_combustible_GLP_4
        '
        Me.radio_combustible_GLP_4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_combustible_GLP_4.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_combustible_GLP_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_combustible_GLP_4.Location = New System.Drawing.Point(16, 48)
        Me.radio_combustible_GLP_4.Name = "radio_combustible_GLP_4"
        Me.radio_combustible_GLP_4.Size = New System.Drawing.Size(312, 17)
        Me.radio_combustible_GLP_4.TabIndex = 9
        Me.radio_combustible_GLP_4.Tag = "3"
        Me.radio_combustible_GLP_4.Text = "GLP"
        '
        'radio_combustible_gasnatural_4
        '
        Me.radio_combustible_gasnatural_4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_combustible_gasnatural_4.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_combustible_gasnatural_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_combustible_gasnatural_4.Location = New System.Drawing.Point(16, 24)
        Me.radio_combustible_gasnatural_4.Name = "radio_combustible_gasnatural_4"
        Me.radio_combustible_gasnatural_4.Size = New System.Drawing.Size(304, 17)
        Me.radio_combustible_gasnatural_4.TabIndex = 10
        Me.radio_combustible_gasnatural_4.Tag = "2"
        Me.radio_combustible_gasnatural_4.Text = "Gas natural"
        '
        'ccb_modelo_4
        '
        Me.ccb_modelo_4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccb_modelo_4.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccb_modelo_4.Location = New System.Drawing.Point(12, 44)
        Me.ccb_modelo_4.Name = "ccb_modelo_4"
        Me.ccb_modelo_4.Size = New System.Drawing.Size(340, 24)
        Me.ccb_modelo_4.TabIndex = 1
        Me.ccb_modelo_4.Tag = "1"
        '
        'lb_modelo_4
        '
        Me.lb_modelo_4.Location = New System.Drawing.Point(16, 20)
        Me.lb_modelo_4.Name = "lb_modelo_4"
        Me.lb_modelo_4.TabIndex = 4
        Me.lb_modelo_4.Text = "Modelo:"
        '
        'pnl_tipo_xerador_5
        '
        Me.pnl_tipo_xerador_5.Alto_fijo = 336
        Me.pnl_tipo_xerador_5.Ancho_fijo = 384
        Me.pnl_tipo_xerador_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnl_tipo_xerador_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_tipo_xerador_5.Controls.Add(Me.Pict_modelo5)
        Me.pnl_tipo_xerador_5.Controls.Add(Me.ccb_modelo_5)
        Me.pnl_tipo_xerador_5.Controls.Add(Me.lb_modelo_5)
        Me.pnl_tipo_xerador_5.Controls.Add(Me.Gb_ubicacion_5)
        Me.pnl_tipo_xerador_5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_tipo_xerador_5.Location = New System.Drawing.Point(400, 152)
        Me.pnl_tipo_xerador_5.Name = "pnl_tipo_xerador_5"
        Me.pnl_tipo_xerador_5.Size = New System.Drawing.Size(400, 336)
        Me.pnl_tipo_xerador_5.TabIndex = 56
        '
        'Pict_modelo5
        '
        Me.Pict_modelo5.Location = New System.Drawing.Point(316, 8)
        Me.Pict_modelo5.Name = "Pict_modelo5"
        Me.Pict_modelo5.Size = New System.Drawing.Size(24, 24)
        Me.Pict_modelo5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_modelo5.TabIndex = 116
        Me.Pict_modelo5.TabStop = False
        '
        'ccb_modelo_5
        '
        Me.ccb_modelo_5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccb_modelo_5.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccb_modelo_5.Location = New System.Drawing.Point(12, 36)
        Me.ccb_modelo_5.Name = "ccb_modelo_5"
        Me.ccb_modelo_5.Size = New System.Drawing.Size(328, 24)
        Me.ccb_modelo_5.TabIndex = 1
        Me.ccb_modelo_5.Tag = "1"
        '
        'lb_modelo_5
        '
        Me.lb_modelo_5.Location = New System.Drawing.Point(16, 12)
        Me.lb_modelo_5.Name = "lb_modelo_5"
        Me.lb_modelo_5.TabIndex = 8
        Me.lb_modelo_5.Text = "Modelo:"
        '
        'Gb_ubicacion_5
        '
        Me.Gb_ubicacion_5.BorderColor = System.Drawing.Color.White
        Me.Gb_ubicacion_5.Controls.Add(Me.tb_otros_ubicacion_5)
        Me.Gb_ubicacion_5.Controls.Add(Me.radio_ubicacion_otros_5)
        Me.Gb_ubicacion_5.Controls.Add(Me.radio_ubicacion_local_5)
        Me.Gb_ubicacion_5.Location = New System.Drawing.Point(12, 76)
        Me.Gb_ubicacion_5.Name = "Gb_ubicacion_5"
        Me.Gb_ubicacion_5.Size = New System.Drawing.Size(336, 132)
        Me.Gb_ubicacion_5.TabIndex = 7
        Me.Gb_ubicacion_5.TabStop = False
        Me.Gb_ubicacion_5.Text = "Ubicación"
        '
        'tb_otros_ubicacion_5
        '
        Me.tb_otros_ubicacion_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_otros_ubicacion_5.Location = New System.Drawing.Point(32, 100)
        Me.tb_otros_ubicacion_5.Name = "tb_otros_ubicacion_5"
        Me.tb_otros_ubicacion_5.Size = New System.Drawing.Size(292, 24)
        Me.tb_otros_ubicacion_5.TabIndex = 12
        Me.tb_otros_ubicacion_5.Tag = "4"
        Me.tb_otros_ubicacion_5.Text = ""
        Me.tb_otros_ubicacion_5.Visible = False
        '
        'radio_ubicacion_otros_5
        '
        Me.radio_ubicacion_otros_5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ubicacion_otros_5.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ubicacion_otros_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ubicacion_otros_5.Location = New System.Drawing.Point(16, 84)
        Me.radio_ubicacion_otros_5.Name = "radio_ubicacion_otros_5"
        Me.radio_ubicacion_otros_5.Size = New System.Drawing.Size(312, 17)
        Me.radio_ubicacion_otros_5.TabIndex = 9
        Me.radio_ubicacion_otros_5.Tag = "3"
        Me.radio_ubicacion_otros_5.Text = "Otros"
        '
        'radio_ubicacion_local_5
        '
        Me.radio_ubicacion_local_5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ubicacion_local_5.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ubicacion_local_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ubicacion_local_5.Location = New System.Drawing.Point(16, 24)
        Me.radio_ubicacion_local_5.Name = "radio_ubicacion_local_5"
        Me.radio_ubicacion_local_5.Size = New System.Drawing.Size(304, 30)
        Me.radio_ubicacion_local_5.TabIndex = 8
        Me.radio_ubicacion_local_5.Tag = "2"
        Me.radio_ubicacion_local_5.Text = "Local dedicado exclusivamente a la caldera y equipamiento de la instalación de AC" & _
            "S y calefacción"
        '
        'pnl_tipo_xerador_6
        '
        Me.pnl_tipo_xerador_6.Alto_fijo = 336
        Me.pnl_tipo_xerador_6.Ancho_fijo = 384
        Me.pnl_tipo_xerador_6.AutoScroll = True
        Me.pnl_tipo_xerador_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnl_tipo_xerador_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_tipo_xerador_6.Controls.Add(Me.Pict_modelo6)
        Me.pnl_tipo_xerador_6.Controls.Add(Me.Gb_otra_ubicacion)
        Me.pnl_tipo_xerador_6.Controls.Add(Me.Gb_ubicacion_7)
        Me.pnl_tipo_xerador_6.Controls.Add(Me.Gb_combustible_7)
        Me.pnl_tipo_xerador_6.Controls.Add(Me.ccb_modelo_6)
        Me.pnl_tipo_xerador_6.Controls.Add(Me.lb_modelo_6)
        Me.pnl_tipo_xerador_6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_tipo_xerador_6.Location = New System.Drawing.Point(400, 32)
        Me.pnl_tipo_xerador_6.Name = "pnl_tipo_xerador_6"
        Me.pnl_tipo_xerador_6.Size = New System.Drawing.Size(400, 440)
        Me.pnl_tipo_xerador_6.TabIndex = 57
        '
        'Pict_modelo6
        '
        Me.Pict_modelo6.Location = New System.Drawing.Point(328, 4)
        Me.Pict_modelo6.Name = "Pict_modelo6"
        Me.Pict_modelo6.Size = New System.Drawing.Size(24, 24)
        Me.Pict_modelo6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_modelo6.TabIndex = 116
        Me.Pict_modelo6.TabStop = False
        '
        'Gb_otra_ubicacion
        '
        Me.Gb_otra_ubicacion.BorderColor = System.Drawing.Color.White
        Me.Gb_otra_ubicacion.Controls.Add(Me.tb_otros_ventilacion_6)
        Me.Gb_otra_ubicacion.Controls.Add(Me.radio_otra_ubicacion_local2_5)
        Me.Gb_otra_ubicacion.Controls.Add(Me.radio_otra_ubicacion_local2_4)
        Me.Gb_otra_ubicacion.Controls.Add(Me.radio_otra_ubicacion_local2_3)
        Me.Gb_otra_ubicacion.Controls.Add(Me.radio_otra_ubicacion_local2_2)
        Me.Gb_otra_ubicacion.Controls.Add(Me.radio_otra_ubicacion_local2_1)
        Me.Gb_otra_ubicacion.Location = New System.Drawing.Point(12, 300)
        Me.Gb_otra_ubicacion.Name = "Gb_otra_ubicacion"
        Me.Gb_otra_ubicacion.Size = New System.Drawing.Size(348, 284)
        Me.Gb_otra_ubicacion.TabIndex = 8
        Me.Gb_otra_ubicacion.TabStop = False
        Me.Gb_otra_ubicacion.Text = "Ubicación"
        '
        'tb_otros_ventilacion_6
        '
        Me.tb_otros_ventilacion_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_otros_ventilacion_6.Location = New System.Drawing.Point(32, 252)
        Me.tb_otros_ventilacion_6.Name = "tb_otros_ventilacion_6"
        Me.tb_otros_ventilacion_6.Size = New System.Drawing.Size(292, 24)
        Me.tb_otros_ventilacion_6.TabIndex = 15
        Me.tb_otros_ventilacion_6.Tag = "13"
        Me.tb_otros_ventilacion_6.Text = ""
        Me.tb_otros_ventilacion_6.Visible = False
        '
        'radio_otra_ubicacion_local2_5
        '
        Me.radio_otra_ubicacion_local2_5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_otra_ubicacion_local2_5.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_otra_ubicacion_local2_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_otra_ubicacion_local2_5.Location = New System.Drawing.Point(16, 232)
        Me.radio_otra_ubicacion_local2_5.Name = "radio_otra_ubicacion_local2_5"
        Me.radio_otra_ubicacion_local2_5.Size = New System.Drawing.Size(312, 17)
        Me.radio_otra_ubicacion_local2_5.TabIndex = 12
        Me.radio_otra_ubicacion_local2_5.Tag = "11"
        Me.radio_otra_ubicacion_local2_5.Text = "Otros"
        '
        'radio_otra_ubicacion_local2_4
        '
        Me.radio_otra_ubicacion_local2_4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_otra_ubicacion_local2_4.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_otra_ubicacion_local2_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_otra_ubicacion_local2_4.Location = New System.Drawing.Point(16, 180)
        Me.radio_otra_ubicacion_local2_4.Name = "radio_otra_ubicacion_local2_4"
        Me.radio_otra_ubicacion_local2_4.Size = New System.Drawing.Size(312, 30)
        Me.radio_otra_ubicacion_local2_4.TabIndex = 11
        Me.radio_otra_ubicacion_local2_4.Tag = "10"
        Me.radio_otra_ubicacion_local2_4.Text = "El local donde se ubica la caldera de gas ventila inferiormente mediante conducto" & _
            " horizontal"
        '
        'radio_otra_ubicacion_local2_3
        '
        Me.radio_otra_ubicacion_local2_3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_otra_ubicacion_local2_3.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_otra_ubicacion_local2_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_otra_ubicacion_local2_3.Location = New System.Drawing.Point(16, 124)
        Me.radio_otra_ubicacion_local2_3.Name = "radio_otra_ubicacion_local2_3"
        Me.radio_otra_ubicacion_local2_3.Size = New System.Drawing.Size(320, 30)
        Me.radio_otra_ubicacion_local2_3.TabIndex = 10
        Me.radio_otra_ubicacion_local2_3.Tag = "9"
        Me.radio_otra_ubicacion_local2_3.Text = "En el local donde se ubica la caldera de gas se sitúan 2 aberturas permanentes en" & _
            " paredes exteriores"
        '
        'radio_otra_ubicacion_local2_2
        '
        Me.radio_otra_ubicacion_local2_2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_otra_ubicacion_local2_2.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_otra_ubicacion_local2_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_otra_ubicacion_local2_2.Location = New System.Drawing.Point(16, 76)
        Me.radio_otra_ubicacion_local2_2.Name = "radio_otra_ubicacion_local2_2"
        Me.radio_otra_ubicacion_local2_2.Size = New System.Drawing.Size(320, 30)
        Me.radio_otra_ubicacion_local2_2.TabIndex = 9
        Me.radio_otra_ubicacion_local2_2.Tag = "8"
        Me.radio_otra_ubicacion_local2_2.Text = "El local donde se ubica la caldera de gasóleo ventila por 2 conductos horizontale" & _
            "s"
        '
        'radio_otra_ubicacion_local2_1
        '
        Me.radio_otra_ubicacion_local2_1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_otra_ubicacion_local2_1.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_otra_ubicacion_local2_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_otra_ubicacion_local2_1.Location = New System.Drawing.Point(16, 24)
        Me.radio_otra_ubicacion_local2_1.Name = "radio_otra_ubicacion_local2_1"
        Me.radio_otra_ubicacion_local2_1.Size = New System.Drawing.Size(320, 30)
        Me.radio_otra_ubicacion_local2_1.TabIndex = 8
        Me.radio_otra_ubicacion_local2_1.Tag = "7"
        Me.radio_otra_ubicacion_local2_1.Text = "En el local donde se ubica la caldera de gasóleo, se situan 2 aberturas permanent" & _
            "es en paredes exteriores"
        '
        'Gb_ubicacion_7
        '
        Me.Gb_ubicacion_7.BorderColor = System.Drawing.Color.White
        Me.Gb_ubicacion_7.Controls.Add(Me.tb_otros_ubicacion_6)
        Me.Gb_ubicacion_7.Controls.Add(Me.radio_ubicacion_otros_6)
        Me.Gb_ubicacion_7.Controls.Add(Me.radio_ubicacion_local_6)
        Me.Gb_ubicacion_7.Location = New System.Drawing.Point(12, 172)
        Me.Gb_ubicacion_7.Name = "Gb_ubicacion_7"
        Me.Gb_ubicacion_7.Size = New System.Drawing.Size(348, 124)
        Me.Gb_ubicacion_7.TabIndex = 7
        Me.Gb_ubicacion_7.TabStop = False
        Me.Gb_ubicacion_7.Text = "Ubicación"
        '
        'tb_otros_ubicacion_6
        '
        Me.tb_otros_ubicacion_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_otros_ubicacion_6.Location = New System.Drawing.Point(32, 92)
        Me.tb_otros_ubicacion_6.Name = "tb_otros_ubicacion_6"
        Me.tb_otros_ubicacion_6.Size = New System.Drawing.Size(292, 24)
        Me.tb_otros_ubicacion_6.TabIndex = 14
        Me.tb_otros_ubicacion_6.Tag = "12"
        Me.tb_otros_ubicacion_6.Text = ""
        Me.tb_otros_ubicacion_6.Visible = False
        '
        'radio_ubicacion_otros_6
        '
        Me.radio_ubicacion_otros_6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ubicacion_otros_6.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ubicacion_otros_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ubicacion_otros_6.Location = New System.Drawing.Point(16, 72)
        Me.radio_ubicacion_otros_6.Name = "radio_ubicacion_otros_6"
        Me.radio_ubicacion_otros_6.Size = New System.Drawing.Size(312, 17)
        Me.radio_ubicacion_otros_6.TabIndex = 9
        Me.radio_ubicacion_otros_6.Tag = "6"
        Me.radio_ubicacion_otros_6.Text = "Otros"
        '
        'radio_ubicacion_local_6
        '
        Me.radio_ubicacion_local_6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ubicacion_local_6.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ubicacion_local_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ubicacion_local_6.Location = New System.Drawing.Point(16, 20)
        Me.radio_ubicacion_local_6.Name = "radio_ubicacion_local_6"
        Me.radio_ubicacion_local_6.Size = New System.Drawing.Size(324, 30)
        Me.radio_ubicacion_local_6.TabIndex = 8
        Me.radio_ubicacion_local_6.Tag = "5"
        Me.radio_ubicacion_local_6.Text = "Local dedicado exclusivamente a la caldera y equipamiento de la instalación de AC" & _
            "S y calefacción"
        '
        'Gb_combustible_7
        '
        Me.Gb_combustible_7.BorderColor = System.Drawing.Color.White
        Me.Gb_combustible_7.Controls.Add(Me.radio_combustible_propano_6)
        Me.Gb_combustible_7.Controls.Add(Me.radio_combustible_gasnatural_6)
        Me.Gb_combustible_7.Controls.Add(Me.radio_combustible_butano_6)
        Me.Gb_combustible_7.Location = New System.Drawing.Point(12, 64)
        Me.Gb_combustible_7.Name = "Gb_combustible_7"
        Me.Gb_combustible_7.Size = New System.Drawing.Size(348, 104)
        Me.Gb_combustible_7.TabIndex = 6
        Me.Gb_combustible_7.TabStop = False
        Me.Gb_combustible_7.Text = "Combustible"
        '
        'radio_combustible_propano_6
        '
        Me.radio_combustible_propano_6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_combustible_propano_6.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_combustible_propano_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_combustible_propano_6.Location = New System.Drawing.Point(16, 48)
        Me.radio_combustible_propano_6.Name = "radio_combustible_propano_6"
        Me.radio_combustible_propano_6.Size = New System.Drawing.Size(312, 17)
        Me.radio_combustible_propano_6.TabIndex = 9
        Me.radio_combustible_propano_6.Tag = "3"
        Me.radio_combustible_propano_6.Text = "Gas propano"
        '
        'radio_combustible_gasnatural_6
        '
        Me.radio_combustible_gasnatural_6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_combustible_gasnatural_6.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_combustible_gasnatural_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_combustible_gasnatural_6.Location = New System.Drawing.Point(16, 72)
        Me.radio_combustible_gasnatural_6.Name = "radio_combustible_gasnatural_6"
        Me.radio_combustible_gasnatural_6.Size = New System.Drawing.Size(304, 17)
        Me.radio_combustible_gasnatural_6.TabIndex = 10
        Me.radio_combustible_gasnatural_6.Tag = "4"
        Me.radio_combustible_gasnatural_6.Text = "Gas natural"
        '
        'radio_combustible_butano_6
        '
        Me.radio_combustible_butano_6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_combustible_butano_6.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_combustible_butano_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_combustible_butano_6.Location = New System.Drawing.Point(16, 24)
        Me.radio_combustible_butano_6.Name = "radio_combustible_butano_6"
        Me.radio_combustible_butano_6.Size = New System.Drawing.Size(304, 17)
        Me.radio_combustible_butano_6.TabIndex = 8
        Me.radio_combustible_butano_6.Tag = "2"
        Me.radio_combustible_butano_6.Text = "Gas butano"
        '
        'ccb_modelo_6
        '
        Me.ccb_modelo_6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccb_modelo_6.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccb_modelo_6.Location = New System.Drawing.Point(12, 32)
        Me.ccb_modelo_6.Name = "ccb_modelo_6"
        Me.ccb_modelo_6.Size = New System.Drawing.Size(340, 24)
        Me.ccb_modelo_6.TabIndex = 5
        Me.ccb_modelo_6.Tag = "1"
        '
        'lb_modelo_6
        '
        Me.lb_modelo_6.Location = New System.Drawing.Point(12, 8)
        Me.lb_modelo_6.Name = "lb_modelo_6"
        Me.lb_modelo_6.TabIndex = 4
        Me.lb_modelo_6.Text = "Modelo:"
        '
        'pnl_tipo_xerador_8
        '
        Me.pnl_tipo_xerador_8.Alto_fijo = 152
        Me.pnl_tipo_xerador_8.Ancho_fijo = 384
        Me.pnl_tipo_xerador_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnl_tipo_xerador_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_tipo_xerador_8.Controls.Add(Me.radio_sistema_solar_6)
        Me.pnl_tipo_xerador_8.Controls.Add(Me.radio_sistema_solar_4)
        Me.pnl_tipo_xerador_8.Controls.Add(Me.radio_sistema_solar_5)
        Me.pnl_tipo_xerador_8.Controls.Add(Me.radio_sistema_solar_3)
        Me.pnl_tipo_xerador_8.Controls.Add(Me.radio_sistema_solar_2)
        Me.pnl_tipo_xerador_8.Controls.Add(Me.radio_sistema_solar_1)
        Me.pnl_tipo_xerador_8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_tipo_xerador_8.Location = New System.Drawing.Point(400, 32)
        Me.pnl_tipo_xerador_8.Name = "pnl_tipo_xerador_8"
        Me.pnl_tipo_xerador_8.Size = New System.Drawing.Size(384, 152)
        Me.pnl_tipo_xerador_8.TabIndex = 59
        '
        'radio_sistema_solar_6
        '
        Me.radio_sistema_solar_6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_solar_6.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_solar_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_solar_6.Location = New System.Drawing.Point(20, 128)
        Me.radio_sistema_solar_6.Name = "radio_sistema_solar_6"
        Me.radio_sistema_solar_6.Size = New System.Drawing.Size(352, 17)
        Me.radio_sistema_solar_6.TabIndex = 11
        Me.radio_sistema_solar_6.Tag = "6"
        Me.radio_sistema_solar_6.Text = "auroSTEP VSL S 250 ET"
        '
        'radio_sistema_solar_4
        '
        Me.radio_sistema_solar_4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_solar_4.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_solar_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_solar_4.Location = New System.Drawing.Point(20, 80)
        Me.radio_sistema_solar_4.Name = "radio_sistema_solar_4"
        Me.radio_sistema_solar_4.Size = New System.Drawing.Size(352, 17)
        Me.radio_sistema_solar_4.TabIndex = 9
        Me.radio_sistema_solar_4.Tag = "4"
        Me.radio_sistema_solar_4.Text = "auroSTEP VSL S 250 T"
        '
        'radio_sistema_solar_5
        '
        Me.radio_sistema_solar_5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_solar_5.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_solar_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_solar_5.Location = New System.Drawing.Point(20, 104)
        Me.radio_sistema_solar_5.Name = "radio_sistema_solar_5"
        Me.radio_sistema_solar_5.Size = New System.Drawing.Size(352, 17)
        Me.radio_sistema_solar_5.TabIndex = 10
        Me.radio_sistema_solar_5.Tag = "5"
        Me.radio_sistema_solar_5.Text = "auroSTEP VSL S 250 EF"
        '
        'radio_sistema_solar_3
        '
        Me.radio_sistema_solar_3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_solar_3.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_solar_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_solar_3.Location = New System.Drawing.Point(20, 56)
        Me.radio_sistema_solar_3.Name = "radio_sistema_solar_3"
        Me.radio_sistema_solar_3.Size = New System.Drawing.Size(352, 17)
        Me.radio_sistema_solar_3.TabIndex = 8
        Me.radio_sistema_solar_3.Tag = "3"
        Me.radio_sistema_solar_3.Text = "auroSTEP VSL S 250 F"
        '
        'radio_sistema_solar_2
        '
        Me.radio_sistema_solar_2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_solar_2.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_solar_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_solar_2.Location = New System.Drawing.Point(20, 32)
        Me.radio_sistema_solar_2.Name = "radio_sistema_solar_2"
        Me.radio_sistema_solar_2.Size = New System.Drawing.Size(352, 17)
        Me.radio_sistema_solar_2.TabIndex = 7
        Me.radio_sistema_solar_2.Tag = "2"
        Me.radio_sistema_solar_2.Text = "auroSTEP VSL S 150 T"
        '
        'radio_sistema_solar_1
        '
        Me.radio_sistema_solar_1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_solar_1.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_solar_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_solar_1.Location = New System.Drawing.Point(20, 8)
        Me.radio_sistema_solar_1.Name = "radio_sistema_solar_1"
        Me.radio_sistema_solar_1.Size = New System.Drawing.Size(352, 17)
        Me.radio_sistema_solar_1.TabIndex = 6
        Me.radio_sistema_solar_1.Tag = "1"
        Me.radio_sistema_solar_1.Text = "auroSTEP VSL S 150 F"
        '
        'Form_Auga_Quente
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.WinLinkLabel2)
        Me.Controls.Add(Me.WinLinkLabel1)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.pnl_caldeiras_vaillant)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pnl_xeracion_calor)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 33
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Auga_Quente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_Auga_Quente"
        Me.pnl_xeracion_calor.ResumeLayout(False)
        Me.pnl_des_datos_vaillant.ResumeLayout(False)
        Me.pnl_opcion_xeracion.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnl_caldeiras_vaillant.ResumeLayout(False)
        Me.pnl_tipo_xerador.ResumeLayout(False)
        Me.pnl_tipo_xerador_1.ResumeLayout(False)
        Me.Gb_ubicacion_1.ResumeLayout(False)
        Me.Gb_combustible_1.ResumeLayout(False)
        Me.pnl_tipo_xerador_7.ResumeLayout(False)
        Me.Gb_ubicacion_6.ResumeLayout(False)
        Me.Gb_combustible_6.ResumeLayout(False)
        Me.pnl_tipo_xerador_2.ResumeLayout(False)
        Me.pnl_tipo_xerador_3.ResumeLayout(False)
        Me.Gb_ubicacion_local_3.ResumeLayout(False)
        Me.pnl_tipo_xerador_8_solar.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.pnl_tipo_xerador_4.ResumeLayout(False)
        Me.Gb_ubicacion_4.ResumeLayout(False)
        Me.Gb_combustible_4.ResumeLayout(False)
        Me.pnl_tipo_xerador_5.ResumeLayout(False)
        Me.Gb_ubicacion_5.ResumeLayout(False)
        Me.pnl_tipo_xerador_6.ResumeLayout(False)
        Me.Gb_otra_ubicacion.ResumeLayout(False)
        Me.Gb_ubicacion_7.ResumeLayout(False)
        Me.Gb_combustible_7.ResumeLayout(False)
        Me.pnl_tipo_xerador_8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
