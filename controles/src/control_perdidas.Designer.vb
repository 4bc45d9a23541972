Partial Class control_perdidas
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Public WithEvents lk_orientacion As System.Windows.Forms.LinkLabel
    Public WithEvents tb_descripcion As System.Windows.Forms.TextBox
    Public WithEvents tb_superficie As System.Windows.Forms.TextBox
    Public WithEvents cb_ubicacion As controles.control_combo_flat
    Public WithEvents cbox_cerramiento As controles.control_combo_flat
    Public WithEvents cb_temp_ext As controles.control_combo_flat

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.tb_descripcion = New System.Windows.Forms.TextBox
        Me.tb_superficie = New System.Windows.Forms.TextBox
        Me.lk_orientacion = New System.Windows.Forms.LinkLabel
        Me.cb_ubicacion = New controles.control_combo_flat
        Me.cbox_cerramiento = New controles.control_combo_flat
        Me.cb_temp_ext = New controles.control_combo_flat
        Me.SuspendLayout()
        '
        'tb_descripcion
        '
        Me.tb_descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_descripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_descripcion.Location = New System.Drawing.Point(92, 0)
        Me.tb_descripcion.Name = "tb_descripcion"
        Me.tb_descripcion.Size = New System.Drawing.Size(96, 22)
        Me.tb_descripcion.TabIndex = 0
        Me.tb_descripcion.Text = ""
        '
        'tb_superficie
        '
        Me.tb_superficie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_superficie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_superficie.Location = New System.Drawing.Point(192, 0)
        Me.tb_superficie.Name = "tb_superficie"
        Me.tb_superficie.Size = New System.Drawing.Size(80, 22)
        Me.tb_superficie.TabIndex = 1
        Me.tb_superficie.Text = ""
        '
        'lk_orientacion
        '
        Me.lk_orientacion.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lk_orientacion.Location = New System.Drawing.Point(296, 4)
        Me.lk_orientacion.Name = "lk_orientacion"
        Me.lk_orientacion.Size = New System.Drawing.Size(40, 20)
        Me.lk_orientacion.TabIndex = 2
        Me.lk_orientacion.TabStop = True
        Me.lk_orientacion.Text = "N"
        '
        'cb_ubicacion
        '
        Me.cb_ubicacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_ubicacion.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_ubicacion.Location = New System.Drawing.Point(2, 0)
        Me.cb_ubicacion.Name = "cb_ubicacion"
        Me.cb_ubicacion.Size = New System.Drawing.Size(80, 21)
        Me.cb_ubicacion.TabIndex = 4
        '
        'cbox_cerramiento
        '
        Me.cbox_cerramiento.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cbox_cerramiento.ButtonColor = System.Drawing.SystemColors.Control
        Me.cbox_cerramiento.Location = New System.Drawing.Point(344, 0)
        Me.cbox_cerramiento.Name = "cbox_cerramiento"
        Me.cbox_cerramiento.Size = New System.Drawing.Size(224, 21)
        Me.cbox_cerramiento.TabIndex = 5
        '
        'cb_temp_ext
        '
        Me.cb_temp_ext.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_temp_ext.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_temp_ext.Location = New System.Drawing.Point(572, 0)
        Me.cb_temp_ext.Name = "cb_temp_ext"
        Me.cb_temp_ext.Size = New System.Drawing.Size(96, 21)
        Me.cb_temp_ext.TabIndex = 6
        '
        'control_perdidas
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.cb_temp_ext)
        Me.Controls.Add(Me.cbox_cerramiento)
        Me.Controls.Add(Me.cb_ubicacion)
        Me.Controls.Add(Me.lk_orientacion)
        Me.Controls.Add(Me.tb_superficie)
        Me.Controls.Add(Me.tb_descripcion)
        Me.Name = "control_perdidas"
        Me.Size = New System.Drawing.Size(668, 24)
        Me.ResumeLayout(False)

    End Sub

End Class
