Partial Class form_cargar_material
    Inherits formulario_resx.form_resx

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents combo_materiales As controles.control_combo_flat
    Friend WithEvents lbl_coductividad As System.Windows.Forms.Label
    Friend WithEvents lbl_resistividad As System.Windows.Forms.Label
    Friend WithEvents txt_valor_conductividad As System.Windows.Forms.TextBox
    Friend WithEvents txt_valor_resistividad As System.Windows.Forms.TextBox
    Friend WithEvents lbl_tipo_material As System.Windows.Forms.Label
    Friend WithEvents tx_valor_tipo_material As System.Windows.Forms.TextBox
    Friend WithEvents pnl_datos_material As controles.Groupb
    Friend WithEvents lbl_color As System.Windows.Forms.Label
    Friend WithEvents pnl_color As System.Windows.Forms.Panel
    Friend WithEvents cbx_en_norma As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Aceptar As System.Windows.Forms.Button
    Friend WithEvents Btn_Cancelar As System.Windows.Forms.Button

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form_cargar_material))
        Me.combo_materiales = New controles.control_combo_flat
        Me.Btn_Aceptar = New System.Windows.Forms.Button
        Me.Btn_Cancelar = New System.Windows.Forms.Button
        Me.pnl_datos_material = New controles.Groupb
        Me.cbx_en_norma = New System.Windows.Forms.CheckBox
        Me.pnl_color = New System.Windows.Forms.Panel
        Me.lbl_color = New System.Windows.Forms.Label
        Me.tx_valor_tipo_material = New System.Windows.Forms.TextBox
        Me.lbl_tipo_material = New System.Windows.Forms.Label
        Me.txt_valor_resistividad = New System.Windows.Forms.TextBox
        Me.txt_valor_conductividad = New System.Windows.Forms.TextBox
        Me.lbl_resistividad = New System.Windows.Forms.Label
        Me.lbl_coductividad = New System.Windows.Forms.Label
        Me.pnl_datos_material.SuspendLayout()
        Me.SuspendLayout()
        '
        'combo_materiales
        '
        Me.combo_materiales.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.combo_materiales.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.combo_materiales.ButtonColor = System.Drawing.SystemColors.Control
        Me.combo_materiales.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_materiales.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.combo_materiales.Location = New System.Drawing.Point(10, 24)
        Me.combo_materiales.Name = "combo_materiales"
        Me.combo_materiales.Size = New System.Drawing.Size(420, 24)
        Me.combo_materiales.TabIndex = 0
        '
        'Btn_Aceptar
        '
        Me.Btn_Aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Aceptar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Btn_Aceptar.Location = New System.Drawing.Point(210, 200)
        Me.Btn_Aceptar.Name = "Btn_Aceptar"
        Me.Btn_Aceptar.Size = New System.Drawing.Size(100, 24)
        Me.Btn_Aceptar.TabIndex = 1
        Me.Btn_Aceptar.Text = "&Aceptar"
        '
        'Btn_Cancelar
        '
        Me.Btn_Cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Cancelar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Btn_Cancelar.Location = New System.Drawing.Point(330, 200)
        Me.Btn_Cancelar.Name = "Btn_Cancelar"
        Me.Btn_Cancelar.Size = New System.Drawing.Size(100, 24)
        Me.Btn_Cancelar.TabIndex = 3
        Me.Btn_Cancelar.Text = "&Cancelar"
        '
        'pnl_datos_material
        '
        Me.pnl_datos_material.BackColor = System.Drawing.Color.White
        Me.pnl_datos_material.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.pnl_datos_material.Controls.Add(Me.cbx_en_norma)
        Me.pnl_datos_material.Controls.Add(Me.pnl_color)
        Me.pnl_datos_material.Controls.Add(Me.lbl_color)
        Me.pnl_datos_material.Controls.Add(Me.tx_valor_tipo_material)
        Me.pnl_datos_material.Controls.Add(Me.lbl_tipo_material)
        Me.pnl_datos_material.Controls.Add(Me.txt_valor_resistividad)
        Me.pnl_datos_material.Controls.Add(Me.txt_valor_conductividad)
        Me.pnl_datos_material.Controls.Add(Me.lbl_resistividad)
        Me.pnl_datos_material.Controls.Add(Me.lbl_coductividad)
        Me.pnl_datos_material.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnl_datos_material.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.pnl_datos_material.Location = New System.Drawing.Point(10, 56)
        Me.pnl_datos_material.Name = "pnl_datos_material"
        Me.pnl_datos_material.Size = New System.Drawing.Size(420, 128)
        Me.pnl_datos_material.TabIndex = 6
        Me.pnl_datos_material.TabStop = False
        Me.pnl_datos_material.Text = "Datos Material"
        '
        'cbx_en_norma
        '
        Me.cbx_en_norma.AutoCheck = False
        Me.cbx_en_norma.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbx_en_norma.Enabled = False
        Me.cbx_en_norma.Location = New System.Drawing.Point(278, 88)
        Me.cbx_en_norma.Name = "cbx_en_norma"
        Me.cbx_en_norma.Size = New System.Drawing.Size(130, 20)
        Me.cbx_en_norma.TabIndex = 15
        Me.cbx_en_norma.Text = "En norma:"
        '
        'pnl_color
        '
        Me.pnl_color.BackColor = System.Drawing.Color.White
        Me.pnl_color.Location = New System.Drawing.Point(370, 62)
        Me.pnl_color.Name = "pnl_color"
        Me.pnl_color.Size = New System.Drawing.Size(40, 20)
        Me.pnl_color.TabIndex = 14
        '
        'lbl_color
        '
        Me.lbl_color.Location = New System.Drawing.Point(278, 62)
        Me.lbl_color.Name = "lbl_color"
        Me.lbl_color.Size = New System.Drawing.Size(78, 20)
        Me.lbl_color.TabIndex = 13
        Me.lbl_color.Text = "Color:"
        Me.lbl_color.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tx_valor_tipo_material
        '
        Me.tx_valor_tipo_material.BackColor = System.Drawing.Color.White
        Me.tx_valor_tipo_material.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tx_valor_tipo_material.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_valor_tipo_material.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.tx_valor_tipo_material.Location = New System.Drawing.Point(136, 32)
        Me.tx_valor_tipo_material.Name = "tx_valor_tipo_material"
        Me.tx_valor_tipo_material.ReadOnly = True
        Me.tx_valor_tipo_material.Size = New System.Drawing.Size(272, 23)
        Me.tx_valor_tipo_material.TabIndex = 12
        Me.tx_valor_tipo_material.Text = ""
        '
        'lbl_tipo_material
        '
        Me.lbl_tipo_material.Location = New System.Drawing.Point(8, 30)
        Me.lbl_tipo_material.Name = "lbl_tipo_material"
        Me.lbl_tipo_material.Size = New System.Drawing.Size(120, 24)
        Me.lbl_tipo_material.TabIndex = 11
        Me.lbl_tipo_material.Text = "Tipo Material:"
        Me.lbl_tipo_material.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_valor_resistividad
        '
        Me.txt_valor_resistividad.BackColor = System.Drawing.Color.White
        Me.txt_valor_resistividad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_valor_resistividad.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valor_resistividad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.txt_valor_resistividad.Location = New System.Drawing.Point(175, 88)
        Me.txt_valor_resistividad.Name = "txt_valor_resistividad"
        Me.txt_valor_resistividad.ReadOnly = True
        Me.txt_valor_resistividad.Size = New System.Drawing.Size(50, 23)
        Me.txt_valor_resistividad.TabIndex = 10
        Me.txt_valor_resistividad.Text = ""
        '
        'txt_valor_conductividad
        '
        Me.txt_valor_conductividad.BackColor = System.Drawing.Color.White
        Me.txt_valor_conductividad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_valor_conductividad.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valor_conductividad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.txt_valor_conductividad.Location = New System.Drawing.Point(175, 62)
        Me.txt_valor_conductividad.Name = "txt_valor_conductividad"
        Me.txt_valor_conductividad.ReadOnly = True
        Me.txt_valor_conductividad.Size = New System.Drawing.Size(50, 23)
        Me.txt_valor_conductividad.TabIndex = 9
        Me.txt_valor_conductividad.Text = ""
        '
        'lbl_resistividad
        '
        Me.lbl_resistividad.Location = New System.Drawing.Point(8, 88)
        Me.lbl_resistividad.Name = "lbl_resistividad"
        Me.lbl_resistividad.Size = New System.Drawing.Size(160, 24)
        Me.lbl_resistividad.TabIndex = 8
        Me.lbl_resistividad.Text = "Coef. Resistividad: "
        Me.lbl_resistividad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_coductividad
        '
        Me.lbl_coductividad.Location = New System.Drawing.Point(8, 62)
        Me.lbl_coductividad.Name = "lbl_coductividad"
        Me.lbl_coductividad.Size = New System.Drawing.Size(160, 24)
        Me.lbl_coductividad.TabIndex = 7
        Me.lbl_coductividad.Text = "Coef. Conductividad: "
        Me.lbl_coductividad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'form_cargar_material
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(442, 233)
        Me.Controls.Add(Me.pnl_datos_material)
        Me.Controls.Add(Me.Btn_Cancelar)
        Me.Controls.Add(Me.Btn_Aceptar)
        Me.Controls.Add(Me.combo_materiales)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(450, 290)
        Me.Name = "form_cargar_material"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cargar Material"
        Me.pnl_datos_material.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
