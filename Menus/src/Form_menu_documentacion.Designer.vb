<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_menu_documentacion
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_menu_documentacion))
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.LinkLb_doc_13 = New System.Windows.Forms.LinkLabel
        Me.LinkLb_doc_11 = New System.Windows.Forms.LinkLabel
        Me.LinkLb_doc_10 = New System.Windows.Forms.LinkLabel
        Me.LinkLb_doc_9 = New System.Windows.Forms.LinkLabel
        Me.LinkLb_doc_7 = New System.Windows.Forms.LinkLabel
        Me.LinkLb_doc_6 = New System.Windows.Forms.LinkLabel
        Me.LinkLb_doc_5 = New System.Windows.Forms.LinkLabel
        Me.LinkLb_doc_4 = New System.Windows.Forms.LinkLabel
        Me.LinkLb_doc_2 = New System.Windows.Forms.LinkLabel
        Me.LinkLb_doc_1 = New System.Windows.Forms.LinkLabel
        Me.LinkLb_doc_12 = New System.Windows.Forms.LinkLabel
        Me.CollapsiblePanelBar1 = New Menus.PnlFondoMenuDesplegable(Me.components)
        Me.CollapsiblePanel3 = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanel4 = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanel1 = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanel2 = New Menus.PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanelBar1.SuspendLayout()
        Me.CollapsiblePanel3.SuspendLayout()
        Me.CollapsiblePanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(20, 506)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(150, 52)
        Me.LinkLabel1.TabIndex = 22
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Relación identificativa de otros agentes que han intervenido durante el proceso d" & _
            "e edificación"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.Color.White
        Me.LinkLabel3.Location = New System.Drawing.Point(20, 454)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(150, 50)
        Me.LinkLabel3.TabIndex = 21
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Notificación por la Dirección Facultativa al Promotor de la Terminación de la Obr" & _
            "a."
        '
        'LinkLabel4
        '
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel4.LinkColor = System.Drawing.Color.White
        Me.LinkLabel4.Location = New System.Drawing.Point(20, 412)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(150, 40)
        Me.LinkLabel4.TabIndex = 20
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Modelos de Certificado de Liquidación Final de Obra Ejecutada"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel5.LinkColor = System.Drawing.Color.White
        Me.LinkLabel5.Location = New System.Drawing.Point(20, 334)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(150, 76)
        Me.LinkLabel5.TabIndex = 19
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Acta de Manifestaciones para los supuestos en que coincidan en la misma persona, " & _
            "física o jurídica, la condición de Promotor y Constructor."
        '
        'LinkLabel6
        '
        Me.LinkLabel6.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel6.LinkColor = System.Drawing.Color.White
        Me.LinkLabel6.Location = New System.Drawing.Point(20, 268)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(150, 64)
        Me.LinkLabel6.TabIndex = 18
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Acta de Recepción de Edificio Terminado, para casos de rechazo de la recepción po" & _
            "r parte del Promotor."
        '
        'LinkLabel7
        '
        Me.LinkLabel7.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel7.LinkColor = System.Drawing.Color.White
        Me.LinkLabel7.Location = New System.Drawing.Point(20, 214)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(150, 52)
        Me.LinkLabel7.TabIndex = 17
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Acta de Subsanación de Defectos, para los casos de recepción con reservas de fase" & _
            "s de obra."
        '
        'LinkLabel8
        '
        Me.LinkLabel8.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel8.LinkColor = System.Drawing.Color.White
        Me.LinkLabel8.Location = New System.Drawing.Point(20, 160)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(150, 52)
        Me.LinkLabel8.TabIndex = 16
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Acta de Recepción Parcial de Obras de Edificación, correspondiente a fases termin" & _
            "adas."
        '
        'LinkLabel9
        '
        Me.LinkLabel9.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel9.LinkColor = System.Drawing.Color.White
        Me.LinkLabel9.Location = New System.Drawing.Point(20, 106)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(150, 52)
        Me.LinkLabel9.TabIndex = 15
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Acta de Subsanación de Defectos, para los casos de recepción con reservas de edif" & _
            "icio terminado."
        '
        'LinkLabel10
        '
        Me.LinkLabel10.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel10.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel10.LinkColor = System.Drawing.Color.White
        Me.LinkLabel10.Location = New System.Drawing.Point(20, 76)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(150, 28)
        Me.LinkLabel10.TabIndex = 14
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Acta de recepción de edificio terminado"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel11.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel11.LinkColor = System.Drawing.Color.White
        Me.LinkLabel11.Location = New System.Drawing.Point(20, 46)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(150, 28)
        Me.LinkLabel11.TabIndex = 13
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "Acta de replanteo y comienzo de obra"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel12.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel12.LinkColor = System.Drawing.Color.White
        Me.LinkLabel12.Location = New System.Drawing.Point(20, 28)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(150, 16)
        Me.LinkLabel12.TabIndex = 12
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "Información"
        '
        'LinkLb_doc_13
        '
        Me.LinkLb_doc_13.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLb_doc_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_doc_13.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_doc_13.LinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_13.Location = New System.Drawing.Point(20, 246)
        Me.LinkLb_doc_13.Name = "LinkLb_doc_13"
        Me.LinkLb_doc_13.Size = New System.Drawing.Size(150, 30)
        Me.LinkLb_doc_13.TabIndex = 25
        Me.LinkLb_doc_13.TabStop = True
        Me.LinkLb_doc_13.Text = "Solicitud de copia de documentos"
        '
        'LinkLb_doc_11
        '
        Me.LinkLb_doc_11.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLb_doc_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_doc_11.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_doc_11.LinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_11.Location = New System.Drawing.Point(20, 214)
        Me.LinkLb_doc_11.Name = "LinkLb_doc_11"
        Me.LinkLb_doc_11.Size = New System.Drawing.Size(150, 30)
        Me.LinkLb_doc_11.TabIndex = 23
        Me.LinkLb_doc_11.TabStop = True
        Me.LinkLb_doc_11.Text = "Solicitud de visado de documentos"
        '
        'LinkLb_doc_10
        '
        Me.LinkLb_doc_10.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLb_doc_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_doc_10.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_doc_10.LinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_10.Location = New System.Drawing.Point(20, 182)
        Me.LinkLb_doc_10.Name = "LinkLb_doc_10"
        Me.LinkLb_doc_10.Size = New System.Drawing.Size(150, 30)
        Me.LinkLb_doc_10.TabIndex = 22
        Me.LinkLb_doc_10.TabStop = True
        Me.LinkLb_doc_10.Text = "Reconocimiento de compatibilidad"
        '
        'LinkLb_doc_9
        '
        Me.LinkLb_doc_9.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLb_doc_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_doc_9.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_doc_9.LinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_9.Location = New System.Drawing.Point(20, 150)
        Me.LinkLb_doc_9.Name = "LinkLb_doc_9"
        Me.LinkLb_doc_9.Size = New System.Drawing.Size(150, 30)
        Me.LinkLb_doc_9.TabIndex = 21
        Me.LinkLb_doc_9.TabStop = True
        Me.LinkLb_doc_9.Text = "Certificación técnica de solidez y seguridad"
        '
        'LinkLb_doc_7
        '
        Me.LinkLb_doc_7.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLb_doc_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_doc_7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_doc_7.LinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_7.Location = New System.Drawing.Point(20, 132)
        Me.LinkLb_doc_7.Name = "LinkLb_doc_7"
        Me.LinkLb_doc_7.Size = New System.Drawing.Size(150, 16)
        Me.LinkLb_doc_7.TabIndex = 19
        Me.LinkLb_doc_7.TabStop = True
        Me.LinkLb_doc_7.Text = "Final de obra (menor)"
        '
        'LinkLb_doc_6
        '
        Me.LinkLb_doc_6.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLb_doc_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_doc_6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_doc_6.LinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_6.Location = New System.Drawing.Point(20, 114)
        Me.LinkLb_doc_6.Name = "LinkLb_doc_6"
        Me.LinkLb_doc_6.Size = New System.Drawing.Size(150, 16)
        Me.LinkLb_doc_6.TabIndex = 18
        Me.LinkLb_doc_6.TabStop = True
        Me.LinkLb_doc_6.Text = "Final de obra (mayor)"
        '
        'LinkLb_doc_5
        '
        Me.LinkLb_doc_5.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLb_doc_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_doc_5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_doc_5.LinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_5.Location = New System.Drawing.Point(20, 96)
        Me.LinkLb_doc_5.Name = "LinkLb_doc_5"
        Me.LinkLb_doc_5.Size = New System.Drawing.Size(150, 16)
        Me.LinkLb_doc_5.TabIndex = 17
        Me.LinkLb_doc_5.TabStop = True
        Me.LinkLb_doc_5.Text = "Oficio de dirección"
        '
        'LinkLb_doc_4
        '
        Me.LinkLb_doc_4.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLb_doc_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_doc_4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_doc_4.LinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_4.Location = New System.Drawing.Point(20, 78)
        Me.LinkLb_doc_4.Name = "LinkLb_doc_4"
        Me.LinkLb_doc_4.Size = New System.Drawing.Size(150, 16)
        Me.LinkLb_doc_4.TabIndex = 16
        Me.LinkLb_doc_4.TabStop = True
        Me.LinkLb_doc_4.Text = "Factura de honorarios"
        '
        'LinkLb_doc_2
        '
        Me.LinkLb_doc_2.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLb_doc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_doc_2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_doc_2.LinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_2.Location = New System.Drawing.Point(20, 60)
        Me.LinkLb_doc_2.Name = "LinkLb_doc_2"
        Me.LinkLb_doc_2.Size = New System.Drawing.Size(150, 16)
        Me.LinkLb_doc_2.TabIndex = 14
        Me.LinkLb_doc_2.TabStop = True
        Me.LinkLb_doc_2.Text = "Comunicación de encargo"
        '
        'LinkLb_doc_1
        '
        Me.LinkLb_doc_1.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLb_doc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_doc_1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_doc_1.LinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_1.Location = New System.Drawing.Point(20, 28)
        Me.LinkLb_doc_1.Name = "LinkLb_doc_1"
        Me.LinkLb_doc_1.Size = New System.Drawing.Size(150, 30)
        Me.LinkLb_doc_1.TabIndex = 13
        Me.LinkLb_doc_1.TabStop = True
        Me.LinkLb_doc_1.Text = "Contrato de Prestación de servicios"
        '
        'LinkLb_doc_12
        '
        Me.LinkLb_doc_12.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_12.BackColor = System.Drawing.Color.Red
        Me.LinkLb_doc_12.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLb_doc_12.Enabled = False
        Me.LinkLb_doc_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_doc_12.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_doc_12.LinkColor = System.Drawing.Color.White
        Me.LinkLb_doc_12.Location = New System.Drawing.Point(12, 217)
        Me.LinkLb_doc_12.Name = "LinkLb_doc_12"
        Me.LinkLb_doc_12.Size = New System.Drawing.Size(150, 28)
        Me.LinkLb_doc_12.TabIndex = 24
        Me.LinkLb_doc_12.TabStop = True
        Me.LinkLb_doc_12.Text = "Comunicación  intercolegial de encargo profesional"
        Me.LinkLb_doc_12.Visible = False
        '
        'CollapsiblePanelBar1
        '
        Me.CollapsiblePanelBar1.BackgroundImage = CType(resources.GetObject("CollapsiblePanelBar1.BackgroundImage"), System.Drawing.Image)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel3)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel4)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel1)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel2)
        Me.CollapsiblePanelBar1.Location = New System.Drawing.Point(0, 0)
        Me.CollapsiblePanelBar1.Name = "CollapsiblePanelBar1"
        Me.CollapsiblePanelBar1.Size = New System.Drawing.Size(192, 628)
        Me.CollapsiblePanelBar1.TabIndex = 12
        '
        'CollapsiblePanel3
        '
        Me.CollapsiblePanel3.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel3.Collapsed = True
        Me.CollapsiblePanel3.Controls.Add(Me.LinkLb_doc_11)
        Me.CollapsiblePanel3.Controls.Add(Me.LinkLb_doc_10)
        Me.CollapsiblePanel3.Controls.Add(Me.LinkLb_doc_7)
        Me.CollapsiblePanel3.Controls.Add(Me.LinkLb_doc_6)
        Me.CollapsiblePanel3.Controls.Add(Me.LinkLb_doc_5)
        Me.CollapsiblePanel3.Controls.Add(Me.LinkLb_doc_4)
        Me.CollapsiblePanel3.Controls.Add(Me.LinkLb_doc_2)
        Me.CollapsiblePanel3.Controls.Add(Me.LinkLb_doc_9)
        Me.CollapsiblePanel3.Controls.Add(Me.LinkLb_doc_12)
        Me.CollapsiblePanel3.Controls.Add(Me.LinkLb_doc_1)
        Me.CollapsiblePanel3.Controls.Add(Me.LinkLb_doc_13)
        Me.CollapsiblePanel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel3.Location = New System.Drawing.Point(6, 8)
        Me.CollapsiblePanel3.Name = "CollapsiblePanel3"
        Me.CollapsiblePanel3.Size = New System.Drawing.Size(178, 280)
        Me.CollapsiblePanel3.TabIndex = 0
        Me.CollapsiblePanel3.Tam_abierto = New System.Drawing.Size(178, 280)
        Me.CollapsiblePanel3.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel3.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel3.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel3.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel3.Titulo_texto = "Documentación TORTAFEN"
        Me.CollapsiblePanel3.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'CollapsiblePanel4
        '
        Me.CollapsiblePanel4.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel4.Collapsed = True
        Me.CollapsiblePanel4.Controls.Add(Me.LinkLabel12)
        Me.CollapsiblePanel4.Controls.Add(Me.LinkLabel8)
        Me.CollapsiblePanel4.Controls.Add(Me.LinkLabel1)
        Me.CollapsiblePanel4.Controls.Add(Me.LinkLabel3)
        Me.CollapsiblePanel4.Controls.Add(Me.LinkLabel5)
        Me.CollapsiblePanel4.Controls.Add(Me.LinkLabel6)
        Me.CollapsiblePanel4.Controls.Add(Me.LinkLabel7)
        Me.CollapsiblePanel4.Controls.Add(Me.LinkLabel4)
        Me.CollapsiblePanel4.Controls.Add(Me.LinkLabel9)
        Me.CollapsiblePanel4.Controls.Add(Me.LinkLabel10)
        Me.CollapsiblePanel4.Controls.Add(Me.LinkLabel11)
        Me.CollapsiblePanel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel4.Location = New System.Drawing.Point(6, 296)
        Me.CollapsiblePanel4.Name = "CollapsiblePanel4"
        Me.CollapsiblePanel4.Size = New System.Drawing.Size(178, 562)
        Me.CollapsiblePanel4.TabIndex = 1
        Me.CollapsiblePanel4.Tam_abierto = New System.Drawing.Size(178, 562)
        Me.CollapsiblePanel4.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel4.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel4.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel4.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel4.Titulo_texto = "Documentacion LOE"
        Me.CollapsiblePanel4.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'CollapsiblePanel1
        '
        Me.CollapsiblePanel1.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel1.Collapsed = True
        Me.CollapsiblePanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel1.Location = New System.Drawing.Point(6, 866)
        Me.CollapsiblePanel1.Name = "CollapsiblePanel1"
        Me.CollapsiblePanel1.Size = New System.Drawing.Size(178, 48)
        Me.CollapsiblePanel1.TabIndex = 3
        Me.CollapsiblePanel1.Tam_abierto = New System.Drawing.Size(178, 48)
        Me.CollapsiblePanel1.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel1.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel1.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel1.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel1.Titulo_texto = "Documentacion Xunta-Cultura"
        Me.CollapsiblePanel1.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CollapsiblePanel1.Visible = False
        '
        'CollapsiblePanel2
        '
        Me.CollapsiblePanel2.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel2.Collapsed = True
        Me.CollapsiblePanel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel2.Location = New System.Drawing.Point(6, 922)
        Me.CollapsiblePanel2.Name = "CollapsiblePanel2"
        Me.CollapsiblePanel2.Size = New System.Drawing.Size(178, 48)
        Me.CollapsiblePanel2.TabIndex = 4
        Me.CollapsiblePanel2.Tam_abierto = New System.Drawing.Size(178, 48)
        Me.CollapsiblePanel2.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel2.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel2.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel2.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel2.Titulo_texto = "Documentacion Xunta-IGVS"
        Me.CollapsiblePanel2.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CollapsiblePanel2.Visible = False
        '
        'Form_menu_documentacion
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(192, 628)
        Me.Controls.Add(Me.CollapsiblePanelBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_menu_documentacion"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.CollapsiblePanelBar1.ResumeLayout(False)
        Me.CollapsiblePanel3.ResumeLayout(False)
        Me.CollapsiblePanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LinkLb_doc_12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLb_doc_11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLb_doc_10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLb_doc_9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLb_doc_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLb_doc_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLb_doc_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLb_doc_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLb_doc_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLb_doc_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLb_doc_13 As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel3 As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel4 As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanelBar1 As Menus.PnlFondoMenuDesplegable
    Friend WithEvents CollapsiblePanel1 As Menus.PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel2 As Menus.PnlMenuDesplegable
End Class
