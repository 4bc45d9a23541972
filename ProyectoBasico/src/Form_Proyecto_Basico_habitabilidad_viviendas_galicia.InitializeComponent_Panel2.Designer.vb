Partial Class Form_Proyecto_Basico_habitabilidad_viviendas_galicia
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As New System.Resources.ResourceManager(GetType(Form_Proyecto_Basico_habitabilidad_viviendas_galicia))
        Me.WinRoundPanel1 = New controles.PanelRedondeado()
        Me.WinButton3 = New System.Windows.Forms.Button()
        Me.boton_visualizar = New System.Windows.Forms.Button()
        Me.boton_grabar = New System.Windows.Forms.Button()
        Me.progressCaracteristicas = New controles.BarraProgreso()
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.advertencia_rb4 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb3 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb17 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb16 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb15 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb14 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb13 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb12 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb11 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb10 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb9 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb8 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb7 = New System.Windows.Forms.PictureBox()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.rd_no_3 = New controles.control_radio_flat()
        Me.rd_si_3 = New controles.control_radio_flat()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.rd_no_4 = New controles.control_radio_flat()
        Me.rd_si_4 = New controles.control_radio_flat()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.tb_hab_20 = New System.Windows.Forms.TextBox()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.tb_hab_18 = New System.Windows.Forms.TextBox()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.tb_hab_16 = New System.Windows.Forms.TextBox()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.tb_hab_14 = New System.Windows.Forms.TextBox()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.tb_hab_24 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.tb_hab_22 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.tb_hab_21 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.tb_hab_19 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.tb_hab_17 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.tb_hab_15 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.tb_hab_13 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New controles.control_combo_flat()
        Me.advertencia_tb6 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb5 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb4 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb3 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb2 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb1 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb2 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb1 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.rd_no_2 = New controles.control_radio_flat()
        Me.rd_si_2 = New controles.control_radio_flat()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.rd_no_1 = New controles.control_radio_flat()
        Me.rd_si_1 = New controles.control_radio_flat()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tb_hab_11 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.tb_hab_10 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tb_hab_9 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tb_hab_8 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tb_hab_2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tb_hab_1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.advertencia_rb10 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb9 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb8 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb7 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb6 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb5 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb20 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb19 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb18 = New System.Windows.Forms.PictureBox()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.rd_no_8 = New controles.control_radio_flat()
        Me.rd_si_8 = New controles.control_radio_flat()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.rd_no_7 = New controles.control_radio_flat()
        Me.rd_si_7 = New controles.control_radio_flat()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.rd_no_6 = New controles.control_radio_flat()
        Me.rd_si_6 = New controles.control_radio_flat()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.rd_no_5 = New controles.control_radio_flat()
        Me.rd_si_5 = New controles.control_radio_flat()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.rd_no_10 = New controles.control_radio_flat()
        Me.rd_si_10 = New controles.control_radio_flat()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.rd_no_9 = New controles.control_radio_flat()
        Me.rd_si_9 = New controles.control_radio_flat()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.tb_hab_26 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.tb_hab_33 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.tb_hab_25 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.advertencia_rb17 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb16 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb15 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb14 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb13 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb12 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb11 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb23 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb22 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb21 = New System.Windows.Forms.PictureBox()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.rd_no_17 = New controles.control_radio_flat()
        Me.rd_si_17 = New controles.control_radio_flat()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.rd_no_16 = New controles.control_radio_flat()
        Me.rd_si_16 = New controles.control_radio_flat()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.rd_no_14 = New controles.control_radio_flat()
        Me.rd_si_14 = New controles.control_radio_flat()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.rd_no_13 = New controles.control_radio_flat()
        Me.rd_si_13 = New controles.control_radio_flat()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.rd_no_12 = New controles.control_radio_flat()
        Me.rd_si_12 = New controles.control_radio_flat()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.rd_no_11 = New controles.control_radio_flat()
        Me.rd_si_11 = New controles.control_radio_flat()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.rd_no_15 = New controles.control_radio_flat()
        Me.rd_si_15 = New controles.control_radio_flat()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.tb_hab_41 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.tb_hab_36 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.tb_hab_35 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.advertencia_rb19 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb24 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb23 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb22 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb21 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb20 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb18 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb24 = New System.Windows.Forms.PictureBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.rd_no_21 = New controles.control_radio_flat()
        Me.rd_si_21 = New controles.control_radio_flat()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.rd_no_24 = New controles.control_radio_flat()
        Me.rd_si_24 = New controles.control_radio_flat()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.rd_no_23 = New controles.control_radio_flat()
        Me.rd_si_23 = New controles.control_radio_flat()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.rd_no_22 = New controles.control_radio_flat()
        Me.rd_si_22 = New controles.control_radio_flat()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.rd_no_19 = New controles.control_radio_flat()
        Me.rd_si_19 = New controles.control_radio_flat()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.rd_no_20 = New controles.control_radio_flat()
        Me.rd_si_20 = New controles.control_radio_flat()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.rd_no_18 = New controles.control_radio_flat()
        Me.rd_si_18 = New controles.control_radio_flat()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.tb_hab_47 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.advertencia_rb27 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb26 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb25 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb32 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb31 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb30 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb29 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb28 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb27 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb26 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb25 = New System.Windows.Forms.PictureBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.rd_no_27 = New controles.control_radio_flat()
        Me.rd_si_27 = New controles.control_radio_flat()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.rd_no_26 = New controles.control_radio_flat()
        Me.rd_si_26 = New controles.control_radio_flat()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.rd_no_25 = New controles.control_radio_flat()
        Me.rd_si_25 = New controles.control_radio_flat()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.tb_hab_62 = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.tb_hab_61 = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.tb_hab_59 = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.tb_hab_58 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.tb_hab_57 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.tb_hab_56 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.tb_hab_55 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.tb_hab_53 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.advertencia_rb30 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb29 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb28 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb37 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb36 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb35 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb34 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb33 = New System.Windows.Forms.PictureBox()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.rd_no_30 = New controles.control_radio_flat()
        Me.rd_si_30 = New controles.control_radio_flat()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.rd_no_29 = New controles.control_radio_flat()
        Me.rd_si_29 = New controles.control_radio_flat()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.rd_no_28 = New controles.control_radio_flat()
        Me.rd_si_28 = New controles.control_radio_flat()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.tb_hab_70 = New System.Windows.Forms.TextBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.tb_hab_69 = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.tb_hab_68 = New System.Windows.Forms.TextBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.tb_hab_65 = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.tb_hab_63 = New System.Windows.Forms.TextBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.advertencia_rb34 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb33 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb32 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb31 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb40 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb39 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb38 = New System.Windows.Forms.PictureBox()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.rd_no_34 = New controles.control_radio_flat()
        Me.rd_si_34 = New controles.control_radio_flat()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.rd_no_33 = New controles.control_radio_flat()
        Me.rd_si_33 = New controles.control_radio_flat()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.rd_no_32 = New controles.control_radio_flat()
        Me.rd_si_32 = New controles.control_radio_flat()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.rd_no_31 = New controles.control_radio_flat()
        Me.rd_si_31 = New controles.control_radio_flat()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.tb_hab_77 = New System.Windows.Forms.TextBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.tb_hab_75 = New System.Windows.Forms.TextBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.tb_hab_71 = New System.Windows.Forms.TextBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.advertencia_rb36 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb35 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb42 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb41 = New System.Windows.Forms.PictureBox()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.rd_no_36 = New controles.control_radio_flat()
        Me.rd_si_36 = New controles.control_radio_flat()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.rd_no_35 = New controles.control_radio_flat()
        Me.rd_si_35 = New controles.control_radio_flat()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.tb_hab_81 = New System.Windows.Forms.TextBox()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.tb_hab_79 = New System.Windows.Forms.TextBox()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.advertencia_rb42 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb44 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb43 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb41 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb40 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb39 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb38 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb37 = New System.Windows.Forms.PictureBox()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.rd_no_44 = New controles.control_radio_flat()
        Me.rd_si_44 = New controles.control_radio_flat()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.rd_no_43 = New controles.control_radio_flat()
        Me.rd_si_43 = New controles.control_radio_flat()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.rd_no_42 = New controles.control_radio_flat()
        Me.rd_si_42 = New controles.control_radio_flat()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.rd_no_41 = New controles.control_radio_flat()
        Me.rd_si_41 = New controles.control_radio_flat()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.rd_no_40 = New controles.control_radio_flat()
        Me.rd_si_40 = New controles.control_radio_flat()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.rd_no_39 = New controles.control_radio_flat()
        Me.rd_si_39 = New controles.control_radio_flat()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.rd_no_38 = New controles.control_radio_flat()
        Me.rd_si_38 = New controles.control_radio_flat()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.rd_no_37 = New controles.control_radio_flat()
        Me.rd_si_37 = New controles.control_radio_flat()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.advertencia_rb46 = New System.Windows.Forms.PictureBox()
        Me.advertencia_rb45 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb47 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb46 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb45 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb44 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb43 = New System.Windows.Forms.PictureBox()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.rd_no_46 = New controles.control_radio_flat()
        Me.rd_si_46 = New controles.control_radio_flat()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.rd_no_45 = New controles.control_radio_flat()
        Me.rd_si_45 = New controles.control_radio_flat()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.tb_hab_95 = New System.Windows.Forms.TextBox()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.tb_hab_96 = New System.Windows.Forms.TextBox()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.tb_hab_92 = New System.Windows.Forms.TextBox()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.tb_hab_91 = New System.Windows.Forms.TextBox()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.tb_hab_90 = New System.Windows.Forms.TextBox()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.advertencia_rb47 = New System.Windows.Forms.PictureBox()
        Me.advertencia_tb48 = New System.Windows.Forms.PictureBox()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.rd_no_47 = New controles.control_radio_flat()
        Me.rd_si_47 = New controles.control_radio_flat()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.tb_hab_98 = New System.Windows.Forms.TextBox()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.lbl_titulo = New System.Windows.Forms.Label()
        Me.lb_cierra_form = New System.Windows.Forms.Label()
        Me.tooltip_adv = New System.Windows.Forms.ToolTip(Me.components)
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.WinButton3)
        Me.WinRoundPanel1.Controls.Add(Me.boton_visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.boton_grabar)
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
        Me.WinRoundPanel1.TabIndex = 191
        '
        'WinButton3
        '
        Me.WinButton3.BackColor = System.Drawing.Color.White
        Me.WinButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton3.Location = New System.Drawing.Point(6, 6)
        Me.WinButton3.Name = "WinButton3"
        Me.WinButton3.Size = New System.Drawing.Size(120, 24)
        Me.WinButton3.TabIndex = 33
        Me.WinButton3.Text = "Finalizar"
        '
        'boton_visualizar
        '
        Me.boton_visualizar.BackColor = System.Drawing.Color.White
        Me.boton_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.boton_visualizar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boton_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.boton_visualizar.Name = "boton_visualizar"
        Me.boton_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.boton_visualizar.TabIndex = 30
        Me.boton_visualizar.Text = "Visualizar"
        '
        'boton_grabar
        '
        Me.boton_grabar.BackColor = System.Drawing.Color.White
        Me.boton_grabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.boton_grabar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boton_grabar.Location = New System.Drawing.Point(254, 6)
        Me.boton_grabar.Name = "boton_grabar"
        Me.boton_grabar.Size = New System.Drawing.Size(120, 24)
        Me.boton_grabar.TabIndex = 29
        Me.boton_grabar.Text = "&Grabar"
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
        Me.progressCaracteristicas.PasosTotales = 12
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 186
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 188
        Me.LinkLabel_siguiente.TabStop = True
        Me.LinkLabel_siguiente.Text = "Siguiente"
        Me.LinkLabel_siguiente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel_anterior
        '
        Me.LinkLabel_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_anterior.Location = New System.Drawing.Point(14, 596)
        Me.LinkLabel_anterior.Name = "LinkLabel_anterior"
        Me.LinkLabel_anterior.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_anterior.TabIndex = 187
        Me.LinkLabel_anterior.TabStop = True
        Me.LinkLabel_anterior.Text = "Anterior"
        Me.LinkLabel_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.advertencia_rb4)
        Me.Panel2.Controls.Add(Me.advertencia_rb3)
        Me.Panel2.Controls.Add(Me.advertencia_tb17)
        Me.Panel2.Controls.Add(Me.advertencia_tb16)
        Me.Panel2.Controls.Add(Me.advertencia_tb15)
        Me.Panel2.Controls.Add(Me.advertencia_tb14)
        Me.Panel2.Controls.Add(Me.advertencia_tb13)
        Me.Panel2.Controls.Add(Me.advertencia_tb12)
        Me.Panel2.Controls.Add(Me.advertencia_tb11)
        Me.Panel2.Controls.Add(Me.advertencia_tb10)
        Me.Panel2.Controls.Add(Me.advertencia_tb9)
        Me.Panel2.Controls.Add(Me.advertencia_tb8)
        Me.Panel2.Controls.Add(Me.advertencia_tb7)
        Me.Panel2.Controls.Add(Me.Panel59)
        Me.Panel2.Controls.Add(Me.Panel15)
        Me.Panel2.Controls.Add(Me.Label248)
        Me.Panel2.Controls.Add(Me.Label247)
        Me.Panel2.Controls.Add(Me.tb_hab_20)
        Me.Panel2.Controls.Add(Me.Label246)
        Me.Panel2.Controls.Add(Me.Label245)
        Me.Panel2.Controls.Add(Me.tb_hab_18)
        Me.Panel2.Controls.Add(Me.Label244)
        Me.Panel2.Controls.Add(Me.tb_hab_16)
        Me.Panel2.Controls.Add(Me.Label243)
        Me.Panel2.Controls.Add(Me.Label242)
        Me.Panel2.Controls.Add(Me.tb_hab_14)
        Me.Panel2.Controls.Add(Me.Label241)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Controls.Add(Me.tb_hab_24)
        Me.Panel2.Controls.Add(Me.Label50)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.tb_hab_22)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.Label44)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.tb_hab_21)
        Me.Panel2.Controls.Add(Me.Label46)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.tb_hab_19)
        Me.Panel2.Controls.Add(Me.Label40)
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.tb_hab_17)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.tb_hab_15)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.tb_hab_13)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(817, 520)
        Me.Panel2.TabIndex = 189
        '
        'advertencia_rb4
        '
        Me.advertencia_rb4.Image = CType(resources.GetObject("advertencia_rb4.Image"), System.Drawing.Image)
        Me.advertencia_rb4.Location = New System.Drawing.Point(772, 404)
        Me.advertencia_rb4.Name = "advertencia_rb4"
        Me.advertencia_rb4.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb4.TabIndex = 130
        Me.advertencia_rb4.TabStop = False
        Me.advertencia_rb4.Visible = False
        '
        'advertencia_rb3
        '
        Me.advertencia_rb3.Image = CType(resources.GetObject("advertencia_rb3.Image"), System.Drawing.Image)
        Me.advertencia_rb3.Location = New System.Drawing.Point(772, 24)
        Me.advertencia_rb3.Name = "advertencia_rb3"
        Me.advertencia_rb3.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb3.TabIndex = 129
        Me.advertencia_rb3.TabStop = False
        Me.advertencia_rb3.Visible = False
        '
        'advertencia_tb17
        '
        Me.advertencia_tb17.Image = CType(resources.GetObject("advertencia_tb17.Image"), System.Drawing.Image)
        Me.advertencia_tb17.Location = New System.Drawing.Point(772, 444)
        Me.advertencia_tb17.Name = "advertencia_tb17"
        Me.advertencia_tb17.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb17.TabIndex = 128
        Me.advertencia_tb17.TabStop = False
        Me.advertencia_tb17.Visible = False
        '
        'advertencia_tb16
        '
        Me.advertencia_tb16.Image = CType(resources.GetObject("advertencia_tb16.Image"), System.Drawing.Image)
        Me.advertencia_tb16.Location = New System.Drawing.Point(772, 372)
        Me.advertencia_tb16.Name = "advertencia_tb16"
        Me.advertencia_tb16.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb16.TabIndex = 127
        Me.advertencia_tb16.TabStop = False
        Me.advertencia_tb16.Visible = False
        '
        'advertencia_tb15
        '
        Me.advertencia_tb15.Image = CType(resources.GetObject("advertencia_tb15.Image"), System.Drawing.Image)
        Me.advertencia_tb15.Location = New System.Drawing.Point(772, 344)
        Me.advertencia_tb15.Name = "advertencia_tb15"
        Me.advertencia_tb15.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb15.TabIndex = 126
        Me.advertencia_tb15.TabStop = False
        Me.advertencia_tb15.Visible = False
        '
        'advertencia_tb14
        '
        Me.advertencia_tb14.Image = CType(resources.GetObject("advertencia_tb14.Image"), System.Drawing.Image)
        Me.advertencia_tb14.Location = New System.Drawing.Point(772, 296)
        Me.advertencia_tb14.Name = "advertencia_tb14"
        Me.advertencia_tb14.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb14.TabIndex = 125
        Me.advertencia_tb14.TabStop = False
        Me.advertencia_tb14.Visible = False
        '
        'advertencia_tb13
        '
        Me.advertencia_tb13.Image = CType(resources.GetObject("advertencia_tb13.Image"), System.Drawing.Image)
        Me.advertencia_tb13.Location = New System.Drawing.Point(772, 268)
        Me.advertencia_tb13.Name = "advertencia_tb13"
        Me.advertencia_tb13.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb13.TabIndex = 124
        Me.advertencia_tb13.TabStop = False
        Me.advertencia_tb13.Visible = False
        '
        'advertencia_tb12
        '
        Me.advertencia_tb12.Image = CType(resources.GetObject("advertencia_tb12.Image"), System.Drawing.Image)
        Me.advertencia_tb12.Location = New System.Drawing.Point(772, 232)
        Me.advertencia_tb12.Name = "advertencia_tb12"
        Me.advertencia_tb12.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb12.TabIndex = 123
        Me.advertencia_tb12.TabStop = False
        Me.advertencia_tb12.Visible = False
        '
        'advertencia_tb11
        '
        Me.advertencia_tb11.Image = CType(resources.GetObject("advertencia_tb11.Image"), System.Drawing.Image)
        Me.advertencia_tb11.Location = New System.Drawing.Point(772, 204)
        Me.advertencia_tb11.Name = "advertencia_tb11"
        Me.advertencia_tb11.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb11.TabIndex = 122
        Me.advertencia_tb11.TabStop = False
        Me.advertencia_tb11.Visible = False
        '
        'advertencia_tb10
        '
        Me.advertencia_tb10.Image = CType(resources.GetObject("advertencia_tb10.Image"), System.Drawing.Image)
        Me.advertencia_tb10.Location = New System.Drawing.Point(772, 168)
        Me.advertencia_tb10.Name = "advertencia_tb10"
        Me.advertencia_tb10.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb10.TabIndex = 121
        Me.advertencia_tb10.TabStop = False
        Me.advertencia_tb10.Visible = False
        '
        'advertencia_tb9
        '
        Me.advertencia_tb9.Image = CType(resources.GetObject("advertencia_tb9.Image"), System.Drawing.Image)
        Me.advertencia_tb9.Location = New System.Drawing.Point(772, 140)
        Me.advertencia_tb9.Name = "advertencia_tb9"
        Me.advertencia_tb9.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb9.TabIndex = 120
        Me.advertencia_tb9.TabStop = False
        Me.advertencia_tb9.Visible = False
        '
        'advertencia_tb8
        '
        Me.advertencia_tb8.Image = CType(resources.GetObject("advertencia_tb8.Image"), System.Drawing.Image)
        Me.advertencia_tb8.Location = New System.Drawing.Point(772, 108)
        Me.advertencia_tb8.Name = "advertencia_tb8"
        Me.advertencia_tb8.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb8.TabIndex = 119
        Me.advertencia_tb8.TabStop = False
        Me.advertencia_tb8.Visible = False
        '
        'advertencia_tb7
        '
        Me.advertencia_tb7.Image = CType(resources.GetObject("advertencia_tb7.Image"), System.Drawing.Image)
        Me.advertencia_tb7.Location = New System.Drawing.Point(772, 80)
        Me.advertencia_tb7.Name = "advertencia_tb7"
        Me.advertencia_tb7.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb7.TabIndex = 118
        Me.advertencia_tb7.TabStop = False
        Me.advertencia_tb7.Visible = False
        '
        'Panel59
        '
        Me.Panel59.Controls.Add(Me.rd_no_3)
        Me.Panel59.Controls.Add(Me.rd_si_3)
        Me.Panel59.Location = New System.Drawing.Point(592, 24)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(168, 24)
        Me.Panel59.TabIndex = 67
        '
        'rd_no_3
        '
        Me.rd_no_3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_3.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_3.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_3.Name = "rd_no_3"
        Me.rd_no_3.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_3.TabIndex = 38
        Me.rd_no_3.Text = "No"
        '
        'rd_si_3
        '
        Me.rd_si_3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_3.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_3.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_3.Name = "rd_si_3"
        Me.rd_si_3.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_3.TabIndex = 37
        Me.rd_si_3.Text = "Si"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.rd_no_4)
        Me.Panel15.Controls.Add(Me.rd_si_4)
        Me.Panel15.Location = New System.Drawing.Point(592, 404)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(168, 24)
        Me.Panel15.TabIndex = 66
        '
        'rd_no_4
        '
        Me.rd_no_4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_4.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_4.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_4.Name = "rd_no_4"
        Me.rd_no_4.Size = New System.Drawing.Size(48, 17)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub
End Class
