<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_modificar_material_CTE
    Inherits formulario_resx.form_resx

    'Descartar anulaciones de formulario para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents WinLabel1 As System.Windows.Forms.Label
    Friend WithEvents txt_nombre_material As System.Windows.Forms.TextBox
    Friend WithEvents btn_aceptar As System.Windows.Forms.Button
    Friend WithEvents btn_cancelar As System.Windows.Forms.Button
    Friend WithEvents pnl_datos_material As controles.Groupb
    Friend WithEvents cbx_en_norma As System.Windows.Forms.CheckBox
    Friend WithEvents pnl_color As System.Windows.Forms.Panel
    Friend WithEvents lbl_color As System.Windows.Forms.Label
    Friend WithEvents tx_valor_tipo_material As System.Windows.Forms.TextBox
    Friend WithEvents lbl_tipo_material As System.Windows.Forms.Label
    Friend WithEvents txt_valor_resistividad As System.Windows.Forms.TextBox
    Friend WithEvents txt_valor_conductividad As System.Windows.Forms.TextBox
    Friend WithEvents lbl_resistividad As System.Windows.Forms.Label
    Friend WithEvents lbl_coductividad As System.Windows.Forms.Label
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_modificar_material_CTE))
		Me.WinLabel1 = New System.Windows.Forms.Label
		Me.txt_nombre_material = New System.Windows.Forms.TextBox
		Me.btn_aceptar = New System.Windows.Forms.Button
		Me.btn_cancelar = New System.Windows.Forms.Button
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
		'WinLabel1
		'
		Me.WinLabel1.BackColor = System.Drawing.Color.White
		Me.WinLabel1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.WinLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.WinLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
		Me.WinLabel1.Location = New System.Drawing.Point(8, 27)
		Me.WinLabel1.Name = "WinLabel1"
		Me.WinLabel1.Size = New System.Drawing.Size(96, 24)
		Me.WinLabel1.TabIndex = 0
		Me.WinLabel1.TabStop = False
		Me.WinLabel1.Text = "Nombre:"
		'
		'txt_nombre_material
		'
		Me.txt_nombre_material.BackColor = System.Drawing.Color.White
		Me.txt_nombre_material.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_nombre_material.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
		Me.txt_nombre_material.Location = New System.Drawing.Point(110, 25)
		Me.txt_nombre_material.Name = "txt_nombre_material"
		Me.txt_nombre_material.Size = New System.Drawing.Size(300, 23)
		Me.txt_nombre_material.TabIndex = 4
		Me.txt_nombre_material.Text = ""
		'
		'btn_aceptar
		'
		Me.btn_aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btn_aceptar.Font = New System.Drawing.Font("Tahoma", 8.0!)
		Me.btn_aceptar.Location = New System.Drawing.Point(216, 208)
		Me.btn_aceptar.Name = "btn_aceptar"
		Me.btn_aceptar.Size = New System.Drawing.Size(100, 24)
		Me.btn_aceptar.TabIndex = 7
		Me.btn_aceptar.Text = "&Aceptar"
		'
		'btn_cancelar
		'
		Me.btn_cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btn_cancelar.Font = New System.Drawing.Font("Tahoma", 8.0!)
		Me.btn_cancelar.Location = New System.Drawing.Point(328, 208)
		Me.btn_cancelar.Name = "btn_cancelar"
		Me.btn_cancelar.Size = New System.Drawing.Size(100, 24)
		Me.btn_cancelar.TabIndex = 8
		Me.btn_cancelar.Text = "&Cancelar"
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
		Me.pnl_datos_material.Controls.Add(Me.WinLabel1)
		Me.pnl_datos_material.Controls.Add(Me.txt_nombre_material)
		Me.pnl_datos_material.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pnl_datos_material.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
		Me.pnl_datos_material.Location = New System.Drawing.Point(8, 24)
		Me.pnl_datos_material.Name = "pnl_datos_material"
		Me.pnl_datos_material.Size = New System.Drawing.Size(420, 168)
		Me.pnl_datos_material.TabIndex = 10
		Me.pnl_datos_material.TabStop = False
		Me.pnl_datos_material.Text = "Datos material"
		'
		'cbx_en_norma
		'
		Me.cbx_en_norma.AutoCheck = False
		Me.cbx_en_norma.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cbx_en_norma.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbx_en_norma.Location = New System.Drawing.Point(278, 123)
		Me.cbx_en_norma.Name = "cbx_en_norma"
		Me.cbx_en_norma.Size = New System.Drawing.Size(130, 20)
		Me.cbx_en_norma.TabIndex = 15
		Me.cbx_en_norma.Text = "En norma:"
		'
		'pnl_color
		'
		Me.pnl_color.BackColor = System.Drawing.Color.White
		Me.pnl_color.Location = New System.Drawing.Point(370, 97)
		Me.pnl_color.Name = "pnl_color"
		Me.pnl_color.Size = New System.Drawing.Size(40, 20)
		Me.pnl_color.TabIndex = 14
		'
		'lbl_color
		'
		Me.lbl_color.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_color.Location = New System.Drawing.Point(278, 97)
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
		Me.tx_valor_tipo_material.Location = New System.Drawing.Point(136, 67)
		Me.tx_valor_tipo_material.Name = "tx_valor_tipo_material"
		Me.tx_valor_tipo_material.ReadOnly = True
		Me.tx_valor_tipo_material.Size = New System.Drawing.Size(272, 23)
		Me.tx_valor_tipo_material.TabIndex = 12
		Me.tx_valor_tipo_material.Text = ""
		'
		'lbl_tipo_material
		'
		Me.lbl_tipo_material.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_tipo_material.Location = New System.Drawing.Point(8, 67)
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
		Me.txt_valor_resistividad.Location = New System.Drawing.Point(175, 123)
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
		Me.txt_valor_conductividad.Location = New System.Drawing.Point(175, 97)
		Me.txt_valor_conductividad.Name = "txt_valor_conductividad"
		Me.txt_valor_conductividad.ReadOnly = True
		Me.txt_valor_conductividad.Size = New System.Drawing.Size(50, 23)
		Me.txt_valor_conductividad.TabIndex = 9
		Me.txt_valor_conductividad.Text = ""
		'
		'lbl_resistividad
		'
		Me.lbl_resistividad.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_resistividad.Location = New System.Drawing.Point(8, 123)
		Me.lbl_resistividad.Name = "lbl_resistividad"
		Me.lbl_resistividad.Size = New System.Drawing.Size(160, 24)
		Me.lbl_resistividad.TabIndex = 8
		Me.lbl_resistividad.Text = "Coef. Resistividad: "
		Me.lbl_resistividad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_coductividad
		'
		Me.lbl_coductividad.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_coductividad.Location = New System.Drawing.Point(8, 97)
		Me.lbl_coductividad.Name = "lbl_coductividad"
		Me.lbl_coductividad.Size = New System.Drawing.Size(160, 24)
		Me.lbl_coductividad.TabIndex = 7
		Me.lbl_coductividad.Text = "Coef. Conductividad: "
		Me.lbl_coductividad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Form_modificar_material_CTE
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(442, 236)
		Me.Controls.Add(Me.pnl_datos_material)
		Me.Controls.Add(Me.btn_cancelar)
		Me.Controls.Add(Me.btn_aceptar)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximumSize = New System.Drawing.Size(450, 270)
		Me.Name = "Form_modificar_material_CTE"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Guardar material"
		Me.Controls.SetChildIndex(Me.btn_aceptar, 0)
		Me.Controls.SetChildIndex(Me.btn_cancelar, 0)
		Me.Controls.SetChildIndex(Me.pnl_datos_material, 0)
		Me.pnl_datos_material.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
