Partial Class control_panel_estructuras_forjado
    Inherits System.Windows.Forms.Panel

    'El control reemplaza a Dispose para limpiar la lista de componentes.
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

    Friend WithEvents lb_copiar_plantas As System.Windows.Forms.Label

    Friend WithEvents lb_copiar_sotanos As System.Windows.Forms.Label
    Friend WithEvents lb_suelo As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(control_panel_estructuras_forjado))
        Me.lb_copiar_plantas = New System.Windows.Forms.Label
        Me.lb_copiar_sotanos = New System.Windows.Forms.Label
        Me.lb_suelo = New System.Windows.Forms.Label
        '
        'lb_copiar_plantas
        '
        Me.lb_copiar_plantas.BackColor = System.Drawing.Color.Transparent
        Me.lb_copiar_plantas.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_copiar_plantas.Image = CType(resources.GetObject("lb_copiar_plantas.Image"), System.Drawing.Image)
        Me.lb_copiar_plantas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_copiar_plantas.Location = New System.Drawing.Point(158, 17)
        Me.lb_copiar_plantas.Name = "lb_copiar_plantas"
        Me.lb_copiar_plantas.Size = New System.Drawing.Size(64, 40)
        Me.lb_copiar_plantas.TabIndex = 0
        Me.lb_copiar_plantas.Text = "Copiar a plantas inferiores"
        Me.lb_copiar_plantas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb_copiar_sotanos
        '
        Me.lb_copiar_sotanos.BackColor = System.Drawing.Color.Transparent
        Me.lb_copiar_sotanos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_copiar_sotanos.Image = CType(resources.GetObject("lb_copiar_sotanos.Image"), System.Drawing.Image)
        Me.lb_copiar_sotanos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_copiar_sotanos.Location = New System.Drawing.Point(17, 17)
        Me.lb_copiar_sotanos.Name = "lb_copiar_sotanos"
        Me.lb_copiar_sotanos.Size = New System.Drawing.Size(64, 40)
        Me.lb_copiar_sotanos.TabIndex = 0
        Me.lb_copiar_sotanos.Text = "Copiar a plantas inferiores"
        Me.lb_copiar_sotanos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb_suelo
        '
        Me.lb_suelo.BackColor = System.Drawing.Color.Brown
        Me.lb_suelo.Location = New System.Drawing.Point(297, 17)
        Me.lb_suelo.Name = "lb_suelo"
        Me.lb_suelo.TabIndex = 0
        Me.lb_suelo.Size = New System.Drawing.Size(64, 4)
    End Sub

End Class
