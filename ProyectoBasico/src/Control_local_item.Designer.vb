Partial Public Class Control_local_item
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Txt_02 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_01 As System.Windows.Forms.TextBox

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)

        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()

        Me.Txt_01 = New System.Windows.Forms.TextBox()
        Me.Txt_02 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Txt_01
        '
        Me.Txt_01.AutoSize = False
        Me.Txt_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_01.Location = New System.Drawing.Point(1, 1)
        Me.Txt_01.Multiline = True
        Me.Txt_01.Name = "Txt_01"
        Me.Txt_01.Size = New System.Drawing.Size(100, 20)
        Me.Txt_01.TabIndex = 14
        Me.Txt_01.Text = ""
        '
        'Txt_02
        '
        Me.Txt_02.AutoSize = False
        Me.Txt_02.BackColor = System.Drawing.Color.White
        Me.Txt_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_02.Location = New System.Drawing.Point(102, 1)
        Me.Txt_02.Multiline = True
        Me.Txt_02.Name = "Txt_02"
        Me.Txt_02.Size = New System.Drawing.Size(80, 20)
        Me.Txt_02.TabIndex = 19
        Me.Txt_02.Text = ""
        '
        'Control_local_item
        '
        Me.Controls.Add(Me.Txt_02)
        Me.Controls.Add(Me.Txt_01)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_local_item"
        Me.Size = New System.Drawing.Size(184, 22)
        Me.ResumeLayout(False)

    End Sub

End Class
