Partial Class control_DB_HE_ficha_peches_tipos_envolvente
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.BackColor = System.Drawing.Color.White

        Me.Name = "control_DB_HE_ficha_peches_tipos_envolvente"
        Me.Size = New System.Drawing.Size(444, 88)
    End Sub
End Class
