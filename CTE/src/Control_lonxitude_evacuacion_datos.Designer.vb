<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_lonxitude_evacuacion_datos
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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

    Friend WithEvents Txt_nome_recinto As System.Windows.Forms.TextBox
    Friend WithEvents Txt_lonx_max_proxecto As System.Windows.Forms.TextBox
    Friend WithEvents Txt_lonx_max_DBSI As System.Windows.Forms.TextBox
    Friend WithEvents Txt_l_recorridos_DBSI As System.Windows.Forms.TextBox
    Friend WithEvents Txt_l_recorridos_proxecto As System.Windows.Forms.TextBox
    Friend WithEvents Txt_mini_uso_vivenda As System.Windows.Forms.TextBox
    Friend WithEvents Txt_num_saidas As System.Windows.Forms.TextBox

    Friend WithEvents Control_advertencia_01 As controles.control_advertencia
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Txt_lonx_max_proxecto = New System.Windows.Forms.TextBox
        Me.Txt_lonx_max_DBSI = New System.Windows.Forms.TextBox
        Me.Txt_l_recorridos_DBSI = New System.Windows.Forms.TextBox
        Me.Txt_nome_recinto = New System.Windows.Forms.TextBox
        Me.Txt_l_recorridos_proxecto = New System.Windows.Forms.TextBox
        Me.Txt_mini_uso_vivenda = New System.Windows.Forms.TextBox
        Me.Txt_num_saidas = New System.Windows.Forms.TextBox
        Me.Control_advertencia_01 = New controles.control_advertencia
        Me.SuspendLayout()
        '
        'Txt_lonx_max_proxecto
        '
        Me.Txt_lonx_max_proxecto.AutoSize = False
        Me.Txt_lonx_max_proxecto.BackColor = System.Drawing.Color.White
        Me.Txt_lonx_max_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_lonx_max_proxecto.Location = New System.Drawing.Point(440, 1)
        Me.Txt_lonx_max_proxecto.Name = "Txt_lonx_max_proxecto"
        Me.Txt_lonx_max_proxecto.Size = New System.Drawing.Size(100, 22)
        Me.Txt_lonx_max_proxecto.TabIndex = 5
        Me.Txt_lonx_max_proxecto.Text = ""
        Me.Txt_lonx_max_proxecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_lonx_max_DBSI
        '
        Me.Txt_lonx_max_DBSI.AutoSize = False
        Me.Txt_lonx_max_DBSI.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_lonx_max_DBSI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_lonx_max_DBSI.Location = New System.Drawing.Point(338, 1)
        Me.Txt_lonx_max_DBSI.Name = "Txt_lonx_max_DBSI"
        Me.Txt_lonx_max_DBSI.ReadOnly = True
        Me.Txt_lonx_max_DBSI.Size = New System.Drawing.Size(100, 22)
        Me.Txt_lonx_max_DBSI.TabIndex = 4
        Me.Txt_lonx_max_DBSI.Text = ""
        Me.Txt_lonx_max_DBSI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_l_recorridos_DBSI
        '
        Me.Txt_l_recorridos_DBSI.AutoSize = False
        Me.Txt_l_recorridos_DBSI.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_l_recorridos_DBSI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_l_recorridos_DBSI.Location = New System.Drawing.Point(542, 1)
        Me.Txt_l_recorridos_DBSI.Name = "Txt_l_recorridos_DBSI"
        Me.Txt_l_recorridos_DBSI.ReadOnly = True
        Me.Txt_l_recorridos_DBSI.Size = New System.Drawing.Size(100, 22)
        Me.Txt_l_recorridos_DBSI.TabIndex = 6
        Me.Txt_l_recorridos_DBSI.Text = ""
        Me.Txt_l_recorridos_DBSI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_nome_recinto
        '
        Me.Txt_nome_recinto.AutoSize = False
        Me.Txt_nome_recinto.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_nome_recinto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_nome_recinto.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_nome_recinto.Location = New System.Drawing.Point(1, 1)
        Me.Txt_nome_recinto.Name = "Txt_nome_recinto"
        Me.Txt_nome_recinto.ReadOnly = True
        Me.Txt_nome_recinto.Size = New System.Drawing.Size(143, 22)
        Me.Txt_nome_recinto.TabIndex = 3
        Me.Txt_nome_recinto.Text = ""
        '
        'Txt_l_recorridos_proxecto
        '
        Me.Txt_l_recorridos_proxecto.AutoSize = False
        Me.Txt_l_recorridos_proxecto.BackColor = System.Drawing.Color.White
        Me.Txt_l_recorridos_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_l_recorridos_proxecto.Location = New System.Drawing.Point(644, 1)
        Me.Txt_l_recorridos_proxecto.Name = "Txt_l_recorridos_proxecto"
        Me.Txt_l_recorridos_proxecto.Size = New System.Drawing.Size(100, 22)
        Me.Txt_l_recorridos_proxecto.TabIndex = 8
        Me.Txt_l_recorridos_proxecto.Text = ""
        Me.Txt_l_recorridos_proxecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_mini_uso_vivenda
        '
        Me.Txt_mini_uso_vivenda.AutoSize = False
        Me.Txt_mini_uso_vivenda.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_mini_uso_vivenda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_mini_uso_vivenda.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_mini_uso_vivenda.Location = New System.Drawing.Point(196, 1)
        Me.Txt_mini_uso_vivenda.Name = "Txt_mini_uso_vivenda"
        Me.Txt_mini_uso_vivenda.ReadOnly = True
        Me.Txt_mini_uso_vivenda.Size = New System.Drawing.Size(140, 22)
        Me.Txt_mini_uso_vivenda.TabIndex = 9
        Me.Txt_mini_uso_vivenda.Text = ""
        '
        'Txt_num_saidas
        '
        Me.Txt_num_saidas.AutoSize = False
        Me.Txt_num_saidas.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_num_saidas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_num_saidas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_num_saidas.Location = New System.Drawing.Point(146, 1)
        Me.Txt_num_saidas.Name = "Txt_num_saidas"
        Me.Txt_num_saidas.ReadOnly = True
        Me.Txt_num_saidas.Size = New System.Drawing.Size(48, 22)
        Me.Txt_num_saidas.TabIndex = 10
        Me.Txt_num_saidas.Text = ""
        Me.Txt_num_saidas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Control_advertencia_01
        '
        Me.Control_advertencia_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_01.Location = New System.Drawing.Point(748, -1)
        Me.Control_advertencia_01.mensaxe = ""
        Me.Control_advertencia_01.Name = "Control_advertencia_01"
        Me.Control_advertencia_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_01.TabIndex = 11
        Me.Control_advertencia_01.Visible = False
        '
        'Control_lonxitude_evacuacion_datos
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Control_advertencia_01)
        Me.Controls.Add(Me.Txt_num_saidas)
        Me.Controls.Add(Me.Txt_mini_uso_vivenda)
        Me.Controls.Add(Me.Txt_l_recorridos_proxecto)
        Me.Controls.Add(Me.Txt_l_recorridos_DBSI)
        Me.Controls.Add(Me.Txt_lonx_max_proxecto)
        Me.Controls.Add(Me.Txt_lonx_max_DBSI)
        Me.Controls.Add(Me.Txt_nome_recinto)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_lonxitude_evacuacion_datos"
        Me.Size = New System.Drawing.Size(772, 24)
        Me.ResumeLayout(False)

    End Sub

End Class
