<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_menu_libro_edificio
    Inherits formulario_resx.form_resx

    'Form esreemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents CollapsiblePanelBar1 As Menus.PnlFondoMenuDesplegable
    Friend WithEvents CollapsiblePanel1 As Menus.PnlMenuDesplegable
    Friend WithEvents Link_libro_eficiencia_E As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel2 As Menus.PnlMenuDesplegable
    Friend WithEvents Lkl_acta_recepcion_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_acta_recepcion_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_acta_recepcion_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel4 As Menus.PnlMenuDesplegable
    Friend WithEvents Link_manual_mantenimiento As System.Windows.Forms.LinkLabel
    Friend WithEvents Link_manual_uso As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel3 As Menus.PnlMenuDesplegable
    Friend WithEvents Link_libro_plano As System.Windows.Forms.LinkLabel
    Friend WithEvents Link_libro_situacio_juridica As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents Link_libro_fechas As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel_libro_edificio As Menus.PnlMenuDesplegable
    Friend WithEvents Lkl_libro_general_proyecto As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_libro_general_info As System.Windows.Forms.LinkLabel
    Friend WithEvents Link_libro_Inst_Termica As System.Windows.Forms.LinkLabel
    Friend WithEvents Link_libro_control_recepcion As System.Windows.Forms.LinkLabel
    Friend WithEvents Link_libro_agentes As System.Windows.Forms.LinkLabel
    Friend WithEvents Link_libro_Subcontratacion As System.Windows.Forms.LinkLabel
    Friend WithEvents Link_libro_certificado_proyecto As System.Windows.Forms.LinkLabel
    Friend WithEvents Link_libro_certificado_edificio_terminado As System.Windows.Forms.LinkLabel
    Friend WithEvents Link_libro_certificacion_edificio_terminado As System.Windows.Forms.LinkLabel
    Friend WithEvents Link_libro_certificacion_proyecto As System.Windows.Forms.LinkLabel
    Friend WithEvents Link_libro_eficiencia_edificio As System.Windows.Forms.LinkLabel
    Friend WithEvents Link_libro_eficiencia_proyecto As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_EE_etiqueta_proyecto As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_EE_etiqueta_edificio_terminado As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel_le_planos As Menus.PnlMenuDesplegable
    Friend WithEvents Lkl_le_planos As System.Windows.Forms.LinkLabel

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_menu_libro_edificio))
        Me.CollapsiblePanelBar1 = New Menus.PnlFondoMenuDesplegable(Me.components)
        Me.CollapsiblePanel_libro_edificio = New Menus.PnlMenuDesplegable(Me.components)
        Me.Lkl_libro_general_proyecto = New System.Windows.Forms.LinkLabel
        Me.Lkl_libro_general_info = New System.Windows.Forms.LinkLabel
        Me.Link_libro_Inst_Termica = New System.Windows.Forms.LinkLabel
        Me.Link_libro_control_recepcion = New System.Windows.Forms.LinkLabel
        Me.Link_libro_agentes = New System.Windows.Forms.LinkLabel
        Me.Link_libro_Subcontratacion = New System.Windows.Forms.LinkLabel
        Me.CollapsiblePanel3 = New Menus.PnlMenuDesplegable(Me.components)
        Me.Link_libro_plano = New System.Windows.Forms.LinkLabel
        Me.Link_libro_situacio_juridica = New System.Windows.Forms.LinkLabel
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel
        Me.Link_libro_fechas = New System.Windows.Forms.LinkLabel
        Me.CollapsiblePanel4 = New Menus.PnlMenuDesplegable(Me.components)
        Me.Link_manual_mantenimiento = New System.Windows.Forms.LinkLabel
        Me.Link_manual_uso = New System.Windows.Forms.LinkLabel
        Me.CollapsiblePanel2 = New Menus.PnlMenuDesplegable(Me.components)
        Me.Lkl_acta_recepcion_3 = New System.Windows.Forms.LinkLabel
        Me.Lkl_acta_recepcion_2 = New System.Windows.Forms.LinkLabel
        Me.Lkl_acta_recepcion_1 = New System.Windows.Forms.LinkLabel
        Me.CollapsiblePanel1 = New Menus.PnlMenuDesplegable(Me.components)
        Me.Lkl_EE_etiqueta_edificio_terminado = New System.Windows.Forms.LinkLabel
        Me.Lkl_EE_etiqueta_proyecto = New System.Windows.Forms.LinkLabel
        Me.Link_libro_eficiencia_proyecto = New System.Windows.Forms.LinkLabel
        Me.Link_libro_eficiencia_edificio = New System.Windows.Forms.LinkLabel
        Me.Link_libro_certificado_proyecto = New System.Windows.Forms.LinkLabel
        Me.Link_libro_eficiencia_E = New System.Windows.Forms.LinkLabel
        Me.Link_libro_certificado_edificio_terminado = New System.Windows.Forms.LinkLabel
        Me.Link_libro_certificacion_edificio_terminado = New System.Windows.Forms.LinkLabel
        Me.Link_libro_certificacion_proyecto = New System.Windows.Forms.LinkLabel
        Me.CollapsiblePanel_le_planos = New Menus.PnlMenuDesplegable(Me.components)
        Me.Lkl_le_planos = New System.Windows.Forms.LinkLabel
        Me.CollapsiblePanelBar1.SuspendLayout()
        Me.CollapsiblePanel_libro_edificio.SuspendLayout()
        Me.CollapsiblePanel3.SuspendLayout()
        Me.CollapsiblePanel4.SuspendLayout()
        Me.CollapsiblePanel2.SuspendLayout()
        Me.CollapsiblePanel1.SuspendLayout()
        Me.CollapsiblePanel_le_planos.SuspendLayout()
        Me.SuspendLayout()
        '
        'CollapsiblePanelBar1
        '
        Me.CollapsiblePanelBar1.BackgroundImage = CType(resources.GetObject("CollapsiblePanelBar1.BackgroundImage"), System.Drawing.Image)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_libro_edificio)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel3)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel4)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel2)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel1)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_le_planos)
        Me.CollapsiblePanelBar1.Location = New System.Drawing.Point(0, 0)
        Me.CollapsiblePanelBar1.Name = "CollapsiblePanelBar1"
        Me.CollapsiblePanelBar1.Size = New System.Drawing.Size(192, 628)
        Me.CollapsiblePanelBar1.TabIndex = 4
        '
        'CollapsiblePanel_libro_edificio
        '
        Me.CollapsiblePanel_libro_edificio.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_libro_edificio.Collapsed = False
        Me.CollapsiblePanel_libro_edificio.Controls.Add(Me.Lkl_libro_general_proyecto)
        Me.CollapsiblePanel_libro_edificio.Controls.Add(Me.Lkl_libro_general_info)
        Me.CollapsiblePanel_libro_edificio.Controls.Add(Me.Link_libro_Inst_Termica)
        Me.CollapsiblePanel_libro_edificio.Controls.Add(Me.Link_libro_control_recepcion)
        Me.CollapsiblePanel_libro_edificio.Controls.Add(Me.Link_libro_agentes)
        Me.CollapsiblePanel_libro_edificio.Controls.Add(Me.Link_libro_Subcontratacion)
        Me.CollapsiblePanel_libro_edificio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_libro_edificio.Location = New System.Drawing.Point(6, 8)
        Me.CollapsiblePanel_libro_edificio.Name = "CollapsiblePanel_libro_edificio"
        Me.CollapsiblePanel_libro_edificio.Size = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_libro_edificio.TabIndex = 10
        Me.CollapsiblePanel_libro_edificio.Tam_abierto = New System.Drawing.Size(178, 152)
        Me.CollapsiblePanel_libro_edificio.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_libro_edificio.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_libro_edificio.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_libro_edificio.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_libro_edificio.Titulo_texto = "GENERAL"
        Me.CollapsiblePanel_libro_edificio.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Lkl_libro_general_proyecto
        '
        Me.Lkl_libro_general_proyecto.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_libro_general_proyecto.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Lkl_libro_general_proyecto.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_libro_general_proyecto.LinkColor = System.Drawing.Color.White
        Me.Lkl_libro_general_proyecto.Location = New System.Drawing.Point(20, 46)
        Me.Lkl_libro_general_proyecto.Name = "Lkl_libro_general_proyecto"
        Me.Lkl_libro_general_proyecto.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_libro_general_proyecto.TabIndex = 29
        Me.Lkl_libro_general_proyecto.TabStop = True
        Me.Lkl_libro_general_proyecto.Text = "Proyecto"
        '
        'Lkl_libro_general_info
        '
        Me.Lkl_libro_general_info.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_libro_general_info.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Lkl_libro_general_info.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_libro_general_info.LinkColor = System.Drawing.Color.White
        Me.Lkl_libro_general_info.Location = New System.Drawing.Point(20, 28)
        Me.Lkl_libro_general_info.Name = "Lkl_libro_general_info"
        Me.Lkl_libro_general_info.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_libro_general_info.TabIndex = 12
        Me.Lkl_libro_general_info.TabStop = True
        Me.Lkl_libro_general_info.Text = "Información"
        '
        'Link_libro_Inst_Termica
        '
        Me.Link_libro_Inst_Termica.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_libro_Inst_Termica.BackColor = System.Drawing.Color.Transparent
        Me.Link_libro_Inst_Termica.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_libro_Inst_Termica.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_libro_Inst_Termica.LinkColor = System.Drawing.Color.White
        Me.Link_libro_Inst_Termica.Location = New System.Drawing.Point(20, 114)
        Me.Link_libro_Inst_Termica.Name = "Link_libro_Inst_Termica"
        Me.Link_libro_Inst_Termica.Size = New System.Drawing.Size(150, 16)
        Me.Link_libro_Inst_Termica.TabIndex = 19
        Me.Link_libro_Inst_Termica.TabStop = True
        Me.Link_libro_Inst_Termica.Text = "Instalación térmica"
        '
        'Link_libro_control_recepcion
        '
        Me.Link_libro_control_recepcion.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_libro_control_recepcion.BackColor = System.Drawing.Color.Transparent
        Me.Link_libro_control_recepcion.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_libro_control_recepcion.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_libro_control_recepcion.LinkColor = System.Drawing.Color.White
        Me.Link_libro_control_recepcion.Location = New System.Drawing.Point(20, 82)
        Me.Link_libro_control_recepcion.Name = "Link_libro_control_recepcion"
        Me.Link_libro_control_recepcion.Size = New System.Drawing.Size(150, 30)
        Me.Link_libro_control_recepcion.TabIndex = 18
        Me.Link_libro_control_recepcion.TabStop = True
        Me.Link_libro_control_recepcion.Text = "Control de recepción en obra de los productos"
        '
        'Link_libro_agentes
        '
        Me.Link_libro_agentes.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_libro_agentes.BackColor = System.Drawing.Color.Transparent
        Me.Link_libro_agentes.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_libro_agentes.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_libro_agentes.LinkColor = System.Drawing.Color.White
        Me.Link_libro_agentes.Location = New System.Drawing.Point(20, 64)
        Me.Link_libro_agentes.Name = "Link_libro_agentes"
        Me.Link_libro_agentes.Size = New System.Drawing.Size(150, 16)
        Me.Link_libro_agentes.TabIndex = 16
        Me.Link_libro_agentes.TabStop = True
        Me.Link_libro_agentes.Text = "Agentes"
        '
        'Link_libro_Subcontratacion
        '
        Me.Link_libro_Subcontratacion.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_libro_Subcontratacion.BackColor = System.Drawing.Color.Transparent
        Me.Link_libro_Subcontratacion.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_libro_Subcontratacion.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_libro_Subcontratacion.LinkColor = System.Drawing.Color.White
        Me.Link_libro_Subcontratacion.Location = New System.Drawing.Point(20, 132)
        Me.Link_libro_Subcontratacion.Name = "Link_libro_Subcontratacion"
        Me.Link_libro_Subcontratacion.Size = New System.Drawing.Size(150, 16)
        Me.Link_libro_Subcontratacion.TabIndex = 20
        Me.Link_libro_Subcontratacion.TabStop = True
        Me.Link_libro_Subcontratacion.Text = "Libro de subcontratación"
        '
        'CollapsiblePanel3
        '
        Me.CollapsiblePanel3.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel3.Collapsed = False
        Me.CollapsiblePanel3.Controls.Add(Me.Link_libro_plano)
        Me.CollapsiblePanel3.Controls.Add(Me.Link_libro_situacio_juridica)
        Me.CollapsiblePanel3.Controls.Add(Me.LinkLabel19)
        Me.CollapsiblePanel3.Controls.Add(Me.Link_libro_fechas)
        Me.CollapsiblePanel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel3.Location = New System.Drawing.Point(6, 40)
        Me.CollapsiblePanel3.Name = "CollapsiblePanel3"
        Me.CollapsiblePanel3.Size = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel3.TabIndex = 9
        Me.CollapsiblePanel3.Tam_abierto = New System.Drawing.Size(178, 114)
        Me.CollapsiblePanel3.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel3.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel3.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel3.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel3.Titulo_texto = "USO VIVIENDA"
        Me.CollapsiblePanel3.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Link_libro_plano
        '
        Me.Link_libro_plano.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_libro_plano.BackColor = System.Drawing.Color.Transparent
        Me.Link_libro_plano.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_libro_plano.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_libro_plano.LinkColor = System.Drawing.Color.White
        Me.Link_libro_plano.Location = New System.Drawing.Point(20, 28)
        Me.Link_libro_plano.Name = "Link_libro_plano"
        Me.Link_libro_plano.Size = New System.Drawing.Size(150, 30)
        Me.Link_libro_plano.TabIndex = 21
        Me.Link_libro_plano.TabStop = True
        Me.Link_libro_plano.Text = "Plano de situación y fotografía de la fachada"
        '
        'Link_libro_situacio_juridica
        '
        Me.Link_libro_situacio_juridica.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_libro_situacio_juridica.BackColor = System.Drawing.Color.Transparent
        Me.Link_libro_situacio_juridica.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_libro_situacio_juridica.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_libro_situacio_juridica.LinkColor = System.Drawing.Color.White
        Me.Link_libro_situacio_juridica.Location = New System.Drawing.Point(20, 76)
        Me.Link_libro_situacio_juridica.Name = "Link_libro_situacio_juridica"
        Me.Link_libro_situacio_juridica.Size = New System.Drawing.Size(150, 14)
        Me.Link_libro_situacio_juridica.TabIndex = 23
        Me.Link_libro_situacio_juridica.TabStop = True
        Me.Link_libro_situacio_juridica.Text = "Situación jurídica"
        '
        'LinkLabel19
        '
        Me.LinkLabel19.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel19.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel19.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel19.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel19.LinkColor = System.Drawing.Color.White
        Me.LinkLabel19.Location = New System.Drawing.Point(20, 92)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(150, 18)
        Me.LinkLabel19.TabIndex = 24
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "Datos técnicos"
        '
        'Link_libro_fechas
        '
        Me.Link_libro_fechas.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_libro_fechas.BackColor = System.Drawing.Color.Transparent
        Me.Link_libro_fechas.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_libro_fechas.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_libro_fechas.LinkColor = System.Drawing.Color.White
        Me.Link_libro_fechas.Location = New System.Drawing.Point(20, 60)
        Me.Link_libro_fechas.Name = "Link_libro_fechas"
        Me.Link_libro_fechas.Size = New System.Drawing.Size(150, 14)
        Me.Link_libro_fechas.TabIndex = 22
        Me.Link_libro_fechas.TabStop = True
        Me.Link_libro_fechas.Text = "Fechas"
        '
        'CollapsiblePanel4
        '
        Me.CollapsiblePanel4.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel4.Collapsed = True
        Me.CollapsiblePanel4.Controls.Add(Me.Link_manual_mantenimiento)
        Me.CollapsiblePanel4.Controls.Add(Me.Link_manual_uso)
        Me.CollapsiblePanel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel4.Location = New System.Drawing.Point(6, 72)
        Me.CollapsiblePanel4.Name = "CollapsiblePanel4"
        Me.CollapsiblePanel4.Size = New System.Drawing.Size(178, 80)
        Me.CollapsiblePanel4.TabIndex = 8
        Me.CollapsiblePanel4.Tam_abierto = New System.Drawing.Size(178, 80)
        Me.CollapsiblePanel4.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel4.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel4.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel4.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel4.Titulo_texto = "USO Y MANTENIMIENTO"
        Me.CollapsiblePanel4.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Link_manual_mantenimiento
        '
        Me.Link_manual_mantenimiento.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_manual_mantenimiento.BackColor = System.Drawing.Color.Transparent
        Me.Link_manual_mantenimiento.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_manual_mantenimiento.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_manual_mantenimiento.LinkColor = System.Drawing.Color.White
        Me.Link_manual_mantenimiento.Location = New System.Drawing.Point(20, 60)
        Me.Link_manual_mantenimiento.Name = "Link_manual_mantenimiento"
        Me.Link_manual_mantenimiento.Size = New System.Drawing.Size(150, 16)
        Me.Link_manual_mantenimiento.TabIndex = 28
        Me.Link_manual_mantenimiento.TabStop = True
        Me.Link_manual_mantenimiento.Text = "Plan de mantenimiento"
        '
        'Link_manual_uso
        '
        Me.Link_manual_uso.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_manual_uso.BackColor = System.Drawing.Color.Transparent
        Me.Link_manual_uso.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_manual_uso.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_manual_uso.LinkColor = System.Drawing.Color.White
        Me.Link_manual_uso.Location = New System.Drawing.Point(20, 28)
        Me.Link_manual_uso.Name = "Link_manual_uso"
        Me.Link_manual_uso.Size = New System.Drawing.Size(150, 30)
        Me.Link_manual_uso.TabIndex = 27
        Me.Link_manual_uso.TabStop = True
        Me.Link_manual_uso.Text = "Instrucciones de uso y mantenimiento"
        '
        'CollapsiblePanel2
        '
        Me.CollapsiblePanel2.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel2.Collapsed = False
        Me.CollapsiblePanel2.Controls.Add(Me.Lkl_acta_recepcion_3)
        Me.CollapsiblePanel2.Controls.Add(Me.Lkl_acta_recepcion_2)
        Me.CollapsiblePanel2.Controls.Add(Me.Lkl_acta_recepcion_1)
        Me.CollapsiblePanel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel2.Location = New System.Drawing.Point(6, 160)
        Me.CollapsiblePanel2.Name = "CollapsiblePanel2"
        Me.CollapsiblePanel2.Size = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel2.TabIndex = 7
        Me.CollapsiblePanel2.Tam_abierto = New System.Drawing.Size(178, 146)
        Me.CollapsiblePanel2.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel2.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel2.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel2.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel2.Titulo_texto = "L. O. E."
        Me.CollapsiblePanel2.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Lkl_acta_recepcion_3
        '
        Me.Lkl_acta_recepcion_3.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_acta_recepcion_3.BackColor = System.Drawing.Color.Transparent
        Me.Lkl_acta_recepcion_3.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Lkl_acta_recepcion_3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_acta_recepcion_3.LinkColor = System.Drawing.Color.White
        Me.Lkl_acta_recepcion_3.Location = New System.Drawing.Point(20, 101)
        Me.Lkl_acta_recepcion_3.Name = "Lkl_acta_recepcion_3"
        Me.Lkl_acta_recepcion_3.Size = New System.Drawing.Size(150, 40)
        Me.Lkl_acta_recepcion_3.TabIndex = 15
        Me.Lkl_acta_recepcion_3.TabStop = True
        Me.Lkl_acta_recepcion_3.Text = "Acta de Recepción Parcial de Obras de Edificación, de fases terminadas."
        '
        'Lkl_acta_recepcion_2
        '
        Me.Lkl_acta_recepcion_2.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_acta_recepcion_2.BackColor = System.Drawing.Color.Transparent
        Me.Lkl_acta_recepcion_2.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Lkl_acta_recepcion_2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_acta_recepcion_2.LinkColor = System.Drawing.Color.White
        Me.Lkl_acta_recepcion_2.Location = New System.Drawing.Point(20, 60)
        Me.Lkl_acta_recepcion_2.Name = "Lkl_acta_recepcion_2"
        Me.Lkl_acta_recepcion_2.Size = New System.Drawing.Size(150, 40)
        Me.Lkl_acta_recepcion_2.TabIndex = 14
        Me.Lkl_acta_recepcion_2.TabStop = True
        Me.Lkl_acta_recepcion_2.Text = "Acta de recepción de Edificio Terminado, para casos de rechazo."
        '
        'Lkl_acta_recepcion_1
        '
        Me.Lkl_acta_recepcion_1.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_acta_recepcion_1.BackColor = System.Drawing.Color.Transparent
        Me.Lkl_acta_recepcion_1.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Lkl_acta_recepcion_1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_acta_recepcion_1.LinkColor = System.Drawing.Color.White
        Me.Lkl_acta_recepcion_1.Location = New System.Drawing.Point(20, 28)
        Me.Lkl_acta_recepcion_1.Name = "Lkl_acta_recepcion_1"
        Me.Lkl_acta_recepcion_1.Size = New System.Drawing.Size(150, 30)
        Me.Lkl_acta_recepcion_1.TabIndex = 13
        Me.Lkl_acta_recepcion_1.TabStop = True
        Me.Lkl_acta_recepcion_1.Text = "Acta de Recepción de Edificio Terminado"
        '
        'CollapsiblePanel1
        '
        Me.CollapsiblePanel1.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel1.Collapsed = True
        Me.CollapsiblePanel1.Controls.Add(Me.Lkl_EE_etiqueta_edificio_terminado)
        Me.CollapsiblePanel1.Controls.Add(Me.Lkl_EE_etiqueta_proyecto)
        Me.CollapsiblePanel1.Controls.Add(Me.Link_libro_eficiencia_proyecto)
        Me.CollapsiblePanel1.Controls.Add(Me.Link_libro_eficiencia_edificio)
        Me.CollapsiblePanel1.Controls.Add(Me.Link_libro_certificado_proyecto)
        Me.CollapsiblePanel1.Controls.Add(Me.Link_libro_eficiencia_E)
        Me.CollapsiblePanel1.Controls.Add(Me.Link_libro_certificado_edificio_terminado)
        Me.CollapsiblePanel1.Controls.Add(Me.Link_libro_certificacion_edificio_terminado)
        Me.CollapsiblePanel1.Controls.Add(Me.Link_libro_certificacion_proyecto)
        Me.CollapsiblePanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel1.Location = New System.Drawing.Point(6, 192)
        Me.CollapsiblePanel1.Name = "CollapsiblePanel1"
        Me.CollapsiblePanel1.Size = New System.Drawing.Size(178, 204)
        Me.CollapsiblePanel1.TabIndex = 6
        Me.CollapsiblePanel1.Tam_abierto = New System.Drawing.Size(178, 204)
        Me.CollapsiblePanel1.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel1.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel1.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel1.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel1.Titulo_texto = "EFICIENCIA ENERGÉTICA"
        Me.CollapsiblePanel1.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Lkl_EE_etiqueta_edificio_terminado
        '
        Me.Lkl_EE_etiqueta_edificio_terminado.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_EE_etiqueta_edificio_terminado.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_EE_etiqueta_edificio_terminado.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_EE_etiqueta_edificio_terminado.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_EE_etiqueta_edificio_terminado.LinkColor = System.Drawing.Color.White
        Me.Lkl_EE_etiqueta_edificio_terminado.Location = New System.Drawing.Point(22, 180)
        Me.Lkl_EE_etiqueta_edificio_terminado.Name = "Lkl_EE_etiqueta_edificio_terminado"
        Me.Lkl_EE_etiqueta_edificio_terminado.Size = New System.Drawing.Size(148, 16)
        Me.Lkl_EE_etiqueta_edificio_terminado.TabIndex = 77
        Me.Lkl_EE_etiqueta_edificio_terminado.TabStop = True
        Me.Lkl_EE_etiqueta_edificio_terminado.Text = "Etiqueta de eficiencia energética"
        '
        'Lkl_EE_etiqueta_proyecto
        '
        Me.Lkl_EE_etiqueta_proyecto.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_EE_etiqueta_proyecto.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_EE_etiqueta_proyecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_EE_etiqueta_proyecto.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_EE_etiqueta_proyecto.LinkColor = System.Drawing.Color.White
        Me.Lkl_EE_etiqueta_proyecto.Location = New System.Drawing.Point(22, 102)
        Me.Lkl_EE_etiqueta_proyecto.Name = "Lkl_EE_etiqueta_proyecto"
        Me.Lkl_EE_etiqueta_proyecto.Size = New System.Drawing.Size(148, 16)
        Me.Lkl_EE_etiqueta_proyecto.TabIndex = 76
        Me.Lkl_EE_etiqueta_proyecto.TabStop = True
        Me.Lkl_EE_etiqueta_proyecto.Text = "Etiqueta de eficiencia energética"
        '
        'Link_libro_eficiencia_proyecto
        '
        Me.Link_libro_eficiencia_proyecto.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_libro_eficiencia_proyecto.BackColor = System.Drawing.Color.Transparent
        Me.Link_libro_eficiencia_proyecto.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_libro_eficiencia_proyecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Link_libro_eficiencia_proyecto.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_libro_eficiencia_proyecto.LinkColor = System.Drawing.Color.White
        Me.Link_libro_eficiencia_proyecto.Location = New System.Drawing.Point(14, 48)
        Me.Link_libro_eficiencia_proyecto.Name = "Link_libro_eficiencia_proyecto"
        Me.Link_libro_eficiencia_proyecto.Size = New System.Drawing.Size(150, 16)
        Me.Link_libro_eficiencia_proyecto.TabIndex = 47
        Me.Link_libro_eficiencia_proyecto.TabStop = True
        Me.Link_libro_eficiencia_proyecto.Text = "Proyecto"
        '
        'Link_libro_eficiencia_edificio
        '
        Me.Link_libro_eficiencia_edificio.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_libro_eficiencia_edificio.BackColor = System.Drawing.Color.Transparent
        Me.Link_libro_eficiencia_edificio.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_libro_eficiencia_edificio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Link_libro_eficiencia_edificio.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_libro_eficiencia_edificio.LinkColor = System.Drawing.Color.White
        Me.Link_libro_eficiencia_edificio.Location = New System.Drawing.Point(14, 122)
        Me.Link_libro_eficiencia_edificio.Name = "Link_libro_eficiencia_edificio"
        Me.Link_libro_eficiencia_edificio.Size = New System.Drawing.Size(150, 16)
        Me.Link_libro_eficiencia_edificio.TabIndex = 46
        Me.Link_libro_eficiencia_edificio.TabStop = True
        Me.Link_libro_eficiencia_edificio.Text = "Edificio terminado"
        '
        'Link_libro_certificado_proyecto
        '
        Me.Link_libro_certificado_proyecto.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_libro_certificado_proyecto.BackColor = System.Drawing.Color.Transparent
        Me.Link_libro_certificado_proyecto.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_libro_certificado_proyecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Link_libro_certificado_proyecto.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_libro_certificado_proyecto.LinkColor = System.Drawing.Color.White
        Me.Link_libro_certificado_proyecto.Location = New System.Drawing.Point(22, 84)
        Me.Link_libro_certificado_proyecto.Name = "Link_libro_certificado_proyecto"
        Me.Link_libro_certificado_proyecto.Size = New System.Drawing.Size(150, 16)
        Me.Link_libro_certificado_proyecto.TabIndex = 18
        Me.Link_libro_certificado_proyecto.TabStop = True
        Me.Link_libro_certificado_proyecto.Text = "Certificado de proyecto"
        '
        'Link_libro_eficiencia_E
        '
        Me.Link_libro_eficiencia_E.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_libro_eficiencia_E.BackColor = System.Drawing.Color.Transparent
        Me.Link_libro_eficiencia_E.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_libro_eficiencia_E.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_libro_eficiencia_E.LinkColor = System.Drawing.Color.White
        Me.Link_libro_eficiencia_E.Location = New System.Drawing.Point(14, 28)
        Me.Link_libro_eficiencia_E.Name = "Link_libro_eficiencia_E"
        Me.Link_libro_eficiencia_E.Size = New System.Drawing.Size(150, 16)
        Me.Link_libro_eficiencia_E.TabIndex = 17
        Me.Link_libro_eficiencia_E.TabStop = True
        Me.Link_libro_eficiencia_E.Text = "Información"
        '
        'Link_libro_certificado_edificio_terminado
        '
        Me.Link_libro_certificado_edificio_terminado.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_libro_certificado_edificio_terminado.BackColor = System.Drawing.Color.Transparent
        Me.Link_libro_certificado_edificio_terminado.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_libro_certificado_edificio_terminado.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Link_libro_certificado_edificio_terminado.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_libro_certificado_edificio_terminado.LinkColor = System.Drawing.Color.White
        Me.Link_libro_certificado_edificio_terminado.Location = New System.Drawing.Point(22, 160)
        Me.Link_libro_certificado_edificio_terminado.Name = "Link_libro_certificado_edificio_terminado"
        Me.Link_libro_certificado_edificio_terminado.Size = New System.Drawing.Size(148, 18)
        Me.Link_libro_certificado_edificio_terminado.TabIndex = 21
        Me.Link_libro_certificado_edificio_terminado.TabStop = True
        Me.Link_libro_certificado_edificio_terminado.Text = "Certificado del edificio terminado"
        '
        'Link_libro_certificacion_edificio_terminado
        '
        Me.Link_libro_certificacion_edificio_terminado.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_libro_certificacion_edificio_terminado.BackColor = System.Drawing.Color.Transparent
        Me.Link_libro_certificacion_edificio_terminado.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_libro_certificacion_edificio_terminado.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Link_libro_certificacion_edificio_terminado.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_libro_certificacion_edificio_terminado.LinkColor = System.Drawing.Color.White
        Me.Link_libro_certificacion_edificio_terminado.Location = New System.Drawing.Point(22, 140)
        Me.Link_libro_certificacion_edificio_terminado.Name = "Link_libro_certificacion_edificio_terminado"
        Me.Link_libro_certificacion_edificio_terminado.Size = New System.Drawing.Size(148, 18)
        Me.Link_libro_certificacion_edificio_terminado.TabIndex = 20
        Me.Link_libro_certificacion_edificio_terminado.TabStop = True
        Me.Link_libro_certificacion_edificio_terminado.Text = "Certificación del edificio terminado"
        '
        'Link_libro_certificacion_proyecto
        '
        Me.Link_libro_certificacion_proyecto.ActiveLinkColor = System.Drawing.Color.White
        Me.Link_libro_certificacion_proyecto.BackColor = System.Drawing.Color.Transparent
        Me.Link_libro_certificacion_proyecto.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Link_libro_certificacion_proyecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Link_libro_certificacion_proyecto.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Link_libro_certificacion_proyecto.LinkColor = System.Drawing.Color.White
        Me.Link_libro_certificacion_proyecto.Location = New System.Drawing.Point(22, 66)
        Me.Link_libro_certificacion_proyecto.Name = "Link_libro_certificacion_proyecto"
        Me.Link_libro_certificacion_proyecto.Size = New System.Drawing.Size(150, 16)
        Me.Link_libro_certificacion_proyecto.TabIndex = 19
        Me.Link_libro_certificacion_proyecto.TabStop = True
        Me.Link_libro_certificacion_proyecto.Text = "Certificación de proyecto"
        '
        'CollapsiblePanel_le_planos
        '
        Me.CollapsiblePanel_le_planos.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_le_planos.Collapsed = True
        Me.CollapsiblePanel_le_planos.Controls.Add(Me.Lkl_le_planos)
        Me.CollapsiblePanel_le_planos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_le_planos.Location = New System.Drawing.Point(6, 404)
        Me.CollapsiblePanel_le_planos.Name = "CollapsiblePanel_le_planos"
        Me.CollapsiblePanel_le_planos.Size = New System.Drawing.Size(178, 48)
        Me.CollapsiblePanel_le_planos.TabIndex = 5
        Me.CollapsiblePanel_le_planos.Tam_abierto = New System.Drawing.Size(178, 48)
        Me.CollapsiblePanel_le_planos.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_le_planos.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_le_planos.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_le_planos.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_le_planos.Titulo_texto = "PLANOS"
        Me.CollapsiblePanel_le_planos.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Lkl_le_planos
        '
        Me.Lkl_le_planos.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_le_planos.BackColor = System.Drawing.Color.Transparent
        Me.Lkl_le_planos.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Lkl_le_planos.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_le_planos.LinkColor = System.Drawing.Color.White
        Me.Lkl_le_planos.Location = New System.Drawing.Point(20, 28)
        Me.Lkl_le_planos.Name = "Lkl_le_planos"
        Me.Lkl_le_planos.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_le_planos.TabIndex = 17
        Me.Lkl_le_planos.TabStop = True
        Me.Lkl_le_planos.Text = "Planos"
        '
        'Form_menu_libro_edificio
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(192, 628)
        Me.Controls.Add(Me.CollapsiblePanelBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_menu_libro_edificio"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.CollapsiblePanelBar1.ResumeLayout(False)
        Me.CollapsiblePanel_libro_edificio.ResumeLayout(False)
        Me.CollapsiblePanel3.ResumeLayout(False)
        Me.CollapsiblePanel4.ResumeLayout(False)
        Me.CollapsiblePanel2.ResumeLayout(False)
        Me.CollapsiblePanel1.ResumeLayout(False)
        Me.CollapsiblePanel_le_planos.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
