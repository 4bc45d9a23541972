Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Declaraciones
Imports Tipos_de_datos.Interface_Plugin_CTE_listados_defectos_constructivos
Imports Tipos_de_datos.Interface_Plugin_CTE_listados
Imports Constantes_construccion.Codigo_tecnico
Imports Constantes_construccion.Codigo_tecnico.DB_HS2
Imports Constantes_construccion.Listados_Defectos_CTE
Imports Constantes_construccion.Plugin
Imports Constantes_construccion.Plugin.CTE

Partial Public Class Form_Codigo_Tecnico_DB_HS_S2
    Inherits formulario_resx.form_resx

#Region "Código generado por el Diseñador de Windows Forms "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S2))

        Me.Lbl_pecha_DB_SU = New System.Windows.Forms.Label
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_Rematar = New System.Windows.Forms.Button
        Me.btn_Visualizar = New System.Windows.Forms.Button
        Me.btn_Grabar = New System.Windows.Forms.Button
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Groupb158 = New controles.Groupb
        Me.Label34 = New System.Windows.Forms.Label
        Me.Control_radio_flat1 = New controles.control_radio_flat
        Me.Control_radio_flat2 = New controles.control_radio_flat
        Me.Control_advertencia1 = New controles.control_advertencia
        Me.Panel_DB_HS2_04 = New System.Windows.Forms.Panel
        Me.Lbl_P83_01 = New System.Windows.Forms.Label
        Me.Groupb_P83_01 = New controles.Groupb
        Me.Ctrl_almacens = New Control_almacens
        Me.TransPanel1 = New controles.TransPanel(Me.components)
        Me.TransPanel2 = New controles.TransPanel(Me.components)
        Me.Panel_DB_HS2_03 = New System.Windows.Forms.Panel
        Me.Lbl_P79_01 = New System.Windows.Forms.Label
        Me.Groupb_P79_01 = New controles.Groupb
        Me.TPanel_P03_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P79_01_01_01 = New controles.Groupb
        Me.Control_interrogacion_P03_01 = New controles.Control_interrogacion
        Me.Txt_ocupacion = New System.Windows.Forms.TextBox
        Me.Label_P79_031 = New System.Windows.Forms.Label
        Me.Groupb_P79_01_01 = New controles.Groupb
        Me.Radio_P03_01_Si = New controles.control_radio_flat
        Me.Radio_P03_01_No = New controles.control_radio_flat
        Me.Label_P79_02 = New System.Windows.Forms.Label
        Me.Control_informacion_P03_01 = New controles.Control_informacion
        Me.Panel_DB_HS2_07 = New System.Windows.Forms.Panel
        Me.Lbl_P86_01 = New System.Windows.Forms.Label
        Me.Groupb_P86_01 = New controles.Groupb
        Me.Groupb_P86_02 = New controles.Groupb
        Me.Ctrl_imagen_P07_01 = New controles.Ctrl_imagen
        Me.TPanel_P07_03 = New controles.TransPanel(Me.components)
        Me.Groupb_P86_01_02_01 = New controles.Groupb
        Me.Label_P86_075 = New System.Windows.Forms.Label
        Me.Label_P86_06 = New System.Windows.Forms.Label
        Me.Label_P86_055 = New System.Windows.Forms.Label
        Me.Label_P86_045 = New System.Windows.Forms.Label
        Me.Radio_P86_03_Si = New controles.control_radio_flat
        Me.Radio_P86_03_No = New controles.control_radio_flat
        Me.Control_advertencia_P86_03 = New controles.control_advertencia
        Me.Lbl_P86_09 = New System.Windows.Forms.Label
        Me.TPanel_P86_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P86_02_02_01_01 = New controles.Groupb
        Me.Radio_P86_02_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P86_02_Si_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P86_02 = New controles.control_advertencia
        Me.Lbl_P86_123 = New System.Windows.Forms.Label
        Me.TPanel_P86_02 = New controles.TransPanel(Me.components)
        Me.Groupb_P86_02_02_01 = New controles.Groupb
        Me.Radio_P86_02_Si = New controles.control_radio_flat
        Me.Radio_P86_02_No = New controles.control_radio_flat
        Me.Label_P86_05 = New System.Windows.Forms.Label
        Me.TPanel_P86_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P86_01_02 = New controles.Groupb
        Me.Radio_P86_01_Si = New controles.control_radio_flat
        Me.Radio_P86_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P86_01 = New controles.control_advertencia
        Me.Label_P86_03 = New System.Windows.Forms.Label
        Me.Panel_DB_HS2_06 = New System.Windows.Forms.Panel
        Me.Lbl_P82_01 = New System.Windows.Forms.Label
        Me.Groupb_P82_01 = New controles.Groupb
        Me.Groupb_P82_01_022 = New controles.Groupb
        Me.TPanel_P82_04 = New controles.TransPanel(Me.components)
        Me.Groupb_P82_01_02_02 = New controles.Groupb
        Me.Radio_P82_04_Si = New controles.control_radio_flat
        Me.Radio_P82_04_No = New controles.control_radio_flat
        Me.Control_advertencia_P82_04 = New controles.control_advertencia
        Me.Lbl_P82_10 = New System.Windows.Forms.Label
        Me.TPanel_P82_03 = New controles.TransPanel(Me.components)
        Me.Groupb_P82_01_02_01 = New controles.Groupb
        Me.Radio_P82_03_Si = New controles.control_radio_flat
        Me.Radio_P82_03_No = New controles.control_radio_flat
        Me.Control_advertencia_P82_03 = New controles.control_advertencia
        Me.Lbl_P82_09 = New System.Windows.Forms.Label
        Me.Groupb_P82_02 = New controles.Groupb
        Me.TPanel_P82_02 = New controles.TransPanel(Me.components)
        Me.Groupb_P82_02_02_01 = New controles.Groupb
        Me.Radio_P82_02_Si = New controles.control_radio_flat
        Me.Radio_P82_02_No = New controles.control_radio_flat
        Me.Control_advertencia_P82_02 = New controles.control_advertencia
        Me.Label_P82_05 = New System.Windows.Forms.Label
        Me.TPanel_P82_01 = New controles.TransPanel(Me.components)
        Me.Groupb_P82_01_02 = New controles.Groupb
        Me.Radio_P82_01_Si = New controles.control_radio_flat
        Me.Radio_P82_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P82_01 = New controles.control_advertencia
        Me.Label_P82_03 = New System.Windows.Forms.Label
        Me.Panel_DB_HS2_05 = New System.Windows.Forms.Panel
        Me.Lbl_P81_01 = New System.Windows.Forms.Label
        Me.Groupb_P81_01 = New controles.Groupb
        Me.Groupb_P81_01_01 = New controles.Groupb
        Me.Radio_P05_01_Si = New controles.control_radio_flat
        Me.Radio_P05_01_No = New controles.control_radio_flat
        Me.Label_P81_02 = New System.Windows.Forms.Label
        Me.Control_informacion_P05_01 = New controles.Control_informacion
        Me.Panel_DB_HS2_01 = New System.Windows.Forms.Panel
        Me.Label_P78_01 = New System.Windows.Forms.Label
        Me.Groupb_P78_01 = New controles.Groupb
        Me.Groupb_P78_01_01 = New controles.Groupb
        Me.Label_P78_02 = New System.Windows.Forms.Label
        Me.Radio_P01_01_No = New controles.control_radio_flat
        Me.Radio_P01_01_Si = New controles.control_radio_flat
        Me.Control_informacion_P01_01 = New controles.Control_informacion
        Me.Panel_DB_HS2_00_indice = New System.Windows.Forms.Panel
        Me.Lbl_P77_05 = New System.Windows.Forms.Label
        Me.Lbl_P77_04 = New System.Windows.Forms.Label
        Me.Lbl_P77_03 = New System.Windows.Forms.Label
        Me.Lbl_P77_02 = New System.Windows.Forms.Label
        Me.Lbl_P77_01 = New System.Windows.Forms.Label
        Me.Panel_indice_P77 = New System.Windows.Forms.Panel
        Me.Lbl_P77_11 = New System.Windows.Forms.Label
        Me.Lbl_P77_10 = New System.Windows.Forms.Label
        Me.Lbl_P77_09 = New System.Windows.Forms.Label
        Me.Lbl_P77_08 = New System.Windows.Forms.Label
        Me.Lbl_P77_07 = New System.Windows.Forms.Label
        Me.Panel_DB_HS2_02 = New System.Windows.Forms.Panel
        Me.Label73 = New System.Windows.Forms.Label
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label12 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.TPanel_P01_01_01 = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01
        Me.Pnl_08_invisible = New System.Windows.Forms.Panel
        Me.TextControl_09_invisible = New controles.TextControl_01
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.Panel_DB_HS2_08 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Groupb1 = New controles.Groupb
        Me.Groupb2 = New controles.Groupb
        Me.TPanel_P08_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb4 = New controles.Groupb
        Me.Radio_P08_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P08_01_Si_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P08_01 = New controles.control_advertencia
        Me.Label8 = New System.Windows.Forms.Label
        Me.TPanel_P08_01 = New controles.TransPanel(Me.components)
        Me.Groupb5 = New controles.Groupb
        Me.Radio_P08_01_Si = New controles.control_radio_flat
        Me.Radio_P08_01_No = New controles.control_radio_flat
        Me.Label9 = New System.Windows.Forms.Label
        Me.TPanel_P08_01_02 = New controles.TransPanel(Me.components)
        Me.Groupb6 = New controles.Groupb
        Me.Radio_P08_01_Si_02_Si = New controles.control_radio_flat
        Me.Radio_P08_01_Si_02_No = New controles.control_radio_flat
        Me.Control_advertencia_P08_02 = New controles.control_advertencia
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel_DB_HS2_09 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Groupb7 = New controles.Groupb
        Me.Groupb8 = New controles.Groupb
        Me.Ctrl_imagen_P09_01 = New controles.Ctrl_imagen
        Me.TPanel_P09_01 = New controles.TransPanel(Me.components)
        Me.Groupb9 = New controles.Groupb
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Radio_P09_01_Si = New controles.control_radio_flat
        Me.Radio_P09_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P09_01 = New controles.control_advertencia
        Me.Label18 = New System.Windows.Forms.Label
        Me.Panel_DB_HS2_10 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Groupb3 = New controles.Groupb
        Me.Groupb13 = New controles.Groupb
        Me.TPanel_P10_03 = New controles.TransPanel(Me.components)
        Me.Ctrl_imagen_P10_01 = New controles.Ctrl_imagen
        Me.TPanel_P10_02_02 = New controles.TransPanel(Me.components)
        Me.Groupb14 = New controles.Groupb
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Radio_P10_02_Si_02_Si = New controles.control_radio_flat
        Me.Radio_P10_02_Si_02_No = New controles.control_radio_flat
        Me.Control_advertencia_P10_03 = New controles.control_advertencia
        Me.Label22 = New System.Windows.Forms.Label
        Me.TPanel_P10_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb15 = New controles.Groupb
        Me.Radio_P10_02_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P10_02_Si_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P10_02 = New controles.control_advertencia
        Me.Label23 = New System.Windows.Forms.Label
        Me.TPanel_P10_02 = New controles.TransPanel(Me.components)
        Me.Groupb16 = New controles.Groupb
        Me.Radio_P10_02_Si = New controles.control_radio_flat
        Me.Radio_P10_02_No = New controles.control_radio_flat
        Me.Label24 = New System.Windows.Forms.Label
        Me.TPanel_P10_01 = New controles.TransPanel(Me.components)
        Me.Groupb17 = New controles.Groupb
        Me.Radio_P10_01_Si = New controles.control_radio_flat
        Me.Radio_P10_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P10_01 = New controles.control_advertencia
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel_DB_HS2_11 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Groupb10 = New controles.Groupb
        Me.Groupb11 = New controles.Groupb
        Me.TPanel_P11_06 = New controles.TransPanel(Me.components)
        Me.Groupb21 = New controles.Groupb
        Me.Radio_P11_06_Si = New controles.control_radio_flat
        Me.Radio_P11_06_No = New controles.control_radio_flat
        Me.Control_advertencia_P11_06 = New controles.control_advertencia
        Me.Label26 = New System.Windows.Forms.Label
        Me.TPanel_P11_05 = New controles.TransPanel(Me.components)
        Me.Groupb22 = New controles.Groupb
        Me.Control_informacion_P11_02 = New controles.Control_informacion
        Me.Radio_P11_05_Si = New controles.control_radio_flat
        Me.Radio_P11_05_No = New controles.control_radio_flat
        Me.Control_advertencia_P11_05 = New controles.control_advertencia
        Me.Label27 = New System.Windows.Forms.Label
        Me.TPanel_P11_02 = New controles.TransPanel(Me.components)
        Me.Groupb19 = New controles.Groupb
        Me.Control_informacion_P11_01 = New controles.Control_informacion
        Me.Radio_P11_02_Si = New controles.control_radio_flat
        Me.Radio_P11_02_No = New controles.control_radio_flat
        Me.Control_advertencia_P11_02 = New controles.control_advertencia
        Me.Label21 = New System.Windows.Forms.Label
        Me.TPanel_P11_04 = New controles.TransPanel(Me.components)
        Me.Groupb12 = New controles.Groupb
        Me.Radio_P11_04_Si = New controles.control_radio_flat
        Me.Radio_P11_04_No = New controles.control_radio_flat
        Me.Control_advertencia_P11_04 = New controles.control_advertencia
        Me.Label20 = New System.Windows.Forms.Label
        Me.TPanel_P11_01 = New controles.TransPanel(Me.components)
        Me.Groupb18 = New controles.Groupb
        Me.Radio_P11_01_Si = New controles.control_radio_flat
        Me.Radio_P11_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P11_01 = New controles.control_advertencia
        Me.Label31 = New System.Windows.Forms.Label
        Me.TPanel_P11_03 = New controles.TransPanel(Me.components)
        Me.Groupb20 = New controles.Groupb
        Me.Radio_P11_03_Si = New controles.control_radio_flat
        Me.Radio_P11_03_No = New controles.control_radio_flat
        Me.Control_advertencia_P11_03 = New controles.control_advertencia
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panel_DB_HS2_12 = New System.Windows.Forms.Panel
        Me.Label28 = New System.Windows.Forms.Label
        Me.Groupb23 = New controles.Groupb
        Me.Groupb24 = New controles.Groupb
        Me.Ctrl_imagen_P12_01 = New controles.Ctrl_imagen
        Me.TPanel_P12_01 = New controles.TransPanel(Me.components)
        Me.Groupb251 = New controles.Groupb
        Me.TPanel_P12_01_02 = New controles.TransPanel(Me.components)
        Me.Groupb263 = New controles.Groupb
        Me.Control_advertencia_P12_02 = New controles.control_advertencia
        Me.Label236 = New System.Windows.Forms.Label
        Me.Radio_P12_02_Si = New controles.control_radio_flat
        Me.Radio_P12_02_No = New controles.control_radio_flat
        Me.TPanel_P12_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb253 = New controles.Groupb
        Me.Control_advertencia_P12_01 = New controles.control_advertencia
        Me.Label235 = New System.Windows.Forms.Label
        Me.Radio_P12_01_Si = New controles.control_radio_flat
        Me.Radio_P12_01_No = New controles.control_radio_flat
        Me.Ckb_P12_02 = New System.Windows.Forms.CheckBox
        Me.Ckb_P12_01 = New System.Windows.Forms.CheckBox
        Me.Label233 = New System.Windows.Forms.Label
        Me.TPanel_P12_02 = New controles.TransPanel(Me.components)
        Me.Groupb30 = New controles.Groupb
        Me.Radio_P12_03_Si = New controles.control_radio_flat
        Me.Radio_P12_03_No = New controles.control_radio_flat
        Me.Control_advertencia_P12_03 = New controles.control_advertencia
        Me.Label38 = New System.Windows.Forms.Label
        Me.Panel_DB_HS2_13 = New System.Windows.Forms.Panel
        Me.Label32 = New System.Windows.Forms.Label
        Me.Groupb25 = New controles.Groupb
        Me.Groupb26 = New controles.Groupb
        Me.TPanel_P13_02 = New controles.TransPanel(Me.components)
        Me.Groupb27 = New controles.Groupb
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Radio_P13_02_Si = New controles.control_radio_flat
        Me.Radio_P13_02_No = New controles.control_radio_flat
        Me.Control_advertencia_P13_02 = New controles.control_advertencia
        Me.Label41 = New System.Windows.Forms.Label
        Me.TPanel_P13_01 = New controles.TransPanel(Me.components)
        Me.Groupb31 = New controles.Groupb
        Me.Control_informacion_P13_01 = New controles.Control_informacion
        Me.Radio_P13_01_Si = New controles.control_radio_flat
        Me.Radio_P13_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P13_01 = New controles.control_advertencia
        Me.Label44 = New System.Windows.Forms.Label
        Me.Panel_DB_HS2_14 = New System.Windows.Forms.Panel
        Me.Label48 = New System.Windows.Forms.Label
        Me.Groupb28 = New controles.Groupb
        Me.Ctrl_imagen_P24_01 = New controles.Ctrl_imagen
        Me.TPanel_P14_02 = New controles.TransPanel(Me.components)
        Me.Groupb33 = New controles.Groupb
        Me.Control_informacion_P14_04 = New controles.Control_informacion
        Me.Radio_P14_01_No_01_Si = New controles.control_radio_flat
        Me.Radio_P14_01_No_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P14_03 = New controles.control_advertencia
        Me.Label51 = New System.Windows.Forms.Label
        Me.Groupb29 = New controles.Groupb
        Me.Radio_P14_01_Si = New controles.control_radio_flat
        Me.Radio_P14_01_No = New controles.control_radio_flat
        Me.Label49 = New System.Windows.Forms.Label
        Me.TPanel_P14_01 = New controles.TransPanel(Me.components)
        Me.Groupb375 = New controles.Groupb
        Me.Control_informacion_P14_01 = New controles.Control_informacion
        Me.TPanel_P14_01_02 = New controles.TransPanel(Me.components)
        Me.Groupb32 = New controles.Groupb
        Me.Control_informacion_P14_03 = New controles.Control_informacion
        Me.Control_advertencia_P14_02 = New controles.control_advertencia
        Me.Label50 = New System.Windows.Forms.Label
        Me.Radio_P14_01_Si_01_No_01_Si = New controles.control_radio_flat
        Me.Radio_P14_01_Si_01_No_01_No = New controles.control_radio_flat
        Me.TPanel_P14_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb376 = New controles.Groupb
        Me.Control_informacion_P14_02 = New controles.Control_informacion
        Me.Control_advertencia_P14_01 = New controles.control_advertencia
        Me.Label371 = New System.Windows.Forms.Label
        Me.Radio_P14_01_Si_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P14_01_Si_01_Si_01_No = New controles.control_radio_flat
        Me.Radio_P14_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P14_01_Si_01_No = New controles.control_radio_flat
        Me.Label372 = New System.Windows.Forms.Label
        Me.Panel_DB_HS2_16 = New System.Windows.Forms.Panel
        Me.Label52 = New System.Windows.Forms.Label
        Me.Groupb34 = New controles.Groupb
        Me.Groupb39 = New controles.Groupb
        Me.Radio_P16_01_Si = New controles.control_radio_flat
        Me.Radio_P16_01_No = New controles.control_radio_flat
        Me.Label57 = New System.Windows.Forms.Label
        Me.Groupb35 = New controles.Groupb
        Me.Radio_P16_02_Si = New controles.control_radio_flat
        Me.Radio_P16_02_No = New controles.control_radio_flat
        Me.Label53 = New System.Windows.Forms.Label
        Me.Panel_DB_HS2_17 = New System.Windows.Forms.Panel
        Me.Label54 = New System.Windows.Forms.Label
        Me.Groupb36 = New controles.Groupb
        Me.TPanel_P17_04 = New controles.TransPanel(Me.components)
        Me.Ctrl_imagen_P17_01 = New controles.Ctrl_imagen
        Me.TPanel_P17_01 = New controles.TransPanel(Me.components)
        Me.Groupb40 = New controles.Groupb
        Me.Radio_P17_01_Si = New controles.control_radio_flat
        Me.Radio_P17_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P17_01 = New controles.control_advertencia
        Me.Label67 = New System.Windows.Forms.Label
        Me.TransPanel3 = New controles.TransPanel(Me.components)
        Me.Groupb38 = New controles.Groupb
        Me.Radio_P17_02_Si = New controles.control_radio_flat
        Me.Radio_P17_02_No = New controles.control_radio_flat
        Me.Control_advertencia_P17_02 = New controles.control_advertencia
        Me.Label66 = New System.Windows.Forms.Label
        Me.TransPanel4 = New controles.TransPanel(Me.components)
        Me.Groupb41 = New controles.Groupb
        Me.Radio_P17_03_Si = New controles.control_radio_flat
        Me.Radio_P17_03_No = New controles.control_radio_flat
        Me.Control_advertencia_P17_03 = New controles.control_advertencia
        Me.Label55 = New System.Windows.Forms.Label
        Me.Panel_DB_HS2_18 = New System.Windows.Forms.Panel
        Me.Label56 = New System.Windows.Forms.Label
        Me.Groupb37 = New controles.Groupb
        Me.TPanel_P18_04 = New controles.TransPanel(Me.components)
        Me.Ctrl_imagen_P18_01 = New controles.Ctrl_imagen
        Me.TPanel_P18_02 = New controles.TransPanel(Me.components)
        Me.Groupb43 = New controles.Groupb
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Radio_P18_02_Si = New controles.control_radio_flat
        Me.Radio_P18_02_No = New controles.control_radio_flat
        Me.Control_advertencia_P18_02 = New controles.control_advertencia
        Me.Label72 = New System.Windows.Forms.Label
        Me.TPanel_P18_01 = New controles.TransPanel(Me.components)
        Me.Groupb42 = New controles.Groupb
        Me.Radio_P18_01_Si = New controles.control_radio_flat
        Me.Radio_P18_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P18_01 = New controles.control_advertencia
        Me.Label58 = New System.Windows.Forms.Label
        Me.TPanel_P18_03 = New controles.TransPanel(Me.components)
        Me.Groupb44 = New controles.Groupb
        Me.Radio_P18_03_Si = New controles.control_radio_flat
        Me.Radio_P18_03_No = New controles.control_radio_flat
        Me.Control_advertencia_P18_03 = New controles.control_advertencia
        Me.Label60 = New System.Windows.Forms.Label
        Me.Panel_DB_HS2_19 = New System.Windows.Forms.Panel
        Me.Label59 = New System.Windows.Forms.Label
        Me.Groupb45 = New controles.Groupb
        Me.Groupb46 = New controles.Groupb
        Me.Radio_P19_01_Si = New controles.control_radio_flat
        Me.Radio_P19_01_No = New controles.control_radio_flat
        Me.Label61 = New System.Windows.Forms.Label
        Me.Control_informacion_P19_01 = New controles.Control_informacion
        Me.Panel_DB_HS2_04B = New System.Windows.Forms.Panel
        Me.Label74 = New System.Windows.Forms.Label
        Me.Groupb47 = New controles.Groupb
        Me.TPanel_P04B_01 = New controles.TransPanel(Me.components)
        Me.Ctrl_Espazos_de_reserva = New Control_Espazos_de_reserva
        Me.Groupb52 = New controles.Groupb
        Me.Control_informacion_P04B_01 = New controles.Control_informacion
        Me.Radio_P04B_01_Si = New controles.control_radio_flat
        Me.Radio_P04B_01_No = New controles.control_radio_flat
        Me.Label79 = New System.Windows.Forms.Label
        Me.TransPanel6 = New controles.TransPanel(Me.components)
        Me.Panel_DB_HS2_15 = New System.Windows.Forms.Panel
        Me.Label75 = New System.Windows.Forms.Label
        Me.Groupb48 = New controles.Groupb
        Me.Groupb49 = New controles.Groupb
        Me.Ctrl_Capacidade_almacenamento = New Control_Capacidade_almacenamento
        Me.Lbl_info_sig_ant = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.Groupb158.SuspendLayout()
        Me.Panel_DB_HS2_04.SuspendLayout()
        Me.Groupb_P83_01.SuspendLayout()
        Me.Panel_DB_HS2_03.SuspendLayout()
        Me.Groupb_P79_01.SuspendLayout()
        Me.TPanel_P03_01.SuspendLayout()
        Me.Groupb_P79_01_01_01.SuspendLayout()
        Me.Groupb_P79_01_01.SuspendLayout()
        Me.Panel_DB_HS2_07.SuspendLayout()
        Me.Groupb_P86_01.SuspendLayout()
        Me.Groupb_P86_02.SuspendLayout()
        Me.TPanel_P07_03.SuspendLayout()
        Me.Groupb_P86_01_02_01.SuspendLayout()
        Me.TPanel_P86_02_01.SuspendLayout()
        Me.Groupb_P86_02_02_01_01.SuspendLayout()
        Me.TPanel_P86_02.SuspendLayout()
        Me.Groupb_P86_02_02_01.SuspendLayout()
        Me.TPanel_P86_01.SuspendLayout()
        Me.Groupb_P86_01_02.SuspendLayout()
        Me.Panel_DB_HS2_06.SuspendLayout()
        Me.Groupb_P82_01.SuspendLayout()
        Me.Groupb_P82_01_022.SuspendLayout()
        Me.TPanel_P82_04.SuspendLayout()
        Me.Groupb_P82_01_02_02.SuspendLayout()
        Me.TPanel_P82_03.SuspendLayout()
        Me.Groupb_P82_01_02_01.SuspendLayout()
        Me.Groupb_P82_02.SuspendLayout()
        Me.TPanel_P82_02.SuspendLayout()
        Me.Groupb_P82_02_02_01.SuspendLayout()
        Me.TPanel_P82_01.SuspendLayout()
        Me.Groupb_P82_01_02.SuspendLayout()
        Me.Panel_DB_HS2_05.SuspendLayout()
        Me.Groupb_P81_01.SuspendLayout()
        Me.Groupb_P81_01_01.SuspendLayout()
        Me.Panel_DB_HS2_01.SuspendLayout()
        Me.Groupb_P78_01.SuspendLayout()
        Me.Groupb_P78_01_01.SuspendLayout()
        Me.Panel_DB_HS2_00_indice.SuspendLayout()
        Me.Panel_indice_P77.SuspendLayout()
        Me.Panel_DB_HS2_02.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.TPanel_P01_01_01.SuspendLayout()
        Me.Pnl_08_invisible.SuspendLayout()
        Me.Panel_DB_HS2_08.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.TPanel_P08_01_01.SuspendLayout()
        Me.Groupb4.SuspendLayout()
        Me.TPanel_P08_01.SuspendLayout()
        Me.Groupb5.SuspendLayout()
        Me.TPanel_P08_01_02.SuspendLayout()
        Me.Groupb6.SuspendLayout()
        Me.Panel_DB_HS2_09.SuspendLayout()
        Me.Groupb7.SuspendLayout()
        Me.Groupb8.SuspendLayout()
        Me.TPanel_P09_01.SuspendLayout()
        Me.Groupb9.SuspendLayout()
        Me.Panel_DB_HS2_10.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.Groupb13.SuspendLayout()
        Me.TPanel_P10_03.SuspendLayout()
        Me.TPanel_P10_02_02.SuspendLayout()
        Me.Groupb14.SuspendLayout()
        Me.TPanel_P10_02_01.SuspendLayout()
        Me.Groupb15.SuspendLayout()
        Me.TPanel_P10_02.SuspendLayout()
        Me.Groupb16.SuspendLayout()
        Me.TPanel_P10_01.SuspendLayout()
        Me.Groupb17.SuspendLayout()
        Me.Panel_DB_HS2_11.SuspendLayout()
        Me.Groupb10.SuspendLayout()
        Me.Groupb11.SuspendLayout()
        Me.TPanel_P11_06.SuspendLayout()
        Me.Groupb21.SuspendLayout()
        Me.TPanel_P11_05.SuspendLayout()
        Me.Groupb22.SuspendLayout()
        Me.TPanel_P11_02.SuspendLayout()
        Me.Groupb19.SuspendLayout()
        Me.TPanel_P11_04.SuspendLayout()
        Me.Groupb12.SuspendLayout()
        Me.TPanel_P11_01.SuspendLayout()
        Me.Groupb18.SuspendLayout()
        Me.TPanel_P11_03.SuspendLayout()
        Me.Groupb20.SuspendLayout()
        Me.Panel_DB_HS2_12.SuspendLayout()
        Me.Groupb23.SuspendLayout()
        Me.Groupb24.SuspendLayout()
        Me.TPanel_P12_01.SuspendLayout()
        Me.Groupb251.SuspendLayout()
        Me.TPanel_P12_01_02.SuspendLayout()
        Me.Groupb263.SuspendLayout()
        Me.TPanel_P12_01_01.SuspendLayout()
        Me.Groupb253.SuspendLayout()
        Me.TPanel_P12_02.SuspendLayout()
        Me.Groupb30.SuspendLayout()
        Me.Panel_DB_HS2_13.SuspendLayout()
        Me.Groupb25.SuspendLayout()
        Me.Groupb26.SuspendLayout()
        Me.TPanel_P13_02.SuspendLayout()
        Me.Groupb27.SuspendLayout()
        Me.TPanel_P13_01.SuspendLayout()
        Me.Groupb31.SuspendLayout()
        Me.Panel_DB_HS2_14.SuspendLayout()
        Me.Groupb28.SuspendLayout()
        Me.TPanel_P14_02.SuspendLayout()
        Me.Groupb33.SuspendLayout()
        Me.Groupb29.SuspendLayout()
        Me.TPanel_P14_01.SuspendLayout()
        Me.Groupb375.SuspendLayout()
        Me.TPanel_P14_01_02.SuspendLayout()
        Me.Groupb32.SuspendLayout()
        Me.TPanel_P14_01_01.SuspendLayout()
        Me.Groupb376.SuspendLayout()
        Me.Panel_DB_HS2_16.SuspendLayout()
        Me.Groupb34.SuspendLayout()
        Me.Groupb39.SuspendLayout()
        Me.Groupb35.SuspendLayout()
        Me.Panel_DB_HS2_17.SuspendLayout()
        Me.Groupb36.SuspendLayout()
        Me.TPanel_P17_04.SuspendLayout()
        Me.TPanel_P17_01.SuspendLayout()
        Me.Groupb40.SuspendLayout()
        Me.TransPanel3.SuspendLayout()
        Me.Groupb38.SuspendLayout()
        Me.TransPanel4.SuspendLayout()
        Me.Groupb41.SuspendLayout()
        Me.Panel_DB_HS2_18.SuspendLayout()
        Me.Groupb37.SuspendLayout()
        Me.TPanel_P18_04.SuspendLayout()
        Me.TPanel_P18_02.SuspendLayout()
        Me.Groupb43.SuspendLayout()
        Me.TPanel_P18_01.SuspendLayout()
        Me.Groupb42.SuspendLayout()
        Me.TPanel_P18_03.SuspendLayout()
        Me.Groupb44.SuspendLayout()
        Me.Panel_DB_HS2_19.SuspendLayout()
        Me.Groupb45.SuspendLayout()
        Me.Groupb46.SuspendLayout()
        Me.Panel_DB_HS2_04B.SuspendLayout()
        Me.Groupb47.SuspendLayout()
        Me.TPanel_P04B_01.SuspendLayout()
        Me.Groupb52.SuspendLayout()
        Me.Panel_DB_HS2_15.SuspendLayout()
        Me.Groupb48.SuspendLayout()
        Me.Groupb49.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_pecha_DB_SU
        '
        Me.Lbl_pecha_DB_SU.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_pecha_DB_SU.Image = CType(resources.GetObject("Lbl_pecha_DB_SU.Image"), System.Drawing.Image)
        Me.Lbl_pecha_DB_SU.Location = New System.Drawing.Point(705, 12)
        Me.Lbl_pecha_DB_SU.Name = "Lbl_pecha_DB_SU"
        Me.Lbl_pecha_DB_SU.Size = New System.Drawing.Size(120, 16)
        Me.Lbl_pecha_DB_SU.TabIndex = 340
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lb_titulo.TabIndex = 339
        Me.lb_titulo.Text = "Memoria justificativa del cumplimiento del DB-HS (Protección frente a la humedad)" & _
        ""
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.WinRoundPanel1.TabIndex = 344
        '
        'btn_Rematar
        '
        Me.btn_Rematar.BackColor = System.Drawing.Color.White
        Me.btn_Rematar.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Rematar.Location = New System.Drawing.Point(6, 6)
        Me.btn_Rematar.Name = "btn_Rematar"
        Me.btn_Rematar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Rematar.TabIndex = 44
        Me.btn_Rematar.Text = "&Finalizar"
        '
        'btn_Visualizar
        '
        Me.btn_Visualizar.BackColor = System.Drawing.Color.White
        Me.btn_Visualizar.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Visualizar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_Visualizar.Name = "btn_Visualizar"
        Me.btn_Visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Visualizar.TabIndex = 41
        Me.btn_Visualizar.Text = "&Visualizar"
        '
        'btn_Grabar
        '
        Me.btn_Grabar.BackColor = System.Drawing.Color.White
        Me.btn_Grabar.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Grabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Grabar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Grabar.Location = New System.Drawing.Point(254, 6)
        Me.btn_Grabar.Name = "btn_Grabar"
        Me.btn_Grabar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Grabar.TabIndex = 43
        Me.btn_Grabar.Text = "&Grabar"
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
        Me.Lkl_seguinte.TabIndex = 343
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
        Me.Lkl_anterior.TabIndex = 342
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
        Me.progressCaracteristicas.TabIndex = 341
        '
        'Groupb158
        '
        Me.Groupb158.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb158.Controls.Add(Me.Label34)
        Me.Groupb158.Controls.Add(Me.Control_radio_flat1)
        Me.Groupb158.Controls.Add(Me.Control_radio_flat2)
        Me.Groupb158.Controls.Add(Me.Control_advertencia1)
        Me.Groupb158.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb158.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb158.Name = "Groupb158"
        Me.Groupb158.Size = New System.Drawing.Size(380, 118)
        Me.Groupb158.TabIndex = 130
        Me.Groupb158.TabStop = False
        Me.Groupb158.Text = Nothing
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 12)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(360, 60)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "¿Existirá algún sistema de desbloqueo de las puertas desde el exterior del recinto" & _
        " y excepto en el caso de los baños o los aseos de viviendas, dichos recintos ten" & _
        "drán iluminación controlada desde su interior?"
        '
        'Control_radio_flat1
        '
        Me.Control_radio_flat1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat1.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat1.Checked = True
        Me.Control_radio_flat1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat1.Location = New System.Drawing.Point(16, 76)
        Me.Control_radio_flat1.Name = "Control_radio_flat1"
        Me.Control_radio_flat1.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat1.TabIndex = 3
        Me.Control_radio_flat1.TabStop = True
        Me.Control_radio_flat1.Tag = "1"
        Me.Control_radio_flat1.Text = "Si"
        '
        'Control_radio_flat2
        '
        Me.Control_radio_flat2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat2.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat2.Location = New System.Drawing.Point(16, 93)
        Me.Control_radio_flat2.Name = "Control_radio_flat2"
        Me.Control_radio_flat2.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat2.TabIndex = 2
        Me.Control_radio_flat2.Tag = "2"
        Me.Control_radio_flat2.Text = "No"
        '
        'Control_advertencia1
        '
        Me.Control_advertencia1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia1.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia1.Location = New System.Drawing.Point(350, 100)
        Me.Control_advertencia1.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.Control_advertencia1.Name = "Control_advertencia1"
        Me.Control_advertencia1.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia1.TabIndex = 4
        Me.Control_advertencia1.Visible = False
        '
        'Panel_DB_HS2_04
        '
        Me.Panel_DB_HS2_04.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_04.Controls.Add(Me.Lbl_P83_01)
        Me.Panel_DB_HS2_04.Controls.Add(Me.Groupb_P83_01)
        Me.Panel_DB_HS2_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_04.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS2_04.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_04.Name = "Panel_DB_HS2_04"
        Me.Panel_DB_HS2_04.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_04.TabIndex = 494
        '
        'Lbl_P83_01
        '
        Me.Lbl_P83_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P83_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P83_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P83_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P83_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P83_01.Name = "Lbl_P83_01"
        Me.Lbl_P83_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P83_01.TabIndex = 128
        Me.Lbl_P83_01.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residuos" & _
        ""
        Me.Lbl_P83_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P83_01
        '
        Me.Groupb_P83_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P83_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P83_01.Controls.Add(Me.Ctrl_almacens)
        Me.Groupb_P83_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P83_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P83_01.Name = "Groupb_P83_01"
        Me.Groupb_P83_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P83_01.TabIndex = 139
        Me.Groupb_P83_01.TabStop = False
        Me.Groupb_P83_01.Text = "Almacén de contenedores de edificio y espacio de reserva  (artículo 2.1)"
        '
        'Ctrl_almacens
        '
        Me.Ctrl_almacens.BackColor = System.Drawing.Color.White
        Me.Ctrl_almacens.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_almacens.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Ctrl_almacens.Location = New System.Drawing.Point(10, 20)
        Me.Ctrl_almacens.Modificado = False
        Me.Ctrl_almacens.Name = "Ctrl_almacens"
        Me.Ctrl_almacens.Ocupacion = 0
        Me.Ctrl_almacens.Size = New System.Drawing.Size(790, 432)
        Me.Ctrl_almacens.TabIndex = 0
        Me.Ctrl_almacens.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Obra_nueva
        '
        'TransPanel1
        '
        Me.TransPanel1.Alto_fijo = 187
        Me.TransPanel1.Ancho_fijo = 780
        Me.TransPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel1.DATO10 = Nothing
        Me.TransPanel1.DATO11 = Nothing
        Me.TransPanel1.DATO11a = Nothing
        Me.TransPanel1.DATO12 = Nothing
        Me.TransPanel1.DATO3 = Nothing
        Me.TransPanel1.DATO8 = Nothing
        Me.TransPanel1.DATO9 = Nothing
        Me.TransPanel1.Location = New System.Drawing.Point(0, 236)
        Me.TransPanel1.Name = "TransPanel1"
        Me.TransPanel1.Size = New System.Drawing.Size(780, 187)
        Me.TransPanel1.TabIndex = 103
        '
        'TransPanel2
        '
        Me.TransPanel2.Alto_fijo = 231
        Me.TransPanel2.Ancho_fijo = 454
        Me.TransPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel2.DATO10 = Nothing
        Me.TransPanel2.DATO11 = Nothing
        Me.TransPanel2.DATO11a = Nothing
        Me.TransPanel2.DATO12 = Nothing
        Me.TransPanel2.DATO3 = Nothing
        Me.TransPanel2.DATO8 = Nothing
        Me.TransPanel2.DATO9 = Nothing
        Me.TransPanel2.Location = New System.Drawing.Point(328, -4)
        Me.TransPanel2.Name = "TransPanel2"
        Me.TransPanel2.Size = New System.Drawing.Size(454, 231)
        Me.TransPanel2.TabIndex = 100
        '
        'Panel_DB_HS2_03
        '
        Me.Panel_DB_HS2_03.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_03.Controls.Add(Me.Lbl_P79_01)
        Me.Panel_DB_HS2_03.Controls.Add(Me.Groupb_P79_01)
        Me.Panel_DB_HS2_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_03.Name = "Panel_DB_HS2_03"
        Me.Panel_DB_HS2_03.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_03.TabIndex = 495
        '
        'Lbl_P79_01
        '
        Me.Lbl_P79_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P79_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub

#End Region

End Class
