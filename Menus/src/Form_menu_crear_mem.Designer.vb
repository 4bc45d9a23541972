<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_menu_crear_mem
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
    Friend WithEvents Lkl_memoria As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_libro_edificio As System.Windows.Forms.LinkLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_menu_crear_mem))
        Me.Lkl_memoria = New System.Windows.Forms.LinkLabel
        Me.Lkl_planos = New System.Windows.Forms.LinkLabel
        Me.Lkl_otros_doc = New System.Windows.Forms.LinkLabel
        Me.Lkl_libro_edificio = New System.Windows.Forms.LinkLabel
        Me.CPB_01 = New Menus.PnlFondoMenuDesplegable(Me.components)
        Me.Cp_memoria = New Menus.PnlMenuDesplegable(Me.components)
        Me.CP_libro_edificio = New Menus.PnlMenuDesplegable(Me.components)
        Me.CP_otros_documentos = New Menus.PnlMenuDesplegable(Me.components)
        Me.CP_planos = New Menus.PnlMenuDesplegable(Me.components)
        Me.CPB_01.SuspendLayout()
        Me.Cp_memoria.SuspendLayout()
        Me.CP_libro_edificio.SuspendLayout()
        Me.CP_otros_documentos.SuspendLayout()
        Me.CP_planos.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lkl_memoria
        '
        Me.Lkl_memoria.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_memoria.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_memoria.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_memoria.LinkColor = System.Drawing.Color.White
        Me.Lkl_memoria.Location = New System.Drawing.Point(12, 28)
        Me.Lkl_memoria.Name = "Lkl_memoria"
        Me.Lkl_memoria.Size = New System.Drawing.Size(158, 16)
        Me.Lkl_memoria.TabIndex = 3
        Me.Lkl_memoria.TabStop = True
        Me.Lkl_memoria.Text = "Componer memoria"
        Me.Lkl_memoria.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_planos
        '
        Me.Lkl_planos.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_planos.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_planos.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_planos.LinkColor = System.Drawing.Color.White
        Me.Lkl_planos.Location = New System.Drawing.Point(12, 28)
        Me.Lkl_planos.Name = "Lkl_planos"
        Me.Lkl_planos.Size = New System.Drawing.Size(158, 16)
        Me.Lkl_planos.TabIndex = 3
        Me.Lkl_planos.TabStop = True
        Me.Lkl_planos.Text = "Indice planos"
        Me.Lkl_planos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_otros_doc
        '
        Me.Lkl_otros_doc.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_otros_doc.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_otros_doc.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_otros_doc.LinkColor = System.Drawing.Color.White
        Me.Lkl_otros_doc.Location = New System.Drawing.Point(12, 28)
        Me.Lkl_otros_doc.Name = "Lkl_otros_doc"
        Me.Lkl_otros_doc.Size = New System.Drawing.Size(158, 16)
        Me.Lkl_otros_doc.TabIndex = 3
        Me.Lkl_otros_doc.TabStop = True
        Me.Lkl_otros_doc.Text = "Componer otros documentos"
        Me.Lkl_otros_doc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_libro_edificio
        '
        Me.Lkl_libro_edificio.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_libro_edificio.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_libro_edificio.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_libro_edificio.LinkColor = System.Drawing.Color.White
        Me.Lkl_libro_edificio.Location = New System.Drawing.Point(12, 28)
        Me.Lkl_libro_edificio.Name = "Lkl_libro_edificio"
        Me.Lkl_libro_edificio.Size = New System.Drawing.Size(158, 16)
        Me.Lkl_libro_edificio.TabIndex = 3
        Me.Lkl_libro_edificio.TabStop = True
        Me.Lkl_libro_edificio.Text = "Componer libro del edificio"
        Me.Lkl_libro_edificio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CPB_01
        '
        Me.CPB_01.BackgroundImage = CType(resources.GetObject("CPB_01.BackgroundImage"), System.Drawing.Image)
        Me.CPB_01.Controls.Add(Me.Cp_memoria)
        Me.CPB_01.Controls.Add(Me.CP_libro_edificio)
        Me.CPB_01.Controls.Add(Me.CP_otros_documentos)
        Me.CPB_01.Controls.Add(Me.CP_planos)
        Me.CPB_01.Location = New System.Drawing.Point(0, 0)
        Me.CPB_01.Name = "CPB_01"
        Me.CPB_01.Size = New System.Drawing.Size(192, 628)
        Me.CPB_01.TabIndex = 11
        '
        'Cp_memoria
        '
        Me.Cp_memoria.BackColor = System.Drawing.Color.Transparent
        Me.Cp_memoria.Collapsed = True
        Me.Cp_memoria.Controls.Add(Me.Lkl_memoria)
        Me.Cp_memoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Cp_memoria.Location = New System.Drawing.Point(6, 8)
        Me.Cp_memoria.Name = "Cp_memoria"
        Me.Cp_memoria.Size = New System.Drawing.Size(178, 48)
        Me.Cp_memoria.TabIndex = 0
        Me.Cp_memoria.Tam_abierto = New System.Drawing.Size(178, 48)
        Me.Cp_memoria.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.Cp_memoria.Titulo_color_fondo = System.Drawing.Color.White
        Me.Cp_memoria.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cp_memoria.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Cp_memoria.Titulo_texto = "MEMORIAS"
        Me.Cp_memoria.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'CP_libro_edificio
        '
        Me.CP_libro_edificio.BackColor = System.Drawing.Color.Transparent
        Me.CP_libro_edificio.Collapsed = True
        Me.CP_libro_edificio.Controls.Add(Me.Lkl_libro_edificio)
        Me.CP_libro_edificio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CP_libro_edificio.Location = New System.Drawing.Point(6, 64)
        Me.CP_libro_edificio.Name = "CP_libro_edificio"
        Me.CP_libro_edificio.Size = New System.Drawing.Size(178, 48)
        Me.CP_libro_edificio.TabIndex = 1
        Me.CP_libro_edificio.Tam_abierto = New System.Drawing.Size(178, 48)
        Me.CP_libro_edificio.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CP_libro_edificio.Titulo_color_fondo = System.Drawing.Color.White
        Me.CP_libro_edificio.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CP_libro_edificio.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CP_libro_edificio.Titulo_texto = "LIBRO DEL EDIFICIO"
        Me.CP_libro_edificio.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'CP_otros_documentos
        '
        Me.CP_otros_documentos.BackColor = System.Drawing.Color.Transparent
        Me.CP_otros_documentos.Collapsed = True
        Me.CP_otros_documentos.Controls.Add(Me.Lkl_otros_doc)
        Me.CP_otros_documentos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CP_otros_documentos.Location = New System.Drawing.Point(6, 120)
        Me.CP_otros_documentos.Name = "CP_otros_documentos"
        Me.CP_otros_documentos.Size = New System.Drawing.Size(178, 48)
        Me.CP_otros_documentos.TabIndex = 3
        Me.CP_otros_documentos.Tam_abierto = New System.Drawing.Size(178, 48)
        Me.CP_otros_documentos.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CP_otros_documentos.Titulo_color_fondo = System.Drawing.Color.White
        Me.CP_otros_documentos.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CP_otros_documentos.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CP_otros_documentos.Titulo_texto = "OTROS DOCUMENTOS"
        Me.CP_otros_documentos.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'CP_planos
        '
        Me.CP_planos.BackColor = System.Drawing.Color.Transparent
        Me.CP_planos.Collapsed = True
        Me.CP_planos.Controls.Add(Me.Lkl_planos)
        Me.CP_planos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CP_planos.Location = New System.Drawing.Point(6, 176)
        Me.CP_planos.Name = "CP_planos"
        Me.CP_planos.Size = New System.Drawing.Size(178, 48)
        Me.CP_planos.TabIndex = 2
        Me.CP_planos.Tam_abierto = New System.Drawing.Size(178, 48)
        Me.CP_planos.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CP_planos.Titulo_color_fondo = System.Drawing.Color.White
        Me.CP_planos.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CP_planos.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CP_planos.Titulo_texto = "INDICE PLANOS"
        Me.CP_planos.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Form_menu_crear_mem
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(192, 628)
        Me.Controls.Add(Me.CPB_01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_menu_crear_mem"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.CPB_01.ResumeLayout(False)
        Me.Cp_memoria.ResumeLayout(False)
        Me.CP_libro_edificio.ResumeLayout(False)
        Me.CP_otros_documentos.ResumeLayout(False)
        Me.CP_planos.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lkl_planos As System.Windows.Forms.LinkLabel
    Friend WithEvents Cp_memoria As Menus.PnlMenuDesplegable
    Friend WithEvents CP_libro_edificio As Menus.PnlMenuDesplegable
    Friend WithEvents Lkl_otros_doc As System.Windows.Forms.LinkLabel
    Friend WithEvents CP_otros_documentos As Menus.PnlMenuDesplegable
    Friend WithEvents CP_planos As Menus.PnlMenuDesplegable
    Friend WithEvents CPB_01 As Menus.PnlFondoMenuDesplegable

End Class
