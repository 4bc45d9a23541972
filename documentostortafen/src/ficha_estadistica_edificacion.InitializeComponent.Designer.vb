Partial Class ficha_estadistica_edificacion
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.WinButton3 = New System.Windows.Forms.Button
        Me.WinButton2 = New System.Windows.Forms.Button
        Me.WinButton1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.radio_24 = New controles.control_radio_flat
        Me.radio_23 = New controles.control_radio_flat
        Me.TextBox195 = New System.Windows.Forms.TextBox
        Me.TextBox196 = New System.Windows.Forms.TextBox
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.tb62 = New System.Windows.Forms.TextBox
        Me.Label_duracion2 = New System.Windows.Forms.Label
        Me.tb61 = New System.Windows.Forms.TextBox
        Me.Label_duracion1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.radio_22 = New controles.control_radio_flat
        Me.radio_21 = New controles.control_radio_flat
        Me.radio_20 = New controles.control_radio_flat
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1_1 = New System.Windows.Forms.Panel
        Me.radio_26 = New controles.control_radio_flat
        Me.radio_25 = New controles.control_radio_flat
        Me.tb60 = New System.Windows.Forms.TextBox
        Me.Label_num_viv = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Group_vivienda = New System.Windows.Forms.GroupBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Textbox_num60 = New controles.Textbox_num
        Me.Textbox_num59 = New controles.Textbox_num
        Me.Textbox_num58 = New controles.Textbox_num
        Me.Textbox_num57 = New controles.Textbox_num
        Me.Textbox_num56 = New controles.Textbox_num
        Me.Textbox_num55 = New controles.Textbox_num
        Me.Textbox_num54 = New controles.Textbox_num
        Me.Textbox_num53 = New controles.Textbox_num
        Me.Textbox_num52 = New controles.Textbox_num
        Me.Textbox_num51 = New controles.Textbox_num
        Me.Textbox_num50 = New controles.Textbox_num
        Me.Textbox_num49 = New controles.Textbox_num
        Me.Textbox_num48 = New controles.Textbox_num
        Me.Textbox_num47 = New controles.Textbox_num
        Me.Textbox_num46 = New controles.Textbox_num
        Me.Textbox_num45 = New controles.Textbox_num
        Me.Textbox_num44 = New controles.Textbox_num
        Me.Textbox_num43 = New controles.Textbox_num
        Me.Textbox_num42 = New controles.Textbox_num
        Me.Textbox_num41 = New controles.Textbox_num
        Me.Textbox_num40 = New controles.Textbox_num
        Me.Textbox_num39 = New controles.Textbox_num
        Me.Textbox_num38 = New controles.Textbox_num
        Me.Textbox_num37 = New controles.Textbox_num
        Me.Textbox_num36 = New controles.Textbox_num
        Me.Textbox_num35 = New controles.Textbox_num
        Me.Textbox_num34 = New controles.Textbox_num
        Me.Textbox_num33 = New controles.Textbox_num
        Me.Textbox_num32 = New controles.Textbox_num
        Me.Textbox_num31 = New controles.Textbox_num
        Me.Textbox_num30 = New controles.Textbox_num
        Me.Textbox_num29 = New controles.Textbox_num
        Me.Textbox_num28 = New controles.Textbox_num
        Me.Textbox_num27 = New controles.Textbox_num
        Me.Textbox_num26 = New controles.Textbox_num
        Me.Textbox_num25 = New controles.Textbox_num
        Me.Textbox_num24 = New controles.Textbox_num
        Me.Textbox_num23 = New controles.Textbox_num
        Me.Textbox_num22 = New controles.Textbox_num
        Me.Textbox_num21 = New controles.Textbox_num
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.tb_sup_solar = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.tb_sup_edif = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Checks20 = New checks
        Me.Checks19 = New checks
        Me.Checks18 = New checks
        Me.Checks17 = New checks
        Me.Checks16 = New checks
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Checks15 = New checks
        Me.Checks14 = New checks
        Me.Checks13 = New checks
        Me.Checks12 = New checks
        Me.Checks11 = New checks
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Checks10 = New checks
        Me.Checks9 = New checks
        Me.Checks8 = New checks
        Me.Checks7 = New checks
        Me.Checks6 = New checks
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Checks5 = New checks
        Me.Checks4 = New checks
        Me.Checks3 = New checks
        Me.Checks2 = New checks
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Checks1 = New checks
        Me.Label55 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label105 = New System.Windows.Forms.Label
        Me.Checks35 = New checks
        Me.Checks34 = New checks
        Me.Checks33 = New checks
        Me.Checks32 = New checks
        Me.Checks31 = New checks
        Me.Checks30 = New checks
        Me.Checks29 = New checks
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Checks28 = New checks
        Me.Label92 = New System.Windows.Forms.Label
        Me.Checks27 = New checks
        Me.Label91 = New System.Windows.Forms.Label
        Me.Checks26 = New checks
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Checks25 = New checks
        Me.Checks24 = New checks
        Me.Checks23 = New checks
        Me.Checks22 = New checks
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Checks21 = New checks
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Textbox_num140 = New controles.Textbox_num
        Me.Textbox_num139 = New controles.Textbox_num
        Me.Textbox_num138 = New controles.Textbox_num
        Me.Textbox_num137 = New controles.Textbox_num
        Me.Textbox_num136 = New controles.Textbox_num
        Me.Textbox_num135 = New controles.Textbox_num
        Me.Textbox_num134 = New controles.Textbox_num
        Me.Textbox_num133 = New controles.Textbox_num
        Me.Textbox_num132 = New controles.Textbox_num
        Me.Textbox_num131 = New controles.Textbox_num
        Me.Textbox_num130 = New controles.Textbox_num
        Me.Textbox_num129 = New controles.Textbox_num
        Me.Textbox_num128 = New controles.Textbox_num
        Me.Textbox_num127 = New controles.Textbox_num
        Me.Textbox_num126 = New controles.Textbox_num
        Me.Textbox_num125 = New controles.Textbox_num
        Me.Textbox_num124 = New controles.Textbox_num
        Me.Textbox_num123 = New controles.Textbox_num
        Me.Textbox_num122 = New controles.Textbox_num
        Me.Textbox_num121 = New controles.Textbox_num
        Me.Textbox_num120 = New controles.Textbox_num
        Me.Textbox_num119 = New controles.Textbox_num
        Me.Textbox_num118 = New controles.Textbox_num
        Me.Textbox_num117 = New controles.Textbox_num
        Me.Textbox_num116 = New controles.Textbox_num
        Me.Textbox_num115 = New controles.Textbox_num
        Me.Textbox_num114 = New controles.Textbox_num
        Me.Textbox_num113 = New controles.Textbox_num
        Me.Textbox_num112 = New controles.Textbox_num
        Me.Textbox_num111 = New controles.Textbox_num
        Me.Textbox_num110 = New controles.Textbox_num
        Me.Textbox_num109 = New controles.Textbox_num
        Me.Textbox_num108 = New controles.Textbox_num
        Me.Textbox_num107 = New controles.Textbox_num
        Me.Textbox_num106 = New controles.Textbox_num
        Me.Textbox_num105 = New controles.Textbox_num
        Me.Textbox_num104 = New controles.Textbox_num
        Me.Textbox_num103 = New controles.Textbox_num
        Me.Textbox_num102 = New controles.Textbox_num
        Me.Textbox_num101 = New controles.Textbox_num
        Me.Textbox_num100 = New controles.Textbox_num
        Me.Textbox_num99 = New controles.Textbox_num
        Me.Textbox_num98 = New controles.Textbox_num
        Me.Textbox_num97 = New controles.Textbox_num
        Me.Textbox_num96 = New controles.Textbox_num
        Me.Textbox_num95 = New controles.Textbox_num
        Me.Textbox_num94 = New controles.Textbox_num
        Me.Textbox_num93 = New controles.Textbox_num
        Me.Textbox_num92 = New controles.Textbox_num
        Me.Textbox_num91 = New controles.Textbox_num
        Me.Textbox_num90 = New controles.Textbox_num
        Me.Textbox_num89 = New controles.Textbox_num
        Me.Textbox_num88 = New controles.Textbox_num
        Me.Textbox_num87 = New controles.Textbox_num
        Me.Textbox_num86 = New controles.Textbox_num
        Me.Textbox_num85 = New controles.Textbox_num
        Me.Textbox_num84 = New controles.Textbox_num
        Me.Textbox_num83 = New controles.Textbox_num
        Me.Textbox_num82 = New controles.Textbox_num
        Me.Textbox_num81 = New controles.Textbox_num
        Me.Textbox_num80 = New controles.Textbox_num
        Me.Textbox_num79 = New controles.Textbox_num
        Me.Textbox_num78 = New controles.Textbox_num
        Me.Textbox_num77 = New controles.Textbox_num
        Me.Textbox_num76 = New controles.Textbox_num
        Me.Textbox_num75 = New controles.Textbox_num
        Me.Textbox_num74 = New controles.Textbox_num
        Me.Textbox_num73 = New controles.Textbox_num
        Me.Textbox_num72 = New controles.Textbox_num
        Me.Textbox_num71 = New controles.Textbox_num
        Me.Textbox_num70 = New controles.Textbox_num
        Me.Textbox_num69 = New controles.Textbox_num
        Me.Textbox_num68 = New controles.Textbox_num
        Me.Textbox_num67 = New controles.Textbox_num
        Me.Textbox_num66 = New controles.Textbox_num
        Me.Textbox_num65 = New controles.Textbox_num
        Me.Textbox_num64 = New controles.Textbox_num
        Me.Textbox_num63 = New controles.Textbox_num
        Me.Textbox_num62 = New controles.Textbox_num
        Me.Textbox_num61 = New controles.Textbox_num
        Me.Checks55 = New checks
        Me.Checks54 = New checks
        Me.Checks53 = New checks
        Me.Checks52 = New checks
        Me.Checks51 = New checks
        Me.Checks50 = New checks
        Me.Checks49 = New checks
        Me.Checks48 = New checks
        Me.Checks47 = New checks
        Me.Checks46 = New checks
        Me.Checks45 = New checks
        Me.Checks44 = New checks
        Me.Checks43 = New checks
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Checks36 = New checks
        Me.Checks37 = New checks
        Me.Checks38 = New checks
        Me.Checks39 = New checks
        Me.Checks40 = New checks
        Me.Checks41 = New checks
        Me.Checks42 = New checks
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.radio_12 = New controles.control_radio_flat
        Me.radio_11 = New controles.control_radio_flat
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.radio_10 = New controles.control_radio_flat
        Me.radio_9 = New controles.control_radio_flat
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.radio_8 = New controles.control_radio_flat
        Me.radio_7 = New controles.control_radio_flat
        Me.radio_6 = New controles.control_radio_flat
        Me.tb_otros_carpinteria = New System.Windows.Forms.TextBox
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.radio_5 = New controles.control_radio_flat
        Me.radio_4 = New controles.control_radio_flat
        Me.radio_3 = New controles.control_radio_flat
        Me.radio_2 = New controles.control_radio_flat
        Me.radio_1 = New controles.control_radio_flat
        Me.tb_otros_tipochan = New System.Windows.Forms.TextBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.radio_19 = New controles.control_radio_flat
        Me.radio_18 = New controles.control_radio_flat
        Me.radio_17 = New controles.control_radio_flat
        Me.radio_16 = New controles.control_radio_flat
        Me.radio_15 = New controles.control_radio_flat
        Me.radio_14 = New controles.control_radio_flat
        Me.radio_13 = New controles.control_radio_flat
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Panel8_2 = New System.Windows.Forms.Panel
        Me.Textbox_num147 = New controles.Textbox_num
        Me.Textbox_num146 = New controles.Textbox_num
        Me.Textbox_num145 = New controles.Textbox_num
        Me.TextBox148 = New System.Windows.Forms.TextBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Panel8_1 = New System.Windows.Forms.Panel
        Me.Textbox_num144 = New controles.Textbox_num
        Me.Textbox_num143 = New controles.Textbox_num
        Me.Textbox_num142 = New controles.Textbox_num
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Textbox_num158 = New controles.Textbox_num
        Me.Textbox_num157 = New controles.Textbox_num
        Me.Textbox_num156 = New controles.Textbox_num
        Me.Textbox_num155 = New controles.Textbox_num
        Me.Textbox_num154 = New controles.Textbox_num
        Me.Textbox_num153 = New controles.Textbox_num
        Me.Textbox_num152 = New controles.Textbox_num
        Me.Textbox_num151 = New controles.Textbox_num
        Me.Textbox_num150 = New controles.Textbox_num
        Me.Textbox_num149 = New controles.Textbox_num
        Me.Textbox_num168 = New controles.Textbox_num
        Me.Textbox_num167 = New controles.Textbox_num
        Me.Textbox_num166 = New controles.Textbox_num
        Me.Textbox_num165 = New controles.Textbox_num
        Me.Textbox_num164 = New controles.Textbox_num
        Me.Textbox_num163 = New controles.Textbox_num
        Me.Textbox_num162 = New controles.Textbox_num
        Me.Textbox_num161 = New controles.Textbox_num
        Me.Textbox_num160 = New controles.Textbox_num
        Me.Textbox_num159 = New controles.Textbox_num
        Me.Textbox_num178 = New controles.Textbox_num
        Me.Textbox_num177 = New controles.Textbox_num
        Me.Textbox_num176 = New controles.Textbox_num
        Me.Textbox_num175 = New controles.Textbox_num
        Me.Textbox_num174 = New controles.Textbox_num
        Me.Textbox_num173 = New controles.Textbox_num
        Me.Textbox_num172 = New controles.Textbox_num
        Me.Textbox_num171 = New controles.Textbox_num
        Me.Textbox_num170 = New controles.Textbox_num
        Me.Textbox_num169 = New controles.Textbox_num
        Me.Textbox_num188 = New controles.Textbox_num
        Me.Textbox_num187 = New controles.Textbox_num
        Me.Textbox_num186 = New controles.Textbox_num
        Me.Textbox_num185 = New controles.Textbox_num
        Me.Textbox_num184 = New controles.Textbox_num
        Me.Textbox_num183 = New controles.Textbox_num
        Me.Textbox_num182 = New controles.Textbox_num
        Me.Textbox_num181 = New controles.Textbox_num
        Me.Textbox_num180 = New controles.Textbox_num
        Me.Textbox_num179 = New controles.Textbox_num
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Textbox_num194 = New controles.Textbox_num
        Me.Textbox_num193 = New controles.Textbox_num
        Me.Textbox_num191 = New controles.Textbox_num
        Me.Textbox_num192 = New controles.Textbox_num
        Me.Textbox_num190 = New controles.Textbox_num
        Me.Textbox_num189 = New controles.Textbox_num
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label182 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Panel2bis = New System.Windows.Forms.Panel
        Me.Control_ir_a_01 = New controles.Control_ir_a
        Me.lbl_info = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.lb_presupuesto = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.radio_29 = New controles.control_radio_flat
        Me.radio_28 = New controles.control_radio_flat
        Me.radio_27 = New controles.control_radio_flat
        Me.Panel3_2 = New System.Windows.Forms.Panel
        Me.radio_33 = New controles.control_radio_flat
        Me.radio_32 = New controles.control_radio_flat
        Me.Panel3_1 = New System.Windows.Forms.Panel
        Me.radio_31 = New controles.control_radio_flat
        Me.radio_30 = New controles.control_radio_flat
        Me.Label_PEM = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1_1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Group_vivienda.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel8_2.SuspendLayout()
        Me.Panel8_1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel2bis.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel3_2.SuspendLayout()
        Me.Panel3_1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.WinButton3)
        Me.WinRoundPanel1.Controls.Add(Me.WinButton2)
        Me.WinRoundPanel1.Controls.Add(Me.WinButton1)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(162, Byte), CType(183, Byte), CType(201, Byte))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 154
        '
        'WinButton3
        '
        Me.WinButton3.BackColor = System.Drawing.Color.White
        Me.WinButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton3.Location = New System.Drawing.Point(6, 6)
        Me.WinButton3.Name = "WinButton3"
        Me.WinButton3.Size = New System.Drawing.Size(120, 24)
        Me.WinButton3.TabIndex = 32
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
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(752, 16)
        Me.Label1.TabIndex = 156
        Me.Label1.Text = "Promotor"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.White
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(16, 488)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(250, 22)
        Me.DateTimePicker1.TabIndex = 157
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(121, Byte), CType(147, Byte), CType(169, Byte))
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 3
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 158
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 160
        Me.LinkLabel_siguiente.TabStop = True
        Me.LinkLabel_siguiente.Text = "Siguiente"
        Me.LinkLabel_siguiente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel_anterior
        '
        Me.LinkLabel_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.LinkLabel_anterior.Location = New System.Drawing.Point(14, 596)
        Me.LinkLabel_anterior.Name = "LinkLabel_anterior"
        Me.LinkLabel_anterior.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_anterior.TabIndex = 159
        Me.LinkLabel_anterior.TabStop = True
        Me.LinkLabel_anterior.Text = "Anterior"
        Me.LinkLabel_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Panel1.Controls.Add(Me.radio_24)
        Me.Panel1.Controls.Add(Me.radio_23)
        Me.Panel1.Controls.Add(Me.TextBox195)
        Me.Panel1.Controls.Add(Me.TextBox196)
        Me.Panel1.Controls.Add(Me.Label186)
        Me.Panel1.Controls.Add(Me.Label185)
        Me.Panel1.Controls.Add(Me.Label184)
        Me.Panel1.Controls.Add(Me.tb62)
        Me.Panel1.Controls.Add(Me.Label_duracion2)
        Me.Panel1.Controls.Add(Me.tb61)
        Me.Panel1.Controls.Add(Me.Label_duracion1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.Panel1_1)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(818, 530)
        Me.Panel1.TabIndex = 161
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_cliente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(660, 26)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(570, 26)
        Me.Control_lista_axentes_cliente.Location = New System.Drawing.Point(8, 40)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.Size = New System.Drawing.Size(752, 48)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(752, 24)
        Me.Control_lista_axentes_cliente.TabIndex = 393
        '
        'radio_24
        '
        Me.radio_24.BorderColor = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.radio_24.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_24.Location = New System.Drawing.Point(32, 296)
        Me.radio_24.Name = "radio_24"
        Me.radio_24.Size = New System.Drawing.Size(128, 17)
        Me.radio_24.TabIndex = 178
        Me.radio_24.Text = "Si"
        '
        'radio_23
        '
        Me.radio_23.BorderColor = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.radio_23.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_23.Location = New System.Drawing.Point(32, 272)
        Me.radio_23.Name = "radio_23"
        Me.radio_23.Size = New System.Drawing.Size(128, 17)
        Me.radio_23.TabIndex = 177
        Me.radio_23.Text = "Non"
        '
        'TextBox195
        '
        Me.TextBox195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox195.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.Location = New System.Drawing.Point(512, 456)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(248, 20)
        Me.TextBox195.TabIndex = 176
        Me.TextBox195.Text = ""
        '
        'TextBox196
        '
        Me.TextBox196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox196.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox196.Location = New System.Drawing.Point(512, 424)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(248, 20)
        Me.TextBox196.TabIndex = 175
        Me.TextBox196.Text = ""
        '
        'Label186
        '
        Me.Label186.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(16, 456)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(456, 24)
        Me.Label186.TabIndex = 174
        Me.Label186.Text = "do técnico:"
        '
        'Label185
        '
        Me.Label185.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(16, 432)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(456, 24)
        Me.Label185.TabIndex = 173
        Me.Label185.Text = "do promotor:"
        '
        'Label184
        '
        Me.Label184.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(8, 408)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(376, 24)
        Me.Label184.TabIndex = 172
        Me.Label184.Text = "Teléfonos de contacto para posibles dúbidas ou aclaracións"
        '
        'tb62
        '
        Me.tb62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb62.Location = New System.Drawing.Point(512, 384)
        Me.tb62.Name = "tb62"
        Me.tb62.Size = New System.Drawing.Size(248, 20)
        Me.tb62.TabIndex = 170
        Me.tb62.Text = ""
        '
        'Label_duracion2
        '
        Me.Label_duracion2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_duracion2.Location = New System.Drawing.Point(16, 384)
        Me.Label_duracion2.Name = "Label_duracion2"
        Me.Label_duracion2.Size = New System.Drawing.Size(480, 24)
        Me.Label_duracion2.TabIndex = 171
        Me.Label_duracion2.Text = "Duración prevista da obra, en meses"
        '
        'tb61
        '
        Me.tb61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb61.Location = New System.Drawing.Point(512, 352)
        Me.tb61.Name = "tb61"
        Me.tb61.Size = New System.Drawing.Size(248, 20)
        Me.tb61.TabIndex = 168
        Me.tb61.Text = ""
        '
        'Label_duracion1
        '
        Me.Label_duracion1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_duracion1.Location = New System.Drawing.Point(16, 352)
        Me.Label_duracion1.Name = "Label_duracion1"
        Me.Label_duracion1.Size = New System.Drawing.Size(480, 32)
        Me.Label_duracion1.TabIndex = 169
        Me.Label_duracion1.Text = "Tempo previsto entre a concesión da licencia e o comenzo da obra, en meses."
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(8, 328)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(752, 16)
        Me.Label5.TabIndex = 167
        Me.Label5.Text = "Duración da obra"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.radio_22)
        Me.GroupBox1.Controls.Add(Me.radio_21)
        Me.GroupBox1.Controls.Add(Me.radio_20)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 136)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(752, 56)
        Me.GroupBox1.TabIndex = 163
        Me.GroupBox1.TabStop = False
        '
        'radio_22
        '
        Me.radio_22.BorderColor = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.radio_22.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_22.Location = New System.Drawing.Point(552, 24)
        Me.radio_22.Name = "radio_22"
        Me.radio_22.Size = New System.Drawing.Size(168, 17)
        Me.radio_22.TabIndex = 163
        Me.radio_22.Text = "Non Urbanizable"
        '
        'radio_21
        '
        Me.radio_21.BorderColor = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.radio_21.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_21.Location = New System.Drawing.Point(296, 24)
        Me.radio_21.Name = "radio_21"
        Me.radio_21.Size = New System.Drawing.Size(192, 17)
        Me.radio_21.TabIndex = 162
        Me.radio_21.Text = "Urbanizable"
        '
        'radio_20
        '
        Me.radio_20.BorderColor = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.radio_20.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_20.Location = New System.Drawing.Point(24, 24)
        Me.radio_20.Name = "radio_20"
        Me.radio_20.Size = New System.Drawing.Size(128, 17)
        Me.radio_20.TabIndex = 161
        Me.radio_20.Text = "Urbano"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 224)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(248, 40)
        Me.Label4.TabIndex = 162
        Me.Label4.Text = "¿Acollerase a edificación  ou obra, total ou parcialmente a protección oficial?"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(8, 200)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(752, 16)
        Me.Label3.TabIndex = 161
        Me.Label3.Text = "Réxime legal das obras"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(8, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(752, 16)
        Me.Label2.TabIndex = 157
        Me.Label2.Text = "Clasificación do solo "
        '
        'Panel1_1
        '
        Me.Panel1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1_1.Controls.Add(Me.radio_26)
        Me.Panel1_1.Controls.Add(Me.radio_25)
        Me.Panel1_1.Controls.Add(Me.tb60)
        Me.Panel1_1.Controls.Add(Me.Label_num_viv)
        Me.Panel1_1.Location = New System.Drawing.Point(272, 232)
        Me.Panel1_1.Name = "Panel1_1"
        Me.Panel1_1.Size = New System.Drawing.Size(488, 88)
        Me.Panel1_1.TabIndex = 166
        Me.Panel1_1.Visible = False
        '
        'radio_26
        '
        Me.radio_26.BorderColor = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.radio_26.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_26.Location = New System.Drawing.Point(32, 40)
        Me.radio_26.Name = "radio_26"
        Me.radio_26.Size = New System.Drawing.Size(304, 30)
        Me.radio_26.TabIndex = 180
        Me.radio_26.Text = "Outras vivendas protexidas segundo normativa propia da comunidade autónoma"
        '
        'radio_25
        '
        Me.radio_25.BorderColor = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.radio_25.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_25.Location = New System.Drawing.Point(32, 16)
        Me.radio_25.Name = "radio_25"
        Me.radio_25.Size = New System.Drawing.Size(272, 17)
        Me.radio_25.TabIndex = 179
        Me.radio_25.Text = "Vivenda de proteccion oficial(VPO)"
        '
        'tb60
        '
        Me.tb60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb60.Location = New System.Drawing.Point(368, 40)
        Me.tb60.Name = "tb60"
        Me.tb60.Size = New System.Drawing.Size(96, 20)
        Me.tb60.TabIndex = 168
        Me.tb60.Text = "0"
        Me.tb60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_num_viv
        '
        Me.Label_num_viv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_num_viv.Location = New System.Drawing.Point(368, 16)
        Me.Label_num_viv.Name = "Label_num_viv"
        Me.Label_num_viv.Size = New System.Drawing.Size(96, 24)
        Me.Label_num_viv.TabIndex = 169
        Me.Label_num_viv.Text = "Nº de vivendas"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.Group_vivienda)
        Me.Panel2.Controls.Add(Me.CheckBox2)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub

    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents WinButton3 As System.Windows.Forms.Button
    Friend WithEvents WinButton2 As System.Windows.Forms.Button
    Friend WithEvents WinButton1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox195 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox196 As System.Windows.Forms.TextBox
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents tb62 As System.Windows.Forms.TextBox
    Friend WithEvents Label_duracion2 As System.Windows.Forms.Label
    Friend WithEvents tb61 As System.Windows.Forms.TextBox
    Friend WithEvents Label_duracion1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1_1 As System.Windows.Forms.Panel
    Friend WithEvents tb60 As System.Windows.Forms.TextBox
    Friend WithEvents Label_num_viv As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Group_vivienda As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Textbox_num30 As controles.Textbox_num
    Friend WithEvents Textbox_num29 As controles.Textbox_num
    Friend WithEvents Textbox_num25 As controles.Textbox_num
    Friend WithEvents Textbox_num24 As controles.Textbox_num
    Friend WithEvents Textbox_num23 As controles.Textbox_num
    Friend WithEvents Textbox_num22 As controles.Textbox_num
    Friend WithEvents Textbox_num21 As controles.Textbox_num
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Checks35 As checks
    Friend WithEvents Checks34 As checks
    Friend WithEvents Checks33 As checks
    Friend WithEvents Checks32 As checks
    Friend WithEvents Checks31 As checks
    Friend WithEvents Checks30 As checks
    Friend WithEvents Checks29 As checks
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Checks28 As checks
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Checks27 As checks
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Checks26 As checks
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Checks21 As checks
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Checks55 As checks
    Friend WithEvents Checks54 As checks
    Friend WithEvents Checks53 As checks
    Friend WithEvents Checks52 As checks
    Friend WithEvents Checks51 As checks
    Friend WithEvents Checks50 As checks
    Friend WithEvents Checks49 As checks
    Friend WithEvents Checks48 As checks
    Friend WithEvents Checks47 As checks
    Friend WithEvents Checks46 As checks
    Friend WithEvents Checks45 As checks
    Friend WithEvents Checks44 As checks
    Friend WithEvents Checks43 As checks
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Checks36 As checks
    Friend WithEvents Checks37 As checks
    Friend WithEvents Checks38 As checks
    Friend WithEvents Checks39 As checks
    Friend WithEvents Checks40 As checks
    Friend WithEvents Checks41 As checks
    Friend WithEvents Checks42 As checks
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents tb_otros_tipochan As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Panel8_2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Panel8_1 As System.Windows.Forms.Panel
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Panel2bis As System.Windows.Forms.Panel
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents lb_presupuesto As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3_2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3_1 As System.Windows.Forms.Panel
    Friend WithEvents Label_PEM As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label

End Class
