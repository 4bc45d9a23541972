<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_informacion_grados_anuais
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
    Friend WithEvents lb_grados As System.Windows.Forms.Label
    Friend WithEvents lb_grados_valor As System.Windows.Forms.Label
    Friend WithEvents lb_zona_valor As System.Windows.Forms.Label
    Friend WithEvents lb_zona As System.Windows.Forms.Label

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form_informacion_grados_anuais))
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.lb_grados = New System.Windows.Forms.Label
        Me.lb_grados_valor = New System.Windows.Forms.Label
        Me.lb_zona_valor = New System.Windows.Forms.Label
        Me.lb_zona = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.Location = New System.Drawing.Point(8, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(384, 60)
        Me.lb_titulo.TabIndex = 0
        Me.lb_titulo.Text = "Datos según la UNE 20.046 y la zona de ubicación de la obra los grados/día  con b" & _
            "ase 15/15 deberán estar situados en el siguiente intervalo de valores"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_grados
        '
        Me.lb_grados.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_grados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_grados.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_grados.Location = New System.Drawing.Point(148, 68)
        Me.lb_grados.Name = "lb_grados"
        Me.lb_grados.Size = New System.Drawing.Size(244, 24)
        Me.lb_grados.TabIndex = 9
        Me.lb_grados.Text = "grados/día anuales"
        Me.lb_grados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_grados_valor
        '
        Me.lb_grados_valor.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_grados_valor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_grados_valor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_grados_valor.Location = New System.Drawing.Point(148, 92)
        Me.lb_grados_valor.Name = "lb_grados_valor"
        Me.lb_grados_valor.Size = New System.Drawing.Size(244, 24)
        Me.lb_grados_valor.TabIndex = 11
        Me.lb_grados_valor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_zona_valor
        '
        Me.lb_zona_valor.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_zona_valor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_zona_valor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_zona_valor.Location = New System.Drawing.Point(8, 92)
        Me.lb_zona_valor.Name = "lb_zona_valor"
        Me.lb_zona_valor.Size = New System.Drawing.Size(140, 24)
        Me.lb_zona_valor.TabIndex = 10
        Me.lb_zona_valor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_zona
        '
        Me.lb_zona.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_zona.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_zona.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_zona.Location = New System.Drawing.Point(8, 68)
        Me.lb_zona.Name = "lb_zona"
        Me.lb_zona.Size = New System.Drawing.Size(140, 24)
        Me.lb_zona.TabIndex = 8
        Me.lb_zona.Text = "Zona "
        Me.lb_zona.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lb_grados_valor)
        Me.Panel1.Controls.Add(Me.lb_zona_valor)
        Me.Panel1.Controls.Add(Me.lb_zona)
        Me.Panel1.Controls.Add(Me.lb_titulo)
        Me.Panel1.Controls.Add(Me.lb_grados)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(400, 124)
        Me.Panel1.TabIndex = 12
        '
        'form_informacion_grados_anuais
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(416, 140)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form_informacion_grados_anuais"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
