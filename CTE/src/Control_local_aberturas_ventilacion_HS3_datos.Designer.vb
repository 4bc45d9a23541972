<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_local_aberturas_ventilacion_HS3_datos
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

    Friend WithEvents Control_advertencia As controles.control_advertencia
    Friend WithEvents Txt_01 As System.Windows.Forms.TextBox
    Friend WithEvents ccf_01 As controles.control_combo_flat

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Txt_01 = New System.Windows.Forms.TextBox
        Me.Control_advertencia = New controles.control_advertencia
        Me.ccf_01 = New controles.control_combo_flat
        Me.SuspendLayout()
        '
        'Txt_01
        '
        Me.Txt_01.AcceptsReturn = True
        Me.Txt_01.AutoSize = False
        Me.Txt_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_01.ForeColor = System.Drawing.Color.Black
        Me.Txt_01.Location = New System.Drawing.Point(2, 1)
        Me.Txt_01.Name = "Txt_01"
        Me.Txt_01.Size = New System.Drawing.Size(150, 21)
        Me.Txt_01.TabIndex = 1
        Me.Txt_01.Text = ""
        '
        'Control_advertencia
        '
        Me.Control_advertencia.BackColor = System.Drawing.Color.White
        Me.Control_advertencia.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia.Location = New System.Drawing.Point(344, 0)
        Me.Control_advertencia.mensaxe = "ADVERTENCIA: ""El área del proyecto tiene que ser superior a la calculada según el " & _
            "HS3"""
        Me.Control_advertencia.Name = "Control_advertencia"
        Me.Control_advertencia.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia.TabIndex = 0
        Me.Control_advertencia.Visible = False
        '
        'ccf_01
        '
        Me.ccf_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ccf_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_01.DropDownWidth = 190
        Me.ccf_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccf_01.ItemHeight = 13
        Me.ccf_01.Items.AddRange(New Object() {"Dormitorios", "Sala de estar y comedores", "Aseos y cuartos de baño", "Cocinas", "Trasteros y sus zonas comunes", "Aparcamientos y garajes", "Almacenes de residuos"})
        Me.ccf_01.Location = New System.Drawing.Point(154, 1)
        Me.ccf_01.MaxDropDownItems = 15
        Me.ccf_01.Name = "ccf_01"
        Me.ccf_01.Size = New System.Drawing.Size(190, 21)
        Me.ccf_01.TabIndex = 101
        '
        'Control_local_aberturas_ventilacion_HS3_datos
        '
        Me.Controls.Add(Me.ccf_01)
        Me.Controls.Add(Me.Control_advertencia)
        Me.Controls.Add(Me.Txt_01)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_local_aberturas_ventilacion_HS3_datos"
        Me.Size = New System.Drawing.Size(370, 23)
        Me.ResumeLayout(False)

    End Sub

End Class
