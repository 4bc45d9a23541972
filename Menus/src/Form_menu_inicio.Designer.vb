Option Explicit On
Imports formulario_resx
Partial Public Class Form_menu_inicio
    Inherits form_resx
    Friend WithEvents Linklb_nuevo As System.Windows.Forms.LinkLabel
    Public WithEvents LinkLb_abrir As System.Windows.Forms.LinkLabel
    Public WithEvents LinkLb_quitar As System.Windows.Forms.LinkLabel
    Public WithEvents LinkLb_eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLb_copiar As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanelBar1 As PnlFondoMenuDesplegable
    Friend WithEvents CollapsiblePanel2 As PnlMenuDesplegable

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_menu_inicio))
        Me.LinkLb_copiar = New System.Windows.Forms.LinkLabel()
        Me.LinkLb_quitar = New System.Windows.Forms.LinkLabel()
        Me.LinkLb_abrir = New System.Windows.Forms.LinkLabel()
        Me.Linklb_nuevo = New System.Windows.Forms.LinkLabel()
        Me.LinkLb_eliminar = New System.Windows.Forms.LinkLabel()
        Me.CollapsiblePanelBar1 = New PnlFondoMenuDesplegable(Me.components)
        Me.CollapsiblePanel2 = New PnlMenuDesplegable(Me.components)
        Me.CollapsiblePanelBar1.SuspendLayout()
        Me.CollapsiblePanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkLb_copiar
        '
        Me.LinkLb_copiar.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_copiar.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLb_copiar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_copiar.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_copiar.LinkColor = System.Drawing.Color.White
        Me.LinkLb_copiar.Location = New System.Drawing.Point(20, 48)
        Me.LinkLb_copiar.Name = "LinkLb_copiar"
        Me.LinkLb_copiar.Size = New System.Drawing.Size(150, 18)
        Me.LinkLb_copiar.TabIndex = 4
        Me.LinkLb_copiar.TabStop = True
        Me.LinkLb_copiar.Text = "Copiar proyecto"
        '
        'LinkLb_quitar
        '
        Me.LinkLb_quitar.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_quitar.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLb_quitar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_quitar.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_quitar.LinkColor = System.Drawing.Color.White
        Me.LinkLb_quitar.Location = New System.Drawing.Point(20, 122)
        Me.LinkLb_quitar.Name = "LinkLb_quitar"
        Me.LinkLb_quitar.Size = New System.Drawing.Size(150, 18)
        Me.LinkLb_quitar.TabIndex = 3
        Me.LinkLb_quitar.TabStop = True
        Me.LinkLb_quitar.Text = "Quitar proyecto de la lista"
        '
        'LinkLb_abrir
        '
        Me.LinkLb_abrir.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_abrir.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLb_abrir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_abrir.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_abrir.LinkColor = System.Drawing.Color.White
        Me.LinkLb_abrir.Location = New System.Drawing.Point(20, 102)
        Me.LinkLb_abrir.Name = "LinkLb_abrir"
        Me.LinkLb_abrir.Size = New System.Drawing.Size(150, 18)
        Me.LinkLb_abrir.TabIndex = 2
        Me.LinkLb_abrir.TabStop = True
        Me.LinkLb_abrir.Text = "Añadir proyecto a la lista"
        '
        'Linklb_nuevo
        '
        Me.Linklb_nuevo.ActiveLinkColor = System.Drawing.Color.White
        Me.Linklb_nuevo.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Linklb_nuevo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Linklb_nuevo.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Linklb_nuevo.LinkColor = System.Drawing.Color.White
        Me.Linklb_nuevo.Location = New System.Drawing.Point(20, 28)
        Me.Linklb_nuevo.Name = "Linklb_nuevo"
        Me.Linklb_nuevo.Size = New System.Drawing.Size(150, 18)
        Me.Linklb_nuevo.TabIndex = 1
        Me.Linklb_nuevo.TabStop = True
        Me.Linklb_nuevo.Text = "Nuevo proyecto"
        '
        'LinkLb_eliminar
        '
        Me.LinkLb_eliminar.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLb_eliminar.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.LinkLb_eliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLb_eliminar.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLb_eliminar.LinkColor = System.Drawing.Color.White
        Me.LinkLb_eliminar.Location = New System.Drawing.Point(20, 68)
        Me.LinkLb_eliminar.Name = "LinkLb_eliminar"
        Me.LinkLb_eliminar.Size = New System.Drawing.Size(150, 18)
        Me.LinkLb_eliminar.TabIndex = 5
        Me.LinkLb_eliminar.TabStop = True
        Me.LinkLb_eliminar.Text = "Eliminar proyecto"
        '
        'CollapsiblePanelBar1
        '
        Me.CollapsiblePanelBar1.BackgroundImage = CType(resources.GetObject("CollapsiblePanelBar1.BackgroundImage"), System.Drawing.Image)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel2)
        Me.CollapsiblePanelBar1.Location = New System.Drawing.Point(0, 0)
        Me.CollapsiblePanelBar1.Name = "CollapsiblePanelBar1"
        Me.CollapsiblePanelBar1.Size = New System.Drawing.Size(192, 628)
        Me.CollapsiblePanelBar1.TabIndex = 12
        '
        'CollapsiblePanel2
        '
        Me.CollapsiblePanel2.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel2.Collapsed = True
        Me.CollapsiblePanel2.Controls.Add(Me.LinkLb_quitar)
        Me.CollapsiblePanel2.Controls.Add(Me.LinkLb_abrir)
        Me.CollapsiblePanel2.Controls.Add(Me.Linklb_nuevo)
        Me.CollapsiblePanel2.Controls.Add(Me.LinkLb_eliminar)
        Me.CollapsiblePanel2.Controls.Add(Me.LinkLb_copiar)
        Me.CollapsiblePanel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel2.Location = New System.Drawing.Point(6, 8)
        Me.CollapsiblePanel2.Name = "CollapsiblePanel2"
        Me.CollapsiblePanel2.Size = New System.Drawing.Size(178, 144)
        Me.CollapsiblePanel2.TabIndex = 0
        Me.CollapsiblePanel2.Tam_abierto = New System.Drawing.Size(178, 144)
        Me.CollapsiblePanel2.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel2.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel2.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CollapsiblePanel2.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel2.Titulo_texto = "Proyecto"
        Me.CollapsiblePanel2.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Form_menu_inicio
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(192, 628)
        Me.Controls.Add(Me.CollapsiblePanelBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_menu_inicio"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.CollapsiblePanelBar1.ResumeLayout(False)
        Me.CollapsiblePanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
