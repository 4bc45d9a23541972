Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_LE_Certificacion_Proyecto
	Inherits formulario_resx.form_resx
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_LE_Certificacion_Proyecto))
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_Rematar = New System.Windows.Forms.Button
        Me.btn_Visualizar = New System.Windows.Forms.Button
        Me.btn_Grabar = New System.Windows.Forms.Button
        Me.Panel_Titulo_seccion_01 = New System.Windows.Forms.Panel
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Panel55 = New System.Windows.Forms.Panel
        Me.lb_Panel01_03 = New System.Windows.Forms.Label
        Me.lb_Panel01_02 = New System.Windows.Forms.Label
        Me.lb_Panel01_01 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Control_informacion_guion = New controles.Control_informacion
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel_etiqueta_simplificada = New System.Windows.Forms.Panel
        Me.lb_certificacion_etiqueta_simplificada = New System.Windows.Forms.Label
        Me.ComboBox3 = New controles.control_combo_flat
        Me.ComboBox2 = New controles.control_combo_flat
        Me.ComboBox1 = New controles.control_combo_flat
        Me.Panel1_edificio = New System.Windows.Forms.Panel
        Me.lb_Titulo_proy_edif = New System.Windows.Forms.Label
        Me.ck_edif_acs_4 = New System.Windows.Forms.CheckBox
        Me.ck_edif_cal_8 = New System.Windows.Forms.CheckBox
        Me.ck_edif_cal_9 = New System.Windows.Forms.CheckBox
        Me.Panel_combos_proyecto_edif = New System.Windows.Forms.Panel
        Me.ccf_edif_16 = New controles.control_combo_flat
        Me.ccf_edif_15 = New controles.control_combo_flat
        Me.ccf_edif_14 = New controles.control_combo_flat
        Me.ccf_edif_13 = New controles.control_combo_flat
        Me.ccf_edif_12 = New controles.control_combo_flat
        Me.ccf_edif_11 = New controles.control_combo_flat
        Me.ccf_edif_10 = New controles.control_combo_flat
        Me.ccf_edif_9 = New controles.control_combo_flat
        Me.ccf_edif_8 = New controles.control_combo_flat
        Me.ccf_edif_7 = New controles.control_combo_flat
        Me.ccf_edif_6 = New controles.control_combo_flat
        Me.ccf_edif_5 = New controles.control_combo_flat
        Me.ccf_edif_4 = New controles.control_combo_flat
        Me.ccf_edif_3 = New controles.control_combo_flat
        Me.ccf_edif_2 = New controles.control_combo_flat
        Me.ccf_edif_1 = New controles.control_combo_flat
        Me.ck_edif_acs_1 = New System.Windows.Forms.CheckBox
        Me.ck_edif_acs_2 = New System.Windows.Forms.CheckBox
        Me.ck_edif_acs_3 = New System.Windows.Forms.CheckBox
        Me.ck_edif_ref_1 = New System.Windows.Forms.CheckBox
        Me.ck_edif_ref_2 = New System.Windows.Forms.CheckBox
        Me.ck_edif_ref_3 = New System.Windows.Forms.CheckBox
        Me.ck_edif_cal_2 = New System.Windows.Forms.CheckBox
        Me.ck_edif_cal_3 = New System.Windows.Forms.CheckBox
        Me.ck_edif_cal_4 = New System.Windows.Forms.CheckBox
        Me.ck_edif_cal_5 = New System.Windows.Forms.CheckBox
        Me.ck_edif_cal_6 = New System.Windows.Forms.CheckBox
        Me.ck_edif_cal_7 = New System.Windows.Forms.CheckBox
        Me.ck_edif_cal_1 = New System.Windows.Forms.CheckBox
        Me.lb_edif_calefaccion9 = New System.Windows.Forms.Label
        Me.lb_edif_calefaccion4 = New System.Windows.Forms.Label
        Me.lb_edif_calefaccion5 = New System.Windows.Forms.Label
        Me.lb_edif_acs4 = New System.Windows.Forms.Label
        Me.lb_edif_calefaccion7 = New System.Windows.Forms.Label
        Me.lb_edif_calefaccion8 = New System.Windows.Forms.Label
        Me.lb_edif_refrigeracion2 = New System.Windows.Forms.Label
        Me.lb_edif_acs2 = New System.Windows.Forms.Label
        Me.lb_edif_acs1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lb_edif_calefaccion2 = New System.Windows.Forms.Label
        Me.lb_edif_calefaccion3 = New System.Windows.Forms.Label
        Me.lb_edif_acs3 = New System.Windows.Forms.Label
        Me.lb_edif_refrigeracion1 = New System.Windows.Forms.Label
        Me.lb_edif_refrigeracion3 = New System.Windows.Forms.Label
        Me.lb_edif_refrigeracion_titulo = New System.Windows.Forms.Label
        Me.lb_edif_calefaccion6 = New System.Windows.Forms.Label
        Me.lb_edif_calefaccion1 = New System.Windows.Forms.Label
        Me.lb_edif_acs_titulo = New System.Windows.Forms.Label
        Me.lb_edif_calefaccion_titulo = New System.Windows.Forms.Label
        Me.lb_Titulo_claseD_EDIF = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel1_opcion3_edif = New System.Windows.Forms.Panel
        Me.lb_Panel1_opcion3_06_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_15_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_16_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_17_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_01_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_02_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_03_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_04_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_05_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_07_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_08_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_09_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_10_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_11_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_12_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_13_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_14_edif = New System.Windows.Forms.Label
        Me.ck_panel3_edif = New System.Windows.Forms.CheckBox
        Me.lb_Panel1_opcion3_titulo_edif = New System.Windows.Forms.Label
        Me.Panel1_opcion2_edif = New System.Windows.Forms.Panel
        Me.lb_Panel1_opcion2_06_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_15_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_16_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_17_edif = New System.Windows.Forms.Label
        Me.ck_panel2_edif = New System.Windows.Forms.CheckBox
        Me.lb_Panel1_opcion2_titulo_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_01_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_02_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_03_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_04_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_05_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_07_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_08_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_09_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_10_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_11_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_12_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_13_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_14_edif = New System.Windows.Forms.Label
        Me.Panel1_opcion1_edif = New System.Windows.Forms.Panel
        Me.lb_Panel1_opcion1_03_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_02_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_01_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_06_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_09_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_08_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_07_edif = New System.Windows.Forms.Label
        Me.ck_panel1_edif = New System.Windows.Forms.CheckBox
        Me.lb_Panel1_opcion1_titulo_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_04_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_05_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_10_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_11_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_12_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_13_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_15_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_16_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_17_edif = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_14_edif = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label1_zona_edificio = New System.Windows.Forms.Label
        Me.Panel1_vivienda = New System.Windows.Forms.Panel
        Me.lb_Titulo_Proyecto_viv = New System.Windows.Forms.Label
        Me.Panel_combos_proyecto_viv = New System.Windows.Forms.Panel
        Me.ccf_viv_13 = New controles.control_combo_flat
        Me.ccf_viv_12 = New controles.control_combo_flat
        Me.ccf_viv_11 = New controles.control_combo_flat
        Me.ccf_viv_10 = New controles.control_combo_flat
        Me.ccf_viv_9 = New controles.control_combo_flat
        Me.ccf_viv_8 = New controles.control_combo_flat
        Me.ccf_viv_7 = New controles.control_combo_flat
        Me.ccf_viv_6 = New controles.control_combo_flat
        Me.ccf_viv_5 = New controles.control_combo_flat
        Me.ccf_viv_4 = New controles.control_combo_flat
        Me.ccf_viv_3 = New controles.control_combo_flat
        Me.ccf_viv_2 = New controles.control_combo_flat
        Me.ccf_viv_1 = New controles.control_combo_flat
        Me.ck_viv_acs_1 = New System.Windows.Forms.CheckBox
        Me.ck_viv_acs_2 = New System.Windows.Forms.CheckBox
        Me.ck_viv_acs_3 = New System.Windows.Forms.CheckBox
        Me.ck_viv_ref_1 = New System.Windows.Forms.CheckBox
        Me.ck_viv_ref_2 = New System.Windows.Forms.CheckBox
        Me.ck_viv_ref_3 = New System.Windows.Forms.CheckBox
        Me.ck_viv_cal_2 = New System.Windows.Forms.CheckBox
        Me.ck_viv_cal_3 = New System.Windows.Forms.CheckBox
        Me.ck_viv_cal_4 = New System.Windows.Forms.CheckBox
        Me.ck_viv_cal_5 = New System.Windows.Forms.CheckBox
        Me.ck_viv_cal_6 = New System.Windows.Forms.CheckBox
        Me.ck_viv_cal_7 = New System.Windows.Forms.CheckBox
        Me.ck_viv_cal_1 = New System.Windows.Forms.CheckBox
        Me.lb_viv_refrigeracion2 = New System.Windows.Forms.Label
        Me.lb_viv_acs2 = New System.Windows.Forms.Label
        Me.lb_viv_acs1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lb_viv_calefaccion2 = New System.Windows.Forms.Label
        Me.lb_viv_calefaccion3 = New System.Windows.Forms.Label
        Me.lb_viv_calefaccion4 = New System.Windows.Forms.Label
        Me.lb_viv_acs3 = New System.Windows.Forms.Label
        Me.lb_viv_calefaccion7 = New System.Windows.Forms.Label
        Me.lb_viv_refrigeracion1 = New System.Windows.Forms.Label
        Me.lb_viv_refrigeracion3 = New System.Windows.Forms.Label
        Me.lb_viv_calefaccion5 = New System.Windows.Forms.Label
        Me.lb_viv_refrigeracion_titulo = New System.Windows.Forms.Label
        Me.lb_viv_calefaccion6 = New System.Windows.Forms.Label
        Me.lb_viv_calefaccion1 = New System.Windows.Forms.Label
        Me.lb_viv_acs_titulo = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lb_Titulo_claseD = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel1_opcion3 = New System.Windows.Forms.Panel
        Me.ck_panel3_viv = New System.Windows.Forms.CheckBox
        Me.lb_Panel1_opcion3_titulo = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_01 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_02 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_03 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_04 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_05 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_06 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_07 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_08 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_09 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_10 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_11 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_12 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_13 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion3_14 = New System.Windows.Forms.Label
        Me.Panel1_opcion2 = New System.Windows.Forms.Panel
        Me.ck_panel2_viv = New System.Windows.Forms.CheckBox
        Me.lb_Panel1_opcion2_titulo = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_01 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_02 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_03 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_04 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_05 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_06 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_07 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_08 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_09 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_10 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_11 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_12 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_13 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion2_14 = New System.Windows.Forms.Label
        Me.Panel1_opcion1 = New System.Windows.Forms.Panel
        Me.ck_panel1_viv = New System.Windows.Forms.CheckBox
        Me.lb_Panel1_opcion1_titulo = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_01 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_2 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_3 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_4 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_5 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_6 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_7 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_8 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_9 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_10 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_11 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_12 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_13 = New System.Windows.Forms.Label
        Me.lb_Panel1_opcion1_14 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1_zona_vivienda = New System.Windows.Forms.Label
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Control_advertencia_FECHA = New controles.control_advertencia
        Me.lb_img_data2 = New System.Windows.Forms.Label
        Me.lb_etiqueta_eficiencia_lugar_fecha = New System.Windows.Forms.TextBox
        Me.Panel_etiqueta_eficiencia = New System.Windows.Forms.Panel
        Me.lb_etiqueta_eficiencia_proyecto = New System.Windows.Forms.Label
        Me.lb_img_data1 = New System.Windows.Forms.Label
        Me.tb_etiqueta_eficiencia_validez = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.lb_etiqueta_eficiencia_uso_edificio = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.lb_etiqueta_eficiencia_localidad_zona = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.lb_etiqueta_eficiencia_edificio = New System.Windows.Forms.Label
        Me.PB_etiqueta_certificado = New System.Windows.Forms.PictureBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Control_informacion1 = New controles.Control_informacion
        Me.TPanel_P00_01 = New controles.TransPanel(Me.components)
        Me.Groupb4 = New controles.Groupb
        Me.Control_lista_axentes_arquitecto = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Control_advertencia_simplificada = New controles.control_advertencia
        Me.Control_informacion5 = New controles.Control_informacion
        Me.Control_informacion4 = New controles.Control_informacion
        Me.Control_informacion3 = New controles.Control_informacion
        Me.Radio_P00_01_Si_A = New controles.control_radio_flat
        Me.Radio_P00_01_Si_B = New controles.control_radio_flat
        Me.Label4 = New System.Windows.Forms.Label
        Me.Gb_P00_01 = New controles.Groupb
        Me.Control_informacion2 = New controles.Control_informacion
        Me.Radio_P00_01_Si = New controles.control_radio_flat
        Me.Radio_P00_01_No = New controles.control_radio_flat
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel1_b = New System.Windows.Forms.Panel
        Me.Groupb1 = New controles.Groupb
        Me.Control_informacion6 = New controles.Control_informacion
        Me.Label1 = New System.Windows.Forms.Label
        Me.Groupb3 = New controles.Groupb
        Me.tb_Is = New controles.Textbox_num
        Me.tb_R = New controles.Textbox_num
        Me.tb_Ir = New controles.Textbox_num
        Me.tb_Io = New controles.Textbox_num
        Me.lb_Rprima = New System.Windows.Forms.Label
        Me.lb_Ir = New System.Windows.Forms.Label
        Me.lb_Is = New System.Windows.Forms.Label
        Me.lb_R = New System.Windows.Forms.Label
        Me.lb_Io = New System.Windows.Forms.Label
        Me.tb_Rprima = New controles.Textbox_num
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lb_valor_C2 = New System.Windows.Forms.Label
        Me.lb_valor_C1 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Groupb2 = New controles.Groupb
        Me.Panel_etiqueta = New System.Windows.Forms.Panel
        Me.lb_certificacion_etiqueta = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel_Titulo_seccion_02 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lb_Panel02_03 = New System.Windows.Forms.Label
        Me.lb_Panel02_02 = New System.Windows.Forms.Label
        Me.lb_Panel02_01 = New System.Windows.Forms.Label
        Me.Panel0_simplificada = New System.Windows.Forms.Panel
        Me.TransPanel1 = New controles.TransPanel(Me.components)
        Me.Groupb5 = New controles.Groupb
        Me.Control_ir_a1 = New controles.Control_ir_a
        Me.Label78 = New System.Windows.Forms.Label
        Me.lb_ZonaClimatica = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Groupb6 = New controles.Groupb
        Me.tb_compacidad = New controles.Textbox_num
        Me.tb_superficie_compacidad = New controles.Textbox_num
        Me.tb_volumen_compacidad = New controles.Textbox_num
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.ControlData1 = New controles.controlData
        Me.Panel1_bb = New System.Windows.Forms.Panel
        Me.Rtb_opcion_general = New System.Windows.Forms.RichTextBox
        Me.Panel_Titulo_seccion_03 = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lb_Panel03_03 = New System.Windows.Forms.Label
        Me.lb_Panel03_02 = New System.Windows.Forms.Label
        Me.lb_Panel03_01 = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel_Titulo_seccion_01.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel_etiqueta_simplificada.SuspendLayout()
        Me.Panel1_edificio.SuspendLayout()
        Me.Panel_combos_proyecto_edif.SuspendLayout()
        Me.Panel1_opcion3_edif.SuspendLayout()
        Me.Panel1_opcion2_edif.SuspendLayout()
        Me.Panel1_opcion1_edif.SuspendLayout()
        Me.Panel1_vivienda.SuspendLayout()
        Me.Panel_combos_proyecto_viv.SuspendLayout()
        Me.Panel1_opcion3.SuspendLayout()
        Me.Panel1_opcion2.SuspendLayout()
        Me.Panel1_opcion1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel_etiqueta_eficiencia.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel_P00_01.SuspendLayout()
        Me.Groupb4.SuspendLayout()
        Me.Gb_P00_01.SuspendLayout()
        Me.Panel1_b.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.Panel_etiqueta.SuspendLayout()
        Me.Panel_Titulo_seccion_02.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel0_simplificada.SuspendLayout()
        Me.TransPanel1.SuspendLayout()
        Me.Groupb5.SuspendLayout()
        Me.Groupb6.SuspendLayout()
        Me.Panel1_bb.SuspendLayout()
        Me.Panel_Titulo_seccion_03.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(700, 8)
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
        Me.lb_titulo.Location = New System.Drawing.Point(8, 4)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(816, 24)
        Me.lb_titulo.TabIndex = 354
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
        Me.WinRoundPanel1.Location = New System.Drawing.Point(420, 592)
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
        'Panel_Titulo_seccion_01
        '
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label260)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label257)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label251)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Label277)
        Me.Panel_Titulo_seccion_01.Controls.Add(Me.Panel55)
        Me.Panel_Titulo_seccion_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_01.Location = New System.Drawing.Point(8, 28)
        Me.Panel_Titulo_seccion_01.Name = "Panel_Titulo_seccion_01"
        Me.Panel_Titulo_seccion_01.Size = New System.Drawing.Size(817, 540)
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
        Me.Label251.Text = "Certificación de Proyecto"
        '
        'Label277
        '
        Me.Label277.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(124, 80)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(560, 56)
        Me.Label277.TabIndex = 128
        Me.Label277.Text = "Eficiencia energética"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel55.Controls.Add(Me.lb_Panel01_03)
        Me.Panel55.Controls.Add(Me.lb_Panel01_02)
        Me.Panel55.Controls.Add(Me.lb_Panel01_01)
        Me.Panel55.Location = New System.Drawing.Point(128, 176)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(552, 316)
        Me.Panel55.TabIndex = 127
        '
        'lb_Panel01_03
        '
        Me.lb_Panel01_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel01_03.Location = New System.Drawing.Point(4, 72)
        Me.lb_Panel01_03.Name = "lb_Panel01_03"
        Me.lb_Panel01_03.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel01_03.TabIndex = 2
        Me.lb_Panel01_03.Text = "3. Etiqueta de Eficiencia Energética"
        '
        'lb_Panel01_02
        '
        Me.lb_Panel01_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Panel01_02.Location = New System.Drawing.Point(4, 40)
        Me.lb_Panel01_02.Name = "lb_Panel01_02"
        Me.lb_Panel01_02.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel01_02.TabIndex = 1
        Me.lb_Panel01_02.Text = "2. Certificado de Proyecto"
        '
        'lb_Panel01_01
        '
        Me.lb_Panel01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Panel01_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Panel01_01.ForeColor = System.Drawing.Color.Black
        Me.lb_Panel01_01.Location = New System.Drawing.Point(4, 8)
        Me.lb_Panel01_01.Name = "lb_Panel01_01"
        Me.lb_Panel01_01.Size = New System.Drawing.Size(540, 32)
        Me.lb_Panel01_01.TabIndex = 0
        Me.lb_Panel01_01.Text = "1. Certificación de Proyecto"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Control_informacion_guion)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Panel_etiqueta_simplificada)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Panel1_edificio)
        Me.Panel1.Controls.Add(Me.Panel1_vivienda)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(817, 544)
        Me.Panel1.TabIndex = 384
        '
        'Control_informacion_guion
        '
        Me.Control_informacion_guion.BackColor = System.Drawing.Color.White
        Me.Control_informacion_guion.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_guion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_guion.Location = New System.Drawing.Point(18, 508)
        Me.Control_informacion_guion.Name = "Control_informacion_guion"
        Me.Control_informacion_guion.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_guion.TabIndex = 49
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(386, 516)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(164, 16)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Calificación: "
        '
        'Panel_etiqueta_simplificada
        '
        Me.Panel_etiqueta_simplificada.Controls.Add(Me.lb_certificacion_etiqueta_simplificada)
        Me.Panel_etiqueta_simplificada.Location = New System.Drawing.Point(558, 504)
        Me.Panel_etiqueta_simplificada.Name = "Panel_etiqueta_simplificada"
        Me.Panel_etiqueta_simplificada.Size = New System.Drawing.Size(228, 34)
        Me.Panel_etiqueta_simplificada.TabIndex = 45
        '
        'lb_certificacion_etiqueta_simplificada
        '
        Me.lb_certificacion_etiqueta_simplificada.BackColor = System.Drawing.Color.White
        Me.lb_certificacion_etiqueta_simplificada.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_certificacion_etiqueta_simplificada.ForeColor = System.Drawing.Color.White
        Me.lb_certificacion_etiqueta_simplificada.Location = New System.Drawing.Point(6, 4)
        Me.lb_certificacion_etiqueta_simplificada.Name = "lb_certificacion_etiqueta_simplificada"
        Me.lb_certificacion_etiqueta_simplificada.Size = New System.Drawing.Size(186, 26)
        Me.lb_certificacion_etiqueta_simplificada.TabIndex = 18
        Me.lb_certificacion_etiqueta_simplificada.Text = "E"
        Me.lb_certificacion_etiqueta_simplificada.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox3
        '
        Me.ComboBox3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ComboBox3.ButtonColor = System.Drawing.SystemColors.Control
        Me.ComboBox3.Items.AddRange(New Object() {"c>=2", "c<2"})
        Me.ComboBox3.Location = New System.Drawing.Point(272, 518)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(106, 24)
        Me.ComboBox3.TabIndex = 42
        Me.ComboBox3.Tag = "9"
        Me.ComboBox3.Text = "Compacidad"
        Me.ComboBox3.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ComboBox2.ButtonColor = System.Drawing.SystemColors.Control
        Me.ComboBox2.Items.AddRange(New Object() {"A,A4,B4,C3 y C4", "B3 y D3", "D1 Y E1", "D2", "C1", "C2"})
        Me.ComboBox2.Location = New System.Drawing.Point(176, 518)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(106, 24)
        Me.ComboBox2.TabIndex = 41
        Me.ComboBox2.Tag = "8"
        Me.ComboBox2.Text = "Zona climatica"
        Me.ComboBox2.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ComboBox1.ButtonColor = System.Drawing.SystemColors.Control
        Me.ComboBox1.Items.AddRange(New Object() {"Vivienda", "Edificio"})
        Me.ComboBox1.Location = New System.Drawing.Point(216, 510)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(106, 24)
        Me.ComboBox1.TabIndex = 40
        Me.ComboBox1.Tag = "7"
        Me.ComboBox1.Text = "Tipo edificio"
        Me.ComboBox1.Visible = False
        '
        'Panel1_edificio
        '
        Me.Panel1_edificio.Controls.Add(Me.lb_Titulo_proy_edif)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_acs_4)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_cal_8)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_cal_9)
        Me.Panel1_edificio.Controls.Add(Me.Panel_combos_proyecto_edif)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_acs_1)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_acs_2)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_acs_3)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_ref_1)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_ref_2)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_ref_3)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_cal_2)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_cal_3)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_cal_4)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_cal_5)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_cal_6)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_cal_7)
        Me.Panel1_edificio.Controls.Add(Me.ck_edif_cal_1)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_calefaccion9)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_calefaccion4)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_calefaccion5)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_acs4)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_calefaccion7)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_calefaccion8)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_refrigeracion2)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_acs2)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_acs1)
        Me.Panel1_edificio.Controls.Add(Me.Label8)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_calefaccion2)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_calefaccion3)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_acs3)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_refrigeracion1)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_refrigeracion3)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_refrigeracion_titulo)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_calefaccion6)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_calefaccion1)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_acs_titulo)
        Me.Panel1_edificio.Controls.Add(Me.lb_edif_calefaccion_titulo)
        Me.Panel1_edificio.Controls.Add(Me.lb_Titulo_claseD_EDIF)
        Me.Panel1_edificio.Controls.Add(Me.Label25)
        Me.Panel1_edificio.Controls.Add(Me.Panel1_opcion3_edif)
        Me.Panel1_edificio.Controls.Add(Me.Panel1_opcion2_edif)
        Me.Panel1_edificio.Controls.Add(Me.Panel1_opcion1_edif)
        Me.Panel1_edificio.Controls.Add(Me.Label73)
        Me.Panel1_edificio.Controls.Add(Me.Label1_zona_edificio)
        Me.Panel1_edificio.Location = New System.Drawing.Point(12, 8)
        Me.Panel1_edificio.Name = "Panel1_edificio"
        Me.Panel1_edificio.Size = New System.Drawing.Size(818, 498)
        Me.Panel1_edificio.TabIndex = 44
        '
        'lb_Titulo_proy_edif
        '
        Me.lb_Titulo_proy_edif.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Titulo_proy_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Titulo_proy_edif.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_proy_edif.Location = New System.Drawing.Point(690, 4)
        Me.lb_Titulo_proy_edif.Name = "lb_Titulo_proy_edif"
        Me.lb_Titulo_proy_edif.Size = New System.Drawing.Size(118, 60)
        Me.lb_Titulo_proy_edif.TabIndex = 76
        Me.lb_Titulo_proy_edif.Text = "Opción adoptada en el proyecto "
        Me.lb_Titulo_proy_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ck_edif_acs_4
        '
        Me.ck_edif_acs_4.Location = New System.Drawing.Point(396, 46)
        Me.ck_edif_acs_4.Name = "ck_edif_acs_4"
        Me.ck_edif_acs_4.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_acs_4.TabIndex = 75
        Me.ck_edif_acs_4.Tag = "15"
        '
        'ck_edif_cal_8
        '
        Me.ck_edif_cal_8.Location = New System.Drawing.Point(240, 44)
        Me.ck_edif_cal_8.Name = "ck_edif_cal_8"
        Me.ck_edif_cal_8.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_cal_8.TabIndex = 74
        Me.ck_edif_cal_8.Tag = "7"
        '
        'ck_edif_cal_9
        '
        Me.ck_edif_cal_9.Location = New System.Drawing.Point(254, 44)
        Me.ck_edif_cal_9.Name = "ck_edif_cal_9"
        Me.ck_edif_cal_9.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_cal_9.TabIndex = 73
        Me.ck_edif_cal_9.Tag = "8"
        '
        'Panel_combos_proyecto_edif
        '
        Me.Panel_combos_proyecto_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_16)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_15)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_14)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_13)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_12)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_11)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_10)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_9)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_8)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_7)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_6)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_5)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_4)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_3)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_2)
        Me.Panel_combos_proyecto_edif.Controls.Add(Me.ccf_edif_1)
        Me.Panel_combos_proyecto_edif.Location = New System.Drawing.Point(700, 64)
        Me.Panel_combos_proyecto_edif.Name = "Panel_combos_proyecto_edif"
        Me.Panel_combos_proyecto_edif.Size = New System.Drawing.Size(94, 432)
        Me.Panel_combos_proyecto_edif.TabIndex = 72
        '
        'ccf_edif_16
        '
        Me.ccf_edif_16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_16.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_16.Items.AddRange(New Object() {"", "A", "Otro"})
        Me.ccf_edif_16.Location = New System.Drawing.Point(4, 410)
        Me.ccf_edif_16.Name = "ccf_edif_16"
        Me.ccf_edif_16.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_16.TabIndex = 15
        Me.ccf_edif_16.Tag = "9"
        '
        'ccf_edif_15
        '
        Me.ccf_edif_15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_15.ButtonColor = System.Drawing.SystemColors.Control
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
