Partial Class Form_mostrar_recintos_locais
    Inherits formulario_resx.form_resx

    'Form invalida a Dispose para limpar a lista de compoñentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Btn_cancelar As System.Windows.Forms.Button
    Friend WithEvents Btn_aceptar As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel_elementos As System.Windows.Forms.Panel

    'Requerido polo Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: o seguinte procedemento é necesario polo Diseñador de Windows Forms
    'Pódese modificar usando o Diseñador de Windows Forms.  
    'Non o modifique coa editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_mostrar_recintos_locais))
        Me.Btn_cancelar = New System.Windows.Forms.Button
        Me.Btn_aceptar = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel_elementos = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'Btn_cancelar
        '
        Me.Btn_cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_cancelar.Location = New System.Drawing.Point(220, 296)
        Me.Btn_cancelar.Name = "Btn_cancelar"
        Me.Btn_cancelar.Size = New System.Drawing.Size(100, 24)
        Me.Btn_cancelar.TabIndex = 9
        Me.Btn_cancelar.Text = "Cancelar"
        '
        'Btn_aceptar
        '
        Me.Btn_aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_aceptar.Location = New System.Drawing.Point(92, 296)
        Me.Btn_aceptar.Name = "Btn_aceptar"
        Me.Btn_aceptar.Size = New System.Drawing.Size(100, 24)
        Me.Btn_aceptar.TabIndex = 8
        Me.Btn_aceptar.Text = "Aceptar"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(242, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 24)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Tipo elemento"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(41, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(203, 24)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Nombre elemento"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_elementos
        '
        Me.Panel_elementos.AutoScroll = True
        Me.Panel_elementos.Location = New System.Drawing.Point(20, 40)
        Me.Panel_elementos.Name = "Panel_elementos"
        Me.Panel_elementos.Size = New System.Drawing.Size(380, 248)
        Me.Panel_elementos.TabIndex = 5
        '
        'Form_mostrar_recintos_locais
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(412, 325)
        Me.Controls.Add(Me.Btn_cancelar)
        Me.Controls.Add(Me.Btn_aceptar)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel_elementos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(736, 448)
        Me.Name = "Form_mostrar_recintos_locais"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seleccione los recintos y locales que desea añadir"
        Me.Controls.SetChildIndex(Me.Panel_elementos, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Btn_aceptar, 0)
        Me.Controls.SetChildIndex(Me.Btn_cancelar, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
