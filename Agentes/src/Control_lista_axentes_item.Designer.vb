Partial Class Control_lista_axentes_item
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

    Friend WithEvents Txt_01 As System.Windows.Forms.TextBox

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Txt_01 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Txt_01
        '
        Me.Txt_01.BackColor = System.Drawing.Color.White
        Me.Txt_01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Txt_01.Dock = System.Windows.Forms.DockStyle.Top
        Me.Txt_01.Location = New System.Drawing.Point(0, 0)
        Me.Txt_01.Name = "Txt_01"
        Me.Txt_01.ReadOnly = True
        Me.Txt_01.Size = New System.Drawing.Size(544, 13)
        Me.Txt_01.TabIndex = 0
        Me.Txt_01.Text = ""
        '
        'Control_lista_axentes_item
        '
        Me.Controls.Add(Me.Txt_01)
        Me.Name = "Control_lista_axentes_item"
        Me.Size = New System.Drawing.Size(544, 16)
        Me.ResumeLayout(False)

    End Sub

End Class
