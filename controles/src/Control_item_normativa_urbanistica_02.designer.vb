<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_item_normativa_urbanistica_02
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
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Txt_parametro = New System.Windows.Forms.TextBox()
        Me.Txt_normativa = New System.Windows.Forms.TextBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Txt_parametro
        '
        Me.Txt_parametro.AutoSize = False
        Me.Txt_parametro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_parametro.Location = New System.Drawing.Point(1, 1)
        Me.Txt_parametro.Name = "Txt_parametro"
        Me.Txt_parametro.Size = New System.Drawing.Size(458, 20)
        Me.Txt_parametro.TabIndex = 0
        Me.Txt_parametro.Text = ""
        '
        'Txt_normativa
        '
        Me.Txt_normativa.AutoSize = False
        Me.Txt_normativa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_normativa.Location = New System.Drawing.Point(461, 1)
        Me.Txt_normativa.Name = "Txt_normativa"
        Me.Txt_normativa.Size = New System.Drawing.Size(298, 20)
        Me.Txt_normativa.TabIndex = 1
        Me.Txt_normativa.Text = ""
        '
        'Control_item_normativa_urbanistica_02
        '
        Me.Controls.Add(Me.Txt_normativa)
        Me.Controls.Add(Me.Txt_parametro)
        Me.Name = "Control_item_normativa_urbanistica_02"
        Me.Size = New System.Drawing.Size(766, 22)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Txt_parametro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_normativa As System.Windows.Forms.TextBox

End Class
