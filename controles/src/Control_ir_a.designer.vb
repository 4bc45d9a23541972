<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_ir_a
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
    Friend WithEvents Lbl_axuda As System.Windows.Forms.Label

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_ir_a))
        Me.Lbl_axuda = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Lbl_axuda
        '
        Me.Lbl_axuda.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_axuda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_axuda.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_axuda.ForeColor = System.Drawing.Color.White
        Me.Lbl_axuda.Image = CType(resources.GetObject("Lbl_axuda.Image"), System.Drawing.Image)
        Me.Lbl_axuda.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_axuda.Name = "Lbl_axuda"
        Me.Lbl_axuda.Size = New System.Drawing.Size(28, 28)
        Me.Lbl_axuda.TabIndex = 347
        Me.Lbl_axuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 1
        Me.ToolTip1.ReshowDelay = 0
        '
        'Control_ir_a
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Lbl_axuda)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Name = "Control_ir_a"
        Me.Size = New System.Drawing.Size(28, 28)
        Me.ResumeLayout(False)

    End Sub

End Class
