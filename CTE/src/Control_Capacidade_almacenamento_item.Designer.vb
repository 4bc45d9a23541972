<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_Capacidade_almacenamento_item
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
    Friend WithEvents Txt_F_01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_CA As System.Windows.Forms.TextBox
    Friend WithEvents Txt_C_HS As System.Windows.Forms.TextBox
    Friend WithEvents Txt_C_P As System.Windows.Forms.TextBox
    Friend WithEvents Ccf_Superficie_planta As controles.control_combo_flat
    Friend WithEvents Control_advertencia As controles.control_advertencia
    Friend WithEvents Ccf_Situacion As controles.control_combo_flat

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Txt_C_HS = New System.Windows.Forms.TextBox
        Me.Txt_C_P = New System.Windows.Forms.TextBox
        Me.Txt_CA = New System.Windows.Forms.TextBox
        Me.Txt_F_01 = New System.Windows.Forms.TextBox
        Me.Ccf_Superficie_planta = New controles.control_combo_flat
        Me.Control_advertencia = New controles.control_advertencia
        Me.Ccf_Situacion = New controles.control_combo_flat
        Me.SuspendLayout()
        '
        'Txt_C_HS
        '
        Me.Txt_C_HS.AutoSize = False
        Me.Txt_C_HS.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_C_HS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_C_HS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_C_HS.Location = New System.Drawing.Point(310, 2)
        Me.Txt_C_HS.Name = "Txt_C_HS"
        Me.Txt_C_HS.ReadOnly = True
        Me.Txt_C_HS.Size = New System.Drawing.Size(124, 18)
        Me.Txt_C_HS.TabIndex = 179
        Me.Txt_C_HS.Text = "1.55"
        Me.Txt_C_HS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_C_P
        '
        Me.Txt_C_P.AutoSize = False
        Me.Txt_C_P.BackColor = System.Drawing.Color.White
        Me.Txt_C_P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_C_P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_C_P.Location = New System.Drawing.Point(436, 2)
        Me.Txt_C_P.Name = "Txt_C_P"
        Me.Txt_C_P.Size = New System.Drawing.Size(104, 18)
        Me.Txt_C_P.TabIndex = 178
        Me.Txt_C_P.Text = "1"
        Me.Txt_C_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_CA
        '
        Me.Txt_CA.AutoSize = False
        Me.Txt_CA.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_CA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_CA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_CA.Location = New System.Drawing.Point(114, 2)
        Me.Txt_CA.Name = "Txt_CA"
        Me.Txt_CA.ReadOnly = True
        Me.Txt_CA.Size = New System.Drawing.Size(98, 18)
        Me.Txt_CA.TabIndex = 177
        Me.Txt_CA.Text = "7"
        Me.Txt_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_F_01
        '
        Me.Txt_F_01.AutoSize = False
        Me.Txt_F_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_F_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_F_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_01.Location = New System.Drawing.Point(2, 2)
        Me.Txt_F_01.Name = "Txt_F_01"
        Me.Txt_F_01.ReadOnly = True
        Me.Txt_F_01.Size = New System.Drawing.Size(110, 18)
        Me.Txt_F_01.TabIndex = 176
        Me.Txt_F_01.Text = "Materia orgánica"
        Me.Txt_F_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ccf_Superficie_planta
        '
        Me.Ccf_Superficie_planta.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_Superficie_planta.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_Superficie_planta.DropDownWidth = 106
        Me.Ccf_Superficie_planta.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_Superficie_planta.Items.AddRange(New Object() {">= 30x30cm", "< 30x30cm"})
        Me.Ccf_Superficie_planta.Location = New System.Drawing.Point(544, 1)
        Me.Ccf_Superficie_planta.Name = "Ccf_Superficie_planta"
        Me.Ccf_Superficie_planta.Size = New System.Drawing.Size(106, 21)
        Me.Ccf_Superficie_planta.TabIndex = 184
        '
        'Control_advertencia
        '
        Me.Control_advertencia.BackColor = System.Drawing.Color.White
        Me.Control_advertencia.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia.Location = New System.Drawing.Point(762, 1)
        Me.Control_advertencia.mensaxe = "ADVERTENCIA: ""Debe estar situado a menor distancia""."
        Me.Control_advertencia.Name = "Control_advertencia"
        Me.Control_advertencia.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia.TabIndex = 186
        Me.Control_advertencia.Visible = False
        '
        'Ccf_Situacion
        '
        Me.Ccf_Situacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_Situacion.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_Situacion.DropDownWidth = 150
        Me.Ccf_Situacion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_Situacion.ItemHeight = 13
        Me.Ccf_Situacion.Items.AddRange(New Object() {"Cocina", "Zonas anejas auxiliares"})
        Me.Ccf_Situacion.Location = New System.Drawing.Point(652, 1)
        Me.Ccf_Situacion.Name = "Ccf_Situacion"
        Me.Ccf_Situacion.Size = New System.Drawing.Size(106, 21)
        Me.Ccf_Situacion.TabIndex = 185
        '
        'Control_Capacidade_almacenamento_item
        '
        Me.Controls.Add(Me.Control_advertencia)
        Me.Controls.Add(Me.Ccf_Situacion)
        Me.Controls.Add(Me.Ccf_Superficie_planta)
        Me.Controls.Add(Me.Txt_C_HS)
        Me.Controls.Add(Me.Txt_C_P)
        Me.Controls.Add(Me.Txt_CA)
        Me.Controls.Add(Me.Txt_F_01)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_Capacidade_almacenamento_item"
        Me.Size = New System.Drawing.Size(788, 24)
        Me.ResumeLayout(False)

    End Sub

End Class
