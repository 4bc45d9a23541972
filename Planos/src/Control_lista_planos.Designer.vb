Partial Class Control_lista_planos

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

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento.
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.pnl_01 = New System.Windows.Forms.Panel
        Me.btn_ver_plano = New System.Windows.Forms.Button
        Me.btn_eliminar = New System.Windows.Forms.Button
        Me.btn_engadir = New System.Windows.Forms.Button
        Me.Pnl_lista_planos = New System.Windows.Forms.Panel
        Me.Lbl_enlace = New System.Windows.Forms.Label
        Me.Lbl_descripcion = New System.Windows.Forms.Label
        Me.Lbl_codigo_plano = New System.Windows.Forms.Label
        Me.pnl_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_01
        '
        Me.pnl_01.Controls.Add(Me.btn_ver_plano)
        Me.pnl_01.Controls.Add(Me.btn_eliminar)
        Me.pnl_01.Controls.Add(Me.btn_engadir)
        Me.pnl_01.Controls.Add(Me.Pnl_lista_planos)
        Me.pnl_01.Controls.Add(Me.Lbl_enlace)
        Me.pnl_01.Controls.Add(Me.Lbl_descripcion)
        Me.pnl_01.Controls.Add(Me.Lbl_codigo_plano)
        Me.pnl_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_01.Location = New System.Drawing.Point(0, 0)
        Me.pnl_01.Name = "pnl_01"
        Me.pnl_01.Size = New System.Drawing.Size(790, 384)
        Me.pnl_01.TabIndex = 0
        '
        'btn_ver_plano
        '
        Me.btn_ver_plano.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_ver_plano.Location = New System.Drawing.Point(670, 352)
        Me.btn_ver_plano.Name = "btn_ver_plano"
        Me.btn_ver_plano.Size = New System.Drawing.Size(100, 24)
        Me.btn_ver_plano.TabIndex = 358
        Me.btn_ver_plano.Text = "Ver plano"
        '
        'btn_eliminar
        '
        Me.btn_eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_eliminar.Location = New System.Drawing.Point(550, 352)
        Me.btn_eliminar.Name = "btn_eliminar"
        Me.btn_eliminar.Size = New System.Drawing.Size(100, 24)
        Me.btn_eliminar.TabIndex = 357
        Me.btn_eliminar.Text = "Eliminar"
        '
        'btn_engadir
        '
        Me.btn_engadir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_engadir.Location = New System.Drawing.Point(430, 352)
        Me.btn_engadir.Name = "btn_engadir"
        Me.btn_engadir.Size = New System.Drawing.Size(100, 24)
        Me.btn_engadir.TabIndex = 356
        Me.btn_engadir.Text = "Añadir"
        '
        'Pnl_lista_planos
        '
        Me.Pnl_lista_planos.AutoScroll = True
        Me.Pnl_lista_planos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_lista_planos.Location = New System.Drawing.Point(0, 35)
        Me.Pnl_lista_planos.Name = "Pnl_lista_planos"
        Me.Pnl_lista_planos.Size = New System.Drawing.Size(790, 300)
        Me.Pnl_lista_planos.TabIndex = 3
        '
        'Lbl_enlace
        '
        Me.Lbl_enlace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_enlace.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_enlace.Location = New System.Drawing.Point(470, 0)
        Me.Lbl_enlace.Name = "Lbl_enlace"
        Me.Lbl_enlace.Size = New System.Drawing.Size(320, 30)
        Me.Lbl_enlace.TabIndex = 2
        Me.Lbl_enlace.Text = "Enlace"
        Me.Lbl_enlace.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_descripcion
        '
        Me.Lbl_descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_descripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_descripcion.Location = New System.Drawing.Point(150, 0)
        Me.Lbl_descripcion.Name = "Lbl_descripcion"
        Me.Lbl_descripcion.Size = New System.Drawing.Size(321, 30)
        Me.Lbl_descripcion.TabIndex = 1
        Me.Lbl_descripcion.Text = "Descripción"
        Me.Lbl_descripcion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_codigo_plano
        '
        Me.Lbl_codigo_plano.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_codigo_plano.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_codigo_plano.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_codigo_plano.Name = "Lbl_codigo_plano"
        Me.Lbl_codigo_plano.Size = New System.Drawing.Size(151, 30)
        Me.Lbl_codigo_plano.TabIndex = 0
        Me.Lbl_codigo_plano.Text = "Código plano"
        Me.Lbl_codigo_plano.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_lista_planos
        '
        Me.Controls.Add(Me.pnl_01)
        Me.Name = "Control_lista_planos"
        Me.Size = New System.Drawing.Size(790, 384)
        Me.pnl_01.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnl_01 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_codigo_plano As System.Windows.Forms.Label
    Friend WithEvents Lbl_descripcion As System.Windows.Forms.Label
    Friend WithEvents Lbl_enlace As System.Windows.Forms.Label
    Friend WithEvents Pnl_lista_planos As System.Windows.Forms.Panel
    Friend WithEvents btn_ver_plano As System.Windows.Forms.Button
    Friend WithEvents btn_eliminar As System.Windows.Forms.Button
    Friend WithEvents btn_engadir As System.Windows.Forms.Button

End Class
