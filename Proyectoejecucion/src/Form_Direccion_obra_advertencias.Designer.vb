<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Direccion_obra_advertencias
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lb_advertencia_titulo_memoria As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Rtb_advertencias As System.Windows.Forms.RichTextBox

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Direccion_obra_advertencias))
        Me.lb_advertencia_titulo_memoria = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Rtb_advertencias = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'lb_advertencia_titulo_memoria
        '
        Me.lb_advertencia_titulo_memoria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_advertencia_titulo_memoria.Location = New System.Drawing.Point(48, 88)
        Me.lb_advertencia_titulo_memoria.Name = "lb_advertencia_titulo_memoria"
        Me.lb_advertencia_titulo_memoria.Size = New System.Drawing.Size(737, 24)
        Me.lb_advertencia_titulo_memoria.TabIndex = 9
        Me.lb_advertencia_titulo_memoria.Text = "MEMORIA"
        Me.lb_advertencia_titulo_memoria.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(288, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(248, 40)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Advertencias"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rtb_advertencias
        '
        Me.Rtb_advertencias.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Rtb_advertencias.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rtb_advertencias.Location = New System.Drawing.Point(56, 136)
        Me.Rtb_advertencias.Name = "Rtb_advertencias"
        Me.Rtb_advertencias.ReadOnly = True
        Me.Rtb_advertencias.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.Rtb_advertencias.Size = New System.Drawing.Size(721, 448)
        Me.Rtb_advertencias.TabIndex = 12
        Me.Rtb_advertencias.Text = ""
        '
        'Form_Direccion_obra_advertencias
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Rtb_advertencias)
        Me.Controls.Add(Me.lb_advertencia_titulo_memoria)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Direccion_obra_advertencias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)

    End Sub
End Class
