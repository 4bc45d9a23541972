Partial Class frm_LE_Xestion_Residuos
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_LE_Xestion_Residuos))
        Me.lbl_titulo = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Btn_rematar = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.Btn_visualizar = New System.Windows.Forms.Button
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Panel_01 = New System.Windows.Forms.Panel
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01
        Me.Label_Pnl_01_titulo = New System.Windows.Forms.Label
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label12 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.Panel_Titulo_parte_00 = New System.Windows.Forms.Panel
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lb_Titulo_parte_00_11 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_00_10 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_00_09 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_00_08 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_00_07 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_00_05 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_00_04 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_00_03 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_00_02 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_00_06 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_00_01 = New System.Windows.Forms.Label
        Me.Lkl_Seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_Anterior = New System.Windows.Forms.LinkLabel
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Pnl_00 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel_02 = New System.Windows.Forms.Panel
        Me.Groupb3 = New controles.Groupb
        Me.Label36 = New System.Windows.Forms.Label
        Me.Control_informacion_articulo7 = New controles.Control_informacion
        Me.Label4 = New System.Windows.Forms.Label
        Me.ctrl_MAM_NivI_3 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivI_2 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivI_1 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.ctrl_MAM_NivII_14 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_13 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.Label19 = New System.Windows.Forms.Label
        Me.ctrl_MAM_NivII_12 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_11 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_10 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_9 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_8 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_7 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_6 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_5 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_4 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_3 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_2 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_1 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Panel_04 = New System.Windows.Forms.Panel
        Me.Groupb4 = New controles.Groupb
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.ctrl_MAM_NivII_16 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_21 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_20 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_19 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_18 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_17 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_15 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.ctrl_MAM_NivII_31 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_30 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_29 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_28 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_27 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_26 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_25 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_24 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.Control_XestionResiduos_I = New controles.Control_XestionResiduos_Xestion
        Me.Control_XestionResiduos_II = New controles.Control_XestionResiduos_Xestion
        Me.TransPanel1 = New controles.TransPanel(Me.components)
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.ctrl_MAM_NivII_23 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_22 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.Label27 = New System.Windows.Forms.Label
        Me.Panel_06 = New System.Windows.Forms.Panel
        Me.Groupb5 = New controles.Groupb
        Me.Label1 = New System.Windows.Forms.Label
        Me.ctrl_MAM_NivII_54 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_53 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_52 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_51 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_50 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_49 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_48 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_47 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_46 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_45 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_44 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_43 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_42 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_41 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_40 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_39 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_38 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.ctrl_MAM_NivII_37 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_36 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_35 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_34 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_33 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.ctrl_MAM_NivII_32 = New controles.Ctrl_Xestion_Residuos_Elemento_MAM
        Me.Panel_07 = New System.Windows.Forms.Panel
        Me.Control_informacion_art8 = New controles.Control_informacion
        Me.Label49 = New System.Windows.Forms.Label
        Me.Panel_08 = New System.Windows.Forms.Panel
        Me.Panel_Titulo_parte_01 = New System.Windows.Forms.Panel
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lb_Titulo_parte_01_11 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_01_10 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_01_09 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_01_08 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_01_07 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_01_05 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_01_04 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_01_03 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_01_02 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_01_06 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_01_01 = New System.Windows.Forms.Label
        Me.Panel_03 = New System.Windows.Forms.Panel
        Me.Groupb1 = New controles.Groupb
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Panel_05 = New System.Windows.Forms.Panel
        Me.Groupb2 = New controles.Groupb
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Panel_info0 = New System.Windows.Forms.Panel
        Me.Label35 = New System.Windows.Forms.Label
        Me.Rtb_info_inicial = New System.Windows.Forms.RichTextBox
        Me.Panel_aplicacion1 = New System.Windows.Forms.Panel
        Me.Gb_P00_01 = New controles.Groupb
        Me.Label48 = New System.Windows.Forms.Label
        Me.Control_informacion3 = New controles.Control_informacion
        Me.Control_informacion2 = New controles.Control_informacion
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Control_informacion1 = New controles.Control_informacion
        Me.Radio_Aplicacion_Si = New controles.control_radio_flat
        Me.Radio_Aplicacion_No = New controles.control_radio_flat
        Me.Label37 = New System.Windows.Forms.Label
        Me.Panel_10_lugares = New System.Windows.Forms.Panel
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextControl_012 = New controles.TextControl_01
        Me.Panel_12_financiacion = New System.Windows.Forms.Panel
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextControl_013 = New controles.TextControl_01
        Me.Panel_11_estimacion = New System.Windows.Forms.Panel
        Me.Groupb6 = New controles.Groupb
        Me.Control_ir_a1 = New controles.Control_ir_a
        Me.Label78 = New System.Windows.Forms.Label
        Me.lb_EstimacionCoste = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Panel_13_procedimiento = New System.Windows.Forms.Panel
        Me.TextControl_014 = New controles.TextControl_01
        Me.Label55 = New System.Windows.Forms.Label
        Me.Panel_Titulo_parte_02 = New System.Windows.Forms.Panel
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lb_Titulo_parte_02_11 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_02_10 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_02_09 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_02_08 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_02_07 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_02_05 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_02_04 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_02_03 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_02_02 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_02_06 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_02_01 = New System.Windows.Forms.Label
        Me.Panel_Titulo_parte_03 = New System.Windows.Forms.Panel
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.lb_Titulo_parte_03_11 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_03_10 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_03_09 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_03_08 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_03_07 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_03_05 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_03_04 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_03_03 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_03_02 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_03_06 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_03_01 = New System.Windows.Forms.Label
        Me.Panel_Titulo_parte_04 = New System.Windows.Forms.Panel
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.lb_Titulo_parte_04_11 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_04_10 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_04_09 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_04_08 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_04_07 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_04_05 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_04_04 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_04_03 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_04_02 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_04_06 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_04_01 = New System.Windows.Forms.Label
        Me.Panel_Titulo_parte_05 = New System.Windows.Forms.Panel
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.lb_Titulo_parte_05_11 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_05_10 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_05_09 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_05_08 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_05_07 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_05_05 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_05_04 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_05_03 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_05_02 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_05_06 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_05_01 = New System.Windows.Forms.Label
        Me.Panel_Titulo_parte_06 = New System.Windows.Forms.Panel
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.lb_Titulo_parte_06_11 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_06_10 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_06_09 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_06_08 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_06_07 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_06_05 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_06_04 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_06_03 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_06_02 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_06_06 = New System.Windows.Forms.Label
        Me.lb_Titulo_parte_06_01 = New System.Windows.Forms.Label
        Me.Panel_09_medidas = New System.Windows.Forms.Panel
        Me.TextControl_015 = New controles.TextControl_01
        Me.Label76 = New System.Windows.Forms.Label
        Me.Panel_agentes = New System.Windows.Forms.Panel
        Me.Groupb7 = New controles.Groupb
        Me.Control_lista_axentes_arquitecto = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel_01.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.Panel_Titulo_parte_00.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Pnl_00.SuspendLayout()
        Me.Panel_02.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.Panel_04.SuspendLayout()
        Me.Groupb4.SuspendLayout()
        Me.Control_XestionResiduos_II.SuspendLayout()
        Me.Panel_06.SuspendLayout()
        Me.Groupb5.SuspendLayout()
        Me.Panel_07.SuspendLayout()
        Me.Panel_08.SuspendLayout()
        Me.Panel_Titulo_parte_01.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel_03.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.Panel_05.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.Panel_info0.SuspendLayout()
        Me.Panel_aplicacion1.SuspendLayout()
        Me.Gb_P00_01.SuspendLayout()
        Me.Panel_10_lugares.SuspendLayout()
        Me.Panel_12_financiacion.SuspendLayout()
        Me.Panel_11_estimacion.SuspendLayout()
        Me.Groupb6.SuspendLayout()
        Me.Panel_13_procedimiento.SuspendLayout()
        Me.Panel_Titulo_parte_02.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel_Titulo_parte_03.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel_Titulo_parte_04.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel_Titulo_parte_05.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel_Titulo_parte_06.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel_09_medidas.SuspendLayout()
        Me.Panel_agentes.SuspendLayout()
        Me.Groupb7.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_titulo
        '
        Me.lbl_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_titulo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.lbl_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lbl_titulo.Name = "lbl_titulo"
        Me.lbl_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lbl_titulo.TabIndex = 2
        Me.lbl_titulo.Text = "Gestión de residuos"
        Me.lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_visualizar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 596)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 50
        '
        'Btn_rematar
        '
        Me.Btn_rematar.BackColor = System.Drawing.Color.White
        Me.Btn_rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_rematar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_rematar.Name = "Btn_rematar"
        Me.Btn_rematar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_rematar.TabIndex = 45
        Me.Btn_rematar.Text = "Finalizar"
        '
        'btn_grabar_datos
        '
        Me.btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar_datos.Name = "btn_grabar_datos"
        Me.btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar_datos.TabIndex = 42
        Me.btn_grabar_datos.Text = "grabar datos"
        '
        'Btn_visualizar
        '
        Me.Btn_visualizar.BackColor = System.Drawing.Color.White
        Me.Btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.Btn_visualizar.Name = "Btn_visualizar"
        Me.Btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_visualizar.TabIndex = 44
        Me.Btn_visualizar.Text = "Visualizar"
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'Panel_01
        '
        Me.Panel_01.Controls.Add(Me.TPanel)
        Me.Panel_01.Controls.Add(Me.Label_Pnl_01_titulo)
        Me.Panel_01.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_01.Location = New System.Drawing.Point(4, 32)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(817, 538)
        Me.Panel_01.TabIndex = 10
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
        Me.TPanel.Location = New System.Drawing.Point(40, 120)
        Me.TPanel.Name = "TPanel"
        Me.TPanel.Size = New System.Drawing.Size(725, 384)
        Me.TPanel.TabIndex = 320
        Me.TPanel.Visible = False
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 384)
        Me.TextControl_011.TabIndex = 11
        '
        'Label_Pnl_01_titulo
        '
        Me.Label_Pnl_01_titulo.BackColor = System.Drawing.Color.White
        Me.Label_Pnl_01_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Pnl_01_titulo.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pnl_01_titulo.ForeColor = System.Drawing.Color.Black
        Me.Label_Pnl_01_titulo.Location = New System.Drawing.Point(40, 8)
        Me.Label_Pnl_01_titulo.Name = "Label_Pnl_01_titulo"
        Me.Label_Pnl_01_titulo.Size = New System.Drawing.Size(725, 32)
        Me.Label_Pnl_01_titulo.TabIndex = 128
        Me.Label_Pnl_01_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label12)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(40, 40)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 319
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
        Me.Radio_01_asistencia.Size = New System.Drawing.Size(456, 20)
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
        Me.Radio_01_texto.Size = New System.Drawing.Size(432, 20)
        Me.Radio_01_texto.TabIndex = 2
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(86, 204)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(604, 200)
        Me.TextControl_08_invisible.TabIndex = 317
        '
        'Panel_Titulo_parte_00
        '
        Me.Panel_Titulo_parte_00.Controls.Add(Me.Label38)
        Me.Panel_Titulo_parte_00.Controls.Add(Me.Label40)
        Me.Panel_Titulo_parte_00.Controls.Add(Me.Label41)
        Me.Panel_Titulo_parte_00.Controls.Add(Me.Label42)
        Me.Panel_Titulo_parte_00.Controls.Add(Me.Panel1)
        Me.Panel_Titulo_parte_00.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_parte_00.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Panel_Titulo_parte_00.Location = New System.Drawing.Point(4, 32)
        Me.Panel_Titulo_parte_00.Name = "Panel_Titulo_parte_00"
        Me.Panel_Titulo_parte_00.Size = New System.Drawing.Size(817, 538)
        Me.Panel_Titulo_parte_00.TabIndex = 353
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(684, 119)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 32)
        Me.Label38.TabIndex = 136
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(114, 119)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(20, 40)
        Me.Label40.TabIndex = 135
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(133, 119)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(552, 32)
        Me.Label41.TabIndex = 132
        Me.Label41.Text = "Real Decreto 105/2008"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(129, 71)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(560, 56)
        Me.Label42.TabIndex = 134
        Me.Label42.Text = "Gestión de residuos"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.lb_Titulo_parte_00_11)
        Me.Panel1.Controls.Add(Me.lb_Titulo_parte_00_10)
        Me.Panel1.Controls.Add(Me.lb_Titulo_parte_00_09)
        Me.Panel1.Controls.Add(Me.lb_Titulo_parte_00_08)
        Me.Panel1.Controls.Add(Me.lb_Titulo_parte_00_07)
        Me.Panel1.Controls.Add(Me.lb_Titulo_parte_00_05)
        Me.Panel1.Controls.Add(Me.lb_Titulo_parte_00_04)
        Me.Panel1.Controls.Add(Me.lb_Titulo_parte_00_03)
        Me.Panel1.Controls.Add(Me.lb_Titulo_parte_00_02)
        Me.Panel1.Controls.Add(Me.lb_Titulo_parte_00_06)
        Me.Panel1.Controls.Add(Me.lb_Titulo_parte_00_01)
        Me.Panel1.Location = New System.Drawing.Point(134, 151)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(552, 349)
        Me.Panel1.TabIndex = 133
        '
        'lb_Titulo_parte_00_11
        '
        Me.lb_Titulo_parte_00_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_00_11.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_00_11.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_00_11.Location = New System.Drawing.Point(4, 272)
        Me.lb_Titulo_parte_00_11.Name = "lb_Titulo_parte_00_11"
        Me.lb_Titulo_parte_00_11.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_00_11.TabIndex = 12
        Me.lb_Titulo_parte_00_11.Text = "7. Procedimiento de revisión"
        '
        'lb_Titulo_parte_00_10
        '
        Me.lb_Titulo_parte_00_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_00_10.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_00_10.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_00_10.Location = New System.Drawing.Point(4, 244)
        Me.lb_Titulo_parte_00_10.Name = "lb_Titulo_parte_00_10"
        Me.lb_Titulo_parte_00_10.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_00_10.TabIndex = 11
        Me.lb_Titulo_parte_00_10.Text = "6. Medios de financiación"
        '
        'lb_Titulo_parte_00_09
        '
        Me.lb_Titulo_parte_00_09.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_00_09.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_00_09.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_00_09.Location = New System.Drawing.Point(4, 216)
        Me.lb_Titulo_parte_00_09.Name = "lb_Titulo_parte_00_09"
        Me.lb_Titulo_parte_00_09.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_00_09.TabIndex = 10
        Me.lb_Titulo_parte_00_09.Text = "5. Estimación de costes"
        '
        'lb_Titulo_parte_00_08
        '
        Me.lb_Titulo_parte_00_08.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_00_08.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_00_08.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_00_08.Location = New System.Drawing.Point(4, 188)
        Me.lb_Titulo_parte_00_08.Name = "lb_Titulo_parte_00_08"
        Me.lb_Titulo_parte_00_08.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_00_08.TabIndex = 9
        Me.lb_Titulo_parte_00_08.Text = "4. Lugares e instalaciones"
        '
        'lb_Titulo_parte_00_07
        '
        Me.lb_Titulo_parte_00_07.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_00_07.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_00_07.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_00_07.Location = New System.Drawing.Point(4, 160)
        Me.lb_Titulo_parte_00_07.Name = "lb_Titulo_parte_00_07"
        Me.lb_Titulo_parte_00_07.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_00_07.TabIndex = 8
        Me.lb_Titulo_parte_00_07.Text = "3. Medidas a adoptar para conseguir los objetivos"
        '
        'lb_Titulo_parte_00_05
        '
        Me.lb_Titulo_parte_00_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_00_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_00_05.ForeColor = System.Drawing.Color.Black
        Me.lb_Titulo_parte_00_05.Location = New System.Drawing.Point(32, 102)
        Me.lb_Titulo_parte_00_05.Name = "lb_Titulo_parte_00_05"
        Me.lb_Titulo_parte_00_05.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_00_05.TabIndex = 7
        Me.lb_Titulo_parte_00_05.Text = "Potencialmente peligrosos y otros"
        '
        'lb_Titulo_parte_00_04
        '
        Me.lb_Titulo_parte_00_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_00_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_00_04.ForeColor = System.Drawing.Color.Black
        Me.lb_Titulo_parte_00_04.Location = New System.Drawing.Point(32, 78)
        Me.lb_Titulo_parte_00_04.Name = "lb_Titulo_parte_00_04"
        Me.lb_Titulo_parte_00_04.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_00_04.TabIndex = 6
        Me.lb_Titulo_parte_00_04.Text = "Naturaleza pétrea"
        '
        'lb_Titulo_parte_00_03
        '
        Me.lb_Titulo_parte_00_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_00_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_00_03.ForeColor = System.Drawing.Color.Black
        Me.lb_Titulo_parte_00_03.Location = New System.Drawing.Point(32, 54)
        Me.lb_Titulo_parte_00_03.Name = "lb_Titulo_parte_00_03"
        Me.lb_Titulo_parte_00_03.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_00_03.TabIndex = 5
        Me.lb_Titulo_parte_00_03.Text = "Naturaleza no pétrea"
        '
        'lb_Titulo_parte_00_02
        '
        Me.lb_Titulo_parte_00_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_00_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_00_02.ForeColor = System.Drawing.Color.Black
        Me.lb_Titulo_parte_00_02.Location = New System.Drawing.Point(32, 30)
        Me.lb_Titulo_parte_00_02.Name = "lb_Titulo_parte_00_02"
        Me.lb_Titulo_parte_00_02.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_00_02.TabIndex = 4
        Me.lb_Titulo_parte_00_02.Text = "Tierras y pétreos de la excavación"
        '
        'lb_Titulo_parte_00_06
        '
        Me.lb_Titulo_parte_00_06.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_00_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_00_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_00_06.Location = New System.Drawing.Point(4, 126)
        Me.lb_Titulo_parte_00_06.Name = "lb_Titulo_parte_00_06"
        Me.lb_Titulo_parte_00_06.Size = New System.Drawing.Size(540, 32)
        Me.lb_Titulo_parte_00_06.TabIndex = 3
        Me.lb_Titulo_parte_00_06.Text = "2. Objetivos específicos de valoración y eliminación"
        '
        'lb_Titulo_parte_00_01
        '
        Me.lb_Titulo_parte_00_01.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_00_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_00_01.ForeColor = System.Drawing.Color.Black
        Me.lb_Titulo_parte_00_01.Location = New System.Drawing.Point(4, 8)
        Me.lb_Titulo_parte_00_01.Name = "lb_Titulo_parte_00_01"
        Me.lb_Titulo_parte_00_01.Size = New System.Drawing.Size(540, 24)
        Me.lb_Titulo_parte_00_01.TabIndex = 0
        Me.lb_Titulo_parte_00_01.Text = "1. Previsión de la cantidad de residuos"
        '
        'Lkl_Seguinte
        '
        Me.Lkl_Seguinte.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Lkl_Seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_Seguinte.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lkl_Seguinte.LinkArea = New System.Windows.Forms.LinkArea(0, 255)
        Me.Lkl_Seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_Seguinte.Location = New System.Drawing.Point(148, 596)
        Me.Lkl_Seguinte.Name = "Lkl_Seguinte"
        Me.Lkl_Seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_Seguinte.TabIndex = 356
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
        Me.Lkl_Anterior.Location = New System.Drawing.Point(12, 596)
        Me.Lkl_Anterior.Name = "Lkl_Anterior"
        Me.Lkl_Anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_Anterior.TabIndex = 355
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
        Me.progressCaracteristicas.Location = New System.Drawing.Point(10, 574)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 1
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 354
        '
        'Pnl_00
        '
        Me.Pnl_00.Controls.Add(Me.Label2)
        Me.Pnl_00.Controls.Add(Me.PictureBox1)
        Me.Pnl_00.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_00.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Pnl_00.Location = New System.Drawing.Point(4, 32)
        Me.Pnl_00.Name = "Pnl_00"
        Me.Pnl_00.Size = New System.Drawing.Size(817, 538)
        Me.Pnl_00.TabIndex = 357
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(32, 40)
        Me.Label2.Name = "Label2"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
