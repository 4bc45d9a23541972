<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_xestion_peches_CTE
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btn_nuevo As System.Windows.Forms.Button
    Friend WithEvents btn_eliminar As System.Windows.Forms.Button
    Friend WithEvents btn_editar As System.Windows.Forms.Button
    Friend WithEvents ListPeches As System.Windows.Forms.ListBox
    Friend WithEvents Panel1 As controles.Groupb
    Friend WithEvents tb_nombre As System.Windows.Forms.TextBox
    Friend WithEvents tb_kc As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As controles.Groupb
    Friend WithEvents lbMateriales As controles.Groupb
    Friend WithEvents lbKc As System.Windows.Forms.Label
    Friend WithEvents lbNome_peche As System.Windows.Forms.Label
    Friend WithEvents tb_materiales As System.Windows.Forms.TextBox
    Friend WithEvents Panel_botons_estudo As System.Windows.Forms.Panel
    Friend WithEvents Panel_botons_obra As System.Windows.Forms.Panel
    Friend WithEvents btn_agregar_peche_obra As System.Windows.Forms.Button
    Friend WithEvents btn_nuevo_peche_obra As System.Windows.Forms.Button
    Friend WithEvents btn_eliminar_peche_obra As System.Windows.Forms.Button
    Friend WithEvents btn_editar_peche_obra As System.Windows.Forms.Button
    Friend WithEvents ToolTip_peches As System.Windows.Forms.ToolTip

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_xestion_peches_CTE))
        Me.btn_nuevo = New System.Windows.Forms.Button
        Me.btn_eliminar = New System.Windows.Forms.Button
        Me.btn_editar = New System.Windows.Forms.Button
        Me.Panel_botons_estudo = New System.Windows.Forms.Panel
        Me.ListPeches = New System.Windows.Forms.ListBox
        Me.Panel1 = New controles.Groupb
        Me.lbKc = New System.Windows.Forms.Label
        Me.tb_kc = New System.Windows.Forms.TextBox
        Me.lbNome_peche = New System.Windows.Forms.Label
        Me.tb_nombre = New System.Windows.Forms.TextBox
        Me.lbMateriales = New controles.Groupb
        Me.tb_materiales = New System.Windows.Forms.TextBox
        Me.Panel2 = New controles.Groupb
        Me.Panel_botons_obra = New System.Windows.Forms.Panel
        Me.btn_agregar_peche_obra = New System.Windows.Forms.Button
        Me.btn_nuevo_peche_obra = New System.Windows.Forms.Button
        Me.btn_eliminar_peche_obra = New System.Windows.Forms.Button
        Me.btn_editar_peche_obra = New System.Windows.Forms.Button
        Me.ToolTip_peches = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_botons_estudo.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.lbMateriales.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel_botons_obra.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_nuevo
        '
        Me.btn_nuevo.BackColor = System.Drawing.Color.White
        Me.btn_nuevo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_nuevo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_nuevo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_nuevo.Location = New System.Drawing.Point(168, 4)
        Me.btn_nuevo.Name = "btn_nuevo"
        Me.btn_nuevo.Size = New System.Drawing.Size(110, 24)
        Me.btn_nuevo.TabIndex = 5
        Me.btn_nuevo.Text = "Nuevo"
        '
        'btn_eliminar
        '
        Me.btn_eliminar.BackColor = System.Drawing.Color.White
        Me.btn_eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_eliminar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_eliminar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_eliminar.Location = New System.Drawing.Point(308, 4)
        Me.btn_eliminar.Name = "btn_eliminar"
        Me.btn_eliminar.Size = New System.Drawing.Size(110, 24)
        Me.btn_eliminar.TabIndex = 4
        Me.btn_eliminar.Text = "Eliminar"
        '
        'btn_editar
        '
        Me.btn_editar.BackColor = System.Drawing.Color.White
        Me.btn_editar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_editar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_editar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_editar.Location = New System.Drawing.Point(450, 4)
        Me.btn_editar.Name = "btn_editar"
        Me.btn_editar.Size = New System.Drawing.Size(110, 24)
        Me.btn_editar.TabIndex = 3
        Me.btn_editar.Text = "Editar"
        '
        'Panel_botons_estudo
        '
        Me.Panel_botons_estudo.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel_botons_estudo.Controls.Add(Me.btn_nuevo)
        Me.Panel_botons_estudo.Controls.Add(Me.btn_eliminar)
        Me.Panel_botons_estudo.Controls.Add(Me.btn_editar)
        Me.Panel_botons_estudo.Location = New System.Drawing.Point(4, 370)
        Me.Panel_botons_estudo.Name = "Panel_botons_estudo"
        Me.Panel_botons_estudo.Size = New System.Drawing.Size(734, 32)
        Me.Panel_botons_estudo.TabIndex = 6
        '
        'ListPeches
        '
        Me.ListPeches.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListPeches.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListPeches.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ListPeches.HorizontalScrollbar = True
        Me.ListPeches.ItemHeight = 16
        Me.ListPeches.Location = New System.Drawing.Point(8, 20)
        Me.ListPeches.Name = "ListPeches"
        Me.ListPeches.Size = New System.Drawing.Size(476, 304)
        Me.ListPeches.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lbKc)
        Me.Panel1.Controls.Add(Me.tb_kc)
        Me.Panel1.Controls.Add(Me.lbNome_peche)
        Me.Panel1.Controls.Add(Me.tb_nombre)
        Me.Panel1.Controls.Add(Me.lbMateriales)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(504, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(236, 336)
        Me.Panel1.TabIndex = 10
        Me.Panel1.TabStop = False
        Me.Panel1.Text = "Características"
        '
        'lbKc
        '
        Me.lbKc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbKc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbKc.Location = New System.Drawing.Point(8, 112)
        Me.lbKc.Name = "lbKc"
        Me.lbKc.Size = New System.Drawing.Size(100, 20)
        Me.lbKc.TabIndex = 4
        Me.lbKc.Text = "U (W/m²ºK):"
        Me.lbKc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_kc
        '
        Me.tb_kc.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_kc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_kc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_kc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.tb_kc.Location = New System.Drawing.Point(8, 132)
        Me.tb_kc.Name = "tb_kc"
        Me.tb_kc.ReadOnly = True
        Me.tb_kc.Size = New System.Drawing.Size(220, 22)
        Me.tb_kc.TabIndex = 3
        Me.tb_kc.Text = ""
        '
        'lbNome_peche
        '
        Me.lbNome_peche.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome_peche.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbNome_peche.Location = New System.Drawing.Point(8, 30)
        Me.lbNome_peche.Name = "lbNome_peche"
        Me.lbNome_peche.Size = New System.Drawing.Size(100, 20)
        Me.lbNome_peche.TabIndex = 2
        Me.lbNome_peche.Text = "Nombre:"
        Me.lbNome_peche.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_nombre
        '
        Me.tb_nombre.AcceptsReturn = True
        Me.tb_nombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_nombre.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_nombre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.tb_nombre.Location = New System.Drawing.Point(8, 52)
        Me.tb_nombre.Multiline = True
        Me.tb_nombre.Name = "tb_nombre"
        Me.tb_nombre.ReadOnly = True
        Me.tb_nombre.Size = New System.Drawing.Size(220, 60)
        Me.tb_nombre.TabIndex = 1
        Me.tb_nombre.Text = ""
        '
        'lbMateriales
        '
        Me.lbMateriales.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbMateriales.Controls.Add(Me.tb_materiales)
        Me.lbMateriales.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMateriales.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbMateriales.Location = New System.Drawing.Point(8, 165)
        Me.lbMateriales.Name = "lbMateriales"
        Me.lbMateriales.Size = New System.Drawing.Size(220, 155)
        Me.lbMateriales.TabIndex = 6
        Me.lbMateriales.TabStop = False
        Me.lbMateriales.Text = "Materiales utilizados"
        '
        'tb_materiales
        '
        Me.tb_materiales.BackColor = System.Drawing.Color.White
        Me.tb_materiales.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_materiales.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_materiales.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.tb_materiales.Location = New System.Drawing.Point(5, 20)
        Me.tb_materiales.Multiline = True
        Me.tb_materiales.Name = "tb_materiales"
        Me.tb_materiales.ReadOnly = True
        Me.tb_materiales.Size = New System.Drawing.Size(210, 124)
        Me.tb_materiales.TabIndex = 6
        Me.tb_materiales.Text = ""
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Panel2.Controls.Add(Me.ListPeches)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(4, 15)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(492, 336)
        Me.Panel2.TabIndex = 11
        Me.Panel2.TabStop = False
        Me.Panel2.Text = "Cerramientos actuales"
        '
        'Panel_botons_obra
        '
        Me.Panel_botons_obra.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel_botons_obra.Controls.Add(Me.btn_agregar_peche_obra)
        Me.Panel_botons_obra.Controls.Add(Me.btn_nuevo_peche_obra)
        Me.Panel_botons_obra.Controls.Add(Me.btn_eliminar_peche_obra)
        Me.Panel_botons_obra.Controls.Add(Me.btn_editar_peche_obra)
        Me.Panel_botons_obra.Location = New System.Drawing.Point(4, 370)
        Me.Panel_botons_obra.Name = "Panel_botons_obra"
        Me.Panel_botons_obra.Size = New System.Drawing.Size(734, 32)
        Me.Panel_botons_obra.TabIndex = 12
        '
        'btn_agregar_peche_obra
        '
        Me.btn_agregar_peche_obra.BackColor = System.Drawing.Color.White
        Me.btn_agregar_peche_obra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_agregar_peche_obra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_agregar_peche_obra.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_agregar_peche_obra.Location = New System.Drawing.Point(4, 4)
        Me.btn_agregar_peche_obra.Name = "btn_agregar_peche_obra"
        Me.btn_agregar_peche_obra.Size = New System.Drawing.Size(286, 24)
        Me.btn_agregar_peche_obra.TabIndex = 6
        Me.btn_agregar_peche_obra.Text = "Importar cerramientos desde datos del estudio"
        '
        'btn_nuevo_peche_obra
        '
        Me.btn_nuevo_peche_obra.BackColor = System.Drawing.Color.White
        Me.btn_nuevo_peche_obra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_nuevo_peche_obra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_nuevo_peche_obra.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_nuevo_peche_obra.Location = New System.Drawing.Point(292, 4)
        Me.btn_nuevo_peche_obra.Name = "btn_nuevo_peche_obra"
        Me.btn_nuevo_peche_obra.Size = New System.Drawing.Size(144, 24)
        Me.btn_nuevo_peche_obra.TabIndex = 5
        Me.btn_nuevo_peche_obra.Text = "Nuevo"
        '
        'btn_eliminar_peche_obra
        '
        Me.btn_eliminar_peche_obra.BackColor = System.Drawing.Color.White
        Me.btn_eliminar_peche_obra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_eliminar_peche_obra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_eliminar_peche_obra.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_eliminar_peche_obra.Location = New System.Drawing.Point(438, 4)
        Me.btn_eliminar_peche_obra.Name = "btn_eliminar_peche_obra"
        Me.btn_eliminar_peche_obra.Size = New System.Drawing.Size(144, 24)
        Me.btn_eliminar_peche_obra.TabIndex = 4
        Me.btn_eliminar_peche_obra.Text = "Eliminar"
        '
        'btn_editar_peche_obra
        '
        Me.btn_editar_peche_obra.BackColor = System.Drawing.Color.White
        Me.btn_editar_peche_obra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_editar_peche_obra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_editar_peche_obra.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_editar_peche_obra.Location = New System.Drawing.Point(584, 4)
        Me.btn_editar_peche_obra.Name = "btn_editar_peche_obra"
        Me.btn_editar_peche_obra.Size = New System.Drawing.Size(144, 24)
        Me.btn_editar_peche_obra.TabIndex = 3
        Me.btn_editar_peche_obra.Text = "Editar"
        '
        'frm_xestion_peches_CTE
        '
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(744, 408)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel_botons_obra)
        Me.Controls.Add(Me.Panel_botons_estudo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(750, 440)
        Me.Name = "frm_xestion_peches_CTE"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestión de los cerramientos"
        Me.Panel_botons_estudo.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.lbMateriales.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel_botons_obra.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
