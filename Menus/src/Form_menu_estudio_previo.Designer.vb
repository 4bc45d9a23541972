<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_menu_estudio_previo
    Inherits formulario_resx.form_resx

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_titulo_colegio As System.Windows.Forms.Label
    Friend WithEvents lbl_titulo_expositiva As System.Windows.Forms.Label
    Friend WithEvents Lkl_Observacions As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_documentacion_necesaria As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel_definicion As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel_memoria As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel_presupuesto As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanelBar1 As Menus.PnlFondoMenuDesplegable
    Friend WithEvents CollapsiblePanel_otros_documentos As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel_planos As Menus.PnlMenuDesplegable
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_menu_estudio_previo))
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel()
        Me.lbl_titulo_colegio = New System.Windows.Forms.Label()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.lbl_titulo_expositiva = New System.Windows.Forms.Label()
        Me.Lkl_documentacion_necesaria = New System.Windows.Forms.LinkLabel()
        Me.Lkl_Observacions = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.CollapsiblePanelBar1 = New Menus.PnlFondoMenuDesplegable(Me.components)
        Me.CollapsiblePanel_definicion = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanel_memoria = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanel_presupuesto = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanel_otros_documentos = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanel_planos = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanelBar1.SuspendLayout()
        Me.CollapsiblePanel_definicion.SuspendLayout()
        Me.CollapsiblePanel_memoria.SuspendLayout()
        Me.CollapsiblePanel_presupuesto.SuspendLayout()
        Me.CollapsiblePanel_otros_documentos.SuspendLayout()
        Me.CollapsiblePanel_planos.SuspendLayout()
        Me.SuspendLayout()
        'LinkLabel10
        Me.LinkLabel10.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel10.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel10.LinkColor = System.Drawing.Color.White
        Me.LinkLabel10.Location = New System.Drawing.Point(20, 28)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(150, 16)
        Me.LinkLabel10.TabIndex = 3
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Planos"
        'LinkLabel19
        Me.LinkLabel19.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel19.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel19.LinkColor = System.Drawing.Color.White
        Me.LinkLabel19.Location = New System.Drawing.Point(20, 64)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(150, 30)
        Me.LinkLabel19.TabIndex = 8
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "Comunicación de encargo en impreso colegial"
        'LinkLabel17
        Me.LinkLabel17.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel17.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel17.LinkColor = System.Drawing.Color.White
        Me.LinkLabel17.Location = New System.Drawing.Point(20, 46)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(150, 16)
        Me.LinkLabel17.TabIndex = 6
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "Minuta"
        'LinkLabel20
        Me.LinkLabel20.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel20.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel20.LinkColor = System.Drawing.Color.White
        Me.LinkLabel20.Location = New System.Drawing.Point(20, 96)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(150, 30)
        Me.LinkLabel20.TabIndex = 9
        Me.LinkLabel20.TabStop = True
        Me.LinkLabel20.Text = "Declaración de compatibilidad"
        'LinkLabel21
        Me.LinkLabel21.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel21.BackColor = System.Drawing.Color.Red
        Me.LinkLabel21.Enabled = False
        Me.LinkLabel21.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel21.LinkColor = System.Drawing.Color.White
        Me.LinkLabel21.Location = New System.Drawing.Point(8, 102)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(144, 16)
        Me.LinkLabel21.TabIndex = 10
        Me.LinkLabel21.TabStop = True
        Me.LinkLabel21.Text = "Autorizacion Universidad"
        Me.LinkLabel21.Visible = False
        'lbl_titulo_colegio
        Me.lbl_titulo_colegio.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lbl_titulo_colegio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo_colegio.ForeColor = System.Drawing.Color.White
        Me.lbl_titulo_colegio.Location = New System.Drawing.Point(6, 28)
        Me.lbl_titulo_colegio.Name = "lbl_titulo_colegio"
        Me.lbl_titulo_colegio.Size = New System.Drawing.Size(164, 16)
        Me.lbl_titulo_colegio.TabIndex = 3
        Me.lbl_titulo_colegio.TabStop = True
        Me.lbl_titulo_colegio.Text = "Colegio"
        Me.lbl_titulo_colegio.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        'LinkLabel7
        Me.LinkLabel7.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel7.LinkColor = System.Drawing.Color.White
        Me.LinkLabel7.Location = New System.Drawing.Point(20, 28)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(150, 16)
        Me.LinkLabel7.TabIndex = 3
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Presupuesto"
        'LinkLabel16
        Me.LinkLabel16.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel16.ForeColor = System.Drawing.Color.White
        Me.LinkLabel16.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel16.LinkColor = System.Drawing.Color.White
        Me.LinkLabel16.Location = New System.Drawing.Point(20, 192)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(150, 30)
        Me.LinkLabel16.TabIndex = 12
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "Normativa urbanística aplicable"
        'LinkLabel15
        Me.LinkLabel15.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel15.ForeColor = System.Drawing.Color.White
        Me.LinkLabel15.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel15.LinkColor = System.Drawing.Color.White
        Me.LinkLabel15.Location = New System.Drawing.Point(20, 160)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(150, 30)
        Me.LinkLabel15.TabIndex = 11
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "Solución o soluciones posibles a adoptar"
        'LinkLabel14
        Me.LinkLabel14.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel14.ForeColor = System.Drawing.Color.White
        Me.LinkLabel14.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel14.LinkColor = System.Drawing.Color.White
        Me.LinkLabel14.Location = New System.Drawing.Point(20, 128)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(150, 30)
        Me.LinkLabel14.TabIndex = 10
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "Programa de necesidades y superficies útiles"
        'LinkLabel13
        Me.LinkLabel13.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel13.ForeColor = System.Drawing.Color.White
        Me.LinkLabel13.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel13.LinkColor = System.Drawing.Color.White
        Me.LinkLabel13.Location = New System.Drawing.Point(20, 110)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(150, 16)
        Me.LinkLabel13.TabIndex = 9
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "Datos de la finca"
        'LinkLabel12
        Me.LinkLabel12.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel12.ForeColor = System.Drawing.Color.White
        Me.LinkLabel12.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel12.LinkColor = System.Drawing.Color.White
        Me.LinkLabel12.Location = New System.Drawing.Point(20, 78)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(150, 30)
        Me.LinkLabel12.TabIndex = 8
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "Definición, finalidad del trabajo y uso"
        'LinkLabel11
        Me.LinkLabel11.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel11.ForeColor = System.Drawing.Color.White
        Me.LinkLabel11.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel11.LinkColor = System.Drawing.Color.White
        Me.LinkLabel11.Location = New System.Drawing.Point(20, 46)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(150, 30)
        Me.LinkLabel11.TabIndex = 7
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "Nombre del autor del encargo"
        'lbl_titulo_expositiva
        Me.lbl_titulo_expositiva.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.lbl_titulo_expositiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo_expositiva.ForeColor = System.Drawing.Color.White
        Me.lbl_titulo_expositiva.Location = New System.Drawing.Point(6, 28)
        Me.lbl_titulo_expositiva.Name = "lbl_titulo_expositiva"
        Me.lbl_titulo_expositiva.Size = New System.Drawing.Size(164, 16)
        Me.lbl_titulo_expositiva.TabIndex = 3
        Me.lbl_titulo_expositiva.TabStop = True
        Me.lbl_titulo_expositiva.Text = "Expositiva y Descriptiva"
        Me.lbl_titulo_expositiva.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        'Lkl_documentacion_necesaria
        Me.Lkl_documentacion_necesaria.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_documentacion_necesaria.BackColor = System.Drawing.Color.Transparent
        Me.Lkl_documentacion_necesaria.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Lkl_documentacion_necesaria.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_documentacion_necesaria.LinkColor = System.Drawing.Color.White
        Me.Lkl_documentacion_necesaria.Location = New System.Drawing.Point(20, 46)
        Me.Lkl_documentacion_necesaria.Name = "Lkl_documentacion_necesaria"
        Me.Lkl_documentacion_necesaria.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_documentacion_necesaria.TabIndex = 8
        Me.Lkl_documentacion_necesaria.TabStop = True
        Me.Lkl_documentacion_necesaria.Text = "Documentación necesaria"
        'Lkl_Observacions
        Me.Lkl_Observacions.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_Observacions.BackColor = System.Drawing.Color.Transparent
        Me.Lkl_Observacions.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Observacions.LinkColor = System.Drawing.Color.White
        Me.Lkl_Observacions.Location = New System.Drawing.Point(20, 82)
        Me.Lkl_Observacions.Name = "Lkl_Observacions"
        Me.Lkl_Observacions.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_Observacions.TabIndex = 7
        Me.Lkl_Observacions.TabStop = True
        Me.Lkl_Observacions.Text = "Observaciones"
        'LinkLabel3
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel3.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.Color.White
        Me.LinkLabel3.Location = New System.Drawing.Point(20, 64)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(150, 16)
        Me.LinkLabel3.TabIndex = 5
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Advertencias"
        'LinkLabel1
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(20, 28)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(150, 16)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Definición"
        'CollapsiblePanelBar1
        Me.CollapsiblePanelBar1.BackgroundImage = CType(resources.GetObject("CollapsiblePanelBar1.BackgroundImage"), System.Drawing.Image)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_definicion)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_memoria)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_presupuesto)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_otros_documentos)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_planos)
        Me.CollapsiblePanelBar1.Location = New System.Drawing.Point(0, 0)
        Me.CollapsiblePanelBar1.Name = "CollapsiblePanelBar1"
        Me.CollapsiblePanelBar1.Size = New System.Drawing.Size(192, 628)
        Me.CollapsiblePanelBar1.TabIndex = 3
        'CollapsiblePanel_definicion
        Me.CollapsiblePanel_definicion.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_definicion.Collapsed = True
        Me.CollapsiblePanel_definicion.Controls.Add(Me.LinkLabel1)
        Me.CollapsiblePanel_definicion.Controls.Add(Me.Lkl_documentacion_necesaria)
        Me.CollapsiblePanel_definicion.Controls.Add(Me.Lkl_Observacions)
        Me.CollapsiblePanel_definicion.Controls.Add(Me.LinkLabel3)
        Me.CollapsiblePanel_definicion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_definicion.Location = New System.Drawing.Point(6, 8)
        Me.CollapsiblePanel_definicion.Name = "CollapsiblePanel_definicion"
        Me.CollapsiblePanel_definicion.Size = New System.Drawing.Size(178, 102)
        Me.CollapsiblePanel_definicion.TabIndex = 0
        Me.CollapsiblePanel_definicion.Tam_abierto = New System.Drawing.Size(178, 102)
        Me.CollapsiblePanel_definicion.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_definicion.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_definicion.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_definicion.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_definicion.Titulo_texto = "GENERALIDADES"
        Me.CollapsiblePanel_definicion.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        'CollapsiblePanel_memoria
        Me.CollapsiblePanel_memoria.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_memoria.Collapsed = True
        Me.CollapsiblePanel_memoria.Controls.Add(Me.LinkLabel14)
        Me.CollapsiblePanel_memoria.Controls.Add(Me.LinkLabel13)
        Me.CollapsiblePanel_memoria.Controls.Add(Me.LinkLabel12)
        Me.CollapsiblePanel_memoria.Controls.Add(Me.LinkLabel11)
        Me.CollapsiblePanel_memoria.Controls.Add(Me.lbl_titulo_expositiva)
        Me.CollapsiblePanel_memoria.Controls.Add(Me.LinkLabel16)
        Me.CollapsiblePanel_memoria.Controls.Add(Me.LinkLabel15)
        Me.CollapsiblePanel_memoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_memoria.Location = New System.Drawing.Point(6, 118)
        Me.CollapsiblePanel_memoria.Name = "CollapsiblePanel_memoria"
        Me.CollapsiblePanel_memoria.Size = New System.Drawing.Size(178, 226)
        Me.CollapsiblePanel_memoria.TabIndex = 1
        Me.CollapsiblePanel_memoria.Tam_abierto = New System.Drawing.Size(178, 226)
        Me.CollapsiblePanel_memoria.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_memoria.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_memoria.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_memoria.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_memoria.Titulo_texto = "MEMORIA"
        Me.CollapsiblePanel_memoria.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        'CollapsiblePanel_presupuesto
        Me.CollapsiblePanel_presupuesto.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_presupuesto.Collapsed = True
        Me.CollapsiblePanel_presupuesto.Controls.Add(Me.LinkLabel7)
        Me.CollapsiblePanel_presupuesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_presupuesto.Location = New System.Drawing.Point(6, 352)
        Me.CollapsiblePanel_presupuesto.Name = "CollapsiblePanel_presupuesto"
        Me.CollapsiblePanel_presupuesto.Size = New System.Drawing.Size(178, 48)
        Me.CollapsiblePanel_presupuesto.TabIndex = 2
        Me.CollapsiblePanel_presupuesto.Tam_abierto = New System.Drawing.Size(178, 48)
        Me.CollapsiblePanel_presupuesto.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_presupuesto.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_presupuesto.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_presupuesto.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_presupuesto.Titulo_texto = "ESTIMACIÓN DE COSTE"
        Me.CollapsiblePanel_presupuesto.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        'CollapsiblePanel_otros_documentos
        Me.CollapsiblePanel_otros_documentos.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_otros_documentos.Collapsed = True
        Me.CollapsiblePanel_otros_documentos.Controls.Add(Me.LinkLabel17)
        Me.CollapsiblePanel_otros_documentos.Controls.Add(Me.LinkLabel20)
        Me.CollapsiblePanel_otros_documentos.Controls.Add(Me.LinkLabel19)
        Me.CollapsiblePanel_otros_documentos.Controls.Add(Me.LinkLabel21)
        Me.CollapsiblePanel_otros_documentos.Controls.Add(Me.lbl_titulo_colegio)
        Me.CollapsiblePanel_otros_documentos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_otros_documentos.Location = New System.Drawing.Point(6, 408)
        Me.CollapsiblePanel_otros_documentos.Name = "CollapsiblePanel_otros_documentos"
        Me.CollapsiblePanel_otros_documentos.Size = New System.Drawing.Size(178, 130)
        Me.CollapsiblePanel_otros_documentos.TabIndex = 3
        Me.CollapsiblePanel_otros_documentos.Tam_abierto = New System.Drawing.Size(178, 130)
        Me.CollapsiblePanel_otros_documentos.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_otros_documentos.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_otros_documentos.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_otros_documentos.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_otros_documentos.Titulo_texto = "OTROS DOCUMENTOS"
        Me.CollapsiblePanel_otros_documentos.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        'CollapsiblePanel_planos
        Me.CollapsiblePanel_planos.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_planos.Collapsed = True
        Me.CollapsiblePanel_planos.Controls.Add(Me.LinkLabel10)
        Me.CollapsiblePanel_planos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel_planos.Location = New System.Drawing.Point(6, 544)
        Me.CollapsiblePanel_planos.Name = "CollapsiblePanel_planos"
        Me.CollapsiblePanel_planos.Size = New System.Drawing.Size(178, 48)
        Me.CollapsiblePanel_planos.TabIndex = 4
        Me.CollapsiblePanel_planos.Tam_abierto = New System.Drawing.Size(178, 48)
        Me.CollapsiblePanel_planos.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_planos.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_planos.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_planos.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_planos.Titulo_texto = "CROQUIS"
        Me.CollapsiblePanel_planos.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        'Form_menu_estudio_previo
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(192, 628)
        Me.Controls.Add(Me.CollapsiblePanelBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_menu_estudio_previo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_menu_estudio_previo"
        Me.CollapsiblePanelBar1.ResumeLayout(False)
        Me.CollapsiblePanel_definicion.ResumeLayout(False)
        Me.CollapsiblePanel_memoria.ResumeLayout(False)
        Me.CollapsiblePanel_presupuesto.ResumeLayout(False)
        Me.CollapsiblePanel_otros_documentos.ResumeLayout(False)
        Me.CollapsiblePanel_planos.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
