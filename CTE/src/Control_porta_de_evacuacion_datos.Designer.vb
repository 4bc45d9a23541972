Partial Class Control_porta_de_evacuacion_datos
    Inherits System.Windows.Forms.UserControl

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Txt_Nome_porta_de_evacuacion As System.Windows.Forms.TextBox
    Friend WithEvents Control_advertencia As controles.control_advertencia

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Txt_Nome_porta_de_evacuacion = New System.Windows.Forms.TextBox
        Me.Control_advertencia = New controles.control_advertencia
        Me.SuspendLayout()
        '
        'Txt_Nome_porta_de_evacuacion
        '
        Me.Txt_Nome_porta_de_evacuacion.AcceptsReturn = True
        Me.Txt_Nome_porta_de_evacuacion.AutoSize = False
        Me.Txt_Nome_porta_de_evacuacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Nome_porta_de_evacuacion.Location = New System.Drawing.Point(1, 1)
        Me.Txt_Nome_porta_de_evacuacion.Name = "Txt_Nome_porta_de_evacuacion"
        Me.Txt_Nome_porta_de_evacuacion.Size = New System.Drawing.Size(309, 22)
        Me.Txt_Nome_porta_de_evacuacion.TabIndex = 14
        Me.Txt_Nome_porta_de_evacuacion.Text = ""
        '
        'Control_advertencia
        '
        Me.Control_advertencia.BackColor = System.Drawing.Color.White
        Me.Control_advertencia.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia.Location = New System.Drawing.Point(314, 0)
        Me.Control_advertencia.mensaxe = ""
        Me.Control_advertencia.Name = "Control_advertencia"
        Me.Control_advertencia.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia.TabIndex = 18
        Me.Control_advertencia.Visible = False
        '
        'Control_porta_de_evacuacion_datos
        '
        Me.Controls.Add(Me.Control_advertencia)
        Me.Controls.Add(Me.Txt_Nome_porta_de_evacuacion)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_porta_de_evacuacion_datos"
        Me.Size = New System.Drawing.Size(339, 24)
        Me.ResumeLayout(False)

    End Sub

End Class
