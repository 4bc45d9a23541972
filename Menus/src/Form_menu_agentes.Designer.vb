Partial Class Form_menu_agentes

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
    Friend WithEvents CollapsiblePanelBar1 As PnlFondoMenuDesplegable
    Friend WithEvents CollapsiblePanel2 As PnlMenuDesplegable
    Friend WithEvents Lkl_Agentes As System.Windows.Forms.LinkLabel
    Public WithEvents Lkl_definicion As System.Windows.Forms.LinkLabel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_menu_agentes))
        Me.CollapsiblePanelBar1 = New Menus.PnlFondoMenuDesplegable(Me.components)
        Me.CollapsiblePanel2 = New Menus.PnlMenuDesplegable(Me.components)
        Me.Lkl_Agentes = New System.Windows.Forms.LinkLabel
        Me.Lkl_definicion = New System.Windows.Forms.LinkLabel
        Me.CollapsiblePanelBar1.SuspendLayout()
        Me.CollapsiblePanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CollapsiblePanelBar1
        '
        Me.CollapsiblePanelBar1.BackgroundImage = CType(resources.GetObject("CollapsiblePanelBar1.BackgroundImage"), System.Drawing.Image)
        Me.CollapsiblePanelBar1.Controls.Add(Me.CollapsiblePanel2)
        Me.CollapsiblePanelBar1.Location = New System.Drawing.Point(0, 0)
        Me.CollapsiblePanelBar1.Name = "CollapsiblePanelBar1"
        Me.CollapsiblePanelBar1.Size = New System.Drawing.Size(192, 628)
        Me.CollapsiblePanelBar1.TabIndex = 13
        '
        'CollapsiblePanel2
        '
        Me.CollapsiblePanel2.BackColor = System.Drawing.Color.Transparent
        Me.CollapsiblePanel2.Collapsed = True
        Me.CollapsiblePanel2.Controls.Add(Me.Lkl_Agentes)
        Me.CollapsiblePanel2.Controls.Add(Me.Lkl_definicion)
        Me.CollapsiblePanel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CollapsiblePanel2.Location = New System.Drawing.Point(6, 8)
        Me.CollapsiblePanel2.Name = "CollapsiblePanel2"
        Me.CollapsiblePanel2.Size = New System.Drawing.Size(178, 72)
        Me.CollapsiblePanel2.TabIndex = 0
        Me.CollapsiblePanel2.Tam_abierto = New System.Drawing.Size(178, 72)
        Me.CollapsiblePanel2.Tam_cerrado = New System.Drawing.Size(178, 24)
        Me.CollapsiblePanel2.Titulo_color_fondo = System.Drawing.Color.White
        Me.CollapsiblePanel2.Titulo_fuente = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CollapsiblePanel2.Titulo_fuente_color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.CollapsiblePanel2.Titulo_texto = "Agentes"
        Me.CollapsiblePanel2.Titulo_TipoBorde = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Lkl_Agentes
        '
        Me.Lkl_Agentes.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_Agentes.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_Agentes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_Agentes.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Agentes.LinkColor = System.Drawing.Color.White
        Me.Lkl_Agentes.Location = New System.Drawing.Point(20, 48)
        Me.Lkl_Agentes.Name = "Lkl_Agentes"
        Me.Lkl_Agentes.Size = New System.Drawing.Size(150, 18)
        Me.Lkl_Agentes.TabIndex = 1
        Me.Lkl_Agentes.TabStop = True
        Me.Lkl_Agentes.Text = "Gestión agentes"
        '
        'Lkl_definicion
        '
        Me.Lkl_definicion.ActiveLinkColor = System.Drawing.Color.White
        Me.Lkl_definicion.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.Lkl_definicion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_definicion.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_definicion.LinkColor = System.Drawing.Color.White
        Me.Lkl_definicion.Location = New System.Drawing.Point(20, 28)
        Me.Lkl_definicion.Name = "Lkl_definicion"
        Me.Lkl_definicion.Size = New System.Drawing.Size(150, 18)
        Me.Lkl_definicion.TabIndex = 2
        Me.Lkl_definicion.TabStop = True
        Me.Lkl_definicion.Text = "Definición"
        '
        'Form_menu_agentes
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(192, 628)
        Me.Controls.Add(Me.CollapsiblePanelBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_menu_agentes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_menu_agentes"
        Me.CollapsiblePanelBar1.ResumeLayout(False)
        Me.CollapsiblePanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
