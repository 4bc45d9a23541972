Partial Public Class Form_menu_proyecto_ejec
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_menu_proyecto_ejec))
        Me.Lkl_documentacion_necesaria = New System.Windows.Forms.LinkLabel()
        Me.Lkl_Observacions = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_presupuesto = New System.Windows.Forms.LinkLabel()
        Me.Lkl_PCCTE = New System.Windows.Forms.LinkLabel()
        Me.lbl_titulo_pliego = New System.Windows.Forms.Label()
        Me.Lkl_Sistema_estructural_derogado = New System.Windows.Forms.LinkLabel()
        Me.Lkl_instal_calefaccion_CT79 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel26 = New System.Windows.Forms.LinkLabel()
        Me.Lbl_Titulo_SS = New System.Windows.Forms.Label()
        Me.Lkl_PGCSS = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_control_obra = New System.Windows.Forms.LinkLabel()
        Me.Lkl_control_calidade = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel29 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_SU_S8 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_SU_S7 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_SU_S6 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_SU_S5 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_SU_S4 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_SU_S3 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_SU_S2 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_SU_S1 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_HE_S5 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_HE_S4 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_HE_S3 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_HE_S2 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_HE_S1 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_HS = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_HS_S5 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_HS_S4 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_HS_S3 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_HS_S2 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_HS_S1 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_SE = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_SU = New System.Windows.Forms.LinkLabel()
        Me.Lkl_DB_HE = New System.Windows.Forms.LinkLabel()
        Me.Lkl_s_acondicionamento = New System.Windows.Forms.LinkLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Lkl_acabados = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lkl_envolvinte_compartimentacion = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lkl_xustificacion_estructura = New System.Windows.Forms.LinkLabel()
        Me.Lkl_equipamento = New System.Windows.Forms.LinkLabel()
        Me.Lkl_climatizacion = New System.Windows.Forms.LinkLabel()
        Me.Lkl_ascensores = New System.Windows.Forms.LinkLabel()
        Me.Lkl_transporte = New System.Windows.Forms.LinkLabel()
        Me.Lkl_ventilacion = New System.Windows.Forms.LinkLabel()
        Me.Lkl_Anti_intrusion = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_suministro_combustibles = New System.Windows.Forms.LinkLabel()
        Me.CollapsiblePanelBar_proxecto_execucion = New Menus.PnlFondoMenuDesplegable(Me.components)
        Me.CollapsiblePanel_definicion = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanel_memoria_constructiva = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanel_Cumprimento_do_CTE = New Menus.PnlMenuDesplegable(Me.components)
        Me.Lkl_DB_HR = New System.Windows.Forms.LinkLabel()
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanel_Anexos_a_memoria = New Menus.PnlMenuDesplegable(Me.components)
        Me.Lkl_Eficiencia_energetica = New System.Windows.Forms.LinkLabel()
        Me.Lkl_EE_etiqueta = New System.Windows.Forms.LinkLabel()
        Me.Lkl_EE_certificado = New System.Windows.Forms.LinkLabel()
        Me.Lkl_EE_certificacion = New System.Windows.Forms.LinkLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CollapsiblePanel_Prego_de_condicions = New Menus.PnlMenuDesplegable(Me.components)
        Me.Lkl_PGCTE = New System.Windows.Forms.LinkLabel()
        Me.CollapsiblePanel_presupuesto = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanel_Outros_documentos = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanel_Normas_derogadas = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanel_planos = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanelBar_proxecto_execucion.SuspendLayout()
        Me.CollapsiblePanel_definicion.SuspendLayout()
        Me.CollapsiblePanel_memoria_constructiva.SuspendLayout()
        Me.CollapsiblePanel_Cumprimento_do_CTE.SuspendLayout()
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.SuspendLayout()
        Me.CollapsiblePanel_Anexos_a_memoria.SuspendLayout()
        Me.CollapsiblePanel_Prego_de_condicions.SuspendLayout()
        Me.CollapsiblePanel_presupuesto.SuspendLayout()
        Me.CollapsiblePanel_Outros_documentos.SuspendLayout()
        Me.CollapsiblePanel_Normas_derogadas.SuspendLayout()
        Me.CollapsiblePanel_planos.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lkl_documentacion_necesaria
        '
        Me.Lkl_documentacion_necesaria.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_documentacion_necesaria.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_documentacion_necesaria.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Lkl_documentacion_necesaria.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_documentacion_necesaria.LinkColor = System.Drawing.Color.White
        Me.Lkl_documentacion_necesaria.Location = New System.Drawing.Point(20, 46)
        Me.Lkl_documentacion_necesaria.Name = "Lkl_documentacion_necesaria"
        Me.Lkl_documentacion_necesaria.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_documentacion_necesaria.TabIndex = 10
        Me.Lkl_documentacion_necesaria.TabStop = True
        Me.Lkl_documentacion_necesaria.Text = "Documentación necesaria"
        '
        'Lkl_Observacions
        '
        Me.Lkl_Observacions.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_Observacions.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_Observacions.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Observacions.LinkColor = System.Drawing.Color.White
        Me.Lkl_Observacions.Location = New System.Drawing.Point(20, 82)
        Me.Lkl_Observacions.Name = "Lkl_Observacions"
        Me.Lkl_Observacions.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_Observacions.TabIndex = 8
        Me.Lkl_Observacions.TabStop = True
        Me.Lkl_Observacions.Text = "Observaciones"
        '
        'LinkLabel20
        '
        Me.LinkLabel20.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel20.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel20.LinkColor = System.Drawing.Color.White
        Me.LinkLabel20.Location = New System.Drawing.Point(20, 64)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(150, 16)
        Me.LinkLabel20.TabIndex = 4
        Me.LinkLabel20.TabStop = True
        Me.LinkLabel20.Text = "Advertencias"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(20, 28)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(150, 16)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Definición"
        '
        'LinkLabel21
        '
        Me.LinkLabel21.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel21.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel21.LinkColor = System.Drawing.Color.White
        Me.LinkLabel21.Location = New System.Drawing.Point(20, 28)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(150, 16)
        Me.LinkLabel21.TabIndex = 33
        Me.LinkLabel21.TabStop = True
        Me.LinkLabel21.Text = "Planos"
        '
        'Lkl_presupuesto
        '
        Me.Lkl_presupuesto.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_presupuesto.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_presupuesto.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_presupuesto.LinkColor = System.Drawing.Color.White
        Me.Lkl_presupuesto.Location = New System.Drawing.Point(20, 28)
        Me.Lkl_presupuesto.Name = "Lkl_presupuesto"
        Me.Lkl_presupuesto.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_presupuesto.TabIndex = 17
        Me.Lkl_presupuesto.TabStop = True
        Me.Lkl_presupuesto.Text = "Presupuesto"
        '
        'Lkl_PCCTE
        '
        Me.Lkl_PCCTE.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_PCCTE.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_PCCTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_PCCTE.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_PCCTE.LinkColor = System.Drawing.Color.White
        Me.Lkl_PCCTE.Location = New System.Drawing.Point(20, 118)
        Me.Lkl_PCCTE.Name = "Lkl_PCCTE"
        Me.Lkl_PCCTE.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_PCCTE.TabIndex = 33
        Me.Lkl_PCCTE.TabStop = True
        Me.Lkl_PCCTE.Text = "Pliego de condiciones"
        '
        'lbl_titulo_pliego
        '
        Me.lbl_titulo_pliego.BackColor = System.Drawing.Color.Transparent
        Me.lbl_titulo_pliego.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo_pliego.ForeColor = System.Drawing.Color.White
        Me.lbl_titulo_pliego.Location = New System.Drawing.Point(6, 100)
        Me.lbl_titulo_pliego.Name = "lbl_titulo_pliego"
        Me.lbl_titulo_pliego.Size = New System.Drawing.Size(156, 16)
        Me.lbl_titulo_pliego.TabIndex = 33
        Me.lbl_titulo_pliego.TabStop = True
        Me.lbl_titulo_pliego.Text = "Pliego de Condiciones"
        Me.lbl_titulo_pliego.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Lkl_Sistema_estructural_derogado
        '
        Me.Lkl_Sistema_estructural_derogado.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_Sistema_estructural_derogado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_Sistema_estructural_derogado.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Sistema_estructural_derogado.LinkColor = System.Drawing.Color.White
        Me.Lkl_Sistema_estructural_derogado.Location = New System.Drawing.Point(20, 78)
        Me.Lkl_Sistema_estructural_derogado.Name = "Lkl_Sistema_estructural_derogado"
        Me.Lkl_Sistema_estructural_derogado.Size = New System.Drawing.Size(148, 16)
        Me.Lkl_Sistema_estructural_derogado.TabIndex = 28
        Me.Lkl_Sistema_estructural_derogado.TabStop = True
        Me.Lkl_Sistema_estructural_derogado.Text = "Sistema estructural"
        '
        'Lkl_instal_calefaccion_CT79
        '
        Me.Lkl_instal_calefaccion_CT79.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_instal_calefaccion_CT79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_instal_calefaccion_CT79.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_instal_calefaccion_CT79.LinkColor = System.Drawing.Color.White
        Me.Lkl_instal_calefaccion_CT79.Location = New System.Drawing.Point(20, 60)
        Me.Lkl_instal_calefaccion_CT79.Name = "Lkl_instal_calefaccion_CT79"
        Me.Lkl_instal_calefaccion_CT79.Size = New System.Drawing.Size(148, 16)
        Me.Lkl_instal_calefaccion_CT79.TabIndex = 27
        Me.Lkl_instal_calefaccion_CT79.TabStop = True
        Me.Lkl_instal_calefaccion_CT79.Text = "Calefacción CT-79"
        '
        'LinkLabel17
        '
        Me.LinkLabel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel17.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel17.LinkColor = System.Drawing.Color.White
        Me.LinkLabel17.Location = New System.Drawing.Point(20, 28)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(150, 30)
        Me.LinkLabel17.TabIndex = 18
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "Justificación  Norma Térmica (NBE CT/79)"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.BackColor = System.Drawing.Color.Brown
        Me.LinkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel5.LinkColor = System.Drawing.Color.White
        Me.LinkLabel5.Location = New System.Drawing.Point(8, 133)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(152, 28)
        Me.LinkLabel5.TabIndex = 4
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Características constructivas"
        Me.LinkLabel5.Visible = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.BackColor = System.Drawing.Color.Red
        Me.LinkLabel2.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel2.Enabled = False
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.White
        Me.LinkLabel2.Location = New System.Drawing.Point(8, 44)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(144, 16)
        Me.LinkLabel2.TabIndex = 26
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Estudio geotécnico"
        Me.LinkLabel2.Visible = False
        '
        'LinkLabel23
        '
        Me.LinkLabel23.BackColor = System.Drawing.Color.Red
        Me.LinkLabel23.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel23.Enabled = False
        Me.LinkLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel23.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel23.LinkColor = System.Drawing.Color.White
        Me.LinkLabel23.Location = New System.Drawing.Point(8, 104)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(152, 28)
        Me.LinkLabel23.TabIndex = 25
        Me.LinkLabel23.TabStop = True
        Me.LinkLabel23.Text = "Manifestación de obra completa"
        Me.LinkLabel23.Visible = False
        '
        'LinkLabel13
        '
        Me.LinkLabel13.BackColor = System.Drawing.Color.Red
        Me.LinkLabel13.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel13.Enabled = False
        Me.LinkLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel13.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel13.LinkColor = System.Drawing.Color.White
        Me.LinkLabel13.Location = New System.Drawing.Point(8, 60)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(136, 16)
        Me.LinkLabel13.TabIndex = 17
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "Justificación NBE QB/90"
        Me.LinkLabel13.Visible = False
        '
        'LinkLabel14
        '
        Me.LinkLabel14.BackColor = System.Drawing.Color.Red
        Me.LinkLabel14.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel14.Enabled = False
        Me.LinkLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel14.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel14.LinkColor = System.Drawing.Color.White
        Me.LinkLabel14.Location = New System.Drawing.Point(8, 76)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(144, 24)
        Me.LinkLabel14.TabIndex = 16
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "Justificación Control de calidad en  Galicia"
        Me.LinkLabel14.Visible = False
        '
        'LinkLabel26
        '
        Me.LinkLabel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel26.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel26.LinkColor = System.Drawing.Color.White
        Me.LinkLabel26.Location = New System.Drawing.Point(20, 28)
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.Size = New System.Drawing.Size(150, 16)
        Me.LinkLabel26.TabIndex = 33
        Me.LinkLabel26.TabStop = True
        Me.LinkLabel26.Text = "Oficio de dirección"
        '
        'Lbl_Titulo_SS
        '
        Me.Lbl_Titulo_SS.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lbl_Titulo_SS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Titulo_SS.ForeColor = System.Drawing.Color.White
        Me.Lbl_Titulo_SS.Location = New System.Drawing.Point(6, 28)
        Me.Lbl_Titulo_SS.Name = "Lbl_Titulo_SS"
        Me.Lbl_Titulo_SS.Size = New System.Drawing.Size(162, 16)
        Me.Lbl_Titulo_SS.TabIndex = 50
        Me.Lbl_Titulo_SS.TabStop = True
        Me.Lbl_Titulo_SS.Text = "Seguridad y Salud"
        Me.Lbl_Titulo_SS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_PGCSS
        '
        Me.Lkl_PGCSS.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_PGCSS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_PGCSS.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_PGCSS.LinkColor = System.Drawing.Color.White
        Me.Lkl_PGCSS.Location = New System.Drawing.Point(20, 78)
        Me.Lkl_PGCSS.Name = "Lkl_PGCSS"
        Me.Lkl_PGCSS.Size = New System.Drawing.Size(148, 41)
        Me.Lkl_PGCSS.TabIndex = 34
        Me.Lkl_PGCSS.TabStop = True
        Me.Lkl_PGCSS.Text = "Pliego General de Condiciones de Seguridad y Salud"
        '
        'LinkLabel16
        '
        Me.LinkLabel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel16.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel16.LinkColor = System.Drawing.Color.White
        Me.LinkLabel16.Location = New System.Drawing.Point(20, 46)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(148, 27)
        Me.LinkLabel16.TabIndex = 28
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "Justificación seguridad y salud"
        '
        'Lkl_control_obra
        '
        Me.Lkl_control_obra.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_control_obra.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_control_obra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_control_obra.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_control_obra.LinkColor = System.Drawing.Color.White
        Me.Lkl_control_obra.Location = New System.Drawing.Point(20, 60)
        Me.Lkl_control_obra.Name = "Lkl_control_obra"
        Me.Lkl_control_obra.Size = New System.Drawing.Size(148, 16)
        Me.Lkl_control_obra.TabIndex = 44
        Me.Lkl_control_obra.TabStop = True
        Me.Lkl_control_obra.Text = "Plan de control de obra"
        '
        'Lkl_control_calidade
        '
        Me.Lkl_control_calidade.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_control_calidade.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_control_calidade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_control_calidade.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_control_calidade.LinkColor = System.Drawing.Color.White
        Me.Lkl_control_calidade.Location = New System.Drawing.Point(20, 107)
        Me.Lkl_control_calidade.Name = "Lkl_control_calidade"
        Me.Lkl_control_calidade.Size = New System.Drawing.Size(148, 28)
        Me.Lkl_control_calidade.TabIndex = 43
        Me.Lkl_control_calidade.TabStop = True
        Me.Lkl_control_calidade.Text = "Control de calidad en Galicia"
        '
        'LinkLabel18
        '
        Me.LinkLabel18.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel18.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel18.LinkColor = System.Drawing.Color.White
        Me.LinkLabel18.Location = New System.Drawing.Point(20, 28)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(148, 30)
        Me.LinkLabel18.TabIndex = 12
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "Justificación Norma Acústica NBE-CA 88"
        '
        'LinkLabel29
        '
        Me.LinkLabel29.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel29.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel29.LinkColor = System.Drawing.Color.White
        Me.LinkLabel29.Location = New System.Drawing.Point(20, 78)
        Me.LinkLabel29.Name = "LinkLabel29"
        Me.LinkLabel29.Size = New System.Drawing.Size(148, 28)
        Me.LinkLabel29.TabIndex = 42
        Me.LinkLabel29.TabStop = True
        Me.LinkLabel29.Text = "Justificación acústica Galicia"
        '
        'Lkl_DB_SU_S8
        '
        Me.Lkl_DB_SU_S8.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S8.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_SU_S8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_SU_S8.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_SU_S8.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S8.Location = New System.Drawing.Point(32, 440)
        Me.Lkl_DB_SU_S8.Name = "Lkl_DB_SU_S8"
        Me.Lkl_DB_SU_S8.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_SU_S8.TabIndex = 74
        Me.Lkl_DB_SU_S8.TabStop = True
        Me.Lkl_DB_SU_S8.Text = "SU 8 Acción del rayo"
        '
        'Lkl_DB_SU_S7
        '
        Me.Lkl_DB_SU_S7.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S7.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_SU_S7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_SU_S7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_SU_S7.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S7.Location = New System.Drawing.Point(32, 424)
        Me.Lkl_DB_SU_S7.Name = "Lkl_DB_SU_S7"
        Me.Lkl_DB_SU_S7.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_SU_S7.TabIndex = 73
        Me.Lkl_DB_SU_S7.TabStop = True
        Me.Lkl_DB_SU_S7.Text = "SU 7 Vehículos en movimiento"
        '
        'Lkl_DB_SU_S6
        '
        Me.Lkl_DB_SU_S6.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S6.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_SU_S6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_SU_S6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_SU_S6.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S6.Location = New System.Drawing.Point(32, 408)
        Me.Lkl_DB_SU_S6.Name = "Lkl_DB_SU_S6"
        Me.Lkl_DB_SU_S6.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_SU_S6.TabIndex = 72
        Me.Lkl_DB_SU_S6.TabStop = True
        Me.Lkl_DB_SU_S6.Text = "SU 6 Ahogamiento"
        '
        'Lkl_DB_SU_S5
        '
        Me.Lkl_DB_SU_S5.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S5.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_SU_S5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_SU_S5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_SU_S5.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S5.Location = New System.Drawing.Point(32, 392)
        Me.Lkl_DB_SU_S5.Name = "Lkl_DB_SU_S5"
        Me.Lkl_DB_SU_S5.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_SU_S5.TabIndex = 71
        Me.Lkl_DB_SU_S5.TabStop = True
        Me.Lkl_DB_SU_S5.Text = "SU 5 Situaciones alta ocupación"
        '
        'Lkl_DB_SU_S4
        '
        Me.Lkl_DB_SU_S4.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S4.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_SU_S4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_SU_S4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_SU_S4.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S4.Location = New System.Drawing.Point(32, 376)
        Me.Lkl_DB_SU_S4.Name = "Lkl_DB_SU_S4"
        Me.Lkl_DB_SU_S4.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_SU_S4.TabIndex = 70
        Me.Lkl_DB_SU_S4.TabStop = True
        Me.Lkl_DB_SU_S4.Text = "SU 4 Iluminación inadecuada"
        '
        'Lkl_DB_SU_S3
        '
        Me.Lkl_DB_SU_S3.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S3.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_SU_S3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_SU_S3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_SU_S3.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S3.Location = New System.Drawing.Point(32, 360)
        Me.Lkl_DB_SU_S3.Name = "Lkl_DB_SU_S3"
        Me.Lkl_DB_SU_S3.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_SU_S3.TabIndex = 69
        Me.Lkl_DB_SU_S3.TabStop = True
        Me.Lkl_DB_SU_S3.Text = "SU 3 Aprisionamiento"
        '
        'Lkl_DB_SU_S2
        '
        Me.Lkl_DB_SU_S2.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S2.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_SU_S2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_SU_S2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_SU_S2.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S2.Location = New System.Drawing.Point(32, 344)
        Me.Lkl_DB_SU_S2.Name = "Lkl_DB_SU_S2"
        Me.Lkl_DB_SU_S2.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_SU_S2.TabIndex = 68
        Me.Lkl_DB_SU_S2.TabStop = True
        Me.Lkl_DB_SU_S2.Text = "SU 2 Impacto o de atrapamiento"
        '
        'Lkl_DB_SU_S1
        '
        Me.Lkl_DB_SU_S1.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S1.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_SU_S1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_SU_S1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_SU_S1.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU_S1.Location = New System.Drawing.Point(32, 328)
        Me.Lkl_DB_SU_S1.Name = "Lkl_DB_SU_S1"
        Me.Lkl_DB_SU_S1.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_SU_S1.TabIndex = 67
        Me.Lkl_DB_SU_S1.TabStop = True
        Me.Lkl_DB_SU_S1.Text = "SU 1 Caídas"
        '
        'Lkl_DB_HE_S5
        '
        Me.Lkl_DB_HE_S5.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HE_S5.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_HE_S5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_HE_S5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_HE_S5.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HE_S5.Location = New System.Drawing.Point(32, 124)
        Me.Lkl_DB_HE_S5.Name = "Lkl_DB_HE_S5"
        Me.Lkl_DB_HE_S5.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_HE_S5.TabIndex = 66
        Me.Lkl_DB_HE_S5.TabStop = True
        Me.Lkl_DB_HE_S5.Text = "HE 5 Contribución fotovoltaica"
        '
        'Lkl_DB_HE_S4
        '
        Me.Lkl_DB_HE_S4.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HE_S4.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_HE_S4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_HE_S4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_HE_S4.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HE_S4.Location = New System.Drawing.Point(32, 108)
        Me.Lkl_DB_HE_S4.Name = "Lkl_DB_HE_S4"
        Me.Lkl_DB_HE_S4.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_HE_S4.TabIndex = 65
        Me.Lkl_DB_HE_S4.TabStop = True
        Me.Lkl_DB_HE_S4.Text = "HE 4  a. c. s."
        '
        'Lkl_DB_HE_S3
        '
        Me.Lkl_DB_HE_S3.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HE_S3.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_HE_S3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_HE_S3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_HE_S3.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HE_S3.Location = New System.Drawing.Point(32, 92)
        Me.Lkl_DB_HE_S3.Name = "Lkl_DB_HE_S3"
        Me.Lkl_DB_HE_S3.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_HE_S3.TabIndex = 64
        Me.Lkl_DB_HE_S3.TabStop = True
        Me.Lkl_DB_HE_S3.Text = "HE 3 Eficiencia  iluminación"
        '
        'Lkl_DB_HE_S2
        '
        Me.Lkl_DB_HE_S2.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HE_S2.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_HE_S2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_HE_S2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_HE_S2.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HE_S2.Location = New System.Drawing.Point(32, 76)
        Me.Lkl_DB_HE_S2.Name = "Lkl_DB_HE_S2"
        Me.Lkl_DB_HE_S2.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_HE_S2.TabIndex = 63
        Me.Lkl_DB_HE_S2.TabStop = True
        Me.Lkl_DB_HE_S2.Text = "HE 2 Rendimiento instalaciones"
        '
        'Lkl_DB_HE_S1
        '
        Me.Lkl_DB_HE_S1.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HE_S1.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_HE_S1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_HE_S1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_HE_S1.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HE_S1.Location = New System.Drawing.Point(32, 60)
        Me.Lkl_DB_HE_S1.Name = "Lkl_DB_HE_S1"
        Me.Lkl_DB_HE_S1.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_HE_S1.TabIndex = 62
        Me.Lkl_DB_HE_S1.TabStop = True
        Me.Lkl_DB_HE_S1.Text = "HE 1 Limitación demanda"
        '
        'Lkl_DB_HS
        '
        Me.Lkl_DB_HS.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HS.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_HS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_HS.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_HS.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HS.Location = New System.Drawing.Point(20, 144)
        Me.Lkl_DB_HS.Name = "Lkl_DB_HS"
        Me.Lkl_DB_HS.Size = New System.Drawing.Size(150, 30)
        Me.Lkl_DB_HS.TabIndex = 53
        Me.Lkl_DB_HS.TabStop = True
        Me.Lkl_DB_HS.Text = "Justificación de Salubridad (DB - HS)"
        '
        'Lkl_DB_HS_S5
        '
        Me.Lkl_DB_HS_S5.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HS_S5.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_HS_S5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_HS_S5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_HS_S5.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HS_S5.Location = New System.Drawing.Point(32, 240)
        Me.Lkl_DB_HS_S5.Name = "Lkl_DB_HS_S5"
        Me.Lkl_DB_HS_S5.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_HS_S5.TabIndex = 49
        Me.Lkl_DB_HS_S5.TabStop = True
        Me.Lkl_DB_HS_S5.Text = "HS 5 Evacuación de aguas"
        '
        'Lkl_DB_HS_S4
        '
        Me.Lkl_DB_HS_S4.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HS_S4.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_HS_S4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_HS_S4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_HS_S4.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HS_S4.Location = New System.Drawing.Point(32, 224)
        Me.Lkl_DB_HS_S4.Name = "Lkl_DB_HS_S4"
        Me.Lkl_DB_HS_S4.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_HS_S4.TabIndex = 48
        Me.Lkl_DB_HS_S4.TabStop = True
        Me.Lkl_DB_HS_S4.Text = "HS 4 Suministro de agua"
        '
        'Lkl_DB_HS_S3
        '
        Me.Lkl_DB_HS_S3.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HS_S3.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_HS_S3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_HS_S3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_HS_S3.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HS_S3.Location = New System.Drawing.Point(32, 208)
        Me.Lkl_DB_HS_S3.Name = "Lkl_DB_HS_S3"
        Me.Lkl_DB_HS_S3.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_HS_S3.TabIndex = 47
        Me.Lkl_DB_HS_S3.TabStop = True
        Me.Lkl_DB_HS_S3.Text = "HS 3 Calidad del aire interior"
        '
        'Lkl_DB_HS_S2
        '
        Me.Lkl_DB_HS_S2.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HS_S2.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_HS_S2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_HS_S2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_HS_S2.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HS_S2.Location = New System.Drawing.Point(32, 192)
        Me.Lkl_DB_HS_S2.Name = "Lkl_DB_HS_S2"
        Me.Lkl_DB_HS_S2.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_HS_S2.TabIndex = 46
        Me.Lkl_DB_HS_S2.TabStop = True
        Me.Lkl_DB_HS_S2.Text = "HS 2 Residuos"
        '
        'Lkl_DB_HS_S1
        '
        Me.Lkl_DB_HS_S1.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HS_S1.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_HS_S1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_HS_S1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_HS_S1.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HS_S1.Location = New System.Drawing.Point(32, 175)
        Me.Lkl_DB_HS_S1.Name = "Lkl_DB_HS_S1"
        Me.Lkl_DB_HS_S1.Size = New System.Drawing.Size(138, 14)
        Me.Lkl_DB_HS_S1.TabIndex = 45
        Me.Lkl_DB_HS_S1.TabStop = True
        Me.Lkl_DB_HS_S1.Text = "HS 1 Protección humedad"
        '
        'Lkl_DB_SE
        '
        Me.Lkl_DB_SE.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SE.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_SE.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_SE.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SE.Location = New System.Drawing.Point(20, 260)
        Me.Lkl_DB_SE.Name = "Lkl_DB_SE"
        Me.Lkl_DB_SE.Size = New System.Drawing.Size(150, 30)
        Me.Lkl_DB_SE.TabIndex = 17
        Me.Lkl_DB_SE.TabStop = True
        Me.Lkl_DB_SE.Text = "Justificación de Seguridad Estructural (DB - SE)"
        '
        'Lkl_DB_SU
        '
        Me.Lkl_DB_SU.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_SU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_SU.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_SU.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_SU.Location = New System.Drawing.Point(20, 296)
        Me.Lkl_DB_SU.Name = "Lkl_DB_SU"
        Me.Lkl_DB_SU.Size = New System.Drawing.Size(150, 30)
        Me.Lkl_DB_SU.TabIndex = 43
        Me.Lkl_DB_SU.TabStop = True
        Me.Lkl_DB_SU.Text = "Justificación de cumplimiento del DB - SU"
        '
        'Lkl_DB_HE
        '
        Me.Lkl_DB_HE.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HE.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_HE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_DB_HE.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_HE.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HE.Location = New System.Drawing.Point(20, 28)
        Me.Lkl_DB_HE.Name = "Lkl_DB_HE"
        Me.Lkl_DB_HE.Size = New System.Drawing.Size(150, 30)
        Me.Lkl_DB_HE.TabIndex = 44
        Me.Lkl_DB_HE.TabStop = True
        Me.Lkl_DB_HE.Text = "Justificación de cumplimiento del DB-HE"
        '
        'Lkl_s_acondicionamento
        '
        Me.Lkl_s_acondicionamento.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_s_acondicionamento.BackColor = System.Drawing.Color.Transparent
        Me.Lkl_s_acondicionamento.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_s_acondicionamento.LinkColor = System.Drawing.Color.White
        Me.Lkl_s_acondicionamento.Location = New System.Drawing.Point(20, 436)
        Me.Lkl_s_acondicionamento.Name = "Lkl_s_acondicionamento"
        Me.Lkl_s_acondicionamento.Size = New System.Drawing.Size(148, 40)
        Me.Lkl_s_acondicionamento.TabIndex = 61
        Me.Lkl_s_acondicionamento.TabStop = True
        Me.Lkl_s_acondicionamento.Text = "Sistema de acondicionamiento ambiental"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(6, 481)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(162, 16)
        Me.Label6.TabIndex = 53
        Me.Label6.TabStop = True
        Me.Label6.Text = "Equipamiento"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(6, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(164, 30)
        Me.Label5.TabIndex = 51
        Me.Label5.TabStop = True
        Me.Label5.Text = "Sistema de acondicionamiento e instalaciones"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_acabados
        '
        Me.Lkl_acabados.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_acabados.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_acabados.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_acabados.LinkColor = System.Drawing.Color.White
        Me.Lkl_acabados.Location = New System.Drawing.Point(20, 154)
        Me.Lkl_acabados.Name = "Lkl_acabados"
        Me.Lkl_acabados.Size = New System.Drawing.Size(148, 16)
        Me.Lkl_acabados.TabIndex = 50
        Me.Lkl_acabados.TabStop = True
        Me.Lkl_acabados.Text = "Sistema de acabados"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(6, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(162, 16)
        Me.Label4.TabIndex = 49
        Me.Label4.TabStop = True
        Me.Label4.Text = "Sistema de acabados"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_envolvinte_compartimentacion
        '
        Me.Lkl_envolvinte_compartimentacion.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_envolvinte_compartimentacion.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_envolvinte_compartimentacion.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_envolvinte_compartimentacion.LinkColor = System.Drawing.Color.White
        Me.Lkl_envolvinte_compartimentacion.Location = New System.Drawing.Point(20, 100)
        Me.Lkl_envolvinte_compartimentacion.Name = "Lkl_envolvinte_compartimentacion"
        Me.Lkl_envolvinte_compartimentacion.Size = New System.Drawing.Size(148, 30)
        Me.Lkl_envolvinte_compartimentacion.TabIndex = 46
        Me.Lkl_envolvinte_compartimentacion.TabStop = True
        Me.Lkl_envolvinte_compartimentacion.Text = "Sistema envolvente y de compartimentación"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(6, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(162, 30)
        Me.Label2.TabIndex = 45
        Me.Label2.TabStop = True
        Me.Label2.Text = "Sistema envolvente y de compartimentación"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 16)
        Me.Label1.TabIndex = 43
        Me.Label1.TabStop = True
        Me.Label1.Text = "Sistema estructural"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_xustificacion_estructura
        '
        Me.Lkl_xustificacion_estructura.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_xustificacion_estructura.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_xustificacion_estructura.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_xustificacion_estructura.LinkColor = System.Drawing.Color.White
        Me.Lkl_xustificacion_estructura.Location = New System.Drawing.Point(20, 46)
        Me.Lkl_xustificacion_estructura.Name = "Lkl_xustificacion_estructura"
        Me.Lkl_xustificacion_estructura.Size = New System.Drawing.Size(148, 16)
        Me.Lkl_xustificacion_estructura.TabIndex = 27
        Me.Lkl_xustificacion_estructura.TabStop = True
        Me.Lkl_xustificacion_estructura.Text = "Sistema estructural CTE"
        '
        'Lkl_equipamento
        '
        Me.Lkl_equipamento.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_equipamento.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_equipamento.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_equipamento.LinkColor = System.Drawing.Color.White
        Me.Lkl_equipamento.Location = New System.Drawing.Point(20, 499)
        Me.Lkl_equipamento.Name = "Lkl_equipamento"
        Me.Lkl_equipamento.Size = New System.Drawing.Size(148, 16)
        Me.Lkl_equipamento.TabIndex = 54
        Me.Lkl_equipamento.TabStop = True
        Me.Lkl_equipamento.Text = "Equipamiento"
        '
        'Lkl_climatizacion
        '
        Me.Lkl_climatizacion.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_climatizacion.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_climatizacion.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_climatizacion.LinkColor = System.Drawing.Color.White
        Me.Lkl_climatizacion.Location = New System.Drawing.Point(20, 388)
        Me.Lkl_climatizacion.Name = "Lkl_climatizacion"
        Me.Lkl_climatizacion.Size = New System.Drawing.Size(148, 16)
        Me.Lkl_climatizacion.TabIndex = 59
        Me.Lkl_climatizacion.TabStop = True
        Me.Lkl_climatizacion.Text = "Climatización"
        '
        'Lkl_ascensores
        '
        Me.Lkl_ascensores.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_ascensores.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_ascensores.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_ascensores.LinkColor = System.Drawing.Color.White
        Me.Lkl_ascensores.Location = New System.Drawing.Point(20, 334)
        Me.Lkl_ascensores.Name = "Lkl_ascensores"
        Me.Lkl_ascensores.Size = New System.Drawing.Size(148, 16)
        Me.Lkl_ascensores.TabIndex = 58
        Me.Lkl_ascensores.TabStop = True
        Me.Lkl_ascensores.Text = "Ascensores"
        '
        'Lkl_transporte
        '
        Me.Lkl_transporte.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_transporte.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_transporte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_transporte.LinkColor = System.Drawing.Color.White
        Me.Lkl_transporte.Location = New System.Drawing.Point(20, 352)
        Me.Lkl_transporte.Name = "Lkl_transporte"
        Me.Lkl_transporte.Size = New System.Drawing.Size(148, 16)
        Me.Lkl_transporte.TabIndex = 57
        Me.Lkl_transporte.TabStop = True
        Me.Lkl_transporte.Text = "Transporte"
        '
        'Lkl_ventilacion
        '
        Me.Lkl_ventilacion.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_ventilacion.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_ventilacion.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_ventilacion.LinkColor = System.Drawing.Color.White
        Me.Lkl_ventilacion.Location = New System.Drawing.Point(20, 370)
        Me.Lkl_ventilacion.Name = "Lkl_ventilacion"
        Me.Lkl_ventilacion.Size = New System.Drawing.Size(148, 16)
        Me.Lkl_ventilacion.TabIndex = 56
        Me.Lkl_ventilacion.TabStop = True
        Me.Lkl_ventilacion.Text = "Ventilación"
        '
        'Lkl_Anti_intrusion
        '
        Me.Lkl_Anti_intrusion.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_Anti_intrusion.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_Anti_intrusion.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Lkl_Anti_intrusion.ForeColor = System.Drawing.Color.White
        Me.Lkl_Anti_intrusion.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Anti_intrusion.LinkColor = System.Drawing.Color.White
        Me.Lkl_Anti_intrusion.Location = New System.Drawing.Point(20, 316)
        Me.Lkl_Anti_intrusion.Name = "Lkl_Anti_intrusion"
        Me.Lkl_Anti_intrusion.Size = New System.Drawing.Size(148, 16)
        Me.Lkl_Anti_intrusion.TabIndex = 55
        Me.Lkl_Anti_intrusion.TabStop = True
        Me.Lkl_Anti_intrusion.Text = "Anti-intrusión"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel11.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel11.LinkColor = System.Drawing.Color.White
        Me.LinkLabel11.Location = New System.Drawing.Point(20, 280)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(148, 16)
        Me.LinkLabel11.TabIndex = 10
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "Electricidad"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel10.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel10.LinkColor = System.Drawing.Color.White
        Me.LinkLabel10.Location = New System.Drawing.Point(20, 262)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(148, 16)
        Me.LinkLabel10.TabIndex = 11
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Calefacción CTE"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LinkLabel12.ForeColor = System.Drawing.Color.White
        Me.LinkLabel12.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel12.LinkColor = System.Drawing.Color.White
        Me.LinkLabel12.Location = New System.Drawing.Point(20, 298)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(148, 16)
        Me.LinkLabel12.TabIndex = 9
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "Telecomunicaciones"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel7.LinkColor = System.Drawing.Color.White
        Me.LinkLabel7.Location = New System.Drawing.Point(20, 208)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(148, 16)
        Me.LinkLabel7.TabIndex = 8
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Auga fría"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel8.LinkColor = System.Drawing.Color.White
        Me.LinkLabel8.Location = New System.Drawing.Point(20, 226)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(148, 16)
        Me.LinkLabel8.TabIndex = 7
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Agua caliente"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel9.LinkColor = System.Drawing.Color.White
        Me.LinkLabel9.Location = New System.Drawing.Point(20, 244)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(148, 16)
        Me.LinkLabel9.TabIndex = 6
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Saneamiento"
        '
        'Lkl_suministro_combustibles
        '
        Me.Lkl_suministro_combustibles.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_suministro_combustibles.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_suministro_combustibles.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_suministro_combustibles.LinkColor = System.Drawing.Color.White
        Me.Lkl_suministro_combustibles.Location = New System.Drawing.Point(20, 406)
        Me.Lkl_suministro_combustibles.Name = "Lkl_suministro_combustibles"
        Me.Lkl_suministro_combustibles.Size = New System.Drawing.Size(148, 28)
        Me.Lkl_suministro_combustibles.TabIndex = 60
        Me.Lkl_suministro_combustibles.TabStop = True
        Me.Lkl_suministro_combustibles.Text = "Suministro de combustibles"
        '
        'CollapsiblePanelBar_proxecto_execucion
        '
        Me.CollapsiblePanelBar_proxecto_execucion.BackgroundImage = CType(resources.GetObject("CollapsiblePanelBar_proxecto_execucion.BackgroundImage"), System.Drawing.Image)
        Me.CollapsiblePanelBar_proxecto_execucion.Controls.Add(Me.CollapsiblePanel_definicion)
        Me.CollapsiblePanelBar_proxecto_execucion.Controls.Add(Me.CollapsiblePanel_memoria_constructiva)
        Me.CollapsiblePanelBar_proxecto_execucion.Controls.Add(Me.CollapsiblePanel_Cumprimento_do_CTE)
        Me.CollapsiblePanelBar_proxecto_execucion.Controls.Add(Me.CollapsiblePanel_Cumprimento_doutros_regulamentos)
        Me.CollapsiblePanelBar_proxecto_execucion.Controls.Add(Me.CollapsiblePanel_Anexos_a_memoria)
        Me.CollapsiblePanelBar_proxecto_execucion.Controls.Add(Me.CollapsiblePanel_Prego_de_condicions)
        Me.CollapsiblePanelBar_proxecto_execucion.Controls.Add(Me.CollapsiblePanel_presupuesto)
        Me.CollapsiblePanelBar_proxecto_execucion.Controls.Add(Me.CollapsiblePanel_Outros_documentos)
        Me.CollapsiblePanelBar_proxecto_execucion.Controls.Add(Me.CollapsiblePanel_Normas_derogadas)
        Me.CollapsiblePanelBar_proxecto_execucion.Controls.Add(Me.CollapsiblePanel_planos)
        Me.CollapsiblePanelBar_proxecto_execucion.Location = New System.Drawing.Point(0, 0)
        Me.CollapsiblePanelBar_proxecto_execucion.Name = "CollapsiblePanelBar_proxecto_execucion"
        Me.CollapsiblePanelBar_proxecto_execucion.Size = New System.Drawing.Size(192, 628)
        Me.CollapsiblePanelBar_proxecto_execucion.TabIndex = 16
        '
        'CollapsiblePanel_definicion
        '
        Me.CollapsiblePanel_definicion.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_definicion.Collapsed = False
        Me.CollapsiblePanel_definicion.Controls.Add(Me.Lkl_documentacion_necesaria)
        Me.CollapsiblePanel_definicion.Controls.Add(Me.Lkl_Observacions)
        Me.CollapsiblePanel_definicion.Controls.Add(Me.LinkLabel20)
        Me.CollapsiblePanel_definicion.Controls.Add(Me.LinkLabel1)
        Me.CollapsiblePanel_definicion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_definicion.Location = New System.Drawing.Point(6, 8)
        Me.CollapsiblePanel_definicion.Name = "CollapsiblePanel_definicion"
        Me.CollapsiblePanel_definicion.Size = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_definicion.TabIndex = 0
        Me.CollapsiblePanel_definicion.Tam_abierto = New System.Drawing.Size(178, 102)
        Me.CollapsiblePanel_definicion.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_definicion.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_definicion.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_definicion.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_definicion.Titulo_texto = "GENERALIDADES"
        Me.CollapsiblePanel_definicion.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'CollapsiblePanel_memoria_constructiva
        '
        Me.CollapsiblePanel_memoria_constructiva.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_memoria_constructiva.Collapsed = False
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Lkl_s_acondicionamento)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Lkl_acabados)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Label4)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Lkl_envolvinte_compartimentacion)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Label2)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Label1)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Lkl_xustificacion_estructura)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Lkl_equipamento)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Lkl_climatizacion)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Lkl_ascensores)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Lkl_transporte)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Lkl_ventilacion)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Lkl_Anti_intrusion)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.LinkLabel11)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.LinkLabel10)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.LinkLabel12)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.LinkLabel7)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.LinkLabel8)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.LinkLabel9)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Lkl_suministro_combustibles)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Label6)
        Me.CollapsiblePanel_memoria_constructiva.Controls.Add(Me.Label5)
        Me.CollapsiblePanel_memoria_constructiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_memoria_constructiva.Location = New System.Drawing.Point(6, 40)
        Me.CollapsiblePanel_memoria_constructiva.Name = "CollapsiblePanel_memoria_constructiva"
        Me.CollapsiblePanel_memoria_constructiva.Size = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_memoria_constructiva.TabIndex = 2
        Me.CollapsiblePanel_memoria_constructiva.Tam_abierto = New System.Drawing.Size(178, 520)
        Me.CollapsiblePanel_memoria_constructiva.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_memoria_constructiva.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_memoria_constructiva.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_memoria_constructiva.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_memoria_constructiva.Titulo_texto = "MEMORIA CONSTRUCTIVA"
        Me.CollapsiblePanel_memoria_constructiva.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'CollapsiblePanel_Cumprimento_do_CTE
        '
        Me.CollapsiblePanel_Cumprimento_do_CTE.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_Cumprimento_do_CTE.Collapsed = False
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_HR)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_SU_S7)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_SU_S8)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_SU_S6)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_SU_S5)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_SU_S4)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_SU_S3)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_SU_S2)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_SU_S1)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_HE_S5)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_HE_S4)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_HE_S3)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_HE_S2)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_HE_S1)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_HS)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_HS_S5)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_HS_S4)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_HS_S3)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_HS_S2)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_HS_S1)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_SE)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_SU)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Controls.Add(Me.Lkl_DB_HE)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Location = New System.Drawing.Point(6, 72)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Name = "CollapsiblePanel_Cumprimento_do_CTE"
        Me.CollapsiblePanel_Cumprimento_do_CTE.Size = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_Cumprimento_do_CTE.TabIndex = 3
        Me.CollapsiblePanel_Cumprimento_do_CTE.Tam_abierto = New System.Drawing.Size(178, 494)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_Cumprimento_do_CTE.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_Cumprimento_do_CTE.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_Cumprimento_do_CTE.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_Cumprimento_do_CTE.Titulo_texto = "CUMPLIMIENTO CTE"
        Me.CollapsiblePanel_Cumprimento_do_CTE.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Lkl_DB_HR
        '
        Me.Lkl_DB_HR.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HR.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_DB_HR.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_DB_HR.LinkColor = System.Drawing.Color.White
        Me.Lkl_DB_HR.Location = New System.Drawing.Point(20, 460)
        Me.Lkl_DB_HR.Name = "Lkl_DB_HR"
        Me.Lkl_DB_HR.Size = New System.Drawing.Size(150, 30)
        Me.Lkl_DB_HR.TabIndex = 75
        Me.Lkl_DB_HR.TabStop = True
        Me.Lkl_DB_HR.Text = "Justificación de Protección frente al ruido (DB - HR)"
        '
        'CollapsiblePanel_Cumprimento_doutros_regulamentos
        '
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Collapsed = False
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Controls.Add(Me.Lkl_control_obra)
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Controls.Add(Me.Lkl_control_calidade)
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Controls.Add(Me.LinkLabel18)
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Controls.Add(Me.LinkLabel29)
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Location = New System.Drawing.Point(6, 104)
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Name = "CollapsiblePanel_Cumprimento_doutros_regulamentos"
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Size = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.TabIndex = 4
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Tam_abierto = New System.Drawing.Size(178, 140)
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Titulo_texto = "OTROS REGLAMENTOS"
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'CollapsiblePanel_Anexos_a_memoria
        '
        Me.CollapsiblePanel_Anexos_a_memoria.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_Anexos_a_memoria.Collapsed = True
        Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_Eficiencia_energetica)
        Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_EE_etiqueta)
        Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_EE_certificado)
        Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_EE_certificacion)
        Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Label7)
        Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lbl_Titulo_SS)
        Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_PGCSS)
        Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.LinkLabel16)
        Me.CollapsiblePanel_Anexos_a_memoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_Anexos_a_memoria.Location = New System.Drawing.Point(6, 136)
        Me.CollapsiblePanel_Anexos_a_memoria.Name = "CollapsiblePanel_Anexos_a_memoria"
        Me.CollapsiblePanel_Anexos_a_memoria.Size = New System.Drawing.Size(178, 220)
        Me.CollapsiblePanel_Anexos_a_memoria.TabIndex = 9
        Me.CollapsiblePanel_Anexos_a_memoria.Tam_abierto = New System.Drawing.Size(178, 220)
        Me.CollapsiblePanel_Anexos_a_memoria.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_Anexos_a_memoria.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_Anexos_a_memoria.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_Anexos_a_memoria.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_Anexos_a_memoria.Titulo_texto = "ANEXOS A LA MEMORIA"
        Me.CollapsiblePanel_Anexos_a_memoria.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Lkl_Eficiencia_energetica
        '
        Me.Lkl_Eficiencia_energetica.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_Eficiencia_energetica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_Eficiencia_energetica.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Eficiencia_energetica.LinkColor = System.Drawing.Color.White
        Me.Lkl_Eficiencia_energetica.Location = New System.Drawing.Point(20, 142)
        Me.Lkl_Eficiencia_energetica.Name = "Lkl_Eficiencia_energetica"
        Me.Lkl_Eficiencia_energetica.Size = New System.Drawing.Size(148, 16)
        Me.Lkl_Eficiencia_energetica.TabIndex = 78
        Me.Lkl_Eficiencia_energetica.TabStop = True
        Me.Lkl_Eficiencia_energetica.Text = "Eficiencia energética"
        '
        'Lkl_EE_etiqueta
        '
        Me.Lkl_EE_etiqueta.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_EE_etiqueta.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_EE_etiqueta.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_EE_etiqueta.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_EE_etiqueta.LinkColor = System.Drawing.Color.White
        Me.Lkl_EE_etiqueta.Location = New System.Drawing.Point(32, 192)
        Me.Lkl_EE_etiqueta.Name = "Lkl_EE_etiqueta"
        Me.Lkl_EE_etiqueta.Size = New System.Drawing.Size(136, 24)
        Me.Lkl_EE_etiqueta.TabIndex = 75
        Me.Lkl_EE_etiqueta.TabStop = True
        Me.Lkl_EE_etiqueta.Text = "Etiqueta de eficiencia energética"
        '
        'Lkl_EE_certificado
        '
        Me.Lkl_EE_certificado.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_EE_certificado.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_EE_certificado.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_EE_certificado.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_EE_certificado.LinkColor = System.Drawing.Color.White
        Me.Lkl_EE_certificado.Location = New System.Drawing.Point(32, 176)
        Me.Lkl_EE_certificado.Name = "Lkl_EE_certificado"
        Me.Lkl_EE_certificado.Size = New System.Drawing.Size(136, 14)
        Me.Lkl_EE_certificado.TabIndex = 74
        Me.Lkl_EE_certificado.TabStop = True
        Me.Lkl_EE_certificado.Text = "Certificado del proyecto"
        '
        'Lkl_EE_certificacion
        '
        Me.Lkl_EE_certificacion.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_EE_certificacion.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_EE_certificacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_EE_certificacion.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_EE_certificacion.LinkColor = System.Drawing.Color.White
        Me.Lkl_EE_certificacion.Location = New System.Drawing.Point(32, 160)
        Me.Lkl_EE_certificacion.Name = "Lkl_EE_certificacion"
        Me.Lkl_EE_certificacion.Size = New System.Drawing.Size(136, 14)
        Me.Lkl_EE_certificacion.TabIndex = 73
        Me.Lkl_EE_certificacion.TabStop = True
        Me.Lkl_EE_certificacion.Text = "Certificación del proyecto"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(6, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(163, 16)
        Me.Label7.TabIndex = 72
        Me.Label7.TabStop = True
        Me.Label7.Text = "Eficiencia energética"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CollapsiblePanel_Prego_de_condicions
        '
        Me.CollapsiblePanel_Prego_de_condicions.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_Prego_de_condicions.Collapsed = False
        Me.CollapsiblePanel_Prego_de_condicions.Controls.Add(Me.Lkl_PGCTE)
        Me.CollapsiblePanel_Prego_de_condicions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_Prego_de_condicions.Location = New System.Drawing.Point(6, 580)
        Me.CollapsiblePanel_Prego_de_condicions.Name = "CollapsiblePanel_Prego_de_condicions"
        Me.CollapsiblePanel_Prego_de_condicions.Size = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_Prego_de_condicions.TabIndex = 10
        Me.CollapsiblePanel_Prego_de_condicions.Tam_abierto = New System.Drawing.Size(178, 74)
        Me.CollapsiblePanel_Prego_de_condicions.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_Prego_de_condicions.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_Prego_de_condicions.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_Prego_de_condicions.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_Prego_de_condicions.Titulo_texto = "PLIEGO DE CONDICIONES"
        Me.CollapsiblePanel_Prego_de_condicions.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Lkl_PGCTE
        '
        Me.Lkl_PGCTE.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_PGCTE.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_PGCTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_PGCTE.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_PGCTE.LinkColor = System.Drawing.Color.White
        Me.Lkl_PGCTE.Location = New System.Drawing.Point(18, 30)
        Me.Lkl_PGCTE.Name = "Lkl_PGCTE"
        Me.Lkl_PGCTE.Size = New System.Drawing.Size(150, 40)
        Me.Lkl_PGCTE.TabIndex = 34
        Me.Lkl_PGCTE.TabStop = True
        Me.Lkl_PGCTE.Text = "Pliego General de Condiciones Técnicas en la Edificación"
        '
        'CollapsiblePanel_presupuesto
        '
        Me.CollapsiblePanel_presupuesto.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_presupuesto.Collapsed = False
        Me.CollapsiblePanel_presupuesto.Controls.Add(Me.Lkl_presupuesto)
        Me.CollapsiblePanel_presupuesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_presupuesto.Location = New System.Drawing.Point(6, 612)
        Me.CollapsiblePanel_presupuesto.Name = "CollapsiblePanel_presupuesto"
        Me.CollapsiblePanel_presupuesto.Size = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_presupuesto.TabIndex = 7
        Me.CollapsiblePanel_presupuesto.Tam_abierto = New System.Drawing.Size(178, 48)
        Me.CollapsiblePanel_presupuesto.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_presupuesto.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_presupuesto.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_presupuesto.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_presupuesto.Titulo_texto = "PRESUPUESTO"
        Me.CollapsiblePanel_presupuesto.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'CollapsiblePanel_Outros_documentos
        '
        Me.CollapsiblePanel_Outros_documentos.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_Outros_documentos.Collapsed = False
        Me.CollapsiblePanel_Outros_documentos.Controls.Add(Me.LinkLabel26)
        Me.CollapsiblePanel_Outros_documentos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_Outros_documentos.Location = New System.Drawing.Point(6, 644)
        Me.CollapsiblePanel_Outros_documentos.Name = "CollapsiblePanel_Outros_documentos"
        Me.CollapsiblePanel_Outros_documentos.Size = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_Outros_documentos.TabIndex = 6
        Me.CollapsiblePanel_Outros_documentos.Tam_abierto = New System.Drawing.Size(178, 48)
        Me.CollapsiblePanel_Outros_documentos.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_Outros_documentos.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_Outros_documentos.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_Outros_documentos.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_Outros_documentos.Titulo_texto = "OTROS DOCUMENTOS"
        Me.CollapsiblePanel_Outros_documentos.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'CollapsiblePanel_Normas_derogadas
        '
        Me.CollapsiblePanel_Normas_derogadas.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_Normas_derogadas.Collapsed = False
        Me.CollapsiblePanel_Normas_derogadas.Controls.Add(Me.Lkl_PCCTE)
        Me.CollapsiblePanel_Normas_derogadas.Controls.Add(Me.lbl_titulo_pliego)
        Me.CollapsiblePanel_Normas_derogadas.Controls.Add(Me.Lkl_Sistema_estructural_derogado)
        Me.CollapsiblePanel_Normas_derogadas.Controls.Add(Me.Lkl_instal_calefaccion_CT79)
        Me.CollapsiblePanel_Normas_derogadas.Controls.Add(Me.LinkLabel17)
        Me.CollapsiblePanel_Normas_derogadas.Controls.Add(Me.LinkLabel5)
        Me.CollapsiblePanel_Normas_derogadas.Controls.Add(Me.LinkLabel2)
        Me.CollapsiblePanel_Normas_derogadas.Controls.Add(Me.LinkLabel23)
        Me.CollapsiblePanel_Normas_derogadas.Controls.Add(Me.LinkLabel13)
        Me.CollapsiblePanel_Normas_derogadas.Controls.Add(Me.LinkLabel14)
        Me.CollapsiblePanel_Normas_derogadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_Normas_derogadas.Location = New System.Drawing.Point(6, 676)
        Me.CollapsiblePanel_Normas_derogadas.Name = "CollapsiblePanel_Normas_derogadas"
        Me.CollapsiblePanel_Normas_derogadas.Size = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_Normas_derogadas.TabIndex = 5
        Me.CollapsiblePanel_Normas_derogadas.Tam_abierto = New System.Drawing.Size(178, 136)
        Me.CollapsiblePanel_Normas_derogadas.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_Normas_derogadas.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_Normas_derogadas.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_Normas_derogadas.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_Normas_derogadas.Titulo_texto = "NORMATIVA DEROGADA"
        Me.CollapsiblePanel_Normas_derogadas.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'CollapsiblePanel_planos
        '
        Me.CollapsiblePanel_planos.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_planos.Collapsed = False
        Me.CollapsiblePanel_planos.Controls.Add(Me.LinkLabel21)
        Me.CollapsiblePanel_planos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_planos.Location = New System.Drawing.Point(6, 708)
        Me.CollapsiblePanel_planos.Name = "CollapsiblePanel_planos"
        Me.CollapsiblePanel_planos.Size = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_planos.TabIndex = 8
        Me.CollapsiblePanel_planos.Tam_abierto = New System.Drawing.Size(178, 48)
        Me.CollapsiblePanel_planos.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_planos.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_planos.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_planos.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_planos.Titulo_texto = "PLANOS"
        Me.CollapsiblePanel_planos.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Form_menu_proyecto_ejec
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(192, 628)
        Me.Controls.Add(Me.CollapsiblePanelBar_proxecto_execucion)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_menu_proyecto_ejec"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.CollapsiblePanelBar_proxecto_execucion.ResumeLayout(False)
        Me.CollapsiblePanel_definicion.ResumeLayout(False)
        Me.CollapsiblePanel_memoria_constructiva.ResumeLayout(False)
        Me.CollapsiblePanel_Cumprimento_do_CTE.ResumeLayout(False)
        Me.CollapsiblePanel_Cumprimento_doutros_regulamentos.ResumeLayout(False)
        Me.CollapsiblePanel_Anexos_a_memoria.ResumeLayout(False)
        Me.CollapsiblePanel_Prego_de_condicions.ResumeLayout(False)
        Me.CollapsiblePanel_presupuesto.ResumeLayout(False)
        Me.CollapsiblePanel_Outros_documentos.ResumeLayout(False)
        Me.CollapsiblePanel_Normas_derogadas.ResumeLayout(False)
        Me.CollapsiblePanel_planos.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
