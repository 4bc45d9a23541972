<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_aviso_renovacions_perdas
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents lb_grados_valor2 As System.Windows.Forms.Label
    Friend WithEvents lb_zona_valor2 As System.Windows.Forms.Label
    Friend WithEvents lb_grados_valor1 As System.Windows.Forms.Label
    Friend WithEvents lb_zona_valor1 As System.Windows.Forms.Label
    Friend WithEvents lb_local As System.Windows.Forms.Label
    Friend WithEvents lb_renovaciones As System.Windows.Forms.Label

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form_aviso_renovacions_perdas))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lb_grados_valor2 = New System.Windows.Forms.Label
        Me.lb_zona_valor2 = New System.Windows.Forms.Label
        Me.lb_grados_valor1 = New System.Windows.Forms.Label
        Me.lb_zona_valor1 = New System.Windows.Forms.Label
        Me.lb_local = New System.Windows.Forms.Label
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.lb_renovaciones = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lb_grados_valor2)
        Me.Panel1.Controls.Add(Me.lb_zona_valor2)
        Me.Panel1.Controls.Add(Me.lb_grados_valor1)
        Me.Panel1.Controls.Add(Me.lb_zona_valor1)
        Me.Panel1.Controls.Add(Me.lb_local)
        Me.Panel1.Controls.Add(Me.lb_titulo)
        Me.Panel1.Controls.Add(Me.lb_renovaciones)
        Me.Panel1.Location = New System.Drawing.Point(4, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(472, 144)
        Me.Panel1.TabIndex = 13
        '
        'lb_grados_valor2
        '
        Me.lb_grados_valor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_grados_valor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_grados_valor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_grados_valor2.Location = New System.Drawing.Point(244, 114)
        Me.lb_grados_valor2.Name = "lb_grados_valor2"
        Me.lb_grados_valor2.Size = New System.Drawing.Size(220, 24)
        Me.lb_grados_valor2.TabIndex = 13
        Me.lb_grados_valor2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_zona_valor2
        '
        Me.lb_zona_valor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_zona_valor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_zona_valor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_zona_valor2.Location = New System.Drawing.Point(8, 114)
        Me.lb_zona_valor2.Name = "lb_zona_valor2"
        Me.lb_zona_valor2.Size = New System.Drawing.Size(236, 24)
        Me.lb_zona_valor2.TabIndex = 12
        Me.lb_zona_valor2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_grados_valor1
        '
        Me.lb_grados_valor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_grados_valor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_grados_valor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_grados_valor1.Location = New System.Drawing.Point(244, 91)
        Me.lb_grados_valor1.Name = "lb_grados_valor1"
        Me.lb_grados_valor1.Size = New System.Drawing.Size(220, 24)
        Me.lb_grados_valor1.TabIndex = 11
        Me.lb_grados_valor1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_zona_valor1
        '
        Me.lb_zona_valor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_zona_valor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_zona_valor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_zona_valor1.Location = New System.Drawing.Point(8, 91)
        Me.lb_zona_valor1.Name = "lb_zona_valor1"
        Me.lb_zona_valor1.Size = New System.Drawing.Size(236, 24)
        Me.lb_zona_valor1.TabIndex = 10
        Me.lb_zona_valor1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_local
        '
        Me.lb_local.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_local.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_local.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_local.Location = New System.Drawing.Point(8, 68)
        Me.lb_local.Name = "lb_local"
        Me.lb_local.Size = New System.Drawing.Size(236, 24)
        Me.lb_local.TabIndex = 8
        Me.lb_local.Text = "tipo local"
        Me.lb_local.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.Location = New System.Drawing.Point(8, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(456, 60)
        Me.lb_titulo.TabIndex = 0
        Me.lb_titulo.Text = "Número de renovacións de aire do local segundo a tipoloxía do local"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_renovaciones
        '
        Me.lb_renovaciones.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_renovaciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_renovaciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_renovaciones.Location = New System.Drawing.Point(244, 68)
        Me.lb_renovaciones.Name = "lb_renovaciones"
        Me.lb_renovaciones.Size = New System.Drawing.Size(220, 24)
        Me.lb_renovaciones.TabIndex = 9
        Me.lb_renovaciones.Text = "renovaciones"
        Me.lb_renovaciones.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'form_aviso_renovacions_perdas
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(484, 160)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form_aviso_renovacions_perdas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
