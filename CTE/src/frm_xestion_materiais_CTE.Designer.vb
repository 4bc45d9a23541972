Partial Class frm_xestion_materiais_CTE
#Region "Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_xestion_materiais_CTE))
        Me.btn_nuevo = New System.Windows.Forms.Button
        Me.btn_eliminar = New System.Windows.Forms.Button
        Me.btn_guardar = New System.Windows.Forms.Button
        Me.Panel_botons = New System.Windows.Forms.Panel
        Me.lst_materiales = New System.Windows.Forms.ListBox
        Me.pnl_datos_material = New controles.Groupb
        Me.btn_editar_cerramiento = New System.Windows.Forms.Button
        Me.cbx_norma_material = New System.Windows.Forms.CheckBox
        Me.btn_color_material = New System.Windows.Forms.Button
        Me.lbl_color_material = New System.Windows.Forms.Label
        Me.lbl_tipo_material = New System.Windows.Forms.Label
        Me.lbl_coef_resistividad = New System.Windows.Forms.Label
        Me.txt_coef_resistividad = New System.Windows.Forms.TextBox
        Me.lbl_cerramientos = New controles.Groupb
        Me.lst_cerramientos = New System.Windows.Forms.ListBox
        Me.lbl_coef_conductividad = New System.Windows.Forms.Label
        Me.txt_coef_conductividad = New System.Windows.Forms.TextBox
        Me.lbl_nombre_material = New System.Windows.Forms.Label
        Me.txt_nombre_material = New System.Windows.Forms.TextBox
        Me.Panel2 = New controles.Groupb
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ccf_tipo_material = New controles.control_combo_flat
        Me.Panel_botons.SuspendLayout()
        Me.pnl_datos_material.SuspendLayout()
        Me.lbl_cerramientos.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_nuevo
        '
        Me.btn_nuevo.BackColor = System.Drawing.Color.White
        Me.btn_nuevo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_nuevo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_nuevo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_nuevo.Location = New System.Drawing.Point(6, 4)
        Me.btn_nuevo.Name = "btn_nuevo"
        Me.btn_nuevo.Size = New System.Drawing.Size(292, 24)
        Me.btn_nuevo.TabIndex = 5
        Me.btn_nuevo.Text = "Nuevo"
        '
        'btn_eliminar
        '
        Me.btn_eliminar.BackColor = System.Drawing.Color.White
        Me.btn_eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_eliminar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_eliminar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_eliminar.Location = New System.Drawing.Point(300, 4)
        Me.btn_eliminar.Name = "btn_eliminar"
        Me.btn_eliminar.Size = New System.Drawing.Size(292, 24)
        Me.btn_eliminar.TabIndex = 4
        Me.btn_eliminar.Text = "Eliminar"
        '
        'btn_guardar
        '
        Me.btn_guardar.BackColor = System.Drawing.Color.White
        Me.btn_guardar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_guardar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_guardar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_guardar.Location = New System.Drawing.Point(594, 4)
        Me.btn_guardar.Name = "btn_guardar"
        Me.btn_guardar.Size = New System.Drawing.Size(292, 24)
        Me.btn_guardar.TabIndex = 3
        Me.btn_guardar.Text = "Guardar"
        '
        'Panel_botons
        '
        Me.Panel_botons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel_botons.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel_botons.Controls.Add(Me.btn_nuevo)
        Me.Panel_botons.Controls.Add(Me.btn_eliminar)
        Me.Panel_botons.Controls.Add(Me.btn_guardar)
        Me.Panel_botons.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Panel_botons.Location = New System.Drawing.Point(6, 558)
        Me.Panel_botons.Name = "Panel_botons"
        Me.Panel_botons.Size = New System.Drawing.Size(890, 32)
        Me.Panel_botons.TabIndex = 6
        '
        'lst_materiales
        '
        Me.lst_materiales.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_materiales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_materiales.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_materiales.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lst_materiales.HorizontalScrollbar = True
        Me.lst_materiales.ItemHeight = 16
        Me.lst_materiales.Location = New System.Drawing.Point(3, 19)
        Me.lst_materiales.Name = "lst_materiales"
        Me.lst_materiales.Size = New System.Drawing.Size(576, 512)
        Me.lst_materiales.TabIndex = 8
        '
        'pnl_datos_material
        '
        Me.pnl_datos_material.AllowDrop = True
        Me.pnl_datos_material.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnl_datos_material.BackColor = System.Drawing.Color.White
        Me.pnl_datos_material.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.pnl_datos_material.Controls.Add(Me.ccf_tipo_material)
        Me.pnl_datos_material.Controls.Add(Me.btn_editar_cerramiento)
        Me.pnl_datos_material.Controls.Add(Me.cbx_norma_material)
        Me.pnl_datos_material.Controls.Add(Me.btn_color_material)
        Me.pnl_datos_material.Controls.Add(Me.lbl_color_material)
        Me.pnl_datos_material.Controls.Add(Me.lbl_tipo_material)
        Me.pnl_datos_material.Controls.Add(Me.lbl_coef_resistividad)
        Me.pnl_datos_material.Controls.Add(Me.txt_coef_resistividad)
        Me.pnl_datos_material.Controls.Add(Me.lbl_cerramientos)
        Me.pnl_datos_material.Controls.Add(Me.lbl_coef_conductividad)
        Me.pnl_datos_material.Controls.Add(Me.txt_coef_conductividad)
        Me.pnl_datos_material.Controls.Add(Me.lbl_nombre_material)
        Me.pnl_datos_material.Controls.Add(Me.txt_nombre_material)
        Me.pnl_datos_material.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pnl_datos_material.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnl_datos_material.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.pnl_datos_material.Location = New System.Drawing.Point(590, 8)
        Me.pnl_datos_material.Name = "pnl_datos_material"
        Me.pnl_datos_material.Size = New System.Drawing.Size(308, 546)
        Me.pnl_datos_material.TabIndex = 10
        Me.pnl_datos_material.TabStop = False
        Me.pnl_datos_material.Text = "Características"
        '
        'btn_editar_cerramiento
        '
        Me.btn_editar_cerramiento.BackColor = System.Drawing.Color.White
        Me.btn_editar_cerramiento.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_editar_cerramiento.Location = New System.Drawing.Point(78, 336)
        Me.btn_editar_cerramiento.Name = "btn_editar_cerramiento"
        Me.btn_editar_cerramiento.Size = New System.Drawing.Size(150, 20)
        Me.btn_editar_cerramiento.TabIndex = 350
        Me.btn_editar_cerramiento.Text = "Editar cerramiento"
        '
        'cbx_norma_material
        '
        Me.cbx_norma_material.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbx_norma_material.Enabled = False
        Me.cbx_norma_material.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbx_norma_material.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.cbx_norma_material.Location = New System.Drawing.Point(220, 135)
        Me.cbx_norma_material.Name = "cbx_norma_material"
        Me.cbx_norma_material.Size = New System.Drawing.Size(80, 20)
        Me.cbx_norma_material.TabIndex = 349
        Me.cbx_norma_material.Text = "En norma:"
        '
        'btn_color_material
        '
        Me.btn_color_material.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_color_material.Location = New System.Drawing.Point(65, 135)
        Me.btn_color_material.Name = "btn_color_material"
        Me.btn_color_material.Size = New System.Drawing.Size(40, 20)
        Me.btn_color_material.TabIndex = 348
        '
        'lbl_color_material
        '
        Me.lbl_color_material.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_color_material.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_color_material.Location = New System.Drawing.Point(8, 135)
        Me.lbl_color_material.Name = "lbl_color_material"
        Me.lbl_color_material.Size = New System.Drawing.Size(56, 20)
        Me.lbl_color_material.TabIndex = 347
        Me.lbl_color_material.Text = "Color:"
        Me.lbl_color_material.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_tipo_material
        '
        Me.lbl_tipo_material.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tipo_material.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_tipo_material.Location = New System.Drawing.Point(8, 105)
        Me.lbl_tipo_material.Name = "lbl_tipo_material"
        Me.lbl_tipo_material.Size = New System.Drawing.Size(120, 20)
        Me.lbl_tipo_material.TabIndex = 346
        Me.lbl_tipo_material.Text = "Tipo de material:"
        Me.lbl_tipo_material.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_coef_resistividad
        '
        Me.lbl_coef_resistividad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_coef_resistividad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_coef_resistividad.Location = New System.Drawing.Point(8, 80)
        Me.lbl_coef_resistividad.Name = "lbl_coef_resistividad"
        Me.lbl_coef_resistividad.Size = New System.Drawing.Size(200, 20)
        Me.lbl_coef_resistividad.TabIndex = 344
        Me.lbl_coef_resistividad.Text = "Coeficiente de resistividad:"
        Me.lbl_coef_resistividad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_coef_resistividad
        '
        Me.txt_coef_resistividad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_coef_resistividad.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_coef_resistividad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.txt_coef_resistividad.Location = New System.Drawing.Point(210, 80)
        Me.txt_coef_resistividad.Name = "txt_coef_resistividad"
        Me.txt_coef_resistividad.Size = New System.Drawing.Size(90, 23)
        Me.txt_coef_resistividad.TabIndex = 343
        Me.txt_coef_resistividad.Text = ""
        Me.txt_coef_resistividad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_cerramientos
        '
        Me.lbl_cerramientos.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_cerramientos.Controls.Add(Me.lst_cerramientos)
        Me.lbl_cerramientos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cerramientos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_cerramientos.Location = New System.Drawing.Point(8, 216)
        Me.lbl_cerramientos.Name = "lbl_cerramientos"
        Me.lbl_cerramientos.Size = New System.Drawing.Size(294, 110)
        Me.lbl_cerramientos.TabIndex = 6
        Me.lbl_cerramientos.TabStop = False
        Me.lbl_cerramientos.Text = "Cerramientos en los que es utilizado"
        '
        'lst_cerramientos
        '
        Me.lst_cerramientos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_cerramientos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_cerramientos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lst_cerramientos.HorizontalScrollbar = True
        Me.lst_cerramientos.Location = New System.Drawing.Point(10, 20)
        Me.lst_cerramientos.Name = "lst_cerramientos"
        Me.lst_cerramientos.Size = New System.Drawing.Size(240, 78)
        Me.lst_cerramientos.TabIndex = 6
        '
        'lbl_coef_conductividad
        '
        Me.lbl_coef_conductividad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_coef_conductividad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_coef_conductividad.Location = New System.Drawing.Point(8, 55)
        Me.lbl_coef_conductividad.Name = "lbl_coef_conductividad"
        Me.lbl_coef_conductividad.Size = New System.Drawing.Size(200, 20)
        Me.lbl_coef_conductividad.TabIndex = 4
        Me.lbl_coef_conductividad.Text = "Coeficiente de conductividad:"
        Me.lbl_coef_conductividad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_coef_conductividad
        '
        Me.txt_coef_conductividad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_coef_conductividad.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_coef_conductividad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.txt_coef_conductividad.Location = New System.Drawing.Point(210, 55)
        Me.txt_coef_conductividad.Name = "txt_coef_conductividad"
        Me.txt_coef_conductividad.Size = New System.Drawing.Size(90, 23)
        Me.txt_coef_conductividad.TabIndex = 3
        Me.txt_coef_conductividad.Text = ""
        Me.txt_coef_conductividad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_nombre_material
        '
        Me.lbl_nombre_material.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nombre_material.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_nombre_material.Location = New System.Drawing.Point(8, 30)
        Me.lbl_nombre_material.Name = "lbl_nombre_material"
        Me.lbl_nombre_material.Size = New System.Drawing.Size(56, 20)
        Me.lbl_nombre_material.TabIndex = 2
        Me.lbl_nombre_material.Text = "Nombre:"
        Me.lbl_nombre_material.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_nombre_material
        '
        Me.txt_nombre_material.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_nombre_material.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_nombre_material.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.txt_nombre_material.Location = New System.Drawing.Point(76, 30)
        Me.txt_nombre_material.Name = "txt_nombre_material"
        Me.txt_nombre_material.Size = New System.Drawing.Size(224, 23)
        Me.txt_nombre_material.TabIndex = 1
        Me.txt_nombre_material.Text = ""
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Panel2.Controls.Add(Me.lst_materiales)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(4, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(582, 546)
        Me.Panel2.TabIndex = 11
        Me.Panel2.TabStop = False
        Me.Panel2.Text = "Materiales del estudio"
        '
        'ccf_tipo_material
        '
        Me.ccf_tipo_material.BackColor = System.Drawing.Color.White
        Me.ccf_tipo_material.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_tipo_material.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_tipo_material.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccf_tipo_material.Location = New System.Drawing.Point(10, 168)
        Me.ccf_tipo_material.Name = "ccf_tipo_material"
        Me.ccf_tipo_material.Size = New System.Drawing.Size(290, 24)
        Me.ccf_tipo_material.TabIndex = 351
        '
        'frm_xestion_materiais_CTE
        '
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(900, 596)
        Me.Controls.Add(Me.Panel_botons)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pnl_datos_material)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_xestion_materiais_CTE"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestión de los materiales"
        Me.Panel_botons.ResumeLayout(False)
        Me.pnl_datos_material.ResumeLayout(False)
        Me.lbl_cerramientos.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

    Friend WithEvents btn_nuevo As System.Windows.Forms.Button
    Friend WithEvents btn_eliminar As System.Windows.Forms.Button
    Friend WithEvents Panel_botons As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As controles.Groupb
    Friend WithEvents lbl_coef_conductividad As System.Windows.Forms.Label
    Friend WithEvents lbl_coef_resistividad As System.Windows.Forms.Label
    Friend WithEvents lst_materiales As System.Windows.Forms.ListBox
    Friend WithEvents pnl_datos_material As controles.Groupb
    Friend WithEvents lbl_cerramientos As controles.Groupb
    Friend WithEvents txt_coef_conductividad As System.Windows.Forms.TextBox
    Friend WithEvents lbl_nombre_material As System.Windows.Forms.Label
    Friend WithEvents txt_nombre_material As System.Windows.Forms.TextBox
    Friend WithEvents txt_coef_resistividad As System.Windows.Forms.TextBox
    Friend WithEvents lbl_color_material As System.Windows.Forms.Label
    Friend WithEvents btn_guardar As System.Windows.Forms.Button
    Friend WithEvents lbl_tipo_material As System.Windows.Forms.Label
    Friend WithEvents btn_color_material As System.Windows.Forms.Button
    Friend WithEvents cbx_norma_material As System.Windows.Forms.CheckBox
    Friend WithEvents btn_editar_cerramiento As System.Windows.Forms.Button
    Friend WithEvents lst_cerramientos As System.Windows.Forms.ListBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ccf_tipo_material As controles.control_combo_flat
End Class
