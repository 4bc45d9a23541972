<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_agentes_importar_item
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

    Friend WithEvents Txt_01 As System.Windows.Forms.TextBox
    Friend WithEvents Ckb_01 As System.Windows.Forms.CheckBox

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Txt_01 = New System.Windows.Forms.TextBox()
        Me.Ckb_01 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Txt_01
        '
        Me.Txt_01.AutoSize = False
        Me.Txt_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_01.Location = New System.Drawing.Point(20, 1)
        Me.Txt_01.Name = "Txt_01"
        Me.Txt_01.ReadOnly = True
        Me.Txt_01.Size = New System.Drawing.Size(300, 20)
        Me.Txt_01.TabIndex = 0
        Me.Txt_01.Text = ""
        '
        'Ckb_01
        '
        Me.Ckb_01.Location = New System.Drawing.Point(2, 1)
        Me.Ckb_01.Name = "Ckb_01"
        Me.Ckb_01.Size = New System.Drawing.Size(16, 20)
        Me.Ckb_01.TabIndex = 3
        '
        'Control_agentes_importar_item
        '
        Me.Controls.Add(Me.Ckb_01)
        Me.Controls.Add(Me.Txt_01)
        Me.Name = "Control_agentes_importar_item"
        Me.Size = New System.Drawing.Size(322, 22)
        Me.ResumeLayout(False)

    End Sub

End Class
