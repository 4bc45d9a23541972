Partial Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx

    Friend WithEvents Panel_cond_climaticas As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents components As System.ComponentModel.Container
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Lkl_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_info As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents lb_zona_eolica As System.Windows.Forms.Label
    Friend WithEvents ck_expuesta As System.Windows.Forms.CheckBox
    Friend WithEvents ck_normal As System.Windows.Forms.CheckBox
    Friend WithEvents lb_situacion_top As System.Windows.Forms.Label
    Friend WithEvents Lbl_zona_eolica As System.Windows.Forms.Label
    Friend WithEvents lb_valor_aceleracion_sis_lb As controles.Textbox_num
    Friend WithEvents lb_valor_zona_sis As System.Windows.Forms.Label
    Friend WithEvents lb_valor_aceleracion_sis As System.Windows.Forms.Label
    Friend WithEvents Lbl_aceleracion_sismica As System.Windows.Forms.Label
    Friend WithEvents L As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_excavacion_sotano As System.Windows.Forms.Panel
    Friend WithEvents Panel_presion_admisible As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel_cimentacion_adoptada As System.Windows.Forms.Panel
    Friend WithEvents Panel_empresa As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel_nivel_freatico As System.Windows.Forms.Panel
    Friend WithEvents Panel_ciment_complementaria As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel_cimentacion As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel_estruct_resist_comp_tip As controles.TransPanel
    Friend WithEvents estructura_resistente_comp7 As controles.control_radio_flat
    Friend WithEvents estructura_resistente_comp6 As controles.control_radio_flat
    Friend WithEvents estructura_resistente_comp5 As controles.control_radio_flat
    Friend WithEvents estructura_resistente_comp4 As controles.control_radio_flat
    Friend WithEvents estructura_resistente_comp3 As controles.control_radio_flat
    Friend WithEvents estructura_resistente_comp2 As controles.control_radio_flat
    Friend WithEvents estructura_resistente_comp1 As controles.control_radio_flat
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel_estruct_resist_comp As System.Windows.Forms.Panel
    Friend WithEvents ck_estructura_secundaria As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_estruct_resist As System.Windows.Forms.Panel
    Friend WithEvents Panel_losas_necesarias As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel_comprobar As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel_redistribuciones_forjados As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel_redistribuciones_vigas As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel_Tipo_Calculo As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lb_ambiente_forjado_ext As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents WinPanel4 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents WinPanel3 As System.Windows.Forms.Panel
    Friend WithEvents lb_ambiente_vigas_interior As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents combo_condensacion_interior As controles.control_combo_flat
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents WinPanel2 As System.Windows.Forms.Panel
    Friend WithEvents lb_ambiente_cimentaciones As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents combo_tipo_terreno As controles.control_combo_flat
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents Btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents Brn_visualizar As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents lb_acciones_gravitatorias As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents dibujo_estructura As controles.control_panel_estructuras
    Protected WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents dibujo_estructuras_forjado As controles.control_panel_estructuras_forjado
    Private WithEvents TPanel3_lb3 As System.Windows.Forms.Label
    Private WithEvents TPanel3_lb2 As System.Windows.Forms.Label
    Private WithEvents TPanel3_lb4 As System.Windows.Forms.Label
    Private WithEvents TPanel3_lb1 As System.Windows.Forms.Label
    Private WithEvents TPanel5_lb1 As System.Windows.Forms.Label
    Private WithEvents TPanel5_lb2 As System.Windows.Forms.Label
    Friend WithEvents TransPanel1 As controles.TransPanel
    Friend WithEvents tbForj1_dato3 As controles.Textbox_num
    Friend WithEvents tbForj1_dato11 As controles.Textbox_num
    Private WithEvents TPanel1_lb4 As System.Windows.Forms.Label
    Private WithEvents TPanel1_lb3 As System.Windows.Forms.Label
    Private WithEvents TPanel1_lb2 As System.Windows.Forms.Label
    Private WithEvents TPanel1_lb5 As System.Windows.Forms.Label
    Private WithEvents TPanel1_lb1 As System.Windows.Forms.Label
    Private WithEvents TPanel6_lb1 As System.Windows.Forms.Label
    Private WithEvents TPanel2_lb1 As System.Windows.Forms.Label
    Private WithEvents TPanel4_lb1 As System.Windows.Forms.Label
    Private WithEvents TPanel4_lb2 As System.Windows.Forms.Label
    Private WithEvents Label38 As System.Windows.Forms.Label
    Protected WithEvents lb_tipo_forjado As System.Windows.Forms.Label
    Friend WithEvents Panel_formigon As System.Windows.Forms.Panel
    Protected WithEvents lb_titulo_hormigon As System.Windows.Forms.Label
    Friend WithEvents cbNivelControlEjecucion As controles.control_combo_flat
    Friend WithEvents cbNivelControlAceroArmaduras As controles.control_combo_flat
    Friend WithEvents cbDesignacionAceroArmaduras As controles.control_combo_flat
    Protected WithEvents lb_calculo_hormigon As System.Windows.Forms.Label
    Friend WithEvents Panel_calculo_hormigon As System.Windows.Forms.Panel
    Friend WithEvents tipo_calculo_hor4 As controles.control_radio_flat
    Friend WithEvents tipo_calculo_hor3 As controles.control_radio_flat
    Friend WithEvents tipo_calculo_hor2 As controles.control_radio_flat
    Friend WithEvents tipo_calculo_hor1 As controles.control_radio_flat
    Protected WithEvents lb_aviso_hormigon4 As System.Windows.Forms.Label
    Protected WithEvents lb_aviso_hormigon3 As System.Windows.Forms.Label
    Friend WithEvents tb_tam_arido2 As controles.Textbox_num
    Protected WithEvents lb_tam_arido2 As System.Windows.Forms.Label
    Protected WithEvents lb_aviso_hormigon2 As System.Windows.Forms.Label
    Protected WithEvents lb_aviso_hormigon1 As System.Windows.Forms.Label
    Friend WithEvents tb_tam_arido1 As controles.Textbox_num
    Protected WithEvents lb_tam_arido1 As System.Windows.Forms.Label
    Friend WithEvents lbNivelControlEjecucion As System.Windows.Forms.Label
    Protected WithEvents lb_Ejecucion_Hormigon As System.Windows.Forms.Label
    Friend WithEvents lbNivelControlAcero As System.Windows.Forms.Label
    Protected WithEvents lb_AceroArmaduras As System.Windows.Forms.Label
    Friend WithEvents lbDesignacionAceroArmaduras As System.Windows.Forms.Label
    Friend WithEvents rd_situacion_accidental As controles.control_radio_flat
    Friend WithEvents rd_situacion_persistente As controles.control_radio_flat
    Protected WithEvents lb_situacion_proy_Hormigon As System.Windows.Forms.Label
    Protected WithEvents lb_nivel_control As System.Windows.Forms.Label
    Friend WithEvents cb_nivel_control As controles.control_combo_flat
    Protected WithEvents lb_Consistencia As System.Windows.Forms.Label
    Friend WithEvents cb_consistencia As controles.control_combo_flat
    Protected WithEvents lb_tipo_cemento As System.Windows.Forms.Label
    Friend WithEvents cb_tipo_cemento As controles.control_combo_flat
    Protected WithEvents lb_caracteristicas_hormigon As System.Windows.Forms.Label
    Protected WithEvents lb_resist_car28 As System.Windows.Forms.Label
    Friend WithEvents cb_resis_car_Formigon As controles.control_combo_flat
    Protected WithEvents lb_titulo_fabrica As System.Windows.Forms.Label
    Protected WithEvents lb_calculo_fabrica As System.Windows.Forms.Label
    Friend WithEvents Panel_calculo_fabrica As System.Windows.Forms.Panel
    Friend WithEvents tipo_calculo_fab4 As controles.control_radio_flat
    Friend WithEvents tipo_calculo_fab3 As controles.control_radio_flat
    Friend WithEvents tipo_calculo_fab2 As controles.control_radio_flat
    Friend WithEvents tipo_calculo_fab1 As controles.control_radio_flat
    Protected WithEvents lb_aviso_fab As System.Windows.Forms.Label
    Friend WithEvents tb_otros_fabrica As System.Windows.Forms.TextBox
    Friend WithEvents panel_fabricaladrillo As controles.TransPanel
    Friend WithEvents cb_espesor_juntas As controles.control_combo_flat
    Friend WithEvents cb_resist_matfab As controles.control_combo_flat
    Protected WithEvents lb_PlasMor_ladrillo As System.Windows.Forms.Label
    Friend WithEvents cb_plast_morterofab As controles.control_combo_flat
    Friend WithEvents cb_tipo_morterofab As controles.control_combo_flat
    Protected WithEvents lb_EspesorJunFab_ladrillo As System.Windows.Forms.Label
    Protected WithEvents lb_ResMorFab_ladrillo As System.Windows.Forms.Label
    Protected WithEvents lb_ResMatFab_ladrillo As System.Windows.Forms.Label
    Friend WithEvents panel_fabricaotros As controles.TransPanel
    Protected WithEvents lb_ResMorFab As System.Windows.Forms.Label
    Protected WithEvents lb_ResMatFab As System.Windows.Forms.Label
    Friend WithEvents tb_espesor_juntas As System.Windows.Forms.TextBox
    Protected WithEvents lb_EspesorJunFab As System.Windows.Forms.Label
    Protected WithEvents lb_car_TipoFab As System.Windows.Forms.Label
    Protected WithEvents lb_TipoFab As System.Windows.Forms.Label
    Friend WithEvents cb_TipoFabrica As controles.control_combo_flat
    Friend WithEvents Control_ir_a As controles.Control_ir_a
    Friend WithEvents Control_ir_a1 As controles.Control_ir_a
    Protected WithEvents lb_info As System.Windows.Forms.Label
    Protected WithEvents lb_info_aceiros As System.Windows.Forms.Label
    Protected WithEvents lb_titulo_acero As System.Windows.Forms.Label
    Protected WithEvents lb_calculo_acero As System.Windows.Forms.Label
    Friend WithEvents Panel_calculo_acero As System.Windows.Forms.Panel
    Friend WithEvents tipo_calculo_ace4 As controles.control_radio_flat
    Friend WithEvents tipo_calculo_ace5 As controles.control_radio_flat
    Friend WithEvents tipo_calculo_ace3 As controles.control_radio_flat
    Friend WithEvents tipo_calculo_ace2 As controles.control_radio_flat
    Friend WithEvents tipo_calculo_ace1 As controles.control_radio_flat
    Friend WithEvents Panel_Tipoacero As controles.TransPanel
    Protected WithEvents lb_Caracteristica_aceiro As System.Windows.Forms.Label
    Protected WithEvents lb_caract_aceiro As System.Windows.Forms.Label
    Protected WithEvents lb_clase_aceiro As System.Windows.Forms.Label
    Protected WithEvents lb_tipo_acero As System.Windows.Forms.Label
    Protected WithEvents lb_titulo_madera As System.Windows.Forms.Label
    Protected WithEvents lb_calculo_madera As System.Windows.Forms.Label
    Friend WithEvents Panel_calculo_madera As System.Windows.Forms.Panel
    Friend WithEvents tipo_calculo_mad4 As controles.control_radio_flat
    Friend WithEvents tipo_calculo_mad3 As controles.control_radio_flat
    Friend WithEvents tipo_calculo_mad5 As controles.control_radio_flat
    Friend WithEvents tipo_calculo_mad1 As controles.control_radio_flat
    Protected WithEvents lb_claseResistMadera_esc As System.Windows.Forms.Label
    Protected WithEvents lb_especieArborea_esc As System.Windows.Forms.Label
    Protected WithEvents lb_metodo_calculo_lume As System.Windows.Forms.Label
    Friend WithEvents Panel_calculo_lume As System.Windows.Forms.Panel
    Protected WithEvents lb_claseResistMadera_lam As System.Windows.Forms.Label
    Protected WithEvents lb_especieArborea_lam As System.Windows.Forms.Label
    Friend WithEvents Panel_tipo_madera As System.Windows.Forms.Panel
    Protected WithEvents lb_TipoMadera As System.Windows.Forms.Label
    Friend WithEvents Panel_formigon_cim As System.Windows.Forms.Panel
    Friend WithEvents rd_situacion_accidental_cim As controles.control_radio_flat
    Friend WithEvents rd_situacion_persistente_cim As controles.control_radio_flat
    Protected WithEvents lb_SituacionObra_cim As System.Windows.Forms.Label
    Protected WithEvents Label20 As System.Windows.Forms.Label
    Protected WithEvents lb_avisoArido1_cim As System.Windows.Forms.Label
    Friend WithEvents tb_tam_arido_cim1 As controles.Textbox_num
    Protected WithEvents lb_TamArido_cim As System.Windows.Forms.Label
    Protected WithEvents lb_NivelControl_cim As System.Windows.Forms.Label
    Friend WithEvents cb_nivel_control_cim As controles.control_combo_flat
    Protected WithEvents lb_consistencia_cim As System.Windows.Forms.Label
    Friend WithEvents cb_consistencia_cim As controles.control_combo_flat
    Protected WithEvents lb_TipoCemento_cim As System.Windows.Forms.Label
    Friend WithEvents cb_tipo_cemento_cim As controles.control_combo_flat
    Protected WithEvents lb_CarHor_cim As System.Windows.Forms.Label
    Protected WithEvents lb_Res28_cim As System.Windows.Forms.Label
    Friend WithEvents cb_res_cemento_cim As controles.control_combo_flat
    Protected WithEvents lb_avisoArido2_cim As System.Windows.Forms.Label
    Friend WithEvents Pnl_08_invisible As System.Windows.Forms.Panel
    Protected WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents TPanel As controles.TransPanel
    Protected WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Protected WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents Radio_01_asistencia As controles.control_radio_flat
    Protected WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents TextControl_invisible As controles.TextControl_01

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.progressCaracteristicas = New controles.BarraProgreso()
        Me.Lkl_siguiente = New System.Windows.Forms.LinkLabel()
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_info = New System.Windows.Forms.Label()
        Me.Control_ir_a = New controles.Control_ir_a()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lb_aceleracion_sismica = New System.Windows.Forms.Label()
        Me.lb_accion_eolica = New System.Windows.Forms.Label()
        Me.Panel_cond_climaticas = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.lb_zona_eolica = New System.Windows.Forms.Label()
        Me.ck_expuesta = New System.Windows.Forms.CheckBox()
        Me.ck_normal = New System.Windows.Forms.CheckBox()
        Me.lb_situacion_top = New System.Windows.Forms.Label()
        Me.Lbl_zona_eolica = New System.Windows.Forms.Label()
        Me.Panel_accion_sismica = New System.Windows.Forms.Panel()
        Me.lb_valor_aceleracion_sis_lb = New controles.Textbox_num()
        Me.lb_valor_zona_sis = New System.Windows.Forms.Label()
        Me.lb_valor_aceleracion_sis = New System.Windows.Forms.Label()
        Me.Lbl_aceleracion_sismica = New System.Windows.Forms.Label()
        Me.L = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel_excavacion_sotano = New System.Windows.Forms.Panel()
        Me.Panel_presion_admisible = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel_cimentacion_adoptada = New System.Windows.Forms.Panel()
        Me.Panel_empresa = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel_nivel_freatico = New System.Windows.Forms.Panel()
        Me.Panel_ciment_complementaria = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel_cimentacion = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel_estruct_resist_comp_tip = New controles.TransPanel(Me.components)
        Me.estructura_resistente_comp7 = New controles.control_radio_flat()
        Me.estructura_resistente_comp6 = New controles.control_radio_flat()
        Me.estructura_resistente_comp5 = New controles.control_radio_flat()
        Me.estructura_resistente_comp4 = New controles.control_radio_flat()
        Me.estructura_resistente_comp3 = New controles.control_radio_flat()
        Me.estructura_resistente_comp2 = New controles.control_radio_flat()
        Me.estructura_resistente_comp1 = New controles.control_radio_flat()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel_estruct_resist_comp = New System.Windows.Forms.Panel()
        Me.ck_estructura_secundaria = New System.Windows.Forms.CheckBox()
        Me.Panel_estruct_resist = New System.Windows.Forms.Panel()
        Me.radioEstructura_7 = New controles.control_radio_flat()
        Me.radioEstructura_6 = New controles.control_radio_flat()
        Me.radioEstructura_5 = New controles.control_radio_flat()
        Me.radioEstructura_4 = New controles.control_radio_flat()
        Me.radioEstructura_3 = New controles.control_radio_flat()
        Me.radioEstructura_2 = New controles.control_radio_flat()
        Me.radioEstructura_1 = New controles.control_radio_flat()
        Me.Panel_losas_necesarias = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel_comprobar = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel_redistribuciones_forjados = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel_redistribuciones_vigas = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel_Tipo_Calculo = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.WinPanel5 = New System.Windows.Forms.Panel()
        Me.lb_ambiente_forjado_ext = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.combo_posicion = New controles.control_combo_flat()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.WinPanel4 = New System.Windows.Forms.Panel()
        Me.combo_precipitacion = New controles.control_combo_flat()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.combo_distancia_costa = New controles.control_combo_flat()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lb_ambiente_vigas_exterior = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.combo_tipo_hormigon = New controles.control_combo_flat()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.WinPanel3 = New System.Windows.Forms.Panel()
        Me.lb_ambiente_vigas_interior = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.combo_condensacion_interior = New controles.control_combo_flat()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.WinPanel2 = New System.Windows.Forms.Panel()
        Me.lb_ambiente_cimentaciones = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.combo_tipo_terreno = New controles.control_combo_flat()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.WinRoundPanel1 = New controles.PanelRedondeado()
        Me.Btn_rematar = New System.Windows.Forms.Button()
        Me.Btn_grabar_datos = New System.Windows.Forms.Button()
        Me.Brn_visualizar = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lb_acciones_gravitatorias = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.dibujo_estructura = New controles.control_panel_estructuras()
        Me.lb_cierra_form = New System.Windows.Forms.Label()
        Me.lb_titulo = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.dibujo_estructuras_forjado = New controles.control_panel_estructuras_forjado()
        Me.TransPanel3 = New controles.TransPanel(Me.components)
        Me.tbForj3_dato11 = New System.Windows.Forms.TextBox()
        Me.TPanel3_lb3 = New System.Windows.Forms.Label()
        Me.tbForj3_dato10 = New System.Windows.Forms.TextBox()
        Me.TPanel3_lb2 = New System.Windows.Forms.Label()
        Me.comboForj3_dato12 = New controles.control_combo_flat()
        Me.TPanel3_lb4 = New System.Windows.Forms.Label()
        Me.tbForj3_dato9 = New System.Windows.Forms.TextBox()
        Me.TPanel3_lb1 = New System.Windows.Forms.Label()
        Me.TransPanel5 = New controles.TransPanel(Me.components)
        Me.tbForj5_dato11a = New System.Windows.Forms.TextBox()
        Me.tbForj5_dato11 = New System.Windows.Forms.TextBox()
        Me.TPanel5_lb1 = New System.Windows.Forms.Label()
        Me.TPanel5_lb2 = New System.Windows.Forms.Label()
        Me.TransPanel1 = New controles.TransPanel(Me.components)
        Me.tbForj1_dato3 = New controles.Textbox_num()
        Me.tbForj1_dato11 = New controles.Textbox_num()
        Me.TPanel1_lb4 = New System.Windows.Forms.Label()
        Me.TPanel1_lb3 = New System.Windows.Forms.Label()
        Me.tbForj1_dato10 = New System.Windows.Forms.TextBox()
        Me.TPanel1_lb2 = New System.Windows.Forms.Label()
        Me.comboForj1_dato8 = New controles.control_combo_flat()
        Me.TPanel1_lb5 = New System.Windows.Forms.Label()
        Me.tbForj1_dato9 = New System.Windows.Forms.TextBox()
        Me.TPanel1_lb1 = New System.Windows.Forms.Label()
        Me.TransPanel6 = New controles.TransPanel(Me.components)
        Me.tbForj6_dato11a = New System.Windows.Forms.TextBox()
        Me.TPanel6_lb1 = New System.Windows.Forms.Label()
        Me.TransPanel2 = New controles.TransPanel(Me.components)
        Me.tbForj2_dato11 = New System.Windows.Forms.TextBox()
        Me.TPanel2_lb1 = New System.Windows.Forms.Label()
        Me.TransPanel4 = New controles.TransPanel(Me.components)
        Me.tbForj4_dato11 = New System.Windows.Forms.TextBox()
        Me.TPanel4_lb1 = New System.Windows.Forms.Label()
        Me.comboForj4_dato8 = New controles.control_combo_flat()
        Me.TPanel4_lb2 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.lb_tipo_forjado = New System.Windows.Forms.Label()
        Me.Panel_formigon = New System.Windows.Forms.Panel()
        Me.lb_titulo_hormigon = New System.Windows.Forms.Label()
        Me.cbNivelControlEjecucion = New controles.control_combo_flat()
        Me.cbNivelControlAceroArmaduras = New controles.control_combo_flat()
        Me.cbDesignacionAceroArmaduras = New controles.control_combo_flat()
        Me.lb_calculo_hormigon = New System.Windows.Forms.Label()
        Me.Panel_calculo_hormigon = New System.Windows.Forms.Panel()
        Me.tipo_calculo_hor4 = New controles.control_radio_flat()
        Me.tipo_calculo_hor3 = New controles.control_radio_flat()
        Me.tipo_calculo_hor2 = New controles.control_radio_flat()
        Me.tipo_calculo_hor1 = New controles.control_radio_flat()
        Me.lb_aviso_hormigon4 = New System.Windows.Forms.Label()
        Me.lb_aviso_hormigon3 = New System.Windows.Forms.Label()
        Me.tb_tam_arido2 = New controles.Textbox_num()
        Me.lb_tam_arido2 = New System.Windows.Forms.Label()
        Me.lb_aviso_hormigon2 = New System.Windows.Forms.Label()
        Me.lb_aviso_hormigon1 = New System.Windows.Forms.Label()
        Me.tb_tam_arido1 = New controles.Textbox_num()
        Me.lb_tam_arido1 = New System.Windows.Forms.Label()
        Me.lbNivelControlEjecucion = New System.Windows.Forms.Label()
        Me.lb_Ejecucion_Hormigon = New System.Windows.Forms.Label()
        Me.lbNivelControlAcero = New System.Windows.Forms.Label()
        Me.lb_AceroArmaduras = New System.Windows.Forms.Label()
        Me.lbDesignacionAceroArmaduras = New System.Windows.Forms.Label()
        Me.rd_situacion_accidental = New controles.control_radio_flat()
        Me.rd_situacion_persistente = New controles.control_radio_flat()
        Me.lb_situacion_proy_Hormigon = New System.Windows.Forms.Label()
        Me.lb_nivel_control = New System.Windows.Forms.Label()
        Me.cb_nivel_control = New controles.control_combo_flat()
        Me.lb_Consistencia = New System.Windows.Forms.Label()
        Me.cb_consistencia = New controles.control_combo_flat()
        Me.lb_tipo_cemento = New System.Windows.Forms.Label()
        Me.cb_tipo_cemento = New controles.control_combo_flat()
        Me.lb_caracteristicas_hormigon = New System.Windows.Forms.Label()
        Me.lb_resist_car28 = New System.Windows.Forms.Label()
        Me.cb_resis_car_Formigon = New controles.control_combo_flat()
        Me.Panel_fabrica = New System.Windows.Forms.Panel()
        Me.lb_titulo_fabrica = New System.Windows.Forms.Label()
        Me.lb_calculo_fabrica = New System.Windows.Forms.Label()
        Me.Panel_calculo_fabrica = New System.Windows.Forms.Panel()
        Me.tipo_calculo_fab4 = New controles.control_radio_flat()
        Me.tipo_calculo_fab3 = New controles.control_radio_flat()
        Me.tipo_calculo_fab2 = New controles.control_radio_flat()
        Me.tipo_calculo_fab1 = New controles.control_radio_flat()
        Me.lb_aviso_fab = New System.Windows.Forms.Label()
        Me.tb_otros_fabrica = New System.Windows.Forms.TextBox()
        Me.panel_fabricaladrillo = New controles.TransPanel(Me.components)
        Me.cb_espesor_juntas = New controles.control_combo_flat()
        Me.cb_resist_matfab = New controles.control_combo_flat()
        Me.lb_PlasMor_ladrillo = New System.Windows.Forms.Label()
        Me.cb_plast_morterofab = New controles.control_combo_flat()
        Me.cb_tipo_morterofab = New controles.control_combo_flat()
        Me.lb_EspesorJunFab_ladrillo = New System.Windows.Forms.Label()
        Me.lb_ResMorFab_ladrillo = New System.Windows.Forms.Label()
        Me.lb_ResMatFab_ladrillo = New System.Windows.Forms.Label()
        Me.panel_fabricaotros = New controles.TransPanel(Me.components)
        Me.lb_ResMorFab = New System.Windows.Forms.Label()
        Me.tb_resist_matfab = New System.Windows.Forms.TextBox()
        Me.lb_ResMatFab = New System.Windows.Forms.Label()
        Me.tb_espesor_juntas = New System.Windows.Forms.TextBox()
        Me.lb_EspesorJunFab = New System.Windows.Forms.Label()
        Me.tb_resist_morfab = New System.Windows.Forms.TextBox()
        Me.lb_car_TipoFab = New System.Windows.Forms.Label()
        Me.lb_TipoFab = New System.Windows.Forms.Label()
        Me.cb_TipoFabrica = New controles.control_combo_flat()
        Me.Panel_acero = New System.Windows.Forms.Panel()
        Me.Control_ir_a1 = New controles.Control_ir_a()
        Me.lb_info_aceiros = New System.Windows.Forms.Label()
        Me.lb_titulo_acero = New System.Windows.Forms.Label()
        Me.lb_calculo_acero = New System.Windows.Forms.Label()
        Me.Panel_calculo_acero = New System.Windows.Forms.Panel()
        Me.tipo_calculo_ace4 = New controles.control_radio_flat()
        Me.tipo_calculo_ace5 = New controles.control_radio_flat()
        Me.tipo_calculo_ace3 = New controles.control_radio_flat()
        Me.tipo_calculo_ace2 = New controles.control_radio_flat()
        Me.tipo_calculo_ace1 = New controles.control_radio_flat()
        Me.Panel_Tipoacero = New controles.TransPanel(Me.components)
        Me.lb_Caracteristica_aceiro = New System.Windows.Forms.Label()
        Me.cb_tipo_aceiro = New controles.control_combo_flat()
        Me.lb_caract_aceiro = New System.Windows.Forms.Label()
        Me.lb_clase_aceiro = New System.Windows.Forms.Label()
        Me.lb_tipo_acero = New System.Windows.Forms.Label()
        Me.Panel_madera = New System.Windows.Forms.Panel()
        Me.lb_titulo_madera = New System.Windows.Forms.Label()
        Me.lb_calculo_madera = New System.Windows.Forms.Label()
        Me.Panel_calculo_madera = New System.Windows.Forms.Panel()
        Me.tipo_calculo_mad4 = New controles.control_radio_flat()
        Me.tipo_calculo_mad3 = New controles.control_radio_flat()
        Me.tipo_calculo_mad5 = New controles.control_radio_flat()
        Me.tipo_calculo_mad1 = New controles.control_radio_flat()
        Me.Panel_escuadrada = New controles.TransPanel(Me.components)
        Me.cb_escuadrada = New controles.control_combo_flat()
        Me.tbEspecieArborea_esc = New System.Windows.Forms.TextBox()
        Me.lb_claseResistMadera_esc = New System.Windows.Forms.Label()
        Me.lb_especieArborea_esc = New System.Windows.Forms.Label()
        Me.lb_metodo_calculo_lume = New System.Windows.Forms.Label()
        Me.Panel_calculo_lume = New System.Windows.Forms.Panel()
        Me.rd_ControlLume2 = New controles.control_radio_flat()
        Me.rd_ControlLume1 = New controles.control_radio_flat()
        Me.Panel_Laminada = New controles.TransPanel(Me.components)
        Me.tbEspecieArborea_lam = New System.Windows.Forms.TextBox()
        Me.lb_claseResistMadera_lam = New System.Windows.Forms.Label()
        Me.lb_especieArborea_lam = New System.Windows.Forms.Label()
        Me.cb_laminada = New controles.control_combo_flat()
        Me.Panel_tipo_madera = New System.Windows.Forms.Panel()
        Me.radio_MaderaLam = New controles.control_radio_flat()
        Me.radio_MaderaEsc = New controles.control_radio_flat()
        Me.lb_TipoMadera = New System.Windows.Forms.Label()
        Me.Panel_formigon_cim = New System.Windows.Forms.Panel()
        Me.rd_situacion_accidental_cim = New controles.control_radio_flat()
        Me.rd_situacion_persistente_cim = New controles.control_radio_flat()
        Me.lb_SituacionObra_cim = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lb_avisoArido1_cim = New System.Windows.Forms.Label()
        Me.tb_tam_arido_cim1 = New controles.Textbox_num()
        Me.lb_TamArido_cim = New System.Windows.Forms.Label()
        Me.lb_NivelControl_cim = New System.Windows.Forms.Label()
        Me.cb_nivel_control_cim = New controles.control_combo_flat()
        Me.lb_consistencia_cim = New System.Windows.Forms.Label()
        Me.cb_consistencia_cim = New controles.control_combo_flat()
        Me.lb_TipoCemento_cim = New System.Windows.Forms.Label()
        Me.cb_tipo_cemento_cim = New controles.control_combo_flat()
        Me.lb_CarHor_cim = New System.Windows.Forms.Label()
        Me.lb_Res28_cim = New System.Windows.Forms.Label()
        Me.cb_res_cemento_cim = New controles.control_combo_flat()
        Me.lb_avisoArido2_cim = New System.Windows.Forms.Label()
        Me.Pnl_08_invisible = New System.Windows.Forms.Panel()
        Me.TextControl_invisible = New controles.TextControl_01()
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01()
        Me.Gbx_tipo_justificacion = New controles.Groupb()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Radio_01_asistencia = New controles.control_radio_flat()
        Me.Radio_01_texto = New controles.control_radio_flat()
        Me.Panel1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel_accion_sismica.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel_estruct_resist_comp_tip.SuspendLayout()
        Me.Panel_estruct_resist_comp.SuspendLayout()
        Me.Panel_estruct_resist.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.WinPanel5.SuspendLayout()
        Me.WinPanel4.SuspendLayout()
        Me.WinPanel3.SuspendLayout()
        Me.WinPanel2.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.dibujo_estructuras_forjado.SuspendLayout()
        Me.TransPanel3.SuspendLayout()
        Me.TransPanel5.SuspendLayout()
        Me.TransPanel1.SuspendLayout()
        Me.TransPanel6.SuspendLayout()
        Me.TransPanel2.SuspendLayout()
        Me.TransPanel4.SuspendLayout()
        Me.Panel_formigon.SuspendLayout()
        Me.Panel_calculo_hormigon.SuspendLayout()
        Me.Panel_fabrica.SuspendLayout()
        Me.Panel_calculo_fabrica.SuspendLayout()
        Me.panel_fabricaladrillo.SuspendLayout()
        Me.panel_fabricaotros.SuspendLayout()
        Me.Panel_acero.SuspendLayout()
        Me.Panel_calculo_acero.SuspendLayout()
        Me.Panel_Tipoacero.SuspendLayout()
        Me.Panel_madera.SuspendLayout()
        Me.Panel_calculo_madera.SuspendLayout()
        Me.Panel_escuadrada.SuspendLayout()
        Me.Panel_calculo_lume.SuspendLayout()
        Me.Panel_Laminada.SuspendLayout()
        Me.Panel_tipo_madera.SuspendLayout()
        Me.Panel_formigon_cim.SuspendLayout()
        Me.Pnl_08_invisible.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.SuspendLayout()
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
        Me.progressCaracteristicas.TabIndex = 37
        Me.progressCaracteristicas.Visible = False
        '
        'Lkl_siguiente
        '
        Me.Lkl_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_siguiente.Name = "Lkl_siguiente"
        Me.Lkl_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_siguiente.TabIndex = 39
        Me.Lkl_siguiente.TabStop = True
        Me.Lkl_siguiente.Text = "Siguiente"
        Me.Lkl_siguiente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_siguiente.Visible = False
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 38
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_anterior.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lbl_info)
        Me.Panel1.Controls.Add(Me.Control_ir_a)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.lb_aceleracion_sismica)
        Me.Panel1.Controls.Add(Me.lb_accion_eolica)
        Me.Panel1.Controls.Add(Me.Panel_cond_climaticas)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.Panel_accion_sismica)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(816, 532)
        Me.Panel1.TabIndex = 40
        '
        'lbl_info
        '
        Me.lbl_info.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_info.Location = New System.Drawing.Point(480, 148)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(264, 40)
        Me.lbl_info.TabIndex = 343
        Me.lbl_info.Text = "Los datos de la aceleración eólica y sísmica se han obtenido de los datos generales, para modificarlos pulse en la imagen"
        Me.lbl_info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_ir_a
        '
        Me.Control_ir_a.BackColor = System.Drawing.Color.White
        Me.Control_ir_a.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a.Location = New System.Drawing.Point(448, 156)
        Me.Control_ir_a.Name = "Control_ir_a"
        Me.Control_ir_a.Size = New System.Drawing.Size(30, 30)
        Me.Control_ir_a.TabIndex = 344
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel4.Location = New System.Drawing.Point(8, 388)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(396, 92)
        Me.Panel4.TabIndex = 49
        Me.Panel4.Visible = False
        '
        'lb_aceleracion_sismica
        '
        Me.lb_aceleracion_sismica.BackColor = System.Drawing.Color.White
        Me.lb_aceleracion_sismica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_aceleracion_sismica.Location = New System.Drawing.Point(16, 228)
        Me.lb_aceleracion_sismica.Name = "lb_aceleracion_sismica"
        Me.lb_aceleracion_sismica.Size = New System.Drawing.Size(240, 16)
        Me.lb_aceleracion_sismica.TabIndex = 48
        Me.lb_aceleracion_sismica.Text = "Aceleración sísmica"
        '
        'lb_accion_eolica
        '
        Me.lb_accion_eolica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_accion_eolica.Location = New System.Drawing.Point(12, 128)
        Me.lb_accion_eolica.Name = "lb_accion_eolica"
        Me.lb_accion_eolica.Size = New System.Drawing.Size(240, 16)
        Me.lb_accion_eolica.TabIndex = 47
        Me.lb_accion_eolica.Text = "Acción eólica"
        '
        'Panel_cond_climaticas
        '
        Me.Panel_cond_climaticas.AutoScroll = True
        Me.Panel_cond_climaticas.BackColor = System.Drawing.Color.White
        Me.Panel_cond_climaticas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_cond_climaticas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cond_climaticas.Location = New System.Drawing.Point(12, 48)
        Me.Panel_cond_climaticas.Name = "Panel_cond_climaticas"
        Me.Panel_cond_climaticas.Size = New System.Drawing.Size(396, 72)
        Me.Panel_cond_climaticas.TabIndex = 41
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 24)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Condicionantes de partida"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.lb_zona_eolica)
        Me.Panel10.Controls.Add(Me.ck_expuesta)
        Me.Panel10.Controls.Add(Me.ck_normal)
        Me.Panel10.Controls.Add(Me.lb_situacion_top)
        Me.Panel10.Controls.Add(Me.Lbl_zona_eolica)
        Me.Panel10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel10.Location = New System.Drawing.Point(12, 148)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(396, 44)
        Me.Panel10.TabIndex = 0
        '
        'lb_zona_eolica
        '
        Me.lb_zona_eolica.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_zona_eolica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_zona_eolica.Location = New System.Drawing.Point(280, 8)
        Me.lb_zona_eolica.Name = "lb_zona_eolica"
        Me.lb_zona_eolica.TabIndex = 5
        Me.lb_zona_eolica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ck_expuesta
        '
        Me.ck_expuesta.Location = New System.Drawing.Point(176, 60)
        Me.ck_expuesta.Name = "ck_expuesta"
        Me.ck_expuesta.Size = New System.Drawing.Size(104, 16)
        Me.ck_expuesta.TabIndex = 3
        Me.ck_expuesta.Text = "Expuesta"
        Me.ck_expuesta.Visible = False
        '
        'ck_normal
        '
        Me.ck_normal.Location = New System.Drawing.Point(64, 60)
        Me.ck_normal.Name = "ck_normal"
        Me.ck_normal.Size = New System.Drawing.Size(104, 16)
        Me.ck_normal.TabIndex = 2
        Me.ck_normal.Text = "Normal"
        Me.ck_normal.Visible = False
        '
        'lb_situacion_top
        '
        Me.lb_situacion_top.Location = New System.Drawing.Point(16, 40)
        Me.lb_situacion_top.Name = "lb_situacion_top"
        Me.lb_situacion_top.Size = New System.Drawing.Size(168, 16)
        Me.lb_situacion_top.TabIndex = 1
        Me.lb_situacion_top.Text = "Situación topográfica:"
        Me.lb_situacion_top.Visible = False
        '
        'Lbl_zona_eolica
        '
        Me.Lbl_zona_eolica.BackColor = System.Drawing.Color.White
        Me.Lbl_zona_eolica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_zona_eolica.Location = New System.Drawing.Point(16, 8)
        Me.Lbl_zona_eolica.Name = "Lbl_zona_eolica"
        Me.Lbl_zona_eolica.Size = New System.Drawing.Size(112, 24)
        Me.Lbl_zona_eolica.TabIndex = 0
        Me.Lbl_zona_eolica.Text = "Zona eólica"
        Me.Lbl_zona_eolica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_accion_sismica
        '
        Me.Panel_accion_sismica.BackColor = System.Drawing.Color.White
        Me.Panel_accion_sismica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_accion_sismica.Controls.Add(Me.lb_valor_aceleracion_sis_lb)
        Me.Panel_accion_sismica.Controls.Add(Me.lb_valor_zona_sis)
        Me.Panel_accion_sismica.Controls.Add(Me.lb_valor_aceleracion_sis)
        Me.Panel_accion_sismica.Controls.Add(Me.Lbl_aceleracion_sismica)
        Me.Panel_accion_sismica.Controls.Add(Me.L)
        Me.Panel_accion_sismica.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_accion_sismica.Location = New System.Drawing.Point(12, 252)
        Me.Panel_accion_sismica.Name = "Panel_accion_sismica"
        Me.Panel_accion_sismica.Size = New System.Drawing.Size(396, 92)
        Me.Panel_accion_sismica.TabIndex = 1
        '
        'lb_valor_aceleracion_sis_lb
        '
        Me.lb_valor_aceleracion_sis_lb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_valor_aceleracion_sis_lb.Location = New System.Drawing.Point(168, 16)
        Me.lb_valor_aceleracion_sis_lb.Name = "lb_valor_aceleracion_sis_lb"
        Me.lb_valor_aceleracion_sis_lb.TabIndex = 11
        Me.lb_valor_aceleracion_sis_lb.Text = ""
        Me.lb_valor_aceleracion_sis_lb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lb_valor_aceleracion_sis_lb.Visible = False
        '
        'lb_valor_zona_sis
        '
        Me.lb_valor_zona_sis.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_valor_zona_sis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_valor_zona_sis.Location = New System.Drawing.Point(288, 48)
        Me.lb_valor_zona_sis.Name = "lb_valor_zona_sis"
        Me.lb_valor_zona_sis.TabIndex = 10
        Me.lb_valor_zona_sis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_valor_zona_sis.Visible = False
        '
        'lb_valor_aceleracion_sis
        '
        Me.lb_valor_aceleracion_sis.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_valor_aceleracion_sis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_valor_aceleracion_sis.Location = New System.Drawing.Point(288, 16)
        Me.lb_valor_aceleracion_sis.Name = "lb_valor_aceleracion_sis"
        Me.lb_valor_aceleracion_sis.TabIndex = 9
        Me.lb_valor_aceleracion_sis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_aceleracion_sismica
        '
        Me.Lbl_aceleracion_sismica.BackColor = System.Drawing.Color.White
        Me.Lbl_aceleracion_sismica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_aceleracion_sismica.Location = New System.Drawing.Point(16, 16)
        Me.Lbl_aceleracion_sismica.Name = "Lbl_aceleracion_sismica"
        Me.Lbl_aceleracion_sismica.Size = New System.Drawing.Size(112, 24)
        Me.Lbl_aceleracion_sismica.TabIndex = 5
        Me.Lbl_aceleracion_sismica.Text = "ab/g"
        Me.Lbl_aceleracion_sismica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L
        '
        Me.L.BackColor = System.Drawing.Color.White
        Me.L.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.L.ForeColor = System.Drawing.Color.Black
        Me.L.Location = New System.Drawing.Point(16, 56)
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(168, 16)
        Me.L.TabIndex = 5
        Me.L.Text = "Situación topográfica:"
        Me.L.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel_excavacion_sotano)
        Me.Panel2.Controls.Add(Me.Panel_presion_admisible)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Panel_cimentacion_adoptada)
        Me.Panel2.Controls.Add(Me.Panel_empresa)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(816, 532)
        Me.Panel2.TabIndex = 41
        '
        'Panel_excavacion_sotano
        '
        Me.Panel_excavacion_sotano.AutoScroll = True
        Me.Panel_excavacion_sotano.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_excavacion_sotano.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_excavacion_sotano.Location = New System.Drawing.Point(16, 280)
        Me.Panel_excavacion_sotano.Name = "Panel_excavacion_sotano"
        Me.Panel_excavacion_sotano.Size = New System.Drawing.Size(400, 144)
        Me.Panel_excavacion_sotano.TabIndex = 45
        '
        'Panel_presion_admisible
        '
        Me.Panel_presion_admisible.AutoScroll = True
        Me.Panel_presion_admisible.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_presion_admisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_presion_admisible.Location = New System.Drawing.Point(16, 200)
        Me.Panel_presion_admisible.Name = "Panel_presion_admisible"
        Me.Panel_presion_admisible.Size = New System.Drawing.Size(400, 56)
        Me.Panel_presion_admisible.TabIndex = 44
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(240, 16)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "Cimentación adoptada"
        '
        'Panel_cimentacion_adoptada
        '
        Me.Panel_cimentacion_adoptada.AutoScroll = True
        Me.Panel_cimentacion_adoptada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_cimentacion_adoptada.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cimentacion_adoptada.Location = New System.Drawing.Point(384, 160)
        Me.Panel_cimentacion_adoptada.Name = "Panel_cimentacion_adoptada"
        Me.Panel_cimentacion_adoptada.Size = New System.Drawing.Size(400, 96)
        Me.Panel_cimentacion_adoptada.TabIndex = 41
        Me.Panel_cimentacion_adoptada.Visible = False
        '
        'Panel_empresa
        '
        Me.Panel_empresa.AutoScroll = True
        Me.Panel_empresa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_empresa.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_empresa.Location = New System.Drawing.Point(16, 80)
        Me.Panel_empresa.Name = "Panel_empresa"
        Me.Panel_empresa.Size = New System.Drawing.Size(400, 56)
        Me.Panel_empresa.TabIndex = 37
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(400, 24)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Datos sobre el terreno"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Panel_nivel_freatico)
        Me.Panel3.Controls.Add(Me.Panel_ciment_complementaria)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Panel_cimentacion)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.Location = New System.Drawing.Point(8, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(816, 532)
        Me.Panel3.TabIndex = 42
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 296)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(240, 16)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "Posición del nivel freático"
        '
        'Panel_nivel_freatico
        '
        Me.Panel_nivel_freatico.AutoScroll = True
        Me.Panel_nivel_freatico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_nivel_freatico.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_nivel_freatico.Location = New System.Drawing.Point(16, 320)
        Me.Panel_nivel_freatico.Name = "Panel_nivel_freatico"
        Me.Panel_nivel_freatico.Size = New System.Drawing.Size(400, 104)
        Me.Panel_nivel_freatico.TabIndex = 45
        '
        'Panel_ciment_complementaria
        '
        Me.Panel_ciment_complementaria.AutoScroll = True
        Me.Panel_ciment_complementaria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_ciment_complementaria.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_ciment_complementaria.Location = New System.Drawing.Point(16, 176)
        Me.Panel_ciment_complementaria.Name = "Panel_ciment_complementaria"
        Me.Panel_ciment_complementaria.Size = New System.Drawing.Size(400, 104)
        Me.Panel_ciment_complementaria.TabIndex = 44
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(240, 16)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Cimentación se organiza mediante:"
        '
        'Panel_cimentacion
        '
        Me.Panel_cimentacion.AutoScroll = True
        Me.Panel_cimentacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_cimentacion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cimentacion.Location = New System.Drawing.Point(16, 64)
        Me.Panel_cimentacion.Name = "Panel_cimentacion"
        Me.Panel_cimentacion.Size = New System.Drawing.Size(400, 96)
        Me.Panel_cimentacion.TabIndex = 41
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(400, 24)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Sistema de cimentación elegido"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Panel_estruct_resist_comp_tip)
        Me.Panel5.Controls.Add(Me.Label27)
        Me.Panel5.Controls.Add(Me.Panel_estruct_resist_comp)
        Me.Panel5.Controls.Add(Me.Panel_estruct_resist)
        Me.Panel5.Controls.Add(Me.Panel_losas_necesarias)
        Me.Panel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel5.Location = New System.Drawing.Point(8, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(816, 532)
        Me.Panel5.TabIndex = 44
        '
        'Panel_estruct_resist_comp_tip
        '
        Me.Panel_estruct_resist_comp_tip.Alto_fijo = 152
        Me.Panel_estruct_resist_comp_tip.Ancho_fijo = 376
        Me.Panel_estruct_resist_comp_tip.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel_estruct_resist_comp_tip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_estruct_resist_comp_tip.Controls.Add(Me.estructura_resistente_comp7)
        Me.Panel_estruct_resist_comp_tip.Controls.Add(Me.estructura_resistente_comp6)
        Me.Panel_estruct_resist_comp_tip.Controls.Add(Me.estructura_resistente_comp5)
        Me.Panel_estruct_resist_comp_tip.Controls.Add(Me.estructura_resistente_comp4)
        Me.Panel_estruct_resist_comp_tip.Controls.Add(Me.estructura_resistente_comp3)
        Me.Panel_estruct_resist_comp_tip.Controls.Add(Me.estructura_resistente_comp2)
        Me.Panel_estruct_resist_comp_tip.Controls.Add(Me.estructura_resistente_comp1)
        Me.Panel_estruct_resist_comp_tip.DATO10 = Nothing
        Me.Panel_estruct_resist_comp_tip.DATO11 = Nothing
        Me.Panel_estruct_resist_comp_tip.DATO11a = Nothing
        Me.Panel_estruct_resist_comp_tip.DATO12 = Nothing
        Me.Panel_estruct_resist_comp_tip.DATO3 = Nothing
        Me.Panel_estruct_resist_comp_tip.DATO8 = Nothing
        Me.Panel_estruct_resist_comp_tip.DATO9 = Nothing
        Me.Panel_estruct_resist_comp_tip.Location = New System.Drawing.Point(424, 208)
        Me.Panel_estruct_resist_comp_tip.Name = "Panel_estruct_resist_comp_tip"
        Me.Panel_estruct_resist_comp_tip.Size = New System.Drawing.Size(376, 152)
        Me.Panel_estruct_resist_comp_tip.TabIndex = 45
        '
        'estructura_resistente_comp7
        '
        Me.estructura_resistente_comp7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.estructura_resistente_comp7.ButtonColor = System.Drawing.SystemColors.Control
        Me.estructura_resistente_comp7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.estructura_resistente_comp7.Location = New System.Drawing.Point(12, 128)
        Me.estructura_resistente_comp7.Name = "estructura_resistente_comp7"
        Me.estructura_resistente_comp7.Size = New System.Drawing.Size(356, 17)
        Me.estructura_resistente_comp7.TabIndex = 13
        Me.estructura_resistente_comp7.Tag = "7"
        Me.estructura_resistente_comp7.Text = "Estructura de madera sobre muros de fabrica"
        '
        'estructura_resistente_comp6
        '
        Me.estructura_resistente_comp6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.estructura_resistente_comp6.ButtonColor = System.Drawing.SystemColors.Control
        Me.estructura_resistente_comp6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.estructura_resistente_comp6.Location = New System.Drawing.Point(12, 108)
        Me.estructura_resistente_comp6.Name = "estructura_resistente_comp6"
        Me.estructura_resistente_comp6.Size = New System.Drawing.Size(356, 17)
        Me.estructura_resistente_comp6.TabIndex = 12
        Me.estructura_resistente_comp6.Tag = "6"
        Me.estructura_resistente_comp6.Text = "Estructura de madera"
        '
        'estructura_resistente_comp5
        '
        Me.estructura_resistente_comp5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.estructura_resistente_comp5.ButtonColor = System.Drawing.SystemColors.Control
        Me.estructura_resistente_comp5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.estructura_resistente_comp5.Location = New System.Drawing.Point(12, 88)
        Me.estructura_resistente_comp5.Name = "estructura_resistente_comp5"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
