<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_datos_crear_recinto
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

    Friend WithEvents Control_informacion As controles.Control_informacion
    Friend WithEvents Txt_nome_recinto As System.Windows.Forms.TextBox

    Friend WithEvents Txt_recinto_superficie As System.Windows.Forms.TextBox
    Friend WithEvents Txt_recinto_m2Persona As System.Windows.Forms.TextBox
    Friend WithEvents Txt_recinto_NumPersonas As System.Windows.Forms.TextBox

    Friend WithEvents Ccf_recinto_zona As controles.control_combo_flat
    Friend WithEvents ccf_tipo_uso As controles.control_combo_flat
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ccf_tipo_uso = New controles.control_combo_flat()
        Me.Txt_recinto_superficie = New System.Windows.Forms.TextBox()
        Me.Txt_recinto_m2Persona = New System.Windows.Forms.TextBox()
        Me.Txt_recinto_NumPersonas = New System.Windows.Forms.TextBox()
        Me.Control_informacion = New controles.Control_informacion()
        Me.Txt_nome_recinto = New System.Windows.Forms.TextBox()
        Me.Ccf_recinto_zona = New controles.control_combo_flat()
        Me.SuspendLayout()
        '
        'ccf_tipo_uso
        '
        Me.ccf_tipo_uso.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ccf_tipo_uso.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_tipo_uso.DropDownWidth = 170
        Me.ccf_tipo_uso.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccf_tipo_uso.ItemHeight = 14
        Me.ccf_tipo_uso.Items.AddRange(New Object() {"Cualquiera", "Residencial Vivienda", "Residencial Público", "Aparcamiento", "Administrativo", "Docente", "Comercial", "Pública concurrencia", "Archivos, almacenes", "Otros"})
        Me.ccf_tipo_uso.Location = New System.Drawing.Point(154, 2)
        Me.ccf_tipo_uso.MaxDropDownItems = 15
        Me.ccf_tipo_uso.MaxLength = 300
        Me.ccf_tipo_uso.Name = "ccf_tipo_uso"
        Me.ccf_tipo_uso.Size = New System.Drawing.Size(170, 22)
        Me.ccf_tipo_uso.TabIndex = 2
        '
        'Txt_recinto_superficie
        '
        Me.Txt_recinto_superficie.AutoSize = False
        Me.Txt_recinto_superficie.BackColor = System.Drawing.Color.White
        Me.Txt_recinto_superficie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_recinto_superficie.Location = New System.Drawing.Point(528, 2)
        Me.Txt_recinto_superficie.Name = "Txt_recinto_superficie"
        Me.Txt_recinto_superficie.Size = New System.Drawing.Size(70, 22)
        Me.Txt_recinto_superficie.TabIndex = 4
        Me.Txt_recinto_superficie.Text = ""
        Me.Txt_recinto_superficie.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_recinto_m2Persona
        '
        Me.Txt_recinto_m2Persona.AutoSize = False
        Me.Txt_recinto_m2Persona.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_recinto_m2Persona.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_recinto_m2Persona.Location = New System.Drawing.Point(600, 2)
        Me.Txt_recinto_m2Persona.Name = "Txt_recinto_m2Persona"
        Me.Txt_recinto_m2Persona.ReadOnly = True
        Me.Txt_recinto_m2Persona.Size = New System.Drawing.Size(70, 22)
        Me.Txt_recinto_m2Persona.TabIndex = 5
        Me.Txt_recinto_m2Persona.Text = ""
        Me.Txt_recinto_m2Persona.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_recinto_NumPersonas
        '
        Me.Txt_recinto_NumPersonas.AutoSize = False
        Me.Txt_recinto_NumPersonas.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_recinto_NumPersonas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_recinto_NumPersonas.Location = New System.Drawing.Point(672, 2)
        Me.Txt_recinto_NumPersonas.Name = "Txt_recinto_NumPersonas"
        Me.Txt_recinto_NumPersonas.ReadOnly = True
        Me.Txt_recinto_NumPersonas.Size = New System.Drawing.Size(70, 22)
        Me.Txt_recinto_NumPersonas.TabIndex = 6
        Me.Txt_recinto_NumPersonas.Text = ""
        Me.Txt_recinto_NumPersonas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Control_informacion
        '
        Me.Control_informacion.BackColor = System.Drawing.Color.White
        Me.Control_informacion.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion.Location = New System.Drawing.Point(744, 0)
        Me.Control_informacion.Name = "Control_informacion"
        Me.Control_informacion.Size = New System.Drawing.Size(30, 30)
        Me.Control_informacion.TabIndex = 7
        Me.Control_informacion.Visible = False
        '
        'Txt_nome_recinto
        '
        Me.Txt_nome_recinto.AutoSize = False
        Me.Txt_nome_recinto.BackColor = System.Drawing.Color.White
        Me.Txt_nome_recinto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_nome_recinto.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_nome_recinto.Location = New System.Drawing.Point(2, 2)
        Me.Txt_nome_recinto.Name = "Txt_nome_recinto"
        Me.Txt_nome_recinto.Size = New System.Drawing.Size(150, 22)
        Me.Txt_nome_recinto.TabIndex = 1
        Me.Txt_nome_recinto.Text = ""
        '
        'Ccf_recinto_zona
        '
        Me.Ccf_recinto_zona.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_recinto_zona.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_recinto_zona.DropDownWidth = 500
        Me.Ccf_recinto_zona.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_recinto_zona.ItemHeight = 14
        Me.Ccf_recinto_zona.Location = New System.Drawing.Point(325, 2)
        Me.Ccf_recinto_zona.MaxDropDownItems = 20
        Me.Ccf_recinto_zona.MaxLength = 300
        Me.Ccf_recinto_zona.Name = "Ccf_recinto_zona"
        Me.Ccf_recinto_zona.Size = New System.Drawing.Size(201, 22)
        Me.Ccf_recinto_zona.TabIndex = 3
        '
        'Control_datos_crear_recinto
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Ccf_recinto_zona)
        Me.Controls.Add(Me.Control_informacion)
        Me.Controls.Add(Me.Txt_recinto_NumPersonas)
        Me.Controls.Add(Me.Txt_recinto_superficie)
        Me.Controls.Add(Me.Txt_recinto_m2Persona)
        Me.Controls.Add(Me.Txt_nome_recinto)
        Me.Controls.Add(Me.ccf_tipo_uso)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_datos_crear_recinto"
        Me.Size = New System.Drawing.Size(773, 26)
        Me.ResumeLayout(False)

    End Sub
End Class
