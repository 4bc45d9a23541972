<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Control_item_normativa_urbanistica
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Txt_parametro = New System.Windows.Forms.TextBox()
        Me.Txt_normativa = New System.Windows.Forms.TextBox()
        Me.Txt_proyecto = New System.Windows.Forms.TextBox()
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
        Me.Txt_normativa.Size = New System.Drawing.Size(148, 20)
        Me.Txt_normativa.TabIndex = 1
        Me.Txt_normativa.Text = ""
        '
        'Txt_proyecto
        '
        Me.Txt_proyecto.AutoSize = False
        Me.Txt_proyecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_proyecto.Location = New System.Drawing.Point(611, 1)
        Me.Txt_proyecto.Name = "Txt_proyecto"
        Me.Txt_proyecto.Size = New System.Drawing.Size(148, 20)
        Me.Txt_proyecto.TabIndex = 2
        Me.Txt_proyecto.Text = ""
        '
        'Control_item_normativa_urbanistica
        '
        Me.Controls.Add(Me.Txt_proyecto)
        Me.Controls.Add(Me.Txt_normativa)
        Me.Controls.Add(Me.Txt_parametro)
        Me.Name = "Control_item_normativa_urbanistica"
        Me.Size = New System.Drawing.Size(762, 22)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Txt_parametro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_normativa As System.Windows.Forms.TextBox
    Friend WithEvents Txt_proyecto As System.Windows.Forms.TextBox

End Class
