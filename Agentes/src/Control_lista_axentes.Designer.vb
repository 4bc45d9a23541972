Partial Class Control_lista_axentes
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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

    Friend WithEvents pnl_principal As System.Windows.Forms.Panel
    Friend WithEvents Lkl_Eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Engadir As System.Windows.Forms.LinkLabel
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_lista_axentes))
        Me.pnl_principal = New System.Windows.Forms.Panel
        Me.Lkl_Engadir = New System.Windows.Forms.LinkLabel
        Me.Lkl_Eliminar = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'pnl_principal
        '
        Me.pnl_principal.AutoScroll = True
        Me.pnl_principal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_principal.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_principal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnl_principal.Location = New System.Drawing.Point(0, 0)
        Me.pnl_principal.Name = "pnl_principal"
        Me.pnl_principal.Size = New System.Drawing.Size(774, 104)
        Me.pnl_principal.TabIndex = 2
        '
        'Lkl_Engadir
        '
        Me.Lkl_Engadir.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Engadir.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Image = CType(resources.GetObject("Lkl_Engadir.Image"), System.Drawing.Image)
        Me.Lkl_Engadir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Engadir.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Location = New System.Drawing.Point(588, 112)
        Me.Lkl_Engadir.Name = "Lkl_Engadir"
        Me.Lkl_Engadir.Size = New System.Drawing.Size(72, 16)
        Me.Lkl_Engadir.TabIndex = 103
        Me.Lkl_Engadir.TabStop = True
        Me.Lkl_Engadir.Text = "Añadir "
        Me.Lkl_Engadir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_Eliminar
        '
        Me.Lkl_Eliminar.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Eliminar.Enabled = False
        Me.Lkl_Eliminar.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Image = CType(resources.GetObject("Lkl_Eliminar.Image"), System.Drawing.Image)
        Me.Lkl_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Eliminar.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Location = New System.Drawing.Point(676, 112)
        Me.Lkl_Eliminar.Name = "Lkl_Eliminar"
        Me.Lkl_Eliminar.Size = New System.Drawing.Size(80, 16)
        Me.Lkl_Eliminar.TabIndex = 104
        Me.Lkl_Eliminar.TabStop = True
        Me.Lkl_Eliminar.Text = "Eliminar"
        Me.Lkl_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Control_lista_axentes
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Lkl_Engadir)
        Me.Controls.Add(Me.Lkl_Eliminar)
        Me.Controls.Add(Me.pnl_principal)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_lista_axentes"
        Me.Size = New System.Drawing.Size(774, 132)
        Me.ResumeLayout(False)

    End Sub

End Class
