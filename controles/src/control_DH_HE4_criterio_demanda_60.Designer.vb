<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class control_DH_HE4_criterio_demanda_60
    Inherits System.Windows.Forms.UserControl

    'Control reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents ccf_DB_HE4_criterio_demanda As controles.control_combo_flat
    Friend WithEvents tb_demanda As System.Windows.Forms.TextBox
    Friend WithEvents tb_litros As System.Windows.Forms.TextBox
    Friend WithEvents tb_unidad_criterio_demanda As System.Windows.Forms.TextBox
    Friend WithEvents Control_informacion1 As controles.Control_informacion
    Friend WithEvents ccf_litros As controles.control_combo_flat
    Friend WithEvents tb_num_unidades As controles.Textbox_num

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel56 = New System.Windows.Forms.Panel
        Me.tb_num_unidades = New controles.Textbox_num
        Me.ccf_litros = New controles.control_combo_flat
        Me.ccf_DB_HE4_criterio_demanda = New controles.control_combo_flat
        Me.tb_demanda = New System.Windows.Forms.TextBox
        Me.tb_litros = New System.Windows.Forms.TextBox
        Me.tb_unidad_criterio_demanda = New System.Windows.Forms.TextBox
        Me.Control_informacion1 = New controles.Control_informacion
        Me.Panel56.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel56
        '
        Me.Panel56.Controls.Add(Me.tb_num_unidades)
        Me.Panel56.Controls.Add(Me.ccf_litros)
        Me.Panel56.Controls.Add(Me.ccf_DB_HE4_criterio_demanda)
        Me.Panel56.Controls.Add(Me.tb_demanda)
        Me.Panel56.Controls.Add(Me.tb_litros)
        Me.Panel56.Controls.Add(Me.tb_unidad_criterio_demanda)
        Me.Panel56.Controls.Add(Me.Control_informacion1)
        Me.Panel56.Location = New System.Drawing.Point(0, 0)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(748, 28)
        Me.Panel56.TabIndex = 133
        '
        'tb_num_unidades
        '
        Me.tb_num_unidades.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_num_unidades.Location = New System.Drawing.Point(372, 2)
        Me.tb_num_unidades.Name = "tb_num_unidades"
        Me.tb_num_unidades.Size = New System.Drawing.Size(96, 21)
        Me.tb_num_unidades.TabIndex = 134
        Me.tb_num_unidades.Text = "0"
        Me.tb_num_unidades.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ccf_litros
        '
        Me.ccf_litros.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_litros.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_litros.Location = New System.Drawing.Point(514, 2)
        Me.ccf_litros.Name = "ccf_litros"
        Me.ccf_litros.Size = New System.Drawing.Size(96, 21)
        Me.ccf_litros.TabIndex = 133
        Me.ccf_litros.Visible = False
        '
        'ccf_DB_HE4_criterio_demanda
        '
        Me.ccf_DB_HE4_criterio_demanda.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_DB_HE4_criterio_demanda.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_DB_HE4_criterio_demanda.Location = New System.Drawing.Point(4, 2)
        Me.ccf_DB_HE4_criterio_demanda.Name = "ccf_DB_HE4_criterio_demanda"
        Me.ccf_DB_HE4_criterio_demanda.Size = New System.Drawing.Size(264, 21)
        Me.ccf_DB_HE4_criterio_demanda.TabIndex = 5
        '
        'tb_demanda
        '
        Me.tb_demanda.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_demanda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_demanda.Location = New System.Drawing.Point(624, 2)
        Me.tb_demanda.Name = "tb_demanda"
        Me.tb_demanda.ReadOnly = True
        Me.tb_demanda.Size = New System.Drawing.Size(120, 21)
        Me.tb_demanda.TabIndex = 4
        Me.tb_demanda.Text = "0"
        Me.tb_demanda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb_litros
        '
        Me.tb_litros.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_litros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_litros.Location = New System.Drawing.Point(504, 2)
        Me.tb_litros.Name = "tb_litros"
        Me.tb_litros.ReadOnly = True
        Me.tb_litros.Size = New System.Drawing.Size(96, 21)
        Me.tb_litros.TabIndex = 3
        Me.tb_litros.Text = "0"
        Me.tb_litros.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb_unidad_criterio_demanda
        '
        Me.tb_unidad_criterio_demanda.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_unidad_criterio_demanda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_unidad_criterio_demanda.Location = New System.Drawing.Point(268, 2)
        Me.tb_unidad_criterio_demanda.Name = "tb_unidad_criterio_demanda"
        Me.tb_unidad_criterio_demanda.ReadOnly = True
        Me.tb_unidad_criterio_demanda.Size = New System.Drawing.Size(96, 21)
        Me.tb_unidad_criterio_demanda.TabIndex = 1
        Me.tb_unidad_criterio_demanda.Text = ""
        Me.tb_unidad_criterio_demanda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Control_informacion1
        '
        Me.Control_informacion1.BackColor = System.Drawing.Color.White
        Me.Control_informacion1.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion1.Location = New System.Drawing.Point(476, 2)
        Me.Control_informacion1.Name = "Control_informacion1"
        Me.Control_informacion1.Size = New System.Drawing.Size(25, 28)
        Me.Control_informacion1.TabIndex = 132
        Me.Control_informacion1.Visible = False
        '
        'control_DH_HE4_criterio_demanda_60
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel56)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "control_DH_HE4_criterio_demanda_60"
        Me.Size = New System.Drawing.Size(748, 28)
        Me.Panel56.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
