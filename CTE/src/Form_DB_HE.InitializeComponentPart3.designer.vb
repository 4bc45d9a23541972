Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox
        Me.tb_ficha2_alta4 = New controles.Textbox_num
        Me.lb_ficha2_max_alta8 = New System.Windows.Forms.Label
        Me.Label483 = New System.Windows.Forms.Label
        Me.ck_ficha2_alta4 = New System.Windows.Forms.CheckBox
        Me.Groupb21 = New controles.Groupb
        Me.PictureBox49 = New System.Windows.Forms.PictureBox
        Me.tb_ficha2_alta5 = New controles.Textbox_num
        Me.lb_ficha2_max_alta9 = New System.Windows.Forms.Label
        Me.Label482 = New System.Windows.Forms.Label
        Me.Label490 = New System.Windows.Forms.Label
        Me.Label491 = New System.Windows.Forms.Label
        Me.Label492 = New System.Windows.Forms.Label
        Me.Label493 = New System.Windows.Forms.Label
        Me.Label452 = New System.Windows.Forms.Label
        Me.Label453 = New System.Windows.Forms.Label
        Me.pnl_HE_Seccion1_18 = New System.Windows.Forms.Panel
        Me.Label336 = New System.Windows.Forms.Label
        Me.Groupb210 = New controles.Groupb
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga5 = New controles.control_DB_HE_ficha_peches_tipos_envolvente_5elem
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label58 = New System.Windows.Forms.Label
        Me.ccf_PorcentaxeOcos_alta_SO = New controles.control_combo_flat
        Me.ctr_advertencia_alta_ocosSO = New controles.control_advertencia
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.Panel43 = New System.Windows.Forms.Panel
        Me.Label335 = New System.Windows.Forms.Label
        Me.Label340 = New System.Windows.Forms.Label
        Me.Label348 = New System.Windows.Forms.Label
        Me.Label349 = New System.Windows.Forms.Label
        Me.Label407 = New System.Windows.Forms.Label
        Me.lb_Umedia_OcosSO_alta_carga = New System.Windows.Forms.Label
        Me.lb_Ulimite_OcosSO_alta_carga = New System.Windows.Forms.Label
        Me.TPanel_Caracteristicas6_AltaCarga = New controles.TransPanel(Me.components)
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.tbSumFactorSolarHuecosSO_alta = New controles.Textbox_num
        Me.tbFactorSolarHuecosSO_alta = New controles.Textbox_num
        Me.Label341 = New System.Windows.Forms.Label
        Me.Label342 = New System.Windows.Forms.Label
        Me.lb_nome_peche_6_alta = New System.Windows.Forms.Label
        Me.link_nome_peche_6_alta = New System.Windows.Forms.LinkLabel
        Me.tbSumTransmitanciasHuecosSO_alta = New controles.Textbox_num
        Me.tbTransmitanciaHuecosSO_alta = New controles.Textbox_num
        Me.Label344 = New System.Windows.Forms.Label
        Me.Label345 = New System.Windows.Forms.Label
        Me.Label346 = New System.Windows.Forms.Label
        Me.Label347 = New System.Windows.Forms.Label
        Me.tbAreaHuecosSO_alta = New controles.Textbox_num
        Me.Label357 = New System.Windows.Forms.Label
        Me.Label358 = New System.Windows.Forms.Label
        Me.Label359 = New System.Windows.Forms.Label
        Me.Label361 = New System.Windows.Forms.Label
        Me.pnl_HE_Seccion1_13 = New System.Windows.Forms.Panel
        Me.Label241 = New System.Windows.Forms.Label
        Me.Groupb241 = New controles.Groupb
        Me.ctr_advertencia_alta_murosS = New controles.control_advertencia
        Me.lb_Umedia_murosS_alta_carga = New System.Windows.Forms.Label
        Me.Panel53 = New System.Windows.Forms.Panel
        Me.Label447 = New System.Windows.Forms.Label
        Me.Label448 = New System.Windows.Forms.Label
        Me.Label451 = New System.Windows.Forms.Label
        Me.Label463 = New System.Windows.Forms.Label
        Me.lb_Ulimite_murosS_alta_carga = New System.Windows.Forms.Label
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4 = New controles.control_DB_HE_ficha_peches_tipos_envolvente
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label240 = New System.Windows.Forms.Label
        Me.Groupb240 = New controles.Groupb
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.ctr_advertencia_alta_murosO = New controles.control_advertencia
        Me.lb_Umedia_murosO_alta_carga = New System.Windows.Forms.Label
        Me.lb_Ulimite_murosO_alta_carga = New System.Windows.Forms.Label
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3 = New controles.control_DB_HE_ficha_peches_tipos_envolvente
        Me.Panel52 = New System.Windows.Forms.Panel
        Me.Label429 = New System.Windows.Forms.Label
        Me.Label444 = New System.Windows.Forms.Label
        Me.Label445 = New System.Windows.Forms.Label
        Me.Label446 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Groupb239 = New controles.Groupb
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2 = New controles.control_DB_HE_ficha_peches_tipos_envolvente
        Me.ctr_advertencia_alta_murosE = New controles.control_advertencia
        Me.lb_Umedia_murosE_alta_carga = New System.Windows.Forms.Label
        Me.Panel51 = New System.Windows.Forms.Panel
        Me.Label425 = New System.Windows.Forms.Label
        Me.Label426 = New System.Windows.Forms.Label
        Me.Label427 = New System.Windows.Forms.Label
        Me.Label428 = New System.Windows.Forms.Label
        Me.lb_Ulimite_murosE_alta_carga = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.Groupb238 = New controles.Groupb
        Me.Panel50 = New System.Windows.Forms.Panel
        Me.Label421 = New System.Windows.Forms.Label
        Me.Label422 = New System.Windows.Forms.Label
        Me.Label423 = New System.Windows.Forms.Label
        Me.Label424 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1 = New controles.control_DB_HE_ficha_peches_tipos_envolvente
        Me.lb_Ulimite_murosN_alta_carga = New System.Windows.Forms.Label
        Me.lb_Umedia_murosN_alta_carga = New System.Windows.Forms.Label
        Me.ctr_advertencia_alta_murosN = New controles.control_advertencia
        Me.TPanel_Caracteristicas1_AltaCarga = New controles.TransPanel(Me.components)
        Me.lb_nome_peche_1_alta = New System.Windows.Forms.Label
        Me.link_nome_peche_1_alta = New System.Windows.Forms.LinkLabel
        Me.tbSumTransmitancias1_alta = New controles.Textbox_num
        Me.tbTransmitancia1_alta = New controles.Textbox_num
        Me.tbArea1_alta = New controles.Textbox_num
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.pnl_HE_Seccion1_12 = New System.Windows.Forms.Panel
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label437 = New System.Windows.Forms.Label
        Me.Label438 = New System.Windows.Forms.Label
        Me.Label439 = New System.Windows.Forms.Label
        Me.Label440 = New System.Windows.Forms.Label
        Me.Label441 = New System.Windows.Forms.Label
        Me.Label442 = New System.Windows.Forms.Label
        Me.Label443 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.TransPanel6 = New controles.TransPanel(Me.components)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1 = New controles.control_DB_HE_ficha_condensaciones_paramentos
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2 = New controles.control_DB_HE_ficha_condensaciones_paramentos
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3 = New controles.control_DB_HE_ficha_condensaciones_paramentos
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4 = New controles.control_DB_HE_ficha_condensaciones_paramentos
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5 = New controles.control_DB_HE_ficha_condensaciones_paramentos
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6 = New controles.control_DB_HE_ficha_condensaciones_paramentos
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7 = New controles.control_DB_HE_ficha_condensaciones_paramentos
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8 = New controles.control_DB_HE_ficha_condensaciones_paramentos
        Me.pnl_HE_Seccion1_11 = New System.Windows.Forms.Panel
        Me.ctr_advertencia_max_baja9 = New controles.control_advertencia
        Me.ctr_advertencia_max_baja1 = New controles.control_advertencia
        Me.ctr_advertencia_max_baja2 = New controles.control_advertencia
        Me.ctr_advertencia_max_baja3 = New controles.control_advertencia
        Me.ctr_advertencia_max_baja4 = New controles.control_advertencia
        Me.ctr_advertencia_max_baja5 = New controles.control_advertencia
        Me.ctr_advertencia_max_baja6 = New controles.control_advertencia
        Me.ctr_advertencia_max_baja7 = New controles.control_advertencia
        Me.ctr_advertencia_max_baja8 = New controles.control_advertencia
        Me.TransPanel5 = New controles.TransPanel(Me.components)
        Me.Groupb4 = New controles.Groupb
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.lb_ficha2_max_baixa1 = New System.Windows.Forms.Label
        Me.lb_ficha2_proy_baixa1 = New System.Windows.Forms.Label
        Me.Groupb5 = New controles.Groupb
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.tb_ficha2_baixa1 = New controles.Textbox_num
        Me.Label121 = New System.Windows.Forms.Label
        Me.lb_ficha2_max_baixa2 = New System.Windows.Forms.Label
        Me.ck_ficha2_baixa1 = New System.Windows.Forms.CheckBox
        Me.Groupb6 = New controles.Groupb
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.link_calcular_particiones_interiores = New System.Windows.Forms.LinkLabel
        Me.ck_ficha2_baixa2 = New System.Windows.Forms.CheckBox
        Me.tb_ficha2_baixa2 = New controles.Textbox_num
        Me.Label122 = New System.Windows.Forms.Label
        Me.lb_ficha2_max_baixa3 = New System.Windows.Forms.Label
        Me.Groupb7 = New controles.Groupb
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.lb_ficha2_max_baixa4 = New System.Windows.Forms.Label
        Me.lb_ficha2_proy_baixa4 = New System.Windows.Forms.Label
        Me.Groupb8 = New controles.Groupb
        Me.PictureBox41 = New System.Windows.Forms.PictureBox
        Me.lb_ficha2_max_baixa5 = New System.Windows.Forms.Label
        Me.lb_ficha2_proy_baixa5 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Groupb9 = New controles.Groupb
        Me.PictureBox51 = New System.Windows.Forms.PictureBox
        Me.ck_ficha2_baixa6 = New System.Windows.Forms.CheckBox
        Me.tb_ficha2_baixa6 = New controles.Textbox_num
        Me.Label124 = New System.Windows.Forms.Label
        Me.lb_ficha2_max_baixa6 = New System.Windows.Forms.Label
        Me.Groupb10 = New controles.Groupb
        Me.PictureBox52 = New System.Windows.Forms.PictureBox
        Me.tb_ficha2_baixa3 = New controles.Textbox_num
        Me.Label125 = New System.Windows.Forms.Label
        Me.ck_ficha2_baixa3 = New System.Windows.Forms.CheckBox
        Me.lb_ficha2_max_baixa7 = New System.Windows.Forms.Label
        Me.Groupb11 = New controles.Groupb
        Me.PictureBox53 = New System.Windows.Forms.PictureBox
        Me.tb_ficha2_baixa4 = New controles.Textbox_num
        Me.ck_ficha2_baixa4 = New System.Windows.Forms.CheckBox
        Me.lb_ficha2_max_baixa8 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Groupb12 = New controles.Groupb
        Me.PictureBox54 = New System.Windows.Forms.PictureBox
        Me.tb_ficha2_baixa5 = New controles.Textbox_num
        Me.lb_ficha2_max_baixa9 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.pnl_HE_Seccion1_9 = New System.Windows.Forms.Panel
        Me.Label354 = New System.Windows.Forms.Label
        Me.Groupb243 = New controles.Groupb
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4 = New controles.control_DB_HE_ficha_peches_tipos_envolvente_5elem
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.lb_Umedia_OcosSE_baja_carga = New System.Windows.Forms.Label
        Me.Panel37 = New System.Windows.Forms.Panel
        Me.Label245 = New System.Windows.Forms.Label
        Me.Label256 = New System.Windows.Forms.Label
        Me.Label258 = New System.Windows.Forms.Label
        Me.Label259 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.ccf_PorcentaxeOcos_baixa_SE = New controles.control_combo_flat
        Me.Label65 = New System.Windows.Forms.Label
        Me.ctr_advertencia_baja_huecosSE = New controles.control_advertencia
        Me.lb_Ulimite_OcosSE_baja_carga = New System.Windows.Forms.Label
        Me.Label376 = New System.Windows.Forms.Label
        Me.Groupb242 = New controles.Groupb
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label235 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.ctr_advertencia_baja_huecosS = New controles.control_advertencia
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3 = New controles.control_DB_HE_ficha_peches_tipos_envolvente_5elem
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.lb_Ulimite_OcosS_baja_carga = New System.Windows.Forms.Label
        Me.lb_Umedia_OcosS_baja_carga = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.ccf_PorcentaxeOcos_baixa_S = New controles.control_combo_flat
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label408 = New System.Windows.Forms.Label
        Me.TPanel_Caracteristicas5 = New controles.TransPanel(Me.components)
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.tbSumFactorSolarHuecosS = New controles.Textbox_num
        Me.tbFactorSolarHuecosS = New controles.Textbox_num
        Me.Label355 = New System.Windows.Forms.Label
        Me.Label356 = New System.Windows.Forms.Label
        Me.lb_nome_peche_5_baja = New System.Windows.Forms.Label
        Me.link_nome_peche_5_baja = New System.Windows.Forms.LinkLabel
        Me.tbSumTransmitanciaHuecosS = New controles.Textbox_num
        Me.tbTransmitanciaHuecosS = New controles.Textbox_num
        Me.Label364 = New System.Windows.Forms.Label
        Me.Label365 = New System.Windows.Forms.Label
        Me.Label366 = New System.Windows.Forms.Label
        Me.Label367 = New System.Windows.Forms.Label
        Me.tbAreaHuecosS = New controles.Textbox_num
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label368 = New System.Windows.Forms.Label
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label369 = New System.Windows.Forms.Label
        Me.Label370 = New System.Windows.Forms.Label
        Me.Label371 = New System.Windows.Forms.Label
        Me.Label372 = New System.Windows.Forms.Label
        Me.Textbox_num13 = New controles.Textbox_num
        Me.Label377 = New System.Windows.Forms.Label
        Me.Label378 = New System.Windows.Forms.Label
        Me.Label379 = New System.Windows.Forms.Label
        Me.Label381 = New System.Windows.Forms.Label
        Me.pnl_HE_Seccion1_4 = New System.Windows.Forms.Panel
        Me.pnl_procedimiento_comprobacion = New controles.TransPanel(Me.components)
        Me.Control_informacion_HE1_9 = New controles.Control_informacion
        Me.Tpnl_condiciones_aplicabilidad_simplificada = New controles.TransPanel(Me.components)
        Me.Control_informacion_HE1_10 = New controles.Control_informacion
        Me.Label7 = New System.Windows.Forms.Label
        Me.radio_comprobacion_simplificada_si = New controles.control_radio_flat
        Me.radio_comprobacion_simplificada_no = New controles.control_radio_flat
        Me.radio_comprobacion_simplificada = New controles.control_radio_flat
        Me.radio_comprobacion_general = New controles.control_radio_flat
        Me.Control_informacion_HE1_8 = New controles.Control_informacion
        Me.Label5 = New System.Windows.Forms.Label
        Me.lb_procedimiento_comprobacion = New System.Windows.Forms.Label
        Me.pnl_HE_Seccion1_3 = New System.Windows.Forms.Panel
        Me.lb_valor_permeabilidad_aire = New System.Windows.Forms.Label
        Me.Control_informacion_HE1_7 = New controles.Control_informacion
        Me.Control_informacion_HE1_6 = New controles.Control_informacion
        Me.Label4 = New System.Windows.Forms.Label
        Me.TransPanel3 = New controles.TransPanel(Me.components)
        Me.Groupb249 = New controles.Groupb
        Me.radio_permeabilidad_aire_no = New controles.control_radio_flat
        Me.radio_permeabilidad_aire_si = New controles.control_radio_flat
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TransPanel4 = New controles.TransPanel(Me.components)
        Me.Groupb248 = New controles.Groupb
        Me.radio_condensaciones_intersticiales_si = New controles.control_radio_flat
        Me.radio_condensaciones_intersticiales_no = New controles.control_radio_flat
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TransPanel2 = New controles.TransPanel(Me.components)
        Me.Groupb247 = New controles.Groupb
        Me.radio_condensaciones_superficiales_no = New controles.control_radio_flat
        Me.radio_condensaciones_superficiales_si = New controles.control_radio_flat
        Me.lb_titulo_HE1_3 = New System.Windows.Forms.Label
        Me.lb_condensaciones = New System.Windows.Forms.Label
        Me.pnl_HE_Seccion1_2 = New System.Windows.Forms.Panel
        Me.Control_informacion_HE1_4 = New controles.Control_informacion
        Me.Control_informacion_HE1_5 = New controles.Control_informacion
        Me.TPanel_clasificacion_exceso_humedad_interior = New controles.TransPanel(Me.components)
        Me.Groupb219 = New controles.Groupb
        Me.ck_espacio_higrometria3 = New System.Windows.Forms.CheckBox
        Me.ck_espacio_higrometria4 = New System.Windows.Forms.CheckBox
        Me.ck_espacio_higrometria5 = New System.Windows.Forms.CheckBox
        Me.lb_clasificacion_exceso_humedad_interior = New System.Windows.Forms.Label
        Me.TPanel_clasificacion_cantidad_calor_disipado = New controles.TransPanel(Me.components)
        Me.Groupb220 = New controles.Groupb
        Me.ck_espacio_no_habitable = New System.Windows.Forms.CheckBox
        Me.ck_espacio_habitable_alta_carga = New System.Windows.Forms.CheckBox
        Me.ck_espacio_habitable_baja_carga = New System.Windows.Forms.CheckBox
        Me.lb_clasificacion_cantidad_calor_disipado = New System.Windows.Forms.Label
        Me.lb_titulo_HE1_2 = New System.Windows.Forms.Label
        Me.pnl_HE_Seccion1_6 = New System.Windows.Forms.Panel
        Me.Label45 = New System.Windows.Forms.Label
        Me.Groupb246 = New controles.Groupb
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.ctr_advertencia_baja_murosCTer = New controles.control_advertencia
        Me.lb_Umedia_murosCTer_baja_carga = New System.Windows.Forms.Label
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7 = New controles.control_DB_HE_ficha_peches_tipos_envolvente
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.lb_Ulimite_murosCTer_baja_carga = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Groupb244 = New controles.Groupb
        Me.lb_Ulimite_murosSE_baja_carga = New System.Windows.Forms.Label
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.lb_Umedia_murosSE_baja_carga = New System.Windows.Forms.Label
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.ctr_advertencia_baja_murosSE = New controles.control_advertencia
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5 = New controles.control_DB_HE_ficha_peches_tipos_envolvente
        Me.TPanel_Caracteristicas2 = New controles.TransPanel(Me.components)
        Me.lb_nome_peche_2_baja = New System.Windows.Forms.Label
        Me.link_nome_peche_2_baja = New System.Windows.Forms.LinkLabel
        Me.tbSumTransmitancias2 = New controles.Textbox_num
        Me.tbTransmitancia2 = New controles.Textbox_num
        Me.tbArea2 = New controles.Textbox_num
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Groupb245 = New controles.Groupb
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6 = New controles.control_DB_HE_ficha_peches_tipos_envolvente
        Me.lb_Umedia_murosSO_baja_carga = New System.Windows.Forms.Label
        Me.ctr_advertencia_baja_murosSO = New controles.control_advertencia
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.lb_Ulimite_murosSO_baja_carga = New System.Windows.Forms.Label
        Me.pnl_HE_Seccion1_17 = New System.Windows.Forms.Panel
        Me.Label311 = New System.Windows.Forms.Label
        Me.Groupb228 = New controles.Groupb
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.Panel42 = New System.Windows.Forms.Panel
        Me.Label322 = New System.Windows.Forms.Label
        Me.Label323 = New System.Windows.Forms.Label
        Me.Label324 = New System.Windows.Forms.Label
        Me.Label326 = New System.Windows.Forms.Label
        Me.lb_Umedia_OcosSE_alta_carga = New System.Windows.Forms.Label
        Me.ctr_advertencia_alta_ocosSE = New controles.control_advertencia
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4 = New controles.control_DB_HE_ficha_peches_tipos_envolvente_5elem
        Me.lb_Ulimite_OcosSE_alta_carga = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label56 = New System.Windows.Forms.Label
        Me.ccf_PorcentaxeOcos_alta_SE = New controles.control_combo_flat
        Me.Label327 = New System.Windows.Forms.Label
        Me.Groupb227 = New controles.Groupb
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label54 = New System.Windows.Forms.Label
        Me.ccf_PorcentaxeOcos_alta_S = New controles.control_combo_flat
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.Panel41 = New System.Windows.Forms.Panel
        Me.Label310 = New System.Windows.Forms.Label
        Me.Label319 = New System.Windows.Forms.Label
        Me.Label320 = New System.Windows.Forms.Label
        Me.Label321 = New System.Windows.Forms.Label
        Me.lb_Ulimite_OcosS_alta_carga = New System.Windows.Forms.Label
        Me.lb_Umedia_OcosS_alta_carga = New System.Windows.Forms.Label
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3 = New controles.control_DB_HE_ficha_peches_tipos_envolvente_5elem
        Me.ctr_advertencia_alta_ocosS = New controles.control_advertencia
        Me.Label409 = New System.Windows.Forms.Label
        Me.TPanel_Caracteristicas5_AltaCarga = New controles.TransPanel(Me.components)
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.tbSumFactorSolarHuecosS_alta = New controles.Textbox_num
        Me.tbFactorSolarHuecosS_alta = New controles.Textbox_num
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.lb_nome_peche_5_alta = New System.Windows.Forms.Label
        Me.link_nome_peche_5_alta = New System.Windows.Forms.LinkLabel
        Me.tbSumTransmitanciaHuecosS_alta = New controles.Textbox_num
        Me.tbTransmitanciaHuecosS_alta = New controles.Textbox_num
        Me.Label315 = New System.Windows.Forms.Label
        Me.Label316 = New System.Windows.Forms.Label
        Me.Label317 = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.tbAreaHuecosS_alta = New controles.Textbox_num
        Me.Label328 = New System.Windows.Forms.Label
        Me.Label330 = New System.Windows.Forms.Label
        Me.Label331 = New System.Windows.Forms.Label
        Me.Label333 = New System.Windows.Forms.Label
        Me.pnl_HE_Seccion1_10 = New System.Windows.Forms.Panel
        Me.Label386 = New System.Windows.Forms.Label
        Me.Groupb218 = New controles.Groupb
        Me.lb_Ulimite_OcosSO_baja_carga = New System.Windows.Forms.Label
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Label35 = New System.Windows.Forms.Label
        Me.ccf_PorcentaxeOcos_baixa_SO = New controles.control_combo_flat
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5 = New controles.control_DB_HE_ficha_peches_tipos_envolvente_5elem
        Me.ctr_advertencia_baja_huecosSO = New controles.control_advertencia
        Me.PictureBox40 = New System.Windows.Forms.PictureBox
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label272 = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label275 = New System.Windows.Forms.Label
        Me.lb_Umedia_OcosSO_baja_carga = New System.Windows.Forms.Label
        Me.Label406 = New System.Windows.Forms.Label
        Me.TPanel_Caracteristicas6 = New controles.TransPanel(Me.components)
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.tbSumFactorSolarHuecosSO = New controles.Textbox_num
        Me.tbFactorSolarHuecosSO = New controles.Textbox_num
        Me.Label387 = New System.Windows.Forms.Label
        Me.Label388 = New System.Windows.Forms.Label
        Me.lb_nome_peche_6_baja = New System.Windows.Forms.Label
        Me.link_nome_peche_6_baja = New System.Windows.Forms.LinkLabel
        Me.tbSumTransmitanciasHuecosSO = New controles.Textbox_num
        Me.tbTransmitanciaHuecosSO = New controles.Textbox_num
        Me.Label390 = New System.Windows.Forms.Label
        Me.Label391 = New System.Windows.Forms.Label
        Me.Label392 = New System.Windows.Forms.Label
        Me.Label393 = New System.Windows.Forms.Label
        Me.tbAreaHuecosSO = New controles.Textbox_num
        Me.Label399 = New System.Windows.Forms.Label
        Me.Label400 = New System.Windows.Forms.Label
        Me.Label401 = New System.Windows.Forms.Label
        Me.Label403 = New System.Windows.Forms.Label
        Me.pnl_HE_Seccion3_5_3 = New System.Windows.Forms.Panel
        Me.Label198 = New System.Windows.Forms.Label
        Me.gb_periodicidad_limpieza_zona_iluminada = New controles.Groupb
        Me.rtb_periodicidad_limpieza_zona_iluminada = New System.Windows.Forms.RichTextBox
        Me.gb_limpieza_zona_iluminada = New controles.Groupb
        Me.rtb_limpieza_zona_iluminada = New System.Windows.Forms.RichTextBox
        Me.Label201 = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_Rematar = New System.Windows.Forms.Button
        Me.btn_Visualizar = New System.Windows.Forms.Button
        Me.btn_Grabar = New System.Windows.Forms.Button
        Me.link_siguiente = New System.Windows.Forms.LinkLabel
        Me.link_anterior = New System.Windows.Forms.LinkLabel
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.pnl_HE_Titulo_seccion3 = New System.Windows.Forms.Panel
        Me.Label288 = New System.Windows.Forms.Label
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Panel54 = New System.Windows.Forms.Panel
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.pnl_HE_Titulo_seccion4 = New System.Windows.Forms.Panel
        Me.Label374 = New System.Windows.Forms.Label
        Me.Label454 = New System.Windows.Forms.Label
        Me.Label455 = New System.Windows.Forms.Label
        Me.Panel57 = New System.Windows.Forms.Panel
        Me.Label456 = New System.Windows.Forms.Label
        Me.Label457 = New System.Windows.Forms.Label
        Me.Label458 = New System.Windows.Forms.Label
        Me.Label459 = New System.Windows.Forms.Label
        Me.Label460 = New System.Windows.Forms.Label
        Me.Label461 = New System.Windows.Forms.Label
        Me.Label462 = New System.Windows.Forms.Label
        Me.pnl_HE_Titulo_seccion5 = New System.Windows.Forms.Panel
        Me.Label621 = New System.Windows.Forms.Label
        Me.Label622 = New System.Windows.Forms.Label
        Me.Label623 = New System.Windows.Forms.Label
        Me.Panel56 = New System.Windows.Forms.Panel
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label624 = New System.Windows.Forms.Label
        Me.Label625 = New System.Windows.Forms.Label
        Me.Label626 = New System.Windows.Forms.Label
        Me.Label628 = New System.Windows.Forms.Label
        Me.Label629 = New System.Windows.Forms.Label
        Me.Label630 = New System.Windows.Forms.Label
        Me.pnl_HE_Seccion3_5_4 = New System.Windows.Forms.Panel
        Me.Label204 = New System.Windows.Forms.Label
        Me.gb_mantenimiento_sistemas_regulacion = New controles.Groupb
        Me.rtb_mantenimiento_sistemas_regulacion = New System.Windows.Forms.RichTextBox
        Me.Label216 = New System.Windows.Forms.Label
        Me.pnl_HE_Seccion3_5_2 = New System.Windows.Forms.Panel
        Me.Label159 = New System.Windows.Forms.Label
        Me.gb_periodicidad_metodologia_limpieza_luminarias = New controles.Groupb
        Me.rtb_periodicidad_metodologia_limpieza_luminarias = New System.Windows.Forms.RichTextBox
        Me.gb_metodologia_limpieza_luminarias = New controles.Groupb
        Me.rtb_metodologia_limpieza_luminarias = New System.Windows.Forms.RichTextBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.pnl_HE_Titulo_seccion2 = New System.Windows.Forms.Panel
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Panel61 = New System.Windows.Forms.Panel
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label262 = New System.Windows.Forms.Label
        Me.Label263 = New System.Windows.Forms.Label
        Me.Label_titulo2_he2 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label_titulo2_titulo_HE = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.pnl_HE_Seccion2_1 = New System.Windows.Forms.Panel
        Me.Label232 = New System.Windows.Forms.Label
        Me.RichTextBox_seccion2 = New System.Windows.Forms.RichTextBox
        Me.Label163 = New System.Windows.Forms.Label
        Me.ToolTip_peches = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnl_HE_Seccion1_titulo_alta_carga.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.pnl_HE_Seccion1_titulo_baja_carga.SuspendLayout()
        Me.Panel60.SuspendLayout()
        Me.pnl_HE_Titulo_seccion1.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.pnl_HE_Seccion1_16.SuspendLayout()
        Me.Groupb231.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Groupb230.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Groupb229.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TPanel_Caracteristicas4_AltaCarga.SuspendLayout()
        Me.Panel_car_OcosE_alta.SuspendLayout()
        Me.Panel_car_OcosN_alta.SuspendLayout()
        Me.pnl_HE_Seccion1_15.SuspendLayout()
        Me.Groupb234.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Groupb233.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Groupb232.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.TPanel_Caracteristicas3_AltaCarga.SuspendLayout()
        Me.Panel_car_suelos_altaCarga.SuspendLayout()
        Me.Panel_car_lucernarios_altaCarga.SuspendLayout()
        Me.pnl_HE_Seccion1_14.SuspendLayout()
        Me.Groupb237.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Groupb236.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Groupb235.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.TPanel_Caracteristicas2_AltaCarga.SuspendLayout()
        Me.pnl_HE_Seccion1_8.SuspendLayout()
        Me.Groupb217.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Groupb216.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Groupb215.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.TPanel_Caracteristicas4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnl_HE_Seccion1_7.SuspendLayout()
        Me.Groupb226.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Groupb225.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Groupb224.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.TPanel_Caracteristicas3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnl_HE_Seccion1_5.SuspendLayout()
        Me.Groupb214.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Groupb212.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.TPanel_Caracteristicas1.SuspendLayout()
        Me.Groupb211.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Groupb213.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.pnl_HE_Seccion4_46.SuspendLayout()
        Me.Groupb143.SuspendLayout()
        Me.Groupb120.SuspendLayout()
        Me.pnl_HE_Seccion4_45.SuspendLayout()
        Me.Groupb142.SuspendLayout()
        Me.Groupb141.SuspendLayout()
        Me.Groupb122.SuspendLayout()
        Me.TransPanel134.SuspendLayout()
        Me.Groupb123.SuspendLayout()
        Me.pnl_HE_Seccion4_44.SuspendLayout()
        Me.Groupb140.SuspendLayout()
        Me.Groupb124.SuspendLayout()
        Me.Groupb139.SuspendLayout()
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.SuspendLayout()
        Me.Groupb138.SuspendLayout()
        Me.TransPanel135.SuspendLayout()
        Me.Groupb125.SuspendLayout()
        Me.pnl_HE_Seccion4_43.SuspendLayout()
        Me.TransPanel_sistema_llenado_ninguna_opcion.SuspendLayout()
        Me.Groupb136.SuspendLayout()
        Me.TransPanel_sistema_llenado_ninguna_opcion_manual.SuspendLayout()
        Me.Groupb127.SuspendLayout()
        Me.Groupb134.SuspendLayout()
        Me.Groupb126.SuspendLayout()
        Me.Groupb137.SuspendLayout()
        Me.TransPanel_sistema_llenado_alguna_opcion.SuspendLayout()
        Me.Groupb135.SuspendLayout()
        Me.pnl_HE_Seccion4_42.SuspendLayout()
        Me.Groupb128.SuspendLayout()
        Me.TransPanel_purgadores_vapor_no.SuspendLayout()
        Me.Groupb132.SuspendLayout()
        Me.TransPanel_purgadores_vapor_no_automaticos.SuspendLayout()
        Me.Gb_zona_climatica_purgador.SuspendLayout()
        Me.TransPanel_purgadores_vapor_si.SuspendLayout()
        Me.Groupb129.SuspendLayout()
        Me.pnl_HE_Seccion4_41.SuspendLayout()
        Me.Groupb100.SuspendLayout()
        Me.TransPanel126.SuspendLayout()
        Me.Groupb144.SuspendLayout()
        Me.Groupb121.SuspendLayout()
        Me.TransPanel127.SuspendLayout()
        Me.Groupb118.SuspendLayout()
        Me.Groupb117.SuspendLayout()
        Me.TransPanel132.SuspendLayout()
        Me.Groupb119.SuspendLayout()
        Me.pnl_HE_Seccion4_40.SuspendLayout()
        Me.Groupb97.SuspendLayout()
        Me.TransPanel111.SuspendLayout()
        Me.Groupb98.SuspendLayout()
        Me.pnl_HE_Seccion4_39.SuspendLayout()
        Me.Groupb99.SuspendLayout()
        Me.Groupb102.SuspendLayout()
        Me.TransPanel138.SuspendLayout()
        Me.Groupb130.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.pnl_HE_Seccion4_38.SuspendLayout()
        Me.Groupb114.SuspendLayout()
        Me.Groupb113.SuspendLayout()
        Me.Groupb112.SuspendLayout()
        Me.Groupb101.SuspendLayout()
        Me.pnl_HE_Seccion4_37.SuspendLayout()
        Me.Groupb103.SuspendLayout()
        Me.Groupb104.SuspendLayout()
        Me.Groupb106.SuspendLayout()
        Me.Groupb108.SuspendLayout()
        Me.Groupb111.SuspendLayout()
        Me.TransPanel_bombas_sistema_pequeno.SuspendLayout()
        Me.Groupb109.SuspendLayout()
        Me.TransPanel_bombas_sistema_grande.SuspendLayout()
        Me.Groupb110.SuspendLayout()
        Me.pnl_HE_Seccion4_36.SuspendLayout()
        Me.Groupb95.SuspendLayout()
        Me.TransPanel115.SuspendLayout()
        Me.Groupb105.SuspendLayout()
        Me.Groupb96.SuspendLayout()
        Me.TransPanel130.SuspendLayout()
        Me.Groupb107.SuspendLayout()
        Me.pnl_HE_Seccion4_35.SuspendLayout()
        Me.Groupb93.SuspendLayout()
        Me.Groupb94.SuspendLayout()
        Me.pnl_HE_Seccion4_34.SuspendLayout()
        Me.Groupb91.SuspendLayout()
        Me.Groupb90.SuspendLayout()
        Me.Groupb88.SuspendLayout()
        Me.TransPanel120.SuspendLayout()
        Me.Groupb92.SuspendLayout()
        Me.TransPanel116.SuspendLayout()
        Me.Groupb89.SuspendLayout()
        Me.pnl_HE_Seccion4_33.SuspendLayout()
        Me.Groupb87.SuspendLayout()
        Me.Groupb86.SuspendLayout()
        Me.Groupb84.SuspendLayout()
        Me.TransPanel117.SuspendLayout()
        Me.Groupb85.SuspendLayout()
        Me.pnl_HE_Seccion4_32.SuspendLayout()
        Me.Groupb82.SuspendLayout()
        Me.Groupb80.SuspendLayout()
        Me.Groupb81.SuspendLayout()
        Me.TransPanel118.SuspendLayout()
        Me.Groupb83.SuspendLayout()
        Me.pnl_HE_Seccion4_31.SuspendLayout()
        Me.Groupb79.SuspendLayout()
        Me.Groupb78.SuspendLayout()
        Me.Groupb76.SuspendLayout()
        Me.Groupb75.SuspendLayout()
        Me.TransPanel119.SuspendLayout()
        Me.Groupb77.SuspendLayout()
        Me.pnl_HE_Seccion4_30.SuspendLayout()
        Me.TransPanel_sistema_medida_paneles_superior_20.SuspendLayout()
        Me.Groupb73.SuspendLayout()
        Me.Groupb72.SuspendLayout()
        Me.TransPanel_sistema_medida_paneles_inferior_20.SuspendLayout()
        Me.Groupb74.SuspendLayout()
        Me.pnl_HE_Seccion4_29.SuspendLayout()
        Me.Groupb69.SuspendLayout()
        Me.Groupb68.SuspendLayout()
        Me.Groupb67.SuspendLayout()
        Me.TransPanel121.SuspendLayout()
        Me.Groupb70.SuspendLayout()
        Me.TransPanel122.SuspendLayout()
        Me.Groupb71.SuspendLayout()
        Me.pnl_HE_Seccion4_28.SuspendLayout()
        Me.Groupb65.SuspendLayout()
        Me.TransPanel_he4_tipo_control.SuspendLayout()
        Me.Groupb66.SuspendLayout()
        Me.Groupb64.SuspendLayout()
        Me.Groupb63.SuspendLayout()
        Me.Groupb62.SuspendLayout()
        Me.pnl_HE_Seccion4_27.SuspendLayout()
        Me.TransPanel123.SuspendLayout()
        Me.Groupb58.SuspendLayout()
        Me.Groupb59.SuspendLayout()
        Me.TransPanel124.SuspendLayout()
        Me.Groupb54.SuspendLayout()
        Me.Groupb55.SuspendLayout()
        Me.Groupb56.SuspendLayout()
        Me.Gb_Piscinas_enerxia_auxiliar.SuspendLayout()
        Me.Groupb60.SuspendLayout()
        Me.TransPanel125.SuspendLayout()
        Me.pnl_HE_Seccion4_26.SuspendLayout()
        Me.Groupb44.SuspendLayout()
        Me.TransPanel114.SuspendLayout()
        Me.pnl_HE_Seccion4_25.SuspendLayout()
        Me.Groupb43.SuspendLayout()
        Me.TransPanel106.SuspendLayout()
        Me.TransPanel107.SuspendLayout()
        Me.Groupb46.SuspendLayout()
        Me.Groupb45.SuspendLayout()
        Me.TransPanel108.SuspendLayout()
        Me.TransPanel112.SuspendLayout()
        Me.Groupb42.SuspendLayout()
        Me.TransPanel109.SuspendLayout()
        Me.TransPanel110.SuspendLayout()
        Me.pnl_HE_Seccion4_24.SuspendLayout()
        Me.Groupb41.SuspendLayout()
        Me.TransPanel105.SuspendLayout()
        Me.TransPanel39.SuspendLayout()
        Me.TransPanel101.SuspendLayout()
        Me.TransPanel104.SuspendLayout()
        Me.TransPanel40.SuspendLayout()
        Me.pnl_HE_Seccion4_23.SuspendLayout()
        Me.Groupb40.SuspendLayout()
        Me.TransPanel100.SuspendLayout()
        Me.TransPanel41.SuspendLayout()
        Me.TransPanel42.SuspendLayout()
        Me.TransPanel47.SuspendLayout()
        Me.pnl_HE_Seccion4_22.SuspendLayout()
        Me.Groupb39.SuspendLayout()
        Me.TransPanel102.SuspendLayout()
        Me.TransPanel103.SuspendLayout()
        Me.Groupb38.SuspendLayout()
        Me.TransPanel48.SuspendLayout()
        Me.TransPanel98.SuspendLayout()
        Me.TransPanel99.SuspendLayout()
        Me.TransPanel45.SuspendLayout()
        Me.TransPanel46.SuspendLayout()
        Me.pnl_HE_Seccion4_21.SuspendLayout()
        Me.Groupb37.SuspendLayout()
        Me.Groupb186.SuspendLayout()
        Me.Groupb188.SuspendLayout()
        Me.Groupb189.SuspendLayout()
        Me.TransPanel97.SuspendLayout()
        Me.Groupb190.SuspendLayout()
        Me.TransPanel96.SuspendLayout()
        Me.Groupb187.SuspendLayout()
        Me.pnl_HE_Seccion4_20.SuspendLayout()
        Me.Groupb36.SuspendLayout()
        Me.Groupb194.SuspendLayout()
        Me.Groupb193.SuspendLayout()
        Me.Groupb192.SuspendLayout()
        Me.Groupb191.SuspendLayout()
        Me.TransPanel92.SuspendLayout()
        Me.Groupb195.SuspendLayout()
        Me.pnl_HE_Seccion4_19.SuspendLayout()
        Me.Groupb35.SuspendLayout()
        Me.Groupb199.SuspendLayout()
        Me.Groupb198.SuspendLayout()
        Me.Groupb197.SuspendLayout()
        Me.Groupb196.SuspendLayout()
        Me.pnl_HE_Seccion4_18.SuspendLayout()
        Me.Groupb32.SuspendLayout()
        Me.TransPanel89.SuspendLayout()
        Me.TransPanel90.SuspendLayout()
        Me.Groupb34.SuspendLayout()
        Me.Groupb33.SuspendLayout()
        Me.pnl_HE_Seccion4_17.SuspendLayout()
        Me.Groupb31.SuspendLayout()
        Me.TransPanel87.SuspendLayout()
        Me.TransPanel55.SuspendLayout()
        Me.TransPanel56.SuspendLayout()
        Me.TransPanel86.SuspendLayout()
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.SuspendLayout()
        Me.pnl_HE_Seccion4_16.SuspendLayout()
        Me.Groupb30.SuspendLayout()
        Me.Groupb204.SuspendLayout()
        Me.Groupb203.SuspendLayout()
        Me.Groupb201.SuspendLayout()
        Me.Groupb200.SuspendLayout()
        Me.TransPanel85.SuspendLayout()
        Me.Groupb202.SuspendLayout()
        Me.pnl_HE_Seccion4_15.SuspendLayout()
        Me.Groupb29.SuspendLayout()
        Me.pnl_HE_Seccion4_14.SuspendLayout()
        Me.Groupb28.SuspendLayout()
        Me.Groupb145.SuspendLayout()
        Me.Groupb146.SuspendLayout()
        Me.Groupb147.SuspendLayout()
        Me.Groupb148.SuspendLayout()
        Me.Groupb150.SuspendLayout()
        Me.TransPanel81.SuspendLayout()
        Me.Groupb149.SuspendLayout()
        Me.TransPanel82.SuspendLayout()
        Me.Groupb253.SuspendLayout()
        Me.pnl_HE_Seccion4_13.SuspendLayout()
        Me.Groupb27.SuspendLayout()
        Me.TransPanel78.SuspendLayout()
        Me.TransPanel69.SuspendLayout()
        Me.TransPanel70.SuspendLayout()
        Me.Groupb26.SuspendLayout()
        Me.TransPanel63.SuspendLayout()
        Me.TransPanel64.SuspendLayout()
        Me.pnl_HE_Seccion4_12.SuspendLayout()
        Me.Groupb25.SuspendLayout()
        Me.pnl_HE_Seccion4_11.SuspendLayout()
        Me.Groupb172.SuspendLayout()
        Me.Groupb170.SuspendLayout()
        Me.Groupb169.SuspendLayout()
        Me.TransPanel75.SuspendLayout()
        Me.Groupb171.SuspendLayout()
        Me.TransPanel76.SuspendLayout()
        Me.Groupb173.SuspendLayout()
        Me.pnl_HE_Seccion4_10.SuspendLayout()
        Me.Groupb176.SuspendLayout()
        Me.Groupb175.SuspendLayout()
        Me.Groupb174.SuspendLayout()
        Me.TransPanel73.SuspendLayout()
        Me.Groupb177.SuspendLayout()
        Me.pnl_HE_Seccion4_9.SuspendLayout()
        Me.Groupb179.SuspendLayout()
        Me.Groupb178.SuspendLayout()
        Me.TransPanel43.SuspendLayout()
        Me.Groupb180.SuspendLayout()
        Me.pnl_HE_Seccion4_8.SuspendLayout()
        Me.Groupb181.SuspendLayout()
        Me.Groupb182.SuspendLayout()
        Me.Groupb184.SuspendLayout()
        Me.TransPanel11.SuspendLayout()
        Me.Groupb252.SuspendLayout()
        Me.TransPanel19.SuspendLayout()
        Me.Groupb183.SuspendLayout()
        Me.TransPanel20.SuspendLayout()
        Me.Groupb185.SuspendLayout()
        Me.pnl_HE_Seccion4_7.SuspendLayout()
        Me.Groupb151.SuspendLayout()
        Me.Groupb152.SuspendLayout()
        Me.Groupb153.SuspendLayout()
        Me.Groupb155.SuspendLayout()
        Me.TransPanel34.SuspendLayout()
        Me.Groupb156.SuspendLayout()
        Me.TransPanel15.SuspendLayout()
        Me.Groupb154.SuspendLayout()
        Me.pnl_HE_Seccion4_6.SuspendLayout()
        Me.Groupb157.SuspendLayout()
        Me.Groupb158.SuspendLayout()
        Me.Groupb160.SuspendLayout()
        Me.TransPanel30.SuspendLayout()
        Me.Groupb159.SuspendLayout()
        Me.TransPanel14.SuspendLayout()
        Me.Groupb161.SuspendLayout()
        Me.pnl_HE_Seccion4_5.SuspendLayout()
        Me.Groupb162.SuspendLayout()
        Me.Groupb163.SuspendLayout()
        Me.Groupb165.SuspendLayout()
        Me.Groupb167.SuspendLayout()
        Me.Groupb168.SuspendLayout()
        Me.TransPanel24.SuspendLayout()
        Me.Groupb166.SuspendLayout()
        Me.TransPanel22.SuspendLayout()
        Me.Groupb164.SuspendLayout()
    End Sub

End Class
