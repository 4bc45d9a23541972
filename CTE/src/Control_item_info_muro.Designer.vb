<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_item_info_muro
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    Friend WithEvents Lbl_Nome As System.Windows.Forms.Label
    Friend WithEvents Lbl_coef As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lbl_Nome = New System.Windows.Forms.Label()
        Me.Lbl_coef = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Lbl_Nome
        '
        Me.Lbl_Nome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Nome.Location = New System.Drawing.Point(1, 1)
        Me.Lbl_Nome.Name = "Lbl_Nome"
        Me.Lbl_Nome.Size = New System.Drawing.Size(233, 24)
        Me.Lbl_Nome.TabIndex = 3
        Me.Lbl_Nome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_coef
        '
        Me.Lbl_coef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_coef.Location = New System.Drawing.Point(236, 1)
        Me.Lbl_coef.Name = "Lbl_coef"
        Me.Lbl_coef.Size = New System.Drawing.Size(118, 24)
        Me.Lbl_coef.TabIndex = 4
        Me.Lbl_coef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_item_info_muro
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.Lbl_coef)
        Me.Controls.Add(Me.Lbl_Nome)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_item_info_muro"
        Me.Size = New System.Drawing.Size(355, 26)
        Me.ResumeLayout(False)

    End Sub

End Class
