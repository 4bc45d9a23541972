<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_escaleira_datos_DB_SI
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Txt_Nome_escaleira As System.Windows.Forms.TextBox
    Friend WithEvents Ccf_Uso_previsto_de_escaleira As controles.control_combo_flat
    Friend WithEvents Control_advertencia As controles.control_advertencia
    Friend WithEvents Ccf_tipo_de_evacuacion As controles.control_combo_flat
    Friend WithEvents Ccf_altura_de_evacuacion As controles.control_combo_flat
    Friend WithEvents Ccf_p_minima_proxecto As controles.control_combo_flat
    Friend WithEvents Txt_p_minima_DBSI As System.Windows.Forms.TextBox

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Txt_Nome_escaleira = New System.Windows.Forms.TextBox
        Me.Ccf_altura_de_evacuacion = New controles.control_combo_flat
        Me.Ccf_Uso_previsto_de_escaleira = New controles.control_combo_flat
        Me.Control_advertencia = New controles.control_advertencia
        Me.Ccf_tipo_de_evacuacion = New controles.control_combo_flat
        Me.Ccf_p_minima_proxecto = New controles.control_combo_flat
        Me.Txt_p_minima_DBSI = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Txt_Nome_escaleira
        '
        Me.Txt_Nome_escaleira.AcceptsReturn = True
        Me.Txt_Nome_escaleira.AutoSize = False
        Me.Txt_Nome_escaleira.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Nome_escaleira.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nome_escaleira.Location = New System.Drawing.Point(1, 1)
        Me.Txt_Nome_escaleira.Name = "Txt_Nome_escaleira"
        Me.Txt_Nome_escaleira.Size = New System.Drawing.Size(118, 21)
        Me.Txt_Nome_escaleira.TabIndex = 1
        Me.Txt_Nome_escaleira.Text = ""
        '
        'Ccf_altura_de_evacuacion
        '
        Me.Ccf_altura_de_evacuacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_altura_de_evacuacion.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_altura_de_evacuacion.DropDownWidth = 118
        Me.Ccf_altura_de_evacuacion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_altura_de_evacuacion.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_altura_de_evacuacion.Location = New System.Drawing.Point(362, 1)
        Me.Ccf_altura_de_evacuacion.Name = "Ccf_altura_de_evacuacion"
        Me.Ccf_altura_de_evacuacion.Size = New System.Drawing.Size(118, 21)
        Me.Ccf_altura_de_evacuacion.TabIndex = 4
        '
        'Ccf_Uso_previsto_de_escaleira
        '
        Me.Ccf_Uso_previsto_de_escaleira.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_Uso_previsto_de_escaleira.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_Uso_previsto_de_escaleira.DropDownWidth = 118
        Me.Ccf_Uso_previsto_de_escaleira.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_Uso_previsto_de_escaleira.Items.AddRange(New Object() {"Residencial vivienda", "Administrativo, Docente", "Comercial, Pública concurrencia", "Residencial público", "Hospitalario, zonas de hospitalización o de tratamiento intensivo", "Hospitalario, otras zonas", "Aparcamiento"})
        Me.Ccf_Uso_previsto_de_escaleira.Location = New System.Drawing.Point(122, 1)
        Me.Ccf_Uso_previsto_de_escaleira.Name = "Ccf_Uso_previsto_de_escaleira"
        Me.Ccf_Uso_previsto_de_escaleira.Size = New System.Drawing.Size(118, 21)
        Me.Ccf_Uso_previsto_de_escaleira.TabIndex = 2
        '
        'Control_advertencia
        '
        Me.Control_advertencia.BackColor = System.Drawing.Color.White
        Me.Control_advertencia.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia.Location = New System.Drawing.Point(724, 0)
        Me.Control_advertencia.mensaxe = "ADVERTENCIA: ""Si no es ninguno de los casos expuestos en la ayuda no se admite es" & _
            "a protección para el uso y la altura de evacuación existentes"""
        Me.Control_advertencia.Name = "Control_advertencia"
        Me.Control_advertencia.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia.TabIndex = 6
        Me.Control_advertencia.Visible = False
        '
        'Ccf_tipo_de_evacuacion
        '
        Me.Ccf_tipo_de_evacuacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_tipo_de_evacuacion.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_tipo_de_evacuacion.DropDownWidth = 118
        Me.Ccf_tipo_de_evacuacion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_tipo_de_evacuacion.Items.AddRange(New Object() {"Evacuación ascendente", "Evacuación descendente"})
        Me.Ccf_tipo_de_evacuacion.Location = New System.Drawing.Point(242, 1)
        Me.Ccf_tipo_de_evacuacion.Name = "Ccf_tipo_de_evacuacion"
        Me.Ccf_tipo_de_evacuacion.Size = New System.Drawing.Size(118, 21)
        Me.Ccf_tipo_de_evacuacion.TabIndex = 3
        '
        'Ccf_p_minima_proxecto
        '
        Me.Ccf_p_minima_proxecto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_p_minima_proxecto.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_p_minima_proxecto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_p_minima_proxecto.Items.AddRange(New Object() {"No protegida", "Protegida", "Especialmente protegida"})
        Me.Ccf_p_minima_proxecto.Location = New System.Drawing.Point(602, 1)
        Me.Ccf_p_minima_proxecto.Name = "Ccf_p_minima_proxecto"
        Me.Ccf_p_minima_proxecto.Size = New System.Drawing.Size(118, 21)
        Me.Ccf_p_minima_proxecto.TabIndex = 5
        '
        'Txt_p_minima_DBSI
        '
        Me.Txt_p_minima_DBSI.AcceptsReturn = True
        Me.Txt_p_minima_DBSI.AutoSize = False
        Me.Txt_p_minima_DBSI.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_p_minima_DBSI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_minima_DBSI.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_minima_DBSI.Location = New System.Drawing.Point(482, 1)
        Me.Txt_p_minima_DBSI.Name = "Txt_p_minima_DBSI"
        Me.Txt_p_minima_DBSI.ReadOnly = True
        Me.Txt_p_minima_DBSI.Size = New System.Drawing.Size(118, 21)
        Me.Txt_p_minima_DBSI.TabIndex = 8
        Me.Txt_p_minima_DBSI.Text = ""
        '
        'Control_escaleira_datos_DB_SI
        '
        Me.Controls.Add(Me.Txt_p_minima_DBSI)
        Me.Controls.Add(Me.Ccf_p_minima_proxecto)
        Me.Controls.Add(Me.Ccf_tipo_de_evacuacion)
        Me.Controls.Add(Me.Control_advertencia)
        Me.Controls.Add(Me.Ccf_Uso_previsto_de_escaleira)
        Me.Controls.Add(Me.Txt_Nome_escaleira)
        Me.Controls.Add(Me.Ccf_altura_de_evacuacion)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_escaleira_datos_DB_SI"
        Me.Size = New System.Drawing.Size(748, 23)
        Me.ResumeLayout(False)

    End Sub

End Class
