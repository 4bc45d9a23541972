<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class control_estr_forjado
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
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents Textbox_num1 As Textbox_num
    Public WithEvents Textbox_num3 As Textbox_num
    Public WithEvents Textbox_num4 As Textbox_num
    Public WithEvents Textbox_num2 As Textbox_num
    Public WithEvents Label1 As System.Windows.Forms.Label

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Textbox_num1 = New controles.Textbox_num
        Me.Textbox_num2 = New controles.Textbox_num
        Me.Textbox_num3 = New controles.Textbox_num
        Me.Textbox_num4 = New controles.Textbox_num
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(464, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(216, 21)
        Me.ComboBox1.TabIndex = 96
        Me.ComboBox1.Text = "ComboBox1"
        '
        'Textbox_num1
        '
        Me.Textbox_num1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num1.Location = New System.Drawing.Point(240, 4)
        Me.Textbox_num1.Name = "Textbox_num1"
        Me.Textbox_num1.Size = New System.Drawing.Size(72, 20)
        Me.Textbox_num1.TabIndex = 97
        Me.Textbox_num1.Text = ""
        '
        'Textbox_num2
        '
        Me.Textbox_num2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num2.Location = New System.Drawing.Point(312, 4)
        Me.Textbox_num2.Name = "Textbox_num2"
        Me.Textbox_num2.Size = New System.Drawing.Size(72, 20)
        Me.Textbox_num2.TabIndex = 98
        Me.Textbox_num2.Text = ""
        '
        'Textbox_num3
        '
        Me.Textbox_num3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num3.Location = New System.Drawing.Point(384, 4)
        Me.Textbox_num3.Name = "Textbox_num3"
        Me.Textbox_num3.Size = New System.Drawing.Size(80, 20)
        Me.Textbox_num3.TabIndex = 99
        Me.Textbox_num3.Text = ""
        '
        'Textbox_num4
        '
        Me.Textbox_num4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num4.Location = New System.Drawing.Point(680, 4)
        Me.Textbox_num4.Name = "Textbox_num4"
        Me.Textbox_num4.Size = New System.Drawing.Size(88, 20)
        Me.Textbox_num4.TabIndex = 100
        Me.Textbox_num4.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 32)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'control_estr_forjado
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Textbox_num4)
        Me.Controls.Add(Me.Textbox_num3)
        Me.Controls.Add(Me.Textbox_num2)
        Me.Controls.Add(Me.Textbox_num1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Name = "control_estr_forjado"
        Me.Size = New System.Drawing.Size(768, 36)
        Me.ResumeLayout(False)

    End Sub

End Class
