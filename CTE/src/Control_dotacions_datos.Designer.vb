Partial Class Control_dotacions_datos
    Inherits System.Windows.Forms.UserControl

    'O UserControl anula Dispose para limpar a lista de compoñentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Txt_nombre As System.Windows.Forms.TextBox
    Friend WithEvents Ccf_uso As controles.control_combo_flat
    Friend WithEvents Txt_superficie As System.Windows.Forms.TextBox
    Friend WithEvents Control_advertencia As controles.control_advertencia
    Friend WithEvents Txt_altura_ascendente As System.Windows.Forms.TextBox
    Friend WithEvents Txt_altura_descendente As System.Windows.Forms.TextBox
    Friend WithEvents Txt_uso As System.Windows.Forms.TextBox

    'Requerido polo Diseñador Windows Form
    Private components As System.ComponentModel.IContainer

    ' NOTA: o seguinte procedemento é necesario polo diseñador Windows Form
    ' Pode modificase usando o Diseñador Windows.  
    ' Non o modifique co editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Txt_nombre = New System.Windows.Forms.TextBox
        Me.Ccf_uso = New controles.control_combo_flat
        Me.Txt_altura_ascendente = New System.Windows.Forms.TextBox
        Me.Txt_superficie = New System.Windows.Forms.TextBox
        Me.Control_advertencia = New controles.control_advertencia
        Me.Txt_altura_descendente = New System.Windows.Forms.TextBox
        Me.Txt_uso = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Txt_nombre
        '
        Me.Txt_nombre.AcceptsReturn = True
        Me.Txt_nombre.AutoSize = False
        Me.Txt_nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_nombre.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_nombre.Location = New System.Drawing.Point(1, 1)
        Me.Txt_nombre.Name = "Txt_nombre"
        Me.Txt_nombre.Size = New System.Drawing.Size(150, 20)
        Me.Txt_nombre.TabIndex = 1
        Me.Txt_nombre.Text = ""
        '
        'Ccf_uso
        '
        Me.Ccf_uso.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_uso.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_uso.DropDownWidth = 168
        Me.Ccf_uso.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_uso.ItemHeight = 13
        Me.Ccf_uso.Items.AddRange(New Object() {"General", "Residencial vivienda", "Administrativo", "Residencial público", "Hospitalario", "Docente", "Comercial", "Publica concurrencia", "Aparcamiento"})
        Me.Ccf_uso.Location = New System.Drawing.Point(153, 0)
        Me.Ccf_uso.MaxDropDownItems = 10
        Me.Ccf_uso.MaxLength = 500
        Me.Ccf_uso.Name = "Ccf_uso"
        Me.Ccf_uso.Size = New System.Drawing.Size(168, 21)
        Me.Ccf_uso.TabIndex = 2
        '
        'Txt_altura_ascendente
        '
        Me.Txt_altura_ascendente.AcceptsReturn = True
        Me.Txt_altura_ascendente.AutoSize = False
        Me.Txt_altura_ascendente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_altura_ascendente.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_altura_ascendente.Location = New System.Drawing.Point(323, 1)
        Me.Txt_altura_ascendente.Name = "Txt_altura_ascendente"
        Me.Txt_altura_ascendente.Size = New System.Drawing.Size(60, 20)
        Me.Txt_altura_ascendente.TabIndex = 3
        Me.Txt_altura_ascendente.Text = ""
        '
        'Txt_superficie
        '
        Me.Txt_superficie.AcceptsReturn = True
        Me.Txt_superficie.AutoSize = False
        Me.Txt_superficie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_superficie.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_superficie.Location = New System.Drawing.Point(447, 1)
        Me.Txt_superficie.Name = "Txt_superficie"
        Me.Txt_superficie.Size = New System.Drawing.Size(60, 20)
        Me.Txt_superficie.TabIndex = 5
        Me.Txt_superficie.Text = ""
        '
        'Control_advertencia
        '
        Me.Control_advertencia.BackColor = System.Drawing.Color.White
        Me.Control_advertencia.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia.Location = New System.Drawing.Point(509, -1)
        Me.Control_advertencia.mensaxe = "ADVERTENCIA: ""Si no es ninguno de los casos expuestos en la ayuda no se admite e" & _
            "sa protección para el uso y la altura de evacuación existentes"""
        Me.Control_advertencia.Name = "Control_advertencia"
        Me.Control_advertencia.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia.TabIndex = 18
        Me.Control_advertencia.Visible = False
        '
        'Txt_altura_descendente
        '
        Me.Txt_altura_descendente.AcceptsReturn = True
        Me.Txt_altura_descendente.AutoSize = False
        Me.Txt_altura_descendente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_altura_descendente.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_altura_descendente.Location = New System.Drawing.Point(385, 1)
        Me.Txt_altura_descendente.Name = "Txt_altura_descendente"
        Me.Txt_altura_descendente.Size = New System.Drawing.Size(60, 20)
        Me.Txt_altura_descendente.TabIndex = 4
        Me.Txt_altura_descendente.Text = ""
        '
        'Txt_uso
        '
        Me.Txt_uso.AcceptsReturn = True
        Me.Txt_uso.AutoSize = False
        Me.Txt_uso.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_uso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_uso.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_uso.Location = New System.Drawing.Point(153, 1)
        Me.Txt_uso.Name = "Txt_uso"
        Me.Txt_uso.ReadOnly = True
        Me.Txt_uso.Size = New System.Drawing.Size(168, 20)
        Me.Txt_uso.TabIndex = 19
        Me.Txt_uso.Text = ""
        '
        'Control_dotacions_datos
        '
        Me.Controls.Add(Me.Txt_altura_ascendente)
        Me.Controls.Add(Me.Txt_altura_descendente)
        Me.Controls.Add(Me.Control_advertencia)
        Me.Controls.Add(Me.Txt_superficie)
        Me.Controls.Add(Me.Txt_nombre)
        Me.Controls.Add(Me.Ccf_uso)
        Me.Controls.Add(Me.Txt_uso)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_dotacions_datos"
        Me.Size = New System.Drawing.Size(534, 22)
        Me.ResumeLayout(False)

    End Sub

End Class
