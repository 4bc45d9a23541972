Option Strict Off
Option Explicit On
Partial Public Class Form_menu_proyecto_basico
	Inherits formulario_resx.form_resx
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_menu_proyecto_basico))
		Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel19 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
		Me.lbl_titulo_otros = New System.Windows.Forms.Label
		Me.LinkLabel22 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel18 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel16 = New System.Windows.Forms.LinkLabel
		Me.lbl_titulo_concello = New System.Windows.Forms.Label
		Me.LinkLabel26 = New System.Windows.Forms.LinkLabel
		Me.lbl_titulo_colegio = New System.Windows.Forms.Label
		Me.LinkLabel29 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel30 = New System.Windows.Forms.LinkLabel
		Me.Lkl_decreto_accesibilidad = New System.Windows.Forms.LinkLabel
		Me.Lkl_habitabilidad_galicia = New System.Windows.Forms.LinkLabel
		Me.Lkl_DB_SI_S6 = New System.Windows.Forms.LinkLabel
		Me.Lkl_DB_SI_S5 = New System.Windows.Forms.LinkLabel
		Me.Lkl_DB_SI_S4 = New System.Windows.Forms.LinkLabel
		Me.Lkl_DB_SI_S3 = New System.Windows.Forms.LinkLabel
		Me.Lkl_DB_SI_S2 = New System.Windows.Forms.LinkLabel
		Me.Lkl_DB_SI_S1 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
		Me.Link_cumplimientoCTE = New System.Windows.Forms.LinkLabel
		Me.Lkl_memoria_constructiva = New System.Windows.Forms.LinkLabel
		Me.LinkLabel17 = New System.Windows.Forms.LinkLabel
		Me.Lkl_requisitos_basicos = New System.Windows.Forms.LinkLabel
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Lkl_antecedentes = New System.Windows.Forms.LinkLabel
		Me.Label1 = New System.Windows.Forms.Label
		Me.LinkLabel14 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel15 = New System.Windows.Forms.LinkLabel
		Me.lbl_titulo_justificativa = New System.Windows.Forms.Label
		Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel13 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
		Me.lbl_titulo_expositiva = New System.Windows.Forms.Label
		Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel20 = New System.Windows.Forms.LinkLabel
		Me.Lkl_documentacion_necesaria = New System.Windows.Forms.LinkLabel
		Me.Lkl_Observacions = New System.Windows.Forms.LinkLabel
		Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
		Me.CollapsiblePanelBar1 = New PnlFondoMenuDesplegable(Me.components)
		Me.CollapsiblePanel_definicion = New PnlMenuDesplegable(Me.components)
		Me.CollapsiblePanel_Memoria_descriptiva = New PnlMenuDesplegable(Me.components)
		Me.CollapsiblePanel_Memoria_constructiva = New PnlMenuDesplegable(Me.components)
		Me.CollapsiblePanel_Cumprimento_CTE = New PnlMenuDesplegable(Me.components)
		Me.CollapsiblePanel_Outros_regulamentos = New PnlMenuDesplegable(Me.components)
		Me.Lkl_habitat_galego = New System.Windows.Forms.LinkLabel
		Me.CollapsiblePanel_Anexos_a_memoria = New PnlMenuDesplegable(Me.components)
		Me.Label4 = New System.Windows.Forms.Label
		Me.Lkl_Gestion_residuos = New System.Windows.Forms.LinkLabel
		Me.Lkl_Gestion_residuos_procedimiento = New System.Windows.Forms.LinkLabel
		Me.Lkl_Gestion_residuos_financiacion = New System.Windows.Forms.LinkLabel
		Me.Lkl_Gestion_residuos_costes = New System.Windows.Forms.LinkLabel
		Me.Lkl_Gestion_residuos_lugares = New System.Windows.Forms.LinkLabel
		Me.Lkl_Gestion_residuos_medidas = New System.Windows.Forms.LinkLabel
		Me.Lkl_Gestion_residuos_gestion = New System.Windows.Forms.LinkLabel
		Me.Lkl_Gestion_residuos_ambito = New System.Windows.Forms.LinkLabel
		Me.Lkl_Gestion_residuos_informacion = New System.Windows.Forms.LinkLabel
		Me.Lkl_Gestion_residuos_identificacion = New System.Windows.Forms.LinkLabel
		Me.CollapsiblePanel_presupuesto = New PnlMenuDesplegable(Me.components)
		Me.CollapsiblePanel_otros_documentos = New PnlMenuDesplegable(Me.components)
		Me.CollapsiblePanel_Normas_derogadas = New PnlMenuDesplegable(Me.components)
		Me.CollapsiblePanel_planos = New PnlMenuDesplegable(Me.components)
		Me.CollapsiblePanelBar1.SuspendLayout()
		Me.CollapsiblePanel_definicion.SuspendLayout()
		Me.CollapsiblePanel_Memoria_descriptiva.SuspendLayout()
		Me.CollapsiblePanel_Memoria_constructiva.SuspendLayout()
		Me.CollapsiblePanel_Cumprimento_CTE.SuspendLayout()
		Me.CollapsiblePanel_Outros_regulamentos.SuspendLayout()
		Me.CollapsiblePanel_Anexos_a_memoria.SuspendLayout()
		Me.CollapsiblePanel_presupuesto.SuspendLayout()
		Me.CollapsiblePanel_otros_documentos.SuspendLayout()
		Me.CollapsiblePanel_Normas_derogadas.SuspendLayout()
		Me.CollapsiblePanel_planos.SuspendLayout()
		Me.SuspendLayout()
		'
		'LinkLabel9
		'
		Me.LinkLabel9.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel9.LinkColor = System.Drawing.Color.White
		Me.LinkLabel9.Location = New System.Drawing.Point(20, 28)
		Me.LinkLabel9.Name = "LinkLabel9"
		Me.LinkLabel9.Size = New System.Drawing.Size(150, 16)
		Me.LinkLabel9.TabIndex = 1
		Me.LinkLabel9.TabStop = True
		Me.LinkLabel9.Text = "Planos"
		'
		'LinkLabel19
		'
		Me.LinkLabel19.ActiveLinkColor = System.Drawing.Color.White
		Me.LinkLabel19.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LinkLabel19.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel19.LinkColor = System.Drawing.Color.White
		Me.LinkLabel19.Location = New System.Drawing.Point(20, 28)
		Me.LinkLabel19.Name = "LinkLabel19"
		Me.LinkLabel19.Size = New System.Drawing.Size(150, 30)
		Me.LinkLabel19.TabIndex = 37
		Me.LinkLabel19.TabStop = True
		Me.LinkLabel19.Text = "Cumplimiento NBE CPI-96 contra incendios"
		'
		'LinkLabel2
		'
		Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.White
		Me.LinkLabel2.BackColor = System.Drawing.Color.Red
		Me.LinkLabel2.Enabled = False
		Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel2.LinkColor = System.Drawing.Color.White
		Me.LinkLabel2.Location = New System.Drawing.Point(8, 30)
		Me.LinkLabel2.Name = "LinkLabel2"
		Me.LinkLabel2.Size = New System.Drawing.Size(144, 20)
		Me.LinkLabel2.TabIndex = 45
		Me.LinkLabel2.TabStop = True
		Me.LinkLabel2.Text = "Cumplimiento L.O.U.G.A."
		Me.LinkLabel2.Visible = False
		'
		'lbl_titulo_otros
		'
		Me.lbl_titulo_otros.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.lbl_titulo_otros.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_titulo_otros.ForeColor = System.Drawing.Color.White
		Me.lbl_titulo_otros.Location = New System.Drawing.Point(6, 244)
		Me.lbl_titulo_otros.Name = "lbl_titulo_otros"
		Me.lbl_titulo_otros.Size = New System.Drawing.Size(162, 16)
		Me.lbl_titulo_otros.TabIndex = 45
		Me.lbl_titulo_otros.TabStop = True
		Me.lbl_titulo_otros.Text = "Otros"
		Me.lbl_titulo_otros.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'LinkLabel22
		'
		Me.LinkLabel22.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel22.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel22.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel22.LinkColor = System.Drawing.Color.White
		Me.LinkLabel22.Location = New System.Drawing.Point(20, 96)
		Me.LinkLabel22.Name = "LinkLabel22"
		Me.LinkLabel22.Size = New System.Drawing.Size(150, 30)
		Me.LinkLabel22.TabIndex = 11
		Me.LinkLabel22.TabStop = True
		Me.LinkLabel22.Text = "Declaración de compatibilidad"
		'
		'LinkLabel18
		'
		Me.LinkLabel18.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel18.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel18.LinkColor = System.Drawing.Color.White
		Me.LinkLabel18.Location = New System.Drawing.Point(20, 64)
		Me.LinkLabel18.Name = "LinkLabel18"
		Me.LinkLabel18.Size = New System.Drawing.Size(150, 30)
		Me.LinkLabel18.TabIndex = 10
		Me.LinkLabel18.TabStop = True
		Me.LinkLabel18.Text = "Comunicaión de encargo en impreso colegial"
		'
		'LinkLabel16
		'
		Me.LinkLabel16.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel16.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel16.LinkColor = System.Drawing.Color.White
		Me.LinkLabel16.Location = New System.Drawing.Point(20, 46)
		Me.LinkLabel16.Name = "LinkLabel16"
		Me.LinkLabel16.Size = New System.Drawing.Size(150, 16)
		Me.LinkLabel16.TabIndex = 9
		Me.LinkLabel16.TabStop = True
		Me.LinkLabel16.Text = "Minuta"
		'
		'lbl_titulo_concello
		'
		Me.lbl_titulo_concello.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.lbl_titulo_concello.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_titulo_concello.ForeColor = System.Drawing.Color.White
		Me.lbl_titulo_concello.Location = New System.Drawing.Point(6, 132)
		Me.lbl_titulo_concello.Name = "lbl_titulo_concello"
		Me.lbl_titulo_concello.Size = New System.Drawing.Size(164, 16)
		Me.lbl_titulo_concello.TabIndex = 8
		Me.lbl_titulo_concello.TabStop = True
		Me.lbl_titulo_concello.Text = "Concello"
		Me.lbl_titulo_concello.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'LinkLabel26
		'
		Me.LinkLabel26.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel26.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel26.LinkColor = System.Drawing.Color.White
		Me.LinkLabel26.Location = New System.Drawing.Point(20, 150)
		Me.LinkLabel26.Name = "LinkLabel26"
		Me.LinkLabel26.Size = New System.Drawing.Size(150, 16)
		Me.LinkLabel26.TabIndex = 7
		Me.LinkLabel26.TabStop = True
		Me.LinkLabel26.Text = "Cuestionario estadística"
		'
		'lbl_titulo_colegio
		'
		Me.lbl_titulo_colegio.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.lbl_titulo_colegio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_titulo_colegio.ForeColor = System.Drawing.Color.White
		Me.lbl_titulo_colegio.Location = New System.Drawing.Point(6, 28)
		Me.lbl_titulo_colegio.Name = "lbl_titulo_colegio"
		Me.lbl_titulo_colegio.Size = New System.Drawing.Size(164, 16)
		Me.lbl_titulo_colegio.TabIndex = 4
		Me.lbl_titulo_colegio.TabStop = True
		Me.lbl_titulo_colegio.Text = "Colegio"
		Me.lbl_titulo_colegio.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'LinkLabel29
		'
		Me.LinkLabel29.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LinkLabel29.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel29.LinkColor = System.Drawing.Color.White
		Me.LinkLabel29.Location = New System.Drawing.Point(20, 262)
		Me.LinkLabel29.Name = "LinkLabel29"
		Me.LinkLabel29.Size = New System.Drawing.Size(148, 30)
		Me.LinkLabel29.TabIndex = 44
		Me.LinkLabel29.TabStop = True
		Me.LinkLabel29.Text = "Anexo Normativa de obligado cumplimiento"
		'
		'LinkLabel30
		'
		Me.LinkLabel30.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel30.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel30.LinkColor = System.Drawing.Color.White
		Me.LinkLabel30.Location = New System.Drawing.Point(20, 28)
		Me.LinkLabel30.Name = "LinkLabel30"
		Me.LinkLabel30.Size = New System.Drawing.Size(150, 16)
		Me.LinkLabel30.TabIndex = 9
		Me.LinkLabel30.TabStop = True
		Me.LinkLabel30.Text = "Presupuesto"
		'
		'Lkl_decreto_accesibilidad
		'
		Me.Lkl_decreto_accesibilidad.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_decreto_accesibilidad.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_decreto_accesibilidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_decreto_accesibilidad.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_decreto_accesibilidad.LinkColor = System.Drawing.Color.White
		Me.Lkl_decreto_accesibilidad.Location = New System.Drawing.Point(20, 46)
		Me.Lkl_decreto_accesibilidad.Name = "Lkl_decreto_accesibilidad"
		Me.Lkl_decreto_accesibilidad.Size = New System.Drawing.Size(150, 16)
		Me.Lkl_decreto_accesibilidad.TabIndex = 47
		Me.Lkl_decreto_accesibilidad.TabStop = True
		Me.Lkl_decreto_accesibilidad.Text = "Decreto de accesibilidad"
		'
		'Lkl_habitabilidad_galicia
		'
		Me.Lkl_habitabilidad_galicia.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_habitabilidad_galicia.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_habitabilidad_galicia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_habitabilidad_galicia.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_habitabilidad_galicia.LinkColor = System.Drawing.Color.White
		Me.Lkl_habitabilidad_galicia.Location = New System.Drawing.Point(20, 59)
		Me.Lkl_habitabilidad_galicia.Name = "Lkl_habitabilidad_galicia"
		Me.Lkl_habitabilidad_galicia.Size = New System.Drawing.Size(150, 28)
		Me.Lkl_habitabilidad_galicia.TabIndex = 40
		Me.Lkl_habitabilidad_galicia.TabStop = True
		Me.Lkl_habitabilidad_galicia.Text = "Justificación habitabilidad viviendas en Galicia"
		'
		'Lkl_DB_SI_S6
		'
		Me.Lkl_DB_SI_S6.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_DB_SI_S6.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_DB_SI_S6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_DB_SI_S6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_DB_SI_S6.LinkColor = System.Drawing.Color.White
		Me.Lkl_DB_SI_S6.Location = New System.Drawing.Point(34, 194)
		Me.Lkl_DB_SI_S6.Name = "Lkl_DB_SI_S6"
		Me.Lkl_DB_SI_S6.Size = New System.Drawing.Size(136, 14)
		Me.Lkl_DB_SI_S6.TabIndex = 61
		Me.Lkl_DB_SI_S6.TabStop = True
		Me.Lkl_DB_SI_S6.Text = "SI 6 Resistencia al fuego"
		'
		'Lkl_DB_SI_S5
		'
		Me.Lkl_DB_SI_S5.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_DB_SI_S5.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_DB_SI_S5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_DB_SI_S5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_DB_SI_S5.LinkColor = System.Drawing.Color.White
		Me.Lkl_DB_SI_S5.Location = New System.Drawing.Point(34, 178)
		Me.Lkl_DB_SI_S5.Name = "Lkl_DB_SI_S5"
		Me.Lkl_DB_SI_S5.Size = New System.Drawing.Size(136, 14)
		Me.Lkl_DB_SI_S5.TabIndex = 60
		Me.Lkl_DB_SI_S5.TabStop = True
		Me.Lkl_DB_SI_S5.Text = "SI 5 Intervención de bomberos"
		'
		'Lkl_DB_SI_S4
		'
		Me.Lkl_DB_SI_S4.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_DB_SI_S4.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_DB_SI_S4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_DB_SI_S4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_DB_SI_S4.LinkColor = System.Drawing.Color.White
		Me.Lkl_DB_SI_S4.Location = New System.Drawing.Point(34, 152)
		Me.Lkl_DB_SI_S4.Name = "Lkl_DB_SI_S4"
		Me.Lkl_DB_SI_S4.Size = New System.Drawing.Size(136, 24)
		Me.Lkl_DB_SI_S4.TabIndex = 59
		Me.Lkl_DB_SI_S4.TabStop = True
		Me.Lkl_DB_SI_S4.Text = "SI 4 Instalaciones de protección contra incendios"
		'
		'Lkl_DB_SI_S3
		'
		Me.Lkl_DB_SI_S3.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_DB_SI_S3.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_DB_SI_S3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_DB_SI_S3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_DB_SI_S3.LinkColor = System.Drawing.Color.White
		Me.Lkl_DB_SI_S3.Location = New System.Drawing.Point(34, 136)
		Me.Lkl_DB_SI_S3.Name = "Lkl_DB_SI_S3"
		Me.Lkl_DB_SI_S3.Size = New System.Drawing.Size(136, 14)
		Me.Lkl_DB_SI_S3.TabIndex = 58
		Me.Lkl_DB_SI_S3.TabStop = True
		Me.Lkl_DB_SI_S3.Text = "SI 3 Evacuación de ocupantes"
		'
		'Lkl_DB_SI_S2
		'
		Me.Lkl_DB_SI_S2.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_DB_SI_S2.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_DB_SI_S2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_DB_SI_S2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_DB_SI_S2.LinkColor = System.Drawing.Color.White
		Me.Lkl_DB_SI_S2.Location = New System.Drawing.Point(34, 120)
		Me.Lkl_DB_SI_S2.Name = "Lkl_DB_SI_S2"
		Me.Lkl_DB_SI_S2.Size = New System.Drawing.Size(136, 14)
		Me.Lkl_DB_SI_S2.TabIndex = 57
		Me.Lkl_DB_SI_S2.TabStop = True
		Me.Lkl_DB_SI_S2.Text = "SI 2 Propagación exterior"
		'
		'Lkl_DB_SI_S1
		'
		Me.Lkl_DB_SI_S1.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_DB_SI_S1.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_DB_SI_S1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_DB_SI_S1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_DB_SI_S1.LinkColor = System.Drawing.Color.White
		Me.Lkl_DB_SI_S1.Location = New System.Drawing.Point(34, 104)
		Me.Lkl_DB_SI_S1.Name = "Lkl_DB_SI_S1"
		Me.Lkl_DB_SI_S1.Size = New System.Drawing.Size(136, 14)
		Me.Lkl_DB_SI_S1.TabIndex = 56
		Me.Lkl_DB_SI_S1.TabStop = True
		Me.Lkl_DB_SI_S1.Text = "SI 1 Propagación interior"
		'
		'LinkLabel3
		'
		Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.White
		Me.LinkLabel3.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel3.LinkColor = System.Drawing.Color.White
		Me.LinkLabel3.Location = New System.Drawing.Point(20, 70)
		Me.LinkLabel3.Name = "LinkLabel3"
		Me.LinkLabel3.Size = New System.Drawing.Size(150, 32)
		Me.LinkLabel3.TabIndex = 46
		Me.LinkLabel3.TabStop = True
		Me.LinkLabel3.Text = "Justificación de cumplimiento del DB - SI "
		'
		'Link_cumplimientoCTE
		'
		Me.Link_cumplimientoCTE.ActiveLinkColor = System.Drawing.Color.White
		Me.Link_cumplimientoCTE.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Link_cumplimientoCTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Link_cumplimientoCTE.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Link_cumplimientoCTE.LinkColor = System.Drawing.Color.White
		Me.Link_cumplimientoCTE.Location = New System.Drawing.Point(20, 28)
		Me.Link_cumplimientoCTE.Name = "Link_cumplimientoCTE"
		Me.Link_cumplimientoCTE.Size = New System.Drawing.Size(150, 40)
		Me.Link_cumplimientoCTE.TabIndex = 55
		Me.Link_cumplimientoCTE.TabStop = True
		Me.Link_cumplimientoCTE.Text = "Resumen del cumplimiento del CTE y otras normativas específicas"
		'
		'Lkl_memoria_constructiva
		'
		Me.Lkl_memoria_constructiva.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_memoria_constructiva.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_memoria_constructiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_memoria_constructiva.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_memoria_constructiva.LinkColor = System.Drawing.Color.White
		Me.Lkl_memoria_constructiva.Location = New System.Drawing.Point(20, 28)
		Me.Lkl_memoria_constructiva.Name = "Lkl_memoria_constructiva"
		Me.Lkl_memoria_constructiva.Size = New System.Drawing.Size(150, 16)
		Me.Lkl_memoria_constructiva.TabIndex = 46
		Me.Lkl_memoria_constructiva.TabStop = True
		Me.Lkl_memoria_constructiva.Text = "Sustentación del edificio"
		'
		'LinkLabel17
		'
		Me.LinkLabel17.ActiveLinkColor = System.Drawing.Color.White
		Me.LinkLabel17.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LinkLabel17.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel17.LinkColor = System.Drawing.Color.White
		Me.LinkLabel17.Location = New System.Drawing.Point(20, 266)
		Me.LinkLabel17.Name = "LinkLabel17"
		Me.LinkLabel17.Size = New System.Drawing.Size(150, 30)
		Me.LinkLabel17.TabIndex = 38
		Me.LinkLabel17.TabStop = True
		Me.LinkLabel17.Text = "Parámetros que determinan las previsiones técnicas"
		'
		'Lkl_requisitos_basicos
		'
		Me.Lkl_requisitos_basicos.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_requisitos_basicos.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_requisitos_basicos.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_requisitos_basicos.LinkColor = System.Drawing.Color.White
		Me.Lkl_requisitos_basicos.Location = New System.Drawing.Point(20, 338)
		Me.Lkl_requisitos_basicos.Name = "Lkl_requisitos_basicos"
		Me.Lkl_requisitos_basicos.Size = New System.Drawing.Size(150, 16)
		Me.Lkl_requisitos_basicos.TabIndex = 54
		Me.Lkl_requisitos_basicos.TabStop = True
		Me.Lkl_requisitos_basicos.Text = "Requisitos básicos"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.White
		Me.Label3.Location = New System.Drawing.Point(6, 320)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(164, 16)
		Me.Label3.TabIndex = 53
		Me.Label3.TabStop = True
		Me.Label3.Text = "Prestaciones del edificio"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.White
		Me.Label2.Location = New System.Drawing.Point(7, 152)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(163, 16)
		Me.Label2.TabIndex = 51
		Me.Label2.TabStop = True
		Me.Label2.Text = "Descripción del proyecto"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Lkl_antecedentes
		'
		Me.Lkl_antecedentes.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_antecedentes.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_antecedentes.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_antecedentes.LinkColor = System.Drawing.Color.White
		Me.Lkl_antecedentes.Location = New System.Drawing.Point(20, 100)
		Me.Lkl_antecedentes.Name = "Lkl_antecedentes"
		Me.Lkl_antecedentes.Size = New System.Drawing.Size(150, 30)
		Me.Lkl_antecedentes.TabIndex = 50
		Me.Lkl_antecedentes.TabStop = True
		Me.Lkl_antecedentes.Text = "Antecedentes y condicionantes de partida"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.White
		Me.Label1.Location = New System.Drawing.Point(6, 82)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(164, 16)
		Me.Label1.TabIndex = 49
		Me.Label1.TabStop = True
		Me.Label1.Text = "Información previa"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'LinkLabel14
		'
		Me.LinkLabel14.ActiveLinkColor = System.Drawing.Color.White
		Me.LinkLabel14.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel14.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel14.LinkColor = System.Drawing.Color.White
		Me.LinkLabel14.Location = New System.Drawing.Point(20, 234)
		Me.LinkLabel14.Name = "LinkLabel14"
		Me.LinkLabel14.Size = New System.Drawing.Size(150, 30)
		Me.LinkLabel14.TabIndex = 28
		Me.LinkLabel14.TabStop = True
		Me.LinkLabel14.Text = "Programa de necesidades y cuadro de superficies útiles"
		'
		'LinkLabel15
		'
		Me.LinkLabel15.ActiveLinkColor = System.Drawing.Color.White
		Me.LinkLabel15.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel15.DisabledLinkColor = System.Drawing.Color.Silver
		Me.LinkLabel15.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel15.LinkColor = System.Drawing.Color.White
		Me.LinkLabel15.Location = New System.Drawing.Point(20, 298)
		Me.LinkLabel15.Name = "LinkLabel15"
		Me.LinkLabel15.Size = New System.Drawing.Size(150, 16)
		Me.LinkLabel15.TabIndex = 29
		Me.LinkLabel15.TabStop = True
		Me.LinkLabel15.Text = "Solucion adoptada"
		'
		'lbl_titulo_justificativa
		'
		Me.lbl_titulo_justificativa.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.lbl_titulo_justificativa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_titulo_justificativa.ForeColor = System.Drawing.Color.White
		Me.lbl_titulo_justificativa.Location = New System.Drawing.Point(6, 360)
		Me.lbl_titulo_justificativa.Name = "lbl_titulo_justificativa"
		Me.lbl_titulo_justificativa.Size = New System.Drawing.Size(164, 16)
		Me.lbl_titulo_justificativa.TabIndex = 34
		Me.lbl_titulo_justificativa.TabStop = True
		Me.lbl_titulo_justificativa.Text = "Memoria urbanística"
		Me.lbl_titulo_justificativa.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'LinkLabel4
		'
		Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.White
		Me.LinkLabel4.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel4.LinkColor = System.Drawing.Color.White
		Me.LinkLabel4.Location = New System.Drawing.Point(20, 378)
		Me.LinkLabel4.Name = "LinkLabel4"
		Me.LinkLabel4.Size = New System.Drawing.Size(150, 16)
		Me.LinkLabel4.TabIndex = 31
		Me.LinkLabel4.TabStop = True
		Me.LinkLabel4.Text = "Equipamientos urbanos"
		'
		'LinkLabel13
		'
		Me.LinkLabel13.ActiveLinkColor = System.Drawing.Color.White
		Me.LinkLabel13.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel13.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel13.LinkColor = System.Drawing.Color.White
		Me.LinkLabel13.Location = New System.Drawing.Point(20, 202)
		Me.LinkLabel13.Name = "LinkLabel13"
		Me.LinkLabel13.Size = New System.Drawing.Size(150, 30)
		Me.LinkLabel13.TabIndex = 27
		Me.LinkLabel13.TabStop = True
		Me.LinkLabel13.Text = "Datos de la finca y entorno físico"
		'
		'LinkLabel12
		'
		Me.LinkLabel12.ActiveLinkColor = System.Drawing.Color.White
		Me.LinkLabel12.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel12.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel12.LinkColor = System.Drawing.Color.White
		Me.LinkLabel12.Location = New System.Drawing.Point(20, 170)
		Me.LinkLabel12.Name = "LinkLabel12"
		Me.LinkLabel12.Size = New System.Drawing.Size(150, 30)
		Me.LinkLabel12.TabIndex = 26
		Me.LinkLabel12.TabStop = True
		Me.LinkLabel12.Text = "Definición, finalidad del trabajo y usos"
		'
		'LinkLabel11
		'
		Me.LinkLabel11.ActiveLinkColor = System.Drawing.Color.White
		Me.LinkLabel11.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel11.LinkColor = System.Drawing.Color.White
		Me.LinkLabel11.Location = New System.Drawing.Point(20, 46)
		Me.LinkLabel11.Name = "LinkLabel11"
		Me.LinkLabel11.Size = New System.Drawing.Size(150, 30)
		Me.LinkLabel11.TabIndex = 25
		Me.LinkLabel11.TabStop = True
		Me.LinkLabel11.Text = "Nombre del promotor del encargo"
		'
		'lbl_titulo_expositiva
		'
		Me.lbl_titulo_expositiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_titulo_expositiva.ForeColor = System.Drawing.Color.White
		Me.lbl_titulo_expositiva.Location = New System.Drawing.Point(6, 28)
		Me.lbl_titulo_expositiva.Name = "lbl_titulo_expositiva"
		Me.lbl_titulo_expositiva.Size = New System.Drawing.Size(164, 16)
		Me.lbl_titulo_expositiva.TabIndex = 24
		Me.lbl_titulo_expositiva.TabStop = True
		Me.lbl_titulo_expositiva.Text = "Agentes"
		Me.lbl_titulo_expositiva.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'LinkLabel7
		'
		Me.LinkLabel7.ActiveLinkColor = System.Drawing.Color.White
		Me.LinkLabel7.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel7.LinkColor = System.Drawing.Color.White
		Me.LinkLabel7.Location = New System.Drawing.Point(20, 130)
		Me.LinkLabel7.Name = "LinkLabel7"
		Me.LinkLabel7.Size = New System.Drawing.Size(150, 16)
		Me.LinkLabel7.TabIndex = 32
		Me.LinkLabel7.TabStop = True
		Me.LinkLabel7.Text = "Servidumbres aparentes"
		'
		'LinkLabel20
		'
		Me.LinkLabel20.ActiveLinkColor = System.Drawing.Color.White
		Me.LinkLabel20.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LinkLabel20.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel20.LinkColor = System.Drawing.Color.White
		Me.LinkLabel20.Location = New System.Drawing.Point(20, 396)
		Me.LinkLabel20.Name = "LinkLabel20"
		Me.LinkLabel20.Size = New System.Drawing.Size(150, 30)
		Me.LinkLabel20.TabIndex = 35
		Me.LinkLabel20.TabStop = True
		Me.LinkLabel20.Text = "Justificación de la normativa urbanística"
		'
		'Lkl_documentacion_necesaria
		'
		Me.Lkl_documentacion_necesaria.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_documentacion_necesaria.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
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
		Me.Lkl_Observacions.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_Observacions.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_Observacions.LinkColor = System.Drawing.Color.White
		Me.Lkl_Observacions.Location = New System.Drawing.Point(20, 82)
		Me.Lkl_Observacions.Name = "Lkl_Observacions"
		Me.Lkl_Observacions.Size = New System.Drawing.Size(150, 16)
		Me.Lkl_Observacions.TabIndex = 8
		Me.Lkl_Observacions.TabStop = True
		Me.Lkl_Observacions.Text = "Observaciones"
		'
		'LinkLabel5
		'
		Me.LinkLabel5.ActiveLinkColor = System.Drawing.Color.White
		Me.LinkLabel5.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel5.LinkColor = System.Drawing.Color.White
		Me.LinkLabel5.Location = New System.Drawing.Point(20, 64)
		Me.LinkLabel5.Name = "LinkLabel5"
		Me.LinkLabel5.Size = New System.Drawing.Size(150, 16)
		Me.LinkLabel5.TabIndex = 5
		Me.LinkLabel5.TabStop = True
		Me.LinkLabel5.Text = "Advertencias"
		'
		'LinkLabel1
		'
		Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.White
		Me.LinkLabel1.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel1.LinkColor = System.Drawing.Color.White
		Me.LinkLabel1.Location = New System.Drawing.Point(20, 28)
		Me.LinkLabel1.Name = "LinkLabel1"
		Me.LinkLabel1.Size = New System.Drawing.Size(150, 16)
		Me.LinkLabel1.TabIndex = 3
		Me.LinkLabel1.TabStop = True
		Me.LinkLabel1.Text = "Definición"
		'
		'LinkLabel8
		'
		Me.LinkLabel8.BackColor = System.Drawing.Color.Red
		Me.LinkLabel8.DisabledLinkColor = System.Drawing.Color.Silver
		Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkLabel8.LinkColor = System.Drawing.Color.Red
		Me.LinkLabel8.Location = New System.Drawing.Point(0, 100)
		Me.LinkLabel8.Name = "LinkLabel8"
		Me.LinkLabel8.Size = New System.Drawing.Size(144, 26)
		Me.LinkLabel8.TabIndex = 33
		Me.LinkLabel8.TabStop = True
		Me.LinkLabel8.Text = "Volumen editado sobre rasante"
		Me.LinkLabel8.Visible = False
		'
		'CollapsiblePanelBar1
		'
		Me.CollapsiblePanelBar1.BackgroundImage = CType(resources.GetObject("CollapsiblePanelBar1.BackgroundImage"), System.Drawing.Image)
		Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_definicion)
		Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_Memoria_descriptiva)
		Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_Memoria_constructiva)
		Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_Cumprimento_CTE)
		Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_Outros_regulamentos)
		Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_Anexos_a_memoria)
		Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_presupuesto)
		Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_otros_documentos)
		Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_Normas_derogadas)
		Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_planos)
		Me.CollapsiblePanelBar1.Location = New System.Drawing.Point(0, 0)
		Me.CollapsiblePanelBar1.Name = "CollapsiblePanelBar1"
		Me.CollapsiblePanelBar1.Size = New System.Drawing.Size(192, 628)
		Me.CollapsiblePanelBar1.TabIndex = 15
		'
		'CollapsiblePanel_definicion
		'
		Me.CollapsiblePanel_definicion.BackColor = System.Drawing.Color.Transparent
		Me.CollapsiblePanel_definicion.Collapsed = False
		Me.CollapsiblePanel_definicion.Controls.Add(Me.Lkl_documentacion_necesaria)
		Me.CollapsiblePanel_definicion.Controls.Add(Me.Lkl_Observacions)
		Me.CollapsiblePanel_definicion.Controls.Add(Me.LinkLabel5)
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
		Me.CollapsiblePanel_definicion.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
		Me.CollapsiblePanel_definicion.Titulo_texto = "GENERALIDADES"
		Me.CollapsiblePanel_definicion.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
		'
		'CollapsiblePanel_Memoria_descriptiva
		'
		Me.CollapsiblePanel_Memoria_descriptiva.BackColor = System.Drawing.Color.Transparent
		Me.CollapsiblePanel_Memoria_descriptiva.Collapsed = False
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.LinkLabel4)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.LinkLabel12)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.LinkLabel13)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.Label2)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.Lkl_antecedentes)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.Label1)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.LinkLabel14)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.LinkLabel15)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.lbl_titulo_justificativa)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.Lkl_requisitos_basicos)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.LinkLabel20)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.LinkLabel17)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.LinkLabel11)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.lbl_titulo_expositiva)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.Label3)
		Me.CollapsiblePanel_Memoria_descriptiva.Controls.Add(Me.LinkLabel7)
		Me.CollapsiblePanel_Memoria_descriptiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.CollapsiblePanel_Memoria_descriptiva.Location = New System.Drawing.Point(6, 40)
		Me.CollapsiblePanel_Memoria_descriptiva.Name = "CollapsiblePanel_Memoria_descriptiva"
		Me.CollapsiblePanel_Memoria_descriptiva.Size = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_Memoria_descriptiva.TabIndex = 1
		Me.CollapsiblePanel_Memoria_descriptiva.Tam_abierto = New System.Drawing.Size(178, 430)
		Me.CollapsiblePanel_Memoria_descriptiva.Tam_cerrado = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_Memoria_descriptiva.Titulo_color_fondo = System.Drawing.Color.White
		Me.CollapsiblePanel_Memoria_descriptiva.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CollapsiblePanel_Memoria_descriptiva.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
		Me.CollapsiblePanel_Memoria_descriptiva.Titulo_texto = "MEMORIA DESCRIPTIVA"
		Me.CollapsiblePanel_Memoria_descriptiva.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
		'
		'CollapsiblePanel_Memoria_constructiva
		'
		Me.CollapsiblePanel_Memoria_constructiva.BackColor = System.Drawing.Color.Transparent
		Me.CollapsiblePanel_Memoria_constructiva.Collapsed = False
		Me.CollapsiblePanel_Memoria_constructiva.Controls.Add(Me.Lkl_memoria_constructiva)
		Me.CollapsiblePanel_Memoria_constructiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.CollapsiblePanel_Memoria_constructiva.Location = New System.Drawing.Point(6, 72)
		Me.CollapsiblePanel_Memoria_constructiva.Name = "CollapsiblePanel_Memoria_constructiva"
		Me.CollapsiblePanel_Memoria_constructiva.Size = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_Memoria_constructiva.TabIndex = 2
		Me.CollapsiblePanel_Memoria_constructiva.Tam_abierto = New System.Drawing.Size(178, 48)
		Me.CollapsiblePanel_Memoria_constructiva.Tam_cerrado = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_Memoria_constructiva.Titulo_color_fondo = System.Drawing.Color.White
		Me.CollapsiblePanel_Memoria_constructiva.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CollapsiblePanel_Memoria_constructiva.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
		Me.CollapsiblePanel_Memoria_constructiva.Titulo_texto = "MEMORIA CONSTRUCTIVA"
		Me.CollapsiblePanel_Memoria_constructiva.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
		'
		'CollapsiblePanel_Cumprimento_CTE
		'
		Me.CollapsiblePanel_Cumprimento_CTE.BackColor = System.Drawing.Color.Transparent
		Me.CollapsiblePanel_Cumprimento_CTE.Collapsed = False
		Me.CollapsiblePanel_Cumprimento_CTE.Controls.Add(Me.Lkl_DB_SI_S2)
		Me.CollapsiblePanel_Cumprimento_CTE.Controls.Add(Me.Lkl_DB_SI_S1)
		Me.CollapsiblePanel_Cumprimento_CTE.Controls.Add(Me.LinkLabel3)
		Me.CollapsiblePanel_Cumprimento_CTE.Controls.Add(Me.Link_cumplimientoCTE)
		Me.CollapsiblePanel_Cumprimento_CTE.Controls.Add(Me.Lkl_DB_SI_S6)
		Me.CollapsiblePanel_Cumprimento_CTE.Controls.Add(Me.Lkl_DB_SI_S5)
		Me.CollapsiblePanel_Cumprimento_CTE.Controls.Add(Me.Lkl_DB_SI_S4)
		Me.CollapsiblePanel_Cumprimento_CTE.Controls.Add(Me.Lkl_DB_SI_S3)
		Me.CollapsiblePanel_Cumprimento_CTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.CollapsiblePanel_Cumprimento_CTE.Location = New System.Drawing.Point(6, 104)
		Me.CollapsiblePanel_Cumprimento_CTE.Name = "CollapsiblePanel_Cumprimento_CTE"
		Me.CollapsiblePanel_Cumprimento_CTE.Size = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_Cumprimento_CTE.TabIndex = 3
		Me.CollapsiblePanel_Cumprimento_CTE.Tam_abierto = New System.Drawing.Size(178, 212)
		Me.CollapsiblePanel_Cumprimento_CTE.Tam_cerrado = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_Cumprimento_CTE.Titulo_color_fondo = System.Drawing.Color.White
		Me.CollapsiblePanel_Cumprimento_CTE.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CollapsiblePanel_Cumprimento_CTE.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
		Me.CollapsiblePanel_Cumprimento_CTE.Titulo_texto = "CUMPLIMIENTO CTE"
		Me.CollapsiblePanel_Cumprimento_CTE.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
		'
		'CollapsiblePanel_Outros_regulamentos
		'
		Me.CollapsiblePanel_Outros_regulamentos.BackColor = System.Drawing.Color.Transparent
		Me.CollapsiblePanel_Outros_regulamentos.Collapsed = False
		Me.CollapsiblePanel_Outros_regulamentos.Controls.Add(Me.Lkl_habitat_galego)
		Me.CollapsiblePanel_Outros_regulamentos.Controls.Add(Me.Lkl_decreto_accesibilidad)
		Me.CollapsiblePanel_Outros_regulamentos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.CollapsiblePanel_Outros_regulamentos.Location = New System.Drawing.Point(6, 136)
		Me.CollapsiblePanel_Outros_regulamentos.Name = "CollapsiblePanel_Outros_regulamentos"
		Me.CollapsiblePanel_Outros_regulamentos.Size = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_Outros_regulamentos.TabIndex = 4
		Me.CollapsiblePanel_Outros_regulamentos.Tam_abierto = New System.Drawing.Size(178, 66)
		Me.CollapsiblePanel_Outros_regulamentos.Tam_cerrado = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_Outros_regulamentos.Titulo_color_fondo = System.Drawing.Color.White
		Me.CollapsiblePanel_Outros_regulamentos.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CollapsiblePanel_Outros_regulamentos.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
		Me.CollapsiblePanel_Outros_regulamentos.Titulo_texto = "OTROS REGLAMENTOS"
		Me.CollapsiblePanel_Outros_regulamentos.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
		'
		'Lkl_habitat_galego
		'
		Me.Lkl_habitat_galego.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_habitat_galego.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_habitat_galego.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_habitat_galego.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_habitat_galego.LinkColor = System.Drawing.Color.White
		Me.Lkl_habitat_galego.Location = New System.Drawing.Point(20, 28)
		Me.Lkl_habitat_galego.Name = "Lkl_habitat_galego"
		Me.Lkl_habitat_galego.Size = New System.Drawing.Size(150, 16)
		Me.Lkl_habitat_galego.TabIndex = 48
		Me.Lkl_habitat_galego.TabStop = True
		Me.Lkl_habitat_galego.Text = "Normas del hábitat gallego"
		'
		'CollapsiblePanel_Anexos_a_memoria
		'
		Me.CollapsiblePanel_Anexos_a_memoria.BackColor = System.Drawing.Color.Transparent
		Me.CollapsiblePanel_Anexos_a_memoria.Collapsed = False
		Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Label4)
		Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_Gestion_residuos)
		Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_Gestion_residuos_procedimiento)
		Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_Gestion_residuos_financiacion)
		Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_Gestion_residuos_costes)
		Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_Gestion_residuos_lugares)
		Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_Gestion_residuos_medidas)
		Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_Gestion_residuos_gestion)
		Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_Gestion_residuos_ambito)
		Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_Gestion_residuos_informacion)
		Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.Lkl_Gestion_residuos_identificacion)
		Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.lbl_titulo_otros)
		Me.CollapsiblePanel_Anexos_a_memoria.Controls.Add(Me.LinkLabel29)
		Me.CollapsiblePanel_Anexos_a_memoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.CollapsiblePanel_Anexos_a_memoria.Location = New System.Drawing.Point(6, 168)
		Me.CollapsiblePanel_Anexos_a_memoria.Name = "CollapsiblePanel_Anexos_a_memoria"
		Me.CollapsiblePanel_Anexos_a_memoria.Size = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_Anexos_a_memoria.TabIndex = 10
		Me.CollapsiblePanel_Anexos_a_memoria.Tam_abierto = New System.Drawing.Size(178, 296)
		Me.CollapsiblePanel_Anexos_a_memoria.Tam_cerrado = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_Anexos_a_memoria.Titulo_color_fondo = System.Drawing.Color.White
		Me.CollapsiblePanel_Anexos_a_memoria.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CollapsiblePanel_Anexos_a_memoria.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
		Me.CollapsiblePanel_Anexos_a_memoria.Titulo_texto = "ANEXOS A LA MEMORIA"
		Me.CollapsiblePanel_Anexos_a_memoria.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.White
		Me.Label4.Location = New System.Drawing.Point(6, 28)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(162, 16)
		Me.Label4.TabIndex = 77
		Me.Label4.TabStop = True
		Me.Label4.Text = "Gestión de residuos"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Lkl_Gestion_residuos
		'
		Me.Lkl_Gestion_residuos.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_Gestion_residuos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_Gestion_residuos.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_Gestion_residuos.LinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos.Location = New System.Drawing.Point(20, 45)
		Me.Lkl_Gestion_residuos.Name = "Lkl_Gestion_residuos"
		Me.Lkl_Gestion_residuos.Size = New System.Drawing.Size(148, 16)
		Me.Lkl_Gestion_residuos.TabIndex = 76
		Me.Lkl_Gestion_residuos.TabStop = True
		Me.Lkl_Gestion_residuos.Text = "Gestión de residuos"
		'
		'Lkl_Gestion_residuos_procedimiento
		'
		Me.Lkl_Gestion_residuos_procedimiento.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_procedimiento.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_Gestion_residuos_procedimiento.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_Gestion_residuos_procedimiento.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_Gestion_residuos_procedimiento.LinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_procedimiento.Location = New System.Drawing.Point(32, 223)
		Me.Lkl_Gestion_residuos_procedimiento.Name = "Lkl_Gestion_residuos_procedimiento"
		Me.Lkl_Gestion_residuos_procedimiento.Size = New System.Drawing.Size(136, 14)
		Me.Lkl_Gestion_residuos_procedimiento.TabIndex = 71
		Me.Lkl_Gestion_residuos_procedimiento.TabStop = True
		Me.Lkl_Gestion_residuos_procedimiento.Text = "Procedimiento de revisión"
		'
		'Lkl_Gestion_residuos_financiacion
		'
		Me.Lkl_Gestion_residuos_financiacion.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_financiacion.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_Gestion_residuos_financiacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_Gestion_residuos_financiacion.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_Gestion_residuos_financiacion.LinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_financiacion.Location = New System.Drawing.Point(32, 207)
		Me.Lkl_Gestion_residuos_financiacion.Name = "Lkl_Gestion_residuos_financiacion"
		Me.Lkl_Gestion_residuos_financiacion.Size = New System.Drawing.Size(136, 14)
		Me.Lkl_Gestion_residuos_financiacion.TabIndex = 70
		Me.Lkl_Gestion_residuos_financiacion.TabStop = True
		Me.Lkl_Gestion_residuos_financiacion.Text = "Medios de financiación"
		'
		'Lkl_Gestion_residuos_costes
		'
		Me.Lkl_Gestion_residuos_costes.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_costes.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_Gestion_residuos_costes.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_Gestion_residuos_costes.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_Gestion_residuos_costes.LinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_costes.Location = New System.Drawing.Point(32, 191)
		Me.Lkl_Gestion_residuos_costes.Name = "Lkl_Gestion_residuos_costes"
		Me.Lkl_Gestion_residuos_costes.Size = New System.Drawing.Size(136, 14)
		Me.Lkl_Gestion_residuos_costes.TabIndex = 69
		Me.Lkl_Gestion_residuos_costes.TabStop = True
		Me.Lkl_Gestion_residuos_costes.Text = "Estimación de costes"
		'
		'Lkl_Gestion_residuos_lugares
		'
		Me.Lkl_Gestion_residuos_lugares.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_lugares.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_Gestion_residuos_lugares.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_Gestion_residuos_lugares.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_Gestion_residuos_lugares.LinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_lugares.Location = New System.Drawing.Point(32, 175)
		Me.Lkl_Gestion_residuos_lugares.Name = "Lkl_Gestion_residuos_lugares"
		Me.Lkl_Gestion_residuos_lugares.Size = New System.Drawing.Size(136, 14)
		Me.Lkl_Gestion_residuos_lugares.TabIndex = 68
		Me.Lkl_Gestion_residuos_lugares.TabStop = True
		Me.Lkl_Gestion_residuos_lugares.Text = "Lugares e instalaciones"
		'
		'Lkl_Gestion_residuos_medidas
		'
		Me.Lkl_Gestion_residuos_medidas.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_medidas.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_Gestion_residuos_medidas.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_Gestion_residuos_medidas.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_Gestion_residuos_medidas.LinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_medidas.Location = New System.Drawing.Point(32, 147)
		Me.Lkl_Gestion_residuos_medidas.Name = "Lkl_Gestion_residuos_medidas"
		Me.Lkl_Gestion_residuos_medidas.Size = New System.Drawing.Size(136, 26)
		Me.Lkl_Gestion_residuos_medidas.TabIndex = 67
		Me.Lkl_Gestion_residuos_medidas.TabStop = True
		Me.Lkl_Gestion_residuos_medidas.Text = "Medidas a adoptar para conseguir los objetivos"
		'
		'Lkl_Gestion_residuos_gestion
		'
		Me.Lkl_Gestion_residuos_gestion.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_gestion.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_Gestion_residuos_gestion.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_Gestion_residuos_gestion.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_Gestion_residuos_gestion.LinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_gestion.Location = New System.Drawing.Point(32, 121)
		Me.Lkl_Gestion_residuos_gestion.Name = "Lkl_Gestion_residuos_gestion"
		Me.Lkl_Gestion_residuos_gestion.Size = New System.Drawing.Size(136, 24)
		Me.Lkl_Gestion_residuos_gestion.TabIndex = 66
		Me.Lkl_Gestion_residuos_gestion.TabStop = True
		Me.Lkl_Gestion_residuos_gestion.Text = "Objetivos especificos de valoración y eliminación"
		'
		'Lkl_Gestion_residuos_ambito
		'
		Me.Lkl_Gestion_residuos_ambito.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_ambito.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_Gestion_residuos_ambito.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_Gestion_residuos_ambito.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_Gestion_residuos_ambito.LinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_ambito.Location = New System.Drawing.Point(32, 79)
		Me.Lkl_Gestion_residuos_ambito.Name = "Lkl_Gestion_residuos_ambito"
		Me.Lkl_Gestion_residuos_ambito.Size = New System.Drawing.Size(136, 14)
		Me.Lkl_Gestion_residuos_ambito.TabIndex = 65
		Me.Lkl_Gestion_residuos_ambito.TabStop = True
		Me.Lkl_Gestion_residuos_ambito.Text = "Ámbito de aplicación"
		'
		'Lkl_Gestion_residuos_informacion
		'
		Me.Lkl_Gestion_residuos_informacion.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_informacion.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_Gestion_residuos_informacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_Gestion_residuos_informacion.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_Gestion_residuos_informacion.LinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_informacion.Location = New System.Drawing.Point(32, 63)
		Me.Lkl_Gestion_residuos_informacion.Name = "Lkl_Gestion_residuos_informacion"
		Me.Lkl_Gestion_residuos_informacion.Size = New System.Drawing.Size(136, 14)
		Me.Lkl_Gestion_residuos_informacion.TabIndex = 63
		Me.Lkl_Gestion_residuos_informacion.TabStop = True
		Me.Lkl_Gestion_residuos_informacion.Text = "Información"
		'
		'Lkl_Gestion_residuos_identificacion
		'
		Me.Lkl_Gestion_residuos_identificacion.ActiveLinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_identificacion.BackColor = System.Drawing.Color.FromArgb(CType(91, Byte), CType(124, Byte), CType(148, Byte))
		Me.Lkl_Gestion_residuos_identificacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lkl_Gestion_residuos_identificacion.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.Lkl_Gestion_residuos_identificacion.LinkColor = System.Drawing.Color.White
		Me.Lkl_Gestion_residuos_identificacion.Location = New System.Drawing.Point(32, 95)
		Me.Lkl_Gestion_residuos_identificacion.Name = "Lkl_Gestion_residuos_identificacion"
		Me.Lkl_Gestion_residuos_identificacion.Size = New System.Drawing.Size(136, 24)
		Me.Lkl_Gestion_residuos_identificacion.TabIndex = 64
		Me.Lkl_Gestion_residuos_identificacion.TabStop = True
		Me.Lkl_Gestion_residuos_identificacion.Text = "Revisión de la cantidad de residuos"
		'
		'CollapsiblePanel_presupuesto
		'
		Me.CollapsiblePanel_presupuesto.BackColor = System.Drawing.Color.Transparent
		Me.CollapsiblePanel_presupuesto.Collapsed = False
		Me.CollapsiblePanel_presupuesto.Controls.Add(Me.LinkLabel30)
		Me.CollapsiblePanel_presupuesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.CollapsiblePanel_presupuesto.Location = New System.Drawing.Point(6, 200)
		Me.CollapsiblePanel_presupuesto.Name = "CollapsiblePanel_presupuesto"
		Me.CollapsiblePanel_presupuesto.Size = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_presupuesto.TabIndex = 7
		Me.CollapsiblePanel_presupuesto.Tam_abierto = New System.Drawing.Size(178, 48)
		Me.CollapsiblePanel_presupuesto.Tam_cerrado = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_presupuesto.Titulo_color_fondo = System.Drawing.Color.White
		Me.CollapsiblePanel_presupuesto.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CollapsiblePanel_presupuesto.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
		Me.CollapsiblePanel_presupuesto.Titulo_texto = "PRESUPUESTO"
		Me.CollapsiblePanel_presupuesto.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
		'
		'CollapsiblePanel_otros_documentos
		'
		Me.CollapsiblePanel_otros_documentos.BackColor = System.Drawing.Color.Transparent
		Me.CollapsiblePanel_otros_documentos.Collapsed = True
		Me.CollapsiblePanel_otros_documentos.Controls.Add(Me.LinkLabel18)
		Me.CollapsiblePanel_otros_documentos.Controls.Add(Me.LinkLabel16)
		Me.CollapsiblePanel_otros_documentos.Controls.Add(Me.lbl_titulo_concello)
		Me.CollapsiblePanel_otros_documentos.Controls.Add(Me.LinkLabel26)
		Me.CollapsiblePanel_otros_documentos.Controls.Add(Me.lbl_titulo_colegio)
		Me.CollapsiblePanel_otros_documentos.Controls.Add(Me.LinkLabel22)
		Me.CollapsiblePanel_otros_documentos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.CollapsiblePanel_otros_documentos.Location = New System.Drawing.Point(6, 232)
		Me.CollapsiblePanel_otros_documentos.Name = "CollapsiblePanel_otros_documentos"
		Me.CollapsiblePanel_otros_documentos.Size = New System.Drawing.Size(178, 170)
		Me.CollapsiblePanel_otros_documentos.TabIndex = 6
		Me.CollapsiblePanel_otros_documentos.Tam_abierto = New System.Drawing.Size(178, 170)
		Me.CollapsiblePanel_otros_documentos.Tam_cerrado = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_otros_documentos.Titulo_color_fondo = System.Drawing.Color.White
		Me.CollapsiblePanel_otros_documentos.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CollapsiblePanel_otros_documentos.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
		Me.CollapsiblePanel_otros_documentos.Titulo_texto = "OTROS DOCUMENTOS"
		Me.CollapsiblePanel_otros_documentos.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
		'
		'CollapsiblePanel_Normas_derogadas
		'
		Me.CollapsiblePanel_Normas_derogadas.BackColor = System.Drawing.Color.Transparent
		Me.CollapsiblePanel_Normas_derogadas.Collapsed = False
		Me.CollapsiblePanel_Normas_derogadas.Controls.Add(Me.LinkLabel19)
		Me.CollapsiblePanel_Normas_derogadas.Controls.Add(Me.LinkLabel2)
		Me.CollapsiblePanel_Normas_derogadas.Controls.Add(Me.Lkl_habitabilidad_galicia)
		Me.CollapsiblePanel_Normas_derogadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.CollapsiblePanel_Normas_derogadas.Location = New System.Drawing.Point(6, 410)
		Me.CollapsiblePanel_Normas_derogadas.Name = "CollapsiblePanel_Normas_derogadas"
		Me.CollapsiblePanel_Normas_derogadas.Size = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_Normas_derogadas.TabIndex = 5
		Me.CollapsiblePanel_Normas_derogadas.Tam_abierto = New System.Drawing.Size(178, 92)
		Me.CollapsiblePanel_Normas_derogadas.Tam_cerrado = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_Normas_derogadas.Titulo_color_fondo = System.Drawing.Color.White
		Me.CollapsiblePanel_Normas_derogadas.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CollapsiblePanel_Normas_derogadas.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
		Me.CollapsiblePanel_Normas_derogadas.Titulo_texto = "NORMATIVA DEROGADA"
		Me.CollapsiblePanel_Normas_derogadas.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
		'
		'CollapsiblePanel_planos
		'
		Me.CollapsiblePanel_planos.BackColor = System.Drawing.Color.Transparent
		Me.CollapsiblePanel_planos.Collapsed = False
		Me.CollapsiblePanel_planos.Controls.Add(Me.LinkLabel9)
		Me.CollapsiblePanel_planos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.CollapsiblePanel_planos.Location = New System.Drawing.Point(6, 442)
		Me.CollapsiblePanel_planos.Name = "CollapsiblePanel_planos"
		Me.CollapsiblePanel_planos.Size = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_planos.TabIndex = 8
		Me.CollapsiblePanel_planos.Tam_abierto = New System.Drawing.Size(178, 48)
		Me.CollapsiblePanel_planos.Tam_cerrado = New System.Drawing.Size(178, 24)
		Me.CollapsiblePanel_planos.Titulo_color_fondo = System.Drawing.Color.White
		Me.CollapsiblePanel_planos.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CollapsiblePanel_planos.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
		Me.CollapsiblePanel_planos.Titulo_texto = "PLANOS"
		Me.CollapsiblePanel_planos.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
		'
		'Form_menu_proyecto_basico
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(192, 628)
		Me.Controls.Add(Me.CollapsiblePanelBar1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "Form_menu_proyecto_basico"
		Me.ShowInTaskbar = False
		Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.CollapsiblePanelBar1.ResumeLayout(False)
		Me.CollapsiblePanel_definicion.ResumeLayout(False)
		Me.CollapsiblePanel_Memoria_descriptiva.ResumeLayout(False)
		Me.CollapsiblePanel_Memoria_constructiva.ResumeLayout(False)
		Me.CollapsiblePanel_Cumprimento_CTE.ResumeLayout(False)
		Me.CollapsiblePanel_Outros_regulamentos.ResumeLayout(False)
		Me.CollapsiblePanel_Anexos_a_memoria.ResumeLayout(False)
		Me.CollapsiblePanel_presupuesto.ResumeLayout(False)
		Me.CollapsiblePanel_otros_documentos.ResumeLayout(False)
		Me.CollapsiblePanel_Normas_derogadas.ResumeLayout(False)
		Me.CollapsiblePanel_planos.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
End Class
