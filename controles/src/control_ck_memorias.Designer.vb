<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class control_ck_memorias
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
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Location = New System.Drawing.Point(32, 0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(456, 24)
        Me.CheckBox1.TabIndex = 0
        '
        'control_ck_memorias
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.CheckBox1)
        Me.Name = "control_ck_memorias"
        Me.Size = New System.Drawing.Size(488, 24)
        Me.ResumeLayout(False)

    End Sub

End Class
