<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_item_fachada
    Inherits System.Windows.Forms.UserControl

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Control_advertencia As controles.control_advertencia
    Friend WithEvents Txt_Nome_elemento As System.Windows.Forms.TextBox

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Txt_Nome_elemento = New System.Windows.Forms.TextBox()
        Me.Control_advertencia = New controles.control_advertencia()
        Me.SuspendLayout()
        '
        'Txt_Nome_elemento
        '
        Me.Txt_Nome_elemento.AcceptsReturn = True
        Me.Txt_Nome_elemento.AutoSize = False
        Me.Txt_Nome_elemento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Nome_elemento.Location = New System.Drawing.Point(1, 1)
        Me.Txt_Nome_elemento.Multiline = True
        Me.Txt_Nome_elemento.Name = "Txt_Nome_elemento"
        Me.Txt_Nome_elemento.Size = New System.Drawing.Size(250, 24)
        Me.Txt_Nome_elemento.TabIndex = 1
        Me.Txt_Nome_elemento.Text = ""
        '
        'Control_advertencia
        '
        Me.Control_advertencia.BackColor = System.Drawing.Color.White
        Me.Control_advertencia.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia.Location = New System.Drawing.Point(255, 1)
        Me.Control_advertencia.mensaxe = ""
        Me.Control_advertencia.Name = "Control_advertencia"
        Me.Control_advertencia.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia.TabIndex = 2
        Me.Control_advertencia.Visible = False
        '
        'Control_item_fachada
        '
        Me.Controls.Add(Me.Control_advertencia)
        Me.Controls.Add(Me.Txt_Nome_elemento)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_item_fachada"
        Me.Size = New System.Drawing.Size(280, 26)
        Me.ResumeLayout(False)

    End Sub

End Class
