Partial Class BarraProgreso
    Inherits System.Windows.Forms.UserControl

#Region "Destructores"
    'UserControl1 reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

#Region "Componentes"

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        '
        'BarraProgreso
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Name = "BarraProgreso"
        Me.Size = New System.Drawing.Size(809, 20)

    End Sub

#End Region

End Class
