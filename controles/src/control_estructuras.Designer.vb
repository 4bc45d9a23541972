<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class control_estructuras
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
    Public WithEvents Textbox_num3 As Textbox_num
    Public WithEvents Textbox_num2 As Textbox_num
    Public WithEvents Textbox_num1 As Textbox_num
    Public WithEvents Textbox_num4 As Textbox_num
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Textbox_num1 = New controles.Textbox_num
        Me.Textbox_num2 = New controles.Textbox_num
        Me.Textbox_num3 = New controles.Textbox_num
        Me.Textbox_num4 = New controles.Textbox_num
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(104, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(128, 24)
        Me.TextBox1.TabIndex = 99
        Me.TextBox1.Text = ""
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(232, 0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(304, 21)
        Me.ComboBox1.TabIndex = 100
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 101
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Textbox_num1
        '
        Me.Textbox_num1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num1.Location = New System.Drawing.Point(536, 0)
        Me.Textbox_num1.Name = "Textbox_num1"
        Me.Textbox_num1.Size = New System.Drawing.Size(56, 20)
        Me.Textbox_num1.TabIndex = 102
        Me.Textbox_num1.Text = ""
        Me.Textbox_num1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Textbox_num2
        '
        Me.Textbox_num2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num2.Location = New System.Drawing.Point(592, 0)
        Me.Textbox_num2.Name = "Textbox_num2"
        Me.Textbox_num2.Size = New System.Drawing.Size(64, 20)
        Me.Textbox_num2.TabIndex = 103
        Me.Textbox_num2.Text = ""
        Me.Textbox_num2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Textbox_num3
        '
        Me.Textbox_num3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num3.Location = New System.Drawing.Point(656, 0)
        Me.Textbox_num3.Name = "Textbox_num3"
        Me.Textbox_num3.Size = New System.Drawing.Size(64, 20)
        Me.Textbox_num3.TabIndex = 104
        Me.Textbox_num3.Text = ""
        Me.Textbox_num3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Textbox_num4
        '
        Me.Textbox_num4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num4.Location = New System.Drawing.Point(720, 0)
        Me.Textbox_num4.Name = "Textbox_num4"
        Me.Textbox_num4.Size = New System.Drawing.Size(64, 20)
        Me.Textbox_num4.TabIndex = 105
        Me.Textbox_num4.Text = ""
        Me.Textbox_num4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'control_estructuras
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Textbox_num4)
        Me.Controls.Add(Me.Textbox_num3)
        Me.Controls.Add(Me.Textbox_num2)
        Me.Controls.Add(Me.Textbox_num1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "control_estructuras"
        Me.Size = New System.Drawing.Size(784, 24)
        Me.ResumeLayout(False)

    End Sub

End Class
