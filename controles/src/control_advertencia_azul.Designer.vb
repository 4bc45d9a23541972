<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class control_advertencia_azul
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
    Friend WithEvents Pictb_Vertical5 As System.Windows.Forms.PictureBox

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(control_advertencia_azul))
        Me.Pictb_Vertical5 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'Pictb_Vertical5
        '
        Me.Pictb_Vertical5.BackColor = System.Drawing.Color.Transparent
        Me.Pictb_Vertical5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pictb_Vertical5.Image = CType(resources.GetObject("Pictb_Vertical5.Image"), System.Drawing.Image)
        Me.Pictb_Vertical5.Location = New System.Drawing.Point(0, 0)
        Me.Pictb_Vertical5.Name = "Pictb_Vertical5"
        Me.Pictb_Vertical5.Size = New System.Drawing.Size(24, 24)
        Me.Pictb_Vertical5.TabIndex = 115
        Me.Pictb_Vertical5.TabStop = False
        '
        'control_advertencia_azul
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Pictb_Vertical5)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Name = "control_advertencia_azul"
        Me.Size = New System.Drawing.Size(24, 24)
        Me.ResumeLayout(False)

    End Sub

End Class
