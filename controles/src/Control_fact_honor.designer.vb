<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_fact_honor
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Public WithEvents tb_desc As System.Windows.Forms.TextBox
    Public WithEvents tb_valor As System.Windows.Forms.TextBox
   
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tb_desc = New System.Windows.Forms.TextBox
        Me.tb_valor = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'tb_desc
        '
        Me.tb_desc.AutoSize = False
        Me.tb_desc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_desc.Location = New System.Drawing.Point(1, 1)
        Me.tb_desc.Name = "tb_desc"
        Me.tb_desc.Size = New System.Drawing.Size(512, 20)
        Me.tb_desc.TabIndex = 0
        Me.tb_desc.Text = ""
        '
        'tb_valor
        '
        Me.tb_valor.AutoSize = False
        Me.tb_valor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_valor.Location = New System.Drawing.Point(514, 1)
        Me.tb_valor.Name = "tb_valor"
        Me.tb_valor.Size = New System.Drawing.Size(136, 20)
        Me.tb_valor.TabIndex = 1
        Me.tb_valor.Text = "0"
        Me.tb_valor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Control_fact_honor
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tb_valor)
        Me.Controls.Add(Me.tb_desc)
        Me.Name = "Control_fact_honor"
        Me.Size = New System.Drawing.Size(650, 22)
        Me.ResumeLayout(False)

    End Sub

End Class
