Partial Class Form_menu_obra
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_menu_obra))
        Me.CollapsiblePanelBar1 = New Menus.PnlFondoMenuDesplegable(Me.components)
        Me.CollapsiblePanel_definicion = New Menus.PnlMenuDesplegable(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Lkl_documentacion_necesaria = New System.Windows.Forms.LinkLabel
        Me.Lkl_Observacions = New System.Windows.Forms.LinkLabel
        Me.Lkl_def_definicion = New System.Windows.Forms.LinkLabel
        Me.Lkl_def_advertencias = New System.Windows.Forms.LinkLabel
        Me.Lkl_doc_archivos = New System.Windows.Forms.LinkLabel
        Me.CollapsiblePanelDeficionFinalObra = New Menus.PnlMenuDesplegable(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LinkDocumentacionFinalObra = New System.Windows.Forms.LinkLabel
        Me.LinkObservacionesFinalObra = New System.Windows.Forms.LinkLabel
        Me.LinkAdvertenciasFinalObra = New System.Windows.Forms.LinkLabel
        Me.LinkDefinicionFinalObra = New System.Windows.Forms.LinkLabel
        Me.Lkl_fo_doc_06 = New System.Windows.Forms.LinkLabel
        Me.Lkl_fo_doc_05 = New System.Windows.Forms.LinkLabel
        Me.Lkl_fo_doc_02 = New System.Windows.Forms.LinkLabel
        Me.Lkl_fo_doc_09 = New System.Windows.Forms.LinkLabel
        Me.Lkl_fo_doc_01 = New System.Windows.Forms.LinkLabel
        Me.Lkl_fo_doc_04 = New System.Windows.Forms.LinkLabel
        Me.Lkl_fo_doc_08 = New System.Windows.Forms.LinkLabel
        Me.Lkl_fo_doc_07 = New System.Windows.Forms.LinkLabel
        Me.Lkl_fo_doc_03 = New System.Windows.Forms.LinkLabel
        Me.CollapsiblePanelBar1.SuspendLayout()
        Me.CollapsiblePanel_definicion.SuspendLayout()
        Me.CollapsiblePanelDeficionFinalObra.SuspendLayout()
        Me.SuspendLayout()
        '
        'CollapsiblePanelBar1
        '
        Me.CollapsiblePanelBar1.BackColor = System.Drawing.Color.White
        Me.CollapsiblePanelBar1.BackgroundImage = CType(resources.GetObject("CollapsiblePanelBar1.BackgroundImage"), System.Drawing.Image)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel_definicion)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanelDeficionFinalObra)
        Me.CollapsiblePanelBar1.Location = New System.Drawing.Point(0, 0)
        Me.CollapsiblePanelBar1.Name = "CollapsiblePanelBar1"
        Me.CollapsiblePanelBar1.Size = New System.Drawing.Size(192, 628)
        Me.CollapsiblePanelBar1.TabIndex = 1
        '
        'CollapsiblePanel_definicion
        '
        Me.CollapsiblePanel_definicion.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel_definicion.Collapsed = False
        Me.CollapsiblePanel_definicion.Controls.Add(Me.Label1)
        Me.CollapsiblePanel_definicion.Controls.Add(Me.Label3)
        Me.CollapsiblePanel_definicion.Controls.Add(Me.Lkl_documentacion_necesaria)
        Me.CollapsiblePanel_definicion.Controls.Add(Me.Lkl_Observacions)
        Me.CollapsiblePanel_definicion.Controls.Add(Me.Lkl_def_definicion)
        Me.CollapsiblePanel_definicion.Controls.Add(Me.Lkl_def_advertencias)
        Me.CollapsiblePanel_definicion.Controls.Add(Me.Lkl_doc_archivos)
        Me.CollapsiblePanel_definicion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_definicion.Location = New System.Drawing.Point(6, 8)
        Me.CollapsiblePanel_definicion.Name = "CollapsiblePanel_definicion"
        Me.CollapsiblePanel_definicion.Size = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_definicion.TabIndex = 0
        Me.CollapsiblePanel_definicion.Tam_abierto = New System.Drawing.Size(178, 164)
        Me.CollapsiblePanel_definicion.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel_definicion.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel_definicion.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanel_definicion.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel_definicion.Titulo_texto = "Dirección de obra"
        Me.CollapsiblePanel_definicion.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(7, 123)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 16)
        Me.Label1.TabIndex = 79
        Me.Label1.TabStop = True
        Me.Label1.Text = "Documentos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(7, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(164, 16)
        Me.Label3.TabIndex = 78
        Me.Label3.TabStop = True
        Me.Label3.Text = "Definición"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_documentacion_necesaria
        '
        Me.Lkl_documentacion_necesaria.DisabledLinkColor = System.Drawing.Color.Silver
        Me.Lkl_documentacion_necesaria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_documentacion_necesaria.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_documentacion_necesaria.LinkColor = System.Drawing.Color.White
        Me.Lkl_documentacion_necesaria.Location = New System.Drawing.Point(20, 66)
        Me.Lkl_documentacion_necesaria.Name = "Lkl_documentacion_necesaria"
        Me.Lkl_documentacion_necesaria.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_documentacion_necesaria.TabIndex = 2
        Me.Lkl_documentacion_necesaria.TabStop = True
        Me.Lkl_documentacion_necesaria.Text = "Documentación necesaria"
        '
        'Lkl_Observacions
        '
        Me.Lkl_Observacions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_Observacions.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Observacions.LinkColor = System.Drawing.Color.White
        Me.Lkl_Observacions.Location = New System.Drawing.Point(20, 102)
        Me.Lkl_Observacions.Name = "Lkl_Observacions"
        Me.Lkl_Observacions.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_Observacions.TabIndex = 4
        Me.Lkl_Observacions.TabStop = True
        Me.Lkl_Observacions.Text = "Observaciones"
        '
        'Lkl_def_definicion
        '
        Me.Lkl_def_definicion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_def_definicion.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_def_definicion.LinkColor = System.Drawing.Color.White
        Me.Lkl_def_definicion.Location = New System.Drawing.Point(20, 48)
        Me.Lkl_def_definicion.Name = "Lkl_def_definicion"
        Me.Lkl_def_definicion.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_def_definicion.TabIndex = 1
        Me.Lkl_def_definicion.TabStop = True
        Me.Lkl_def_definicion.Text = "Definicion"
        '
        'Lkl_def_advertencias
        '
        Me.Lkl_def_advertencias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_def_advertencias.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_def_advertencias.LinkColor = System.Drawing.Color.White
        Me.Lkl_def_advertencias.Location = New System.Drawing.Point(20, 84)
        Me.Lkl_def_advertencias.Name = "Lkl_def_advertencias"
        Me.Lkl_def_advertencias.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_def_advertencias.TabIndex = 3
        Me.Lkl_def_advertencias.TabStop = True
        Me.Lkl_def_advertencias.Text = "Advertencias"
        '
        'Lkl_doc_archivos
        '
        Me.Lkl_doc_archivos.BackColor = System.Drawing.Color.Transparent
        Me.Lkl_doc_archivos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_doc_archivos.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_doc_archivos.LinkColor = System.Drawing.Color.White
        Me.Lkl_doc_archivos.Location = New System.Drawing.Point(22, 142)
        Me.Lkl_doc_archivos.Name = "Lkl_doc_archivos"
        Me.Lkl_doc_archivos.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_doc_archivos.TabIndex = 5
        Me.Lkl_doc_archivos.TabStop = True
        Me.Lkl_doc_archivos.Text = "Archivos"
        '
        'CollapsiblePanelDeficionFinalObra
        '
        Me.CollapsiblePanelDeficionFinalObra.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanelDeficionFinalObra.Collapsed = True
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.Label4)
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.Label2)
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.LinkDocumentacionFinalObra)
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.LinkObservacionesFinalObra)
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.LinkAdvertenciasFinalObra)
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.LinkDefinicionFinalObra)
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.Lkl_fo_doc_06)
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.Lkl_fo_doc_05)
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.Lkl_fo_doc_02)
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.Lkl_fo_doc_09)
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.Lkl_fo_doc_01)
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.Lkl_fo_doc_04)
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.Lkl_fo_doc_08)
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.Lkl_fo_doc_07)
        Me.CollapsiblePanelDeficionFinalObra.Controls.Add(Me.Lkl_fo_doc_03)
        Me.CollapsiblePanelDeficionFinalObra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanelDeficionFinalObra.Location = New System.Drawing.Point(6, 40)
        Me.CollapsiblePanelDeficionFinalObra.Name = "CollapsiblePanelDeficionFinalObra"
        Me.CollapsiblePanelDeficionFinalObra.Size = New System.Drawing.Size(178, 522)
        Me.CollapsiblePanelDeficionFinalObra.TabIndex = 2
        Me.CollapsiblePanelDeficionFinalObra.Tam_abierto = New System.Drawing.Size(178, 522)
        Me.CollapsiblePanelDeficionFinalObra.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanelDeficionFinalObra.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanelDeficionFinalObra.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsiblePanelDeficionFinalObra.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanelDeficionFinalObra.Titulo_texto = "Final de obra"
        Me.CollapsiblePanelDeficionFinalObra.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(6, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 16)
        Me.Label4.TabIndex = 81
        Me.Label4.TabStop = True
        Me.Label4.Text = "Documentos"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(6, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 16)
        Me.Label2.TabIndex = 80
        Me.Label2.TabStop = True
        Me.Label2.Text = "Definición"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkDocumentacionFinalObra
        '
        Me.LinkDocumentacionFinalObra.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkDocumentacionFinalObra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkDocumentacionFinalObra.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkDocumentacionFinalObra.LinkColor = System.Drawing.Color.White
        Me.LinkDocumentacionFinalObra.Location = New System.Drawing.Point(20, 66)
        Me.LinkDocumentacionFinalObra.Name = "LinkDocumentacionFinalObra"
        Me.LinkDocumentacionFinalObra.Size = New System.Drawing.Size(150, 16)
        Me.LinkDocumentacionFinalObra.TabIndex = 7
        Me.LinkDocumentacionFinalObra.TabStop = True
        Me.LinkDocumentacionFinalObra.Text = "Documentación necesaria"
        '
        'LinkObservacionesFinalObra
        '
        Me.LinkObservacionesFinalObra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkObservacionesFinalObra.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkObservacionesFinalObra.LinkColor = System.Drawing.Color.White
        Me.LinkObservacionesFinalObra.Location = New System.Drawing.Point(20, 102)
        Me.LinkObservacionesFinalObra.Name = "LinkObservacionesFinalObra"
        Me.LinkObservacionesFinalObra.Size = New System.Drawing.Size(150, 16)
        Me.LinkObservacionesFinalObra.TabIndex = 9
        Me.LinkObservacionesFinalObra.TabStop = True
        Me.LinkObservacionesFinalObra.Text = "Observaciones"
        '
        'LinkAdvertenciasFinalObra
        '
        Me.LinkAdvertenciasFinalObra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkAdvertenciasFinalObra.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkAdvertenciasFinalObra.LinkColor = System.Drawing.Color.White
        Me.LinkAdvertenciasFinalObra.Location = New System.Drawing.Point(20, 84)
        Me.LinkAdvertenciasFinalObra.Name = "LinkAdvertenciasFinalObra"
        Me.LinkAdvertenciasFinalObra.Size = New System.Drawing.Size(150, 16)
        Me.LinkAdvertenciasFinalObra.TabIndex = 8
        Me.LinkAdvertenciasFinalObra.TabStop = True
        Me.LinkAdvertenciasFinalObra.Text = "Advertencias"
        '
        'LinkDefinicionFinalObra
        '
        Me.LinkDefinicionFinalObra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkDefinicionFinalObra.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkDefinicionFinalObra.LinkColor = System.Drawing.Color.White
        Me.LinkDefinicionFinalObra.Location = New System.Drawing.Point(20, 48)
        Me.LinkDefinicionFinalObra.Name = "LinkDefinicionFinalObra"
        Me.LinkDefinicionFinalObra.Size = New System.Drawing.Size(150, 16)
        Me.LinkDefinicionFinalObra.TabIndex = 6
        Me.LinkDefinicionFinalObra.TabStop = True
        Me.LinkDefinicionFinalObra.Text = "Definición"
        '
        'Lkl_fo_doc_06
        '
        Me.Lkl_fo_doc_06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_fo_doc_06.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_fo_doc_06.LinkColor = System.Drawing.Color.White
        Me.Lkl_fo_doc_06.Location = New System.Drawing.Point(20, 316)
        Me.Lkl_fo_doc_06.Name = "Lkl_fo_doc_06"
        Me.Lkl_fo_doc_06.Size = New System.Drawing.Size(150, 52)
        Me.Lkl_fo_doc_06.TabIndex = 15
        Me.Lkl_fo_doc_06.TabStop = True
        Me.Lkl_fo_doc_06.Text = "Acta de Subsanación de Defectos, para los casos de recepción con reservas de fase" & _
            "s de obra."
        '
        'Lkl_fo_doc_05
        '
        Me.Lkl_fo_doc_05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_fo_doc_05.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_fo_doc_05.LinkColor = System.Drawing.Color.White
        Me.Lkl_fo_doc_05.Location = New System.Drawing.Point(20, 262)
        Me.Lkl_fo_doc_05.Name = "Lkl_fo_doc_05"
        Me.Lkl_fo_doc_05.Size = New System.Drawing.Size(150, 52)
        Me.Lkl_fo_doc_05.TabIndex = 14
        Me.Lkl_fo_doc_05.TabStop = True
        Me.Lkl_fo_doc_05.Text = "Acta de Recepción Parcial de Obras de Edificación, correspondiente a fases termina" & _
            "das."
        '
        'Lkl_fo_doc_02
        '
        Me.Lkl_fo_doc_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_fo_doc_02.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_fo_doc_02.LinkColor = System.Drawing.Color.White
        Me.Lkl_fo_doc_02.Location = New System.Drawing.Point(20, 160)
        Me.Lkl_fo_doc_02.Name = "Lkl_fo_doc_02"
        Me.Lkl_fo_doc_02.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_fo_doc_02.TabIndex = 11
        Me.Lkl_fo_doc_02.TabStop = True
        Me.Lkl_fo_doc_02.Text = "Final de obra (menor)"
        '
        'Lkl_fo_doc_09
        '
        Me.Lkl_fo_doc_09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_fo_doc_09.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_fo_doc_09.LinkColor = System.Drawing.Color.White
        Me.Lkl_fo_doc_09.Location = New System.Drawing.Point(20, 478)
        Me.Lkl_fo_doc_09.Name = "Lkl_fo_doc_09"
        Me.Lkl_fo_doc_09.Size = New System.Drawing.Size(150, 40)
        Me.Lkl_fo_doc_09.TabIndex = 18
        Me.Lkl_fo_doc_09.TabStop = True
        Me.Lkl_fo_doc_09.Text = "Notificación por la Dirección Facultativa al Promotor de la Terminación de la Obr" & _
            "a."
        '
        'Lkl_fo_doc_01
        '
        Me.Lkl_fo_doc_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_fo_doc_01.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_fo_doc_01.LinkColor = System.Drawing.Color.White
        Me.Lkl_fo_doc_01.Location = New System.Drawing.Point(20, 142)
        Me.Lkl_fo_doc_01.Name = "Lkl_fo_doc_01"
        Me.Lkl_fo_doc_01.Size = New System.Drawing.Size(150, 16)
        Me.Lkl_fo_doc_01.TabIndex = 10
        Me.Lkl_fo_doc_01.TabStop = True
        Me.Lkl_fo_doc_01.Text = "Final de obra (mayor)"
        '
        'Lkl_fo_doc_04
        '
        Me.Lkl_fo_doc_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_fo_doc_04.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_fo_doc_04.LinkColor = System.Drawing.Color.White
        Me.Lkl_fo_doc_04.Location = New System.Drawing.Point(20, 208)
        Me.Lkl_fo_doc_04.Name = "Lkl_fo_doc_04"
        Me.Lkl_fo_doc_04.Size = New System.Drawing.Size(150, 52)
        Me.Lkl_fo_doc_04.TabIndex = 13
        Me.Lkl_fo_doc_04.TabStop = True
        Me.Lkl_fo_doc_04.Text = "Acta de Subsanación de Defectos, para los casos de recepción con reservas de edifi" & _
            "cio terminado."
        '
        'Lkl_fo_doc_08
        '
        Me.Lkl_fo_doc_08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_fo_doc_08.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_fo_doc_08.LinkColor = System.Drawing.Color.White
        Me.Lkl_fo_doc_08.Location = New System.Drawing.Point(20, 436)
        Me.Lkl_fo_doc_08.Name = "Lkl_fo_doc_08"
        Me.Lkl_fo_doc_08.Size = New System.Drawing.Size(150, 40)
        Me.Lkl_fo_doc_08.TabIndex = 17
        Me.Lkl_fo_doc_08.TabStop = True
        Me.Lkl_fo_doc_08.Text = "Modelos de Certificado de Liquidación Final de Obra Ejecutada"
        '
        'Lkl_fo_doc_07
        '
        Me.Lkl_fo_doc_07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_fo_doc_07.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_fo_doc_07.LinkColor = System.Drawing.Color.White
        Me.Lkl_fo_doc_07.Location = New System.Drawing.Point(20, 370)
        Me.Lkl_fo_doc_07.Name = "Lkl_fo_doc_07"
        Me.Lkl_fo_doc_07.Size = New System.Drawing.Size(150, 64)
        Me.Lkl_fo_doc_07.TabIndex = 16
        Me.Lkl_fo_doc_07.TabStop = True
        Me.Lkl_fo_doc_07.Text = "Acta de Recepción de Edificio Terminado, para casos de rechazo de la recepción po" & _
            "r parte del Promotor."
        '
        'Lkl_fo_doc_03
        '
        Me.Lkl_fo_doc_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_fo_doc_03.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_fo_doc_03.LinkColor = System.Drawing.Color.White
        Me.Lkl_fo_doc_03.Location = New System.Drawing.Point(20, 178)
        Me.Lkl_fo_doc_03.Name = "Lkl_fo_doc_03"
        Me.Lkl_fo_doc_03.Size = New System.Drawing.Size(150, 28)
        Me.Lkl_fo_doc_03.TabIndex = 12
        Me.Lkl_fo_doc_03.TabStop = True
        Me.Lkl_fo_doc_03.Text = "Acta de recepeción de edificio terminado"
        '
        'Form_menu_obra
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(192, 628)
        Me.Controls.Add(Me.CollapsiblePanelBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_menu_obra"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.CollapsiblePanelBar1.ResumeLayout(False)
        Me.CollapsiblePanel_definicion.ResumeLayout(False)
        Me.CollapsiblePanelDeficionFinalObra.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CollapsiblePanelBar1 As Menus.PnlFondoMenuDesplegable
    Friend WithEvents CollapsiblePanel_definicion As Menus.PnlMenuDesplegable
    Friend WithEvents Lkl_def_advertencias As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_doc_archivos As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_def_definicion As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_documentacion_necesaria As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Observacions As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkDocumentacionFinalObra As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkObservacionesFinalObra As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkAdvertenciasFinalObra As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkDefinicionFinalObra As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanelDeficionFinalObra As Menus.PnlMenuDesplegable
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Lkl_fo_doc_06 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_fo_doc_05 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_fo_doc_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_fo_doc_09 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_fo_doc_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_fo_doc_04 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_fo_doc_08 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_fo_doc_07 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_fo_doc_03 As System.Windows.Forms.LinkLabel
End Class
