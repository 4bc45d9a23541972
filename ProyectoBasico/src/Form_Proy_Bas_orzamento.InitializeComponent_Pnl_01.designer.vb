Partial Public Class Form_Proy_Bas_orzamento
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.LinkLabelSig = New System.Windows.Forms.LinkLabel
        Me.LinkLabelAnt = New System.Windows.Forms.LinkLabel
        Me.Pnl_01 = New System.Windows.Forms.Panel
        Me.Gb_01 = New controles.Groupb
        Me.tb32 = New System.Windows.Forms.TextBox
        Me.tb13 = New System.Windows.Forms.TextBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.Txt_p_35 = New System.Windows.Forms.TextBox
        Me.tb35 = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.Txt_p_08 = New System.Windows.Forms.TextBox
        Me.tb4 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Txt_p_06 = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.Txt_p_04 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Txt_p_02 = New System.Windows.Forms.TextBox
        Me.tb8 = New System.Windows.Forms.TextBox
        Me.tb6 = New System.Windows.Forms.TextBox
        Me.tb2 = New System.Windows.Forms.TextBox
        Me.tb38 = New System.Windows.Forms.TextBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.Txt_p_38 = New System.Windows.Forms.TextBox
        Me.tb33 = New System.Windows.Forms.TextBox
        Me.tb12 = New System.Windows.Forms.TextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.Txt_p_14 = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Txt_p_12 = New System.Windows.Forms.TextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.Txt_p_10 = New System.Windows.Forms.TextBox
        Me.tb14 = New System.Windows.Forms.TextBox
        Me.tb10 = New System.Windows.Forms.TextBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.Txt_p_33 = New System.Windows.Forms.TextBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.Txt_p_36 = New System.Windows.Forms.TextBox
        Me.Label138 = New System.Windows.Forms.Label
        Me.Txt_p_34 = New System.Windows.Forms.TextBox
        Me.tb34 = New System.Windows.Forms.TextBox
        Me.tb36 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Txt_p_07 = New System.Windows.Forms.TextBox
        Me.Txt_p_01 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Txt_p_05 = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Txt_p_03 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.tb7 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.tb5 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.tb3 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb1 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Txt_p_39 = New System.Windows.Forms.TextBox
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Txt_p_37 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.tb37 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.tb39 = New System.Windows.Forms.TextBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.Txt_p_32 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Txt_p_13 = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Txt_p_11 = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Txt_p_09 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.tb11 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.tb9 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Txt_p_22 = New System.Windows.Forms.TextBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.Txt_p_20 = New System.Windows.Forms.TextBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.Txt_p_18 = New System.Windows.Forms.TextBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.Txt_p_16 = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.Txt_p_23 = New System.Windows.Forms.TextBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Txt_p_21 = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Txt_p_19 = New System.Windows.Forms.TextBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.Txt_p_17 = New System.Windows.Forms.TextBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.Txt_p_15 = New System.Windows.Forms.TextBox
        Me.tb16 = New System.Windows.Forms.TextBox
        Me.tb23 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.tb22 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.tb21 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.tb20 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tb19 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tb18 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.tb17 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.tb15 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Pnl_03 = New System.Windows.Forms.Panel
        Me.Gb_03 = New controles.Groupb
        Me.Txt_p_53 = New System.Windows.Forms.TextBox
        Me.Label156 = New System.Windows.Forms.Label
        Me.Txt_p_51 = New System.Windows.Forms.TextBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.Txt_p_52 = New System.Windows.Forms.TextBox
        Me.Label154 = New System.Windows.Forms.Label
        Me.Txt_p_50 = New System.Windows.Forms.TextBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.Txt_p_48 = New System.Windows.Forms.TextBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.Txt_p_49 = New System.Windows.Forms.TextBox
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Txt_p_47 = New System.Windows.Forms.TextBox
        Me.Txt_p_45 = New System.Windows.Forms.TextBox
        Me.Label149 = New System.Windows.Forms.Label
        Me.Txt_p_44 = New System.Windows.Forms.TextBox
        Me.Label147 = New System.Windows.Forms.Label
        Me.Txt_p_46 = New System.Windows.Forms.TextBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.tb53 = New System.Windows.Forms.TextBox
        Me.tb52 = New System.Windows.Forms.TextBox
        Me.tb51 = New System.Windows.Forms.TextBox
        Me.tb50 = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.tb49 = New System.Windows.Forms.TextBox
        Me.tb48 = New System.Windows.Forms.TextBox
        Me.tb47 = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.tb46 = New System.Windows.Forms.TextBox
        Me.tb45 = New System.Windows.Forms.TextBox
        Me.tb44 = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Control_advertencia_urb = New controles.control_advertencia
        Me.Label168 = New System.Windows.Forms.Label
        Me.Txt_p_tot_urb = New System.Windows.Forms.TextBox
        Me.Txt_p_61 = New System.Windows.Forms.TextBox
        Me.Label163 = New System.Windows.Forms.Label
        Me.Txt_p_60 = New System.Windows.Forms.TextBox
        Me.Label164 = New System.Windows.Forms.Label
        Me.Txt_p_59 = New System.Windows.Forms.TextBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.Txt_p_58 = New System.Windows.Forms.TextBox
        Me.Label162 = New System.Windows.Forms.Label
        Me.Txt_p_57 = New System.Windows.Forms.TextBox
        Me.Label157 = New System.Windows.Forms.Label
        Me.Txt_p_55 = New System.Windows.Forms.TextBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.Txt_p_56 = New System.Windows.Forms.TextBox
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Txt_p_54 = New System.Windows.Forms.TextBox
        Me.lb_urb = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.tb61 = New System.Windows.Forms.TextBox
        Me.tb60 = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.tb59 = New System.Windows.Forms.TextBox
        Me.tb58 = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.tb57 = New System.Windows.Forms.TextBox
        Me.tb56 = New System.Windows.Forms.TextBox
        Me.tb55 = New System.Windows.Forms.TextBox
        Me.tb54 = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Txt_p_61_bis = New System.Windows.Forms.TextBox
        Me.Label170 = New System.Windows.Forms.Label
        Me.tb61_bis = New System.Windows.Forms.TextBox
        Me.lb_tit_gestion_residuos = New System.Windows.Forms.Label
        Me.lb_desc_gestion_residuos = New System.Windows.Forms.Label
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Pnl_05 = New System.Windows.Forms.Panel
        Me.Groupb1 = New controles.Groupb
        Me.linkAjustarPEC = New System.Windows.Forms.LinkLabel
        Me.linkAjustarPEM = New System.Windows.Forms.LinkLabel
        Me.Label46 = New System.Windows.Forms.Label
        Me.tb_bi = New controles.Textbox_num
        Me.tb_gg = New controles.Textbox_num
        Me.tb_iva = New controles.Textbox_num
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.lb_pem = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.lb_gg = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.lb_bi = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.lb_iva = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.lb_Pec = New System.Windows.Forms.Label
        Me.tb_iva_ = New System.Windows.Forms.TextBox
        Me.tb_gg_ = New System.Windows.Forms.TextBox
        Me.tb_bi_ = New System.Windows.Forms.TextBox
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label56 = New System.Windows.Forms.Label
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.Pnl_04 = New System.Windows.Forms.Panel
        Me.Gb_04 = New controles.Groupb
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.tb63 = New System.Windows.Forms.TextBox
        Me.tb62 = New System.Windows.Forms.TextBox
        Me.Txt_p_63 = New System.Windows.Forms.TextBox
        Me.Txt_p_62 = New System.Windows.Forms.TextBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Control_advertencia_cc_ss = New controles.control_advertencia
        Me.Label169 = New System.Windows.Forms.Label
        Me.Txt_p_tot_cc_ss = New System.Windows.Forms.TextBox
        Me.Label_Total_cc_ss = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Pnl_02 = New System.Windows.Forms.Panel
        Me.Gb_02 = New controles.Groupb
        Me.Label146 = New System.Windows.Forms.Label
        Me.tb43 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Txt_p_43 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.tb29 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.tb28 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.tb27 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.tb26 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.tb25 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.tb24 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Txt_p_31 = New System.Windows.Forms.TextBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.Txt_p_29 = New System.Windows.Forms.TextBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.Txt_p_27 = New System.Windows.Forms.TextBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.Txt_p_25 = New System.Windows.Forms.TextBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.Txt_p_30 = New System.Windows.Forms.TextBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.Txt_p_28 = New System.Windows.Forms.TextBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.Txt_p_26 = New System.Windows.Forms.TextBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.Txt_p_24 = New System.Windows.Forms.TextBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.tb31 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.tb30 = New System.Windows.Forms.TextBox
        Me.Txt_p_41 = New System.Windows.Forms.TextBox
        Me.Label145 = New System.Windows.Forms.Label
        Me.Txt_p_42 = New System.Windows.Forms.TextBox
        Me.Label143 = New System.Windows.Forms.Label
        Me.Txt_p_40 = New System.Windows.Forms.TextBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.tb42 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.tb41 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.tb40 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.lb_edif = New System.Windows.Forms.Label
        Me.Control_advertencia_edif = New controles.control_advertencia
        Me.Label167 = New System.Windows.Forms.Label
        Me.Txt_p_tot_edif = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Pnl_superior = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Radio_orzamento_porcentaxes = New controles.control_radio_flat
        Me.Radio_orzamento_valores = New controles.control_radio_flat
        Me.pnl_porcentaxe_restante = New System.Windows.Forms.Panel
        Me.lb_porcentaxe_restante_valor = New System.Windows.Forms.Label
        Me.lb_porcentaxe_restante = New System.Windows.Forms.Label
        Me.advertencia_porcentaxe_restante = New controles.control_advertencia
        Me.Pnl_01.SuspendLayout()
        Me.Gb_01.SuspendLayout()
        Me.Pnl_03.SuspendLayout()
        Me.Gb_03.SuspendLayout()
        Me.Pnl_05.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Pnl_04.SuspendLayout()
        Me.Gb_04.SuspendLayout()
        Me.Pnl_02.SuspendLayout()
        Me.Gb_02.SuspendLayout()
        Me.Pnl_superior.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnl_porcentaxe_restante.SuspendLayout()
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
        Me.progressCaracteristicas.PasosTotales = 4
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 37
        '
        'LinkLabelSig
        '
        Me.LinkLabelSig.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabelSig.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelSig.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabelSig.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabelSig.Name = "LinkLabelSig"
        Me.LinkLabelSig.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabelSig.TabIndex = 39
        Me.LinkLabelSig.TabStop = True
        Me.LinkLabelSig.Text = "Siguiente"
        Me.LinkLabelSig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabelAnt
        '
        Me.LinkLabelAnt.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabelAnt.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabelAnt.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabelAnt.Location = New System.Drawing.Point(12, 596)
        Me.LinkLabelAnt.Name = "LinkLabelAnt"
        Me.LinkLabelAnt.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabelAnt.TabIndex = 38
        Me.LinkLabelAnt.TabStop = True
        Me.LinkLabelAnt.Text = "Anterior"
        Me.LinkLabelAnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pnl_01
        '
        Me.Pnl_01.Controls.Add(Me.Gb_01)
        Me.Pnl_01.Controls.Add(Me.Label1)
        Me.Pnl_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_01.Location = New System.Drawing.Point(8, 72)
        Me.Pnl_01.Name = "Pnl_01"
        Me.Pnl_01.Size = New System.Drawing.Size(630, 490)
        Me.Pnl_01.TabIndex = 40
        '
        'Gb_01
        '
        Me.Gb_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_01.Controls.Add(Me.tb32)
        Me.Gb_01.Controls.Add(Me.tb13)
        Me.Gb_01.Controls.Add(Me.Label139)
        Me.Gb_01.Controls.Add(Me.Txt_p_35)
        Me.Gb_01.Controls.Add(Me.tb35)
        Me.Gb_01.Controls.Add(Me.Label83)
        Me.Gb_01.Controls.Add(Me.Txt_p_08)
        Me.Gb_01.Controls.Add(Me.tb4)
        Me.Gb_01.Controls.Add(Me.Label84)
        Me.Gb_01.Controls.Add(Me.Txt_p_06)
        Me.Gb_01.Controls.Add(Me.Label85)
        Me.Gb_01.Controls.Add(Me.Txt_p_04)
        Me.Gb_01.Controls.Add(Me.Label79)
        Me.Gb_01.Controls.Add(Me.Txt_p_02)
        Me.Gb_01.Controls.Add(Me.tb8)
        Me.Gb_01.Controls.Add(Me.tb6)
        Me.Gb_01.Controls.Add(Me.tb2)
        Me.Gb_01.Controls.Add(Me.tb38)
        Me.Gb_01.Controls.Add(Me.Label142)
        Me.Gb_01.Controls.Add(Me.Txt_p_38)
        Me.Gb_01.Controls.Add(Me.tb33)
        Me.Gb_01.Controls.Add(Me.tb12)
        Me.Gb_01.Controls.Add(Me.Label111)
        Me.Gb_01.Controls.Add(Me.Txt_p_14)
        Me.Gb_01.Controls.Add(Me.Label112)
        Me.Gb_01.Controls.Add(Me.Txt_p_12)
        Me.Gb_01.Controls.Add(Me.Label113)
        Me.Gb_01.Controls.Add(Me.Txt_p_10)
        Me.Gb_01.Controls.Add(Me.tb14)
        Me.Gb_01.Controls.Add(Me.tb10)
        Me.Gb_01.Controls.Add(Me.Label136)
        Me.Gb_01.Controls.Add(Me.Txt_p_33)
        Me.Gb_01.Controls.Add(Me.Label137)
        Me.Gb_01.Controls.Add(Me.Txt_p_36)
        Me.Gb_01.Controls.Add(Me.Label138)
        Me.Gb_01.Controls.Add(Me.Txt_p_34)
        Me.Gb_01.Controls.Add(Me.tb34)
        Me.Gb_01.Controls.Add(Me.tb36)
        Me.Gb_01.Controls.Add(Me.Label82)
        Me.Gb_01.Controls.Add(Me.Txt_p_07)
        Me.Gb_01.Controls.Add(Me.Txt_p_01)
        Me.Gb_01.Controls.Add(Me.Label81)
        Me.Gb_01.Controls.Add(Me.Txt_p_05)
        Me.Gb_01.Controls.Add(Me.Label80)
        Me.Gb_01.Controls.Add(Me.Txt_p_03)
        Me.Gb_01.Controls.Add(Me.Label58)
        Me.Gb_01.Controls.Add(Me.tb7)
        Me.Gb_01.Controls.Add(Me.tb5)
        Me.Gb_01.Controls.Add(Me.tb3)
        Me.Gb_01.Controls.Add(Me.tb1)
        Me.Gb_01.Controls.Add(Me.Txt_p_39)
        Me.Gb_01.Controls.Add(Me.Label140)
        Me.Gb_01.Controls.Add(Me.Label141)
        Me.Gb_01.Controls.Add(Me.Txt_p_37)
        Me.Gb_01.Controls.Add(Me.tb37)
        Me.Gb_01.Controls.Add(Me.tb39)
        Me.Gb_01.Controls.Add(Me.Label135)
        Me.Gb_01.Controls.Add(Me.Txt_p_32)
        Me.Gb_01.Controls.Add(Me.Label86)
        Me.Gb_01.Controls.Add(Me.Txt_p_13)
        Me.Gb_01.Controls.Add(Me.Label87)
        Me.Gb_01.Controls.Add(Me.Txt_p_11)
        Me.Gb_01.Controls.Add(Me.Label88)
        Me.Gb_01.Controls.Add(Me.Txt_p_09)
        Me.Gb_01.Controls.Add(Me.tb11)
        Me.Gb_01.Controls.Add(Me.tb9)
        Me.Gb_01.Controls.Add(Me.Label59)
        Me.Gb_01.Controls.Add(Me.Label69)
        Me.Gb_01.Controls.Add(Me.Label14)
        Me.Gb_01.Controls.Add(Me.Label12)
        Me.Gb_01.Controls.Add(Me.Label9)
        Me.Gb_01.Controls.Add(Me.Label7)
        Me.Gb_01.Controls.Add(Me.Label67)
        Me.Gb_01.Controls.Add(Me.Label71)
        Me.Gb_01.Controls.Add(Me.Label72)
        Me.Gb_01.Controls.Add(Me.Label16)
        Me.Gb_01.Controls.Add(Me.Label18)
        Me.Gb_01.Controls.Add(Me.Label20)
        Me.Gb_01.Controls.Add(Me.Label21)
        Me.Gb_01.Controls.Add(Me.Label65)
        Me.Gb_01.Controls.Add(Me.Label68)
        Me.Gb_01.Controls.Add(Me.Label13)
        Me.Gb_01.Controls.Add(Me.Label11)
        Me.Gb_01.Controls.Add(Me.Label8)
        Me.Gb_01.Controls.Add(Me.Label3)
        Me.Gb_01.Controls.Add(Me.Label66)
        Me.Gb_01.Controls.Add(Me.Label15)
        Me.Gb_01.Controls.Add(Me.Label17)
        Me.Gb_01.Controls.Add(Me.Label19)
        Me.Gb_01.Controls.Add(Me.Label70)
        Me.Gb_01.Controls.Add(Me.Label60)
        Me.Gb_01.Controls.Add(Me.Label10)
        Me.Gb_01.Controls.Add(Me.Label6)
        Me.Gb_01.Controls.Add(Me.Label49)
        Me.Gb_01.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gb_01.Location = New System.Drawing.Point(0, -4)
        Me.Gb_01.Name = "Gb_01"
        Me.Gb_01.Size = New System.Drawing.Size(620, 488)
        Me.Gb_01.TabIndex = 325
        Me.Gb_01.TabStop = False
        Me.Gb_01.Text = "Edificación"
        '
        'tb32
        '
        Me.tb32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb32.Location = New System.Drawing.Point(136, 330)
        Me.tb32.Name = "tb32"
        Me.tb32.Size = New System.Drawing.Size(110, 20)
        Me.tb32.TabIndex = 303
        Me.tb32.Text = ""
        '
        'tb13
        '
        Me.tb13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb13.Location = New System.Drawing.Point(136, 426)
        Me.tb13.Name = "tb13"
        Me.tb13.Size = New System.Drawing.Size(110, 20)
        Me.tb13.TabIndex = 13
        Me.tb13.Text = ""
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(594, 184)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(20, 20)
        Me.Label139.TabIndex = 302
        Me.Label139.Text = "%"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_35
        '
        Me.Txt_p_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_35.Location = New System.Drawing.Point(552, 184)
        Me.Txt_p_35.Name = "Txt_p_35"
        Me.Txt_p_35.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_35.TabIndex = 301
        Me.Txt_p_35.Text = ""
        Me.Txt_p_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb35
        '
        Me.tb35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb35.Location = New System.Drawing.Point(438, 184)
        Me.tb35.Name = "tb35"
        Me.tb35.Size = New System.Drawing.Size(110, 20)
        Me.tb35.TabIndex = 291
        Me.tb35.Text = ""
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(594, 136)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(20, 20)
        Me.Label83.TabIndex = 160
        Me.Label83.Text = "%"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_08
        '
        Me.Txt_p_08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_08.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_08.Location = New System.Drawing.Point(552, 136)
        Me.Txt_p_08.Name = "Txt_p_08"
        Me.Txt_p_08.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_08.TabIndex = 159
        Me.Txt_p_08.Text = ""
        Me.Txt_p_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb4
        '
        Me.tb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4.Location = New System.Drawing.Point(438, 88)
        Me.tb4.Name = "tb4"
        Me.tb4.Size = New System.Drawing.Size(110, 20)
        Me.tb4.TabIndex = 4
        Me.tb4.Text = ""
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(594, 112)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(20, 20)
        Me.Label84.TabIndex = 158
        Me.Label84.Text = "%"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_06
        '
        Me.Txt_p_06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_06.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_06.Location = New System.Drawing.Point(552, 112)
        Me.Txt_p_06.Name = "Txt_p_06"
        Me.Txt_p_06.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_06.TabIndex = 157
        Me.Txt_p_06.Text = ""
        Me.Txt_p_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(594, 88)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(20, 20)
        Me.Label85.TabIndex = 156
        Me.Label85.Text = "%"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_04
        '
        Me.Txt_p_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_04.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_04.Location = New System.Drawing.Point(552, 88)
        Me.Txt_p_04.Name = "Txt_p_04"
        Me.Txt_p_04.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_04.TabIndex = 155
        Me.Txt_p_04.Text = ""
        Me.Txt_p_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(594, 40)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(20, 20)
        Me.Label79.TabIndex = 148
        Me.Label79.Text = "%"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_02
        '
        Me.Txt_p_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_02.Location = New System.Drawing.Point(552, 40)
        Me.Txt_p_02.Name = "Txt_p_02"
        Me.Txt_p_02.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_02.TabIndex = 147
        Me.Txt_p_02.Text = ""
        Me.Txt_p_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb8
        '
        Me.tb8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8.Location = New System.Drawing.Point(438, 136)
        Me.tb8.Name = "tb8"
        Me.tb8.Size = New System.Drawing.Size(110, 20)
        Me.tb8.TabIndex = 8
        Me.tb8.Text = ""
        '
        'tb6
        '
        Me.tb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6.Location = New System.Drawing.Point(438, 112)
        Me.tb6.Name = "tb6"
        Me.tb6.Size = New System.Drawing.Size(110, 20)
        Me.tb6.TabIndex = 6
        Me.tb6.Text = ""
        '
        'tb2
        '
        Me.tb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2.Location = New System.Drawing.Point(438, 40)
        Me.tb2.Name = "tb2"
        Me.tb2.Size = New System.Drawing.Size(110, 20)
        Me.tb2.TabIndex = 2
        Me.tb2.Text = ""
        '
        'tb38
        '
        Me.tb38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb38.Location = New System.Drawing.Point(438, 256)
        Me.tb38.Name = "tb38"
        Me.tb38.Size = New System.Drawing.Size(110, 20)
        Me.tb38.TabIndex = 306
        Me.tb38.Text = ""
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(594, 256)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(20, 20)
        Me.Label142.TabIndex = 324
        Me.Label142.Text = "%"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_38
        '
        Me.Txt_p_38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_38.Location = New System.Drawing.Point(552, 256)
        Me.Txt_p_38.Name = "Txt_p_38"
        Me.Txt_p_38.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_38.TabIndex = 323
        Me.Txt_p_38.Text = ""
        Me.Txt_p_38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb33
        '
        Me.tb33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb33.Location = New System.Drawing.Point(438, 330)
        Me.tb33.Name = "tb33"
        Me.tb33.Size = New System.Drawing.Size(110, 20)
        Me.tb33.TabIndex = 304
        Me.tb33.Text = ""
        '
        'tb12
        '
        Me.tb12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb12.Location = New System.Drawing.Point(438, 402)
        Me.tb12.Name = "tb12"
        Me.tb12.Size = New System.Drawing.Size(110, 20)
        Me.tb12.TabIndex = 12
        Me.tb12.Text = ""
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(594, 426)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(20, 20)
        Me.Label111.TabIndex = 172
        Me.Label111.Text = "%"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_14
        '
        Me.Txt_p_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_14.Location = New System.Drawing.Point(552, 426)
        Me.Txt_p_14.Name = "Txt_p_14"
        Me.Txt_p_14.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_14.TabIndex = 171
        Me.Txt_p_14.Text = ""
        Me.Txt_p_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(594, 402)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(20, 20)
        Me.Label112.TabIndex = 170
        Me.Label112.Text = "%"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_12
        '
        Me.Txt_p_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_12.Location = New System.Drawing.Point(552, 402)
        Me.Txt_p_12.Name = "Txt_p_12"
        Me.Txt_p_12.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_12.TabIndex = 169
        Me.Txt_p_12.Text = ""
        Me.Txt_p_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(594, 378)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(20, 20)
        Me.Label113.TabIndex = 168
        Me.Label113.Text = "%"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_10
        '
        Me.Txt_p_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_10.Location = New System.Drawing.Point(552, 378)
        Me.Txt_p_10.Name = "Txt_p_10"
        Me.Txt_p_10.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_10.TabIndex = 167
        Me.Txt_p_10.Text = ""
        Me.Txt_p_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb14
        '
        Me.tb14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb14.Location = New System.Drawing.Point(438, 426)
        Me.tb14.Name = "tb14"
        Me.tb14.Size = New System.Drawing.Size(110, 20)
        Me.tb14.TabIndex = 14
        Me.tb14.Text = ""
        '
        'tb10
        '
        Me.tb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10.Location = New System.Drawing.Point(438, 378)
        Me.tb10.Name = "tb10"
        Me.tb10.Size = New System.Drawing.Size(110, 20)
        Me.tb10.TabIndex = 10
        Me.tb10.Text = ""
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(594, 330)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(20, 20)
        Me.Label136.TabIndex = 318
        Me.Label136.Text = "%"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_33
        '
        Me.Txt_p_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_33.Location = New System.Drawing.Point(552, 330)
        Me.Txt_p_33.Name = "Txt_p_33"
        Me.Txt_p_33.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_33.TabIndex = 317
        Me.Txt_p_33.Text = ""
        Me.Txt_p_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(294, 208)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(20, 20)
        Me.Label137.TabIndex = 300
        Me.Label137.Text = "%"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
