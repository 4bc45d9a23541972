<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class control_DB_HE_3_locales_descripcion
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
    Friend WithEvents Groupb29 As controles.Groupb
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    Friend WithEvents lb_nome_local As System.Windows.Forms.LinkLabel
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Groupb29 = New controles.Groupb
        Me.lb_nome_local = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Groupb29.SuspendLayout()
        Me.SuspendLayout()
        '
        'Groupb29
        '
        Me.Groupb29.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb29.Controls.Add(Me.lb_nome_local)
        Me.Groupb29.Controls.Add(Me.Label1)
        Me.Groupb29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb29.Location = New System.Drawing.Point(0, -8)
        Me.Groupb29.Name = "Groupb29"
        Me.Groupb29.Size = New System.Drawing.Size(284, 60)
        Me.Groupb29.TabIndex = 9
        Me.Groupb29.TabStop = False
        Me.Groupb29.Text = Nothing
        '
        'lb_nome_local
        '
        Me.lb_nome_local.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nome_local.ForeColor = System.Drawing.Color.Black
        Me.lb_nome_local.LinkColor = System.Drawing.Color.Black
        Me.lb_nome_local.Location = New System.Drawing.Point(6, 28)
        Me.lb_nome_local.Name = "lb_nome_local"
        Me.lb_nome_local.Size = New System.Drawing.Size(270, 23)
        Me.lb_nome_local.TabIndex = 23
        Me.lb_nome_local.TabStop = True
        Me.lb_nome_local.Text = "dsdsdsdsdsdsdsdsd"
        Me.lb_nome_local.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 15)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Nombre del local:"
        '
        'control_DB_HE_3_locales_descripcion
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.Groupb29)
        Me.Name = "control_DB_HE_3_locales_descripcion"
        Me.Size = New System.Drawing.Size(284, 52)
        Me.Groupb29.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
