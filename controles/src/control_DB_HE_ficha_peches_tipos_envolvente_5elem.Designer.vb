Partial Class control_DB_HE_ficha_peches_tipos_envolvente_5elem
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        '
        'control_DB_HE_ficha_peches_tipos_envolvente_5elem
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Name = "control_DB_HE_ficha_peches_tipos_envolvente_5elem"
        Me.Size = New System.Drawing.Size(444, 140)

    End Sub

End Class
