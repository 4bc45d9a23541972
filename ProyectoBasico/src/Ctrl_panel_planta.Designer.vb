Partial Class Ctrl_panel_planta
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Friend WithEvents Pnl_01 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_nom_loc As System.Windows.Forms.Label
    Friend WithEvents lbl_sup_loc As System.Windows.Forms.Label


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Pnl_01 = New System.Windows.Forms.Panel
        Me.Lbl_nom_loc = New System.Windows.Forms.Label
        Me.lbl_sup_loc = New System.Windows.Forms.Label
        Me.Pnl_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pnl_01
        '
        Me.Pnl_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_01.Controls.Add(Me.lbl_sup_loc)
        Me.Pnl_01.Controls.Add(Me.Lbl_nom_loc)
        Me.Pnl_01.Location = New System.Drawing.Point(32, 70)
        Me.Pnl_01.Name = "Pnl_01"
        Me.Pnl_01.Size = New System.Drawing.Size(400, 354)
        Me.Pnl_01.TabIndex = 0
        '
        'Lbl_nom_loc
        '
        Me.Lbl_nom_loc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_nom_loc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_nom_loc.Location = New System.Drawing.Point(-1, -1)
        Me.Lbl_nom_loc.Name = "Lbl_nom_loc"
        Me.Lbl_nom_loc.Size = New System.Drawing.Size(257, 24)
        Me.Lbl_nom_loc.TabIndex = 0
        Me.Lbl_nom_loc.Text = "Nombre del local"
        Me.Lbl_nom_loc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_sup_loc
        '
        Me.lbl_sup_loc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_sup_loc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sup_loc.Location = New System.Drawing.Point(255, -1)
        Me.lbl_sup_loc.Name = "lbl_sup_loc"
        Me.lbl_sup_loc.Size = New System.Drawing.Size(144, 24)
        Me.lbl_sup_loc.TabIndex = 1
        Me.lbl_sup_loc.Text = "Superficie util (m2)"
        Me.lbl_sup_loc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ctrl_panel_planta
        '
        Me.Controls.Add(Me.Pnl_01)
        Me.Name = "Ctrl_panel_planta"
        Me.Size = New System.Drawing.Size(556, 484)
        Me.Pnl_01.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
