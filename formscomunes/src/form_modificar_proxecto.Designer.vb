Partial Class form_modificar_proxecto
  Inherits formulario_resx.form_resx

  'Form reemplaza a Dispose para limpiar la lista de componentes.
  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(disposing)
  End Sub

  Private components As System.ComponentModel.IContainer

  Friend WithEvents lbl_info As System.Windows.Forms.Label
  Public WithEvents pnl_descripcion_proxecto As System.Windows.Forms.Panel
  Public WithEvents pnl_localizacion_proxecto As System.Windows.Forms.Panel
  Public WithEvents pnl_numero_plantas_sotos_proxecto As System.Windows.Forms.Panel
  Public WithEvents btn_aceptar As System.Windows.Forms.Button
  Public WithEvents btn_cancelar As System.Windows.Forms.Button
  Public WithEvents txt_descripcion_proxecto As System.Windows.Forms.TextBox
  Public WithEvents lbl_descripcion_proxecto As System.Windows.Forms.Label
  Public WithEvents txt_provincia_proxecto As System.Windows.Forms.TextBox
  Public WithEvents lbl_provincia_proxecto As System.Windows.Forms.Label
  Public WithEvents txt_numero_proxecto As System.Windows.Forms.TextBox
  Public WithEvents lbl_numero_proxecto As System.Windows.Forms.Label
  Public WithEvents txt_direccion_proxecto As System.Windows.Forms.TextBox
  Public WithEvents lbl_direccion_proxecto As System.Windows.Forms.Label
  Public WithEvents lbl_numero_sotos_proxecto As System.Windows.Forms.Label
  Public WithEvents lbl_numero_plantas_proxecto As System.Windows.Forms.Label
  Public WithEvents pnl_nome_proxecto As System.Windows.Forms.Panel
  Public WithEvents txt_nome_proxecto As System.Windows.Forms.TextBox
  Public WithEvents lbl_nome_proxecto As System.Windows.Forms.Label
  Public WithEvents lbl_concello_proxecto As System.Windows.Forms.Label
  Public WithEvents txt_concello_proxecto As System.Windows.Forms.TextBox
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Public WithEvents txt_numero_sotos_proxecto As controles.TextBox_Int
  Friend WithEvents txt_numero_plantas_proxecto As controles.TextBox_Int
  Friend WithEvents Control_ir_a_01 As controles.Control_ir_a
  Public WithEvents Pnl_tipo_obra As System.Windows.Forms.Panel
  Public WithEvents Txt_tipo_obra As System.Windows.Forms.TextBox
  Public WithEvents Label1 As System.Windows.Forms.Label
  'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
  'Puede modificarse en el Diseñador de Windows Forms.  
  'No lo modifique con el editor de código.
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form_modificar_proxecto))
    Me.pnl_descripcion_proxecto = New System.Windows.Forms.Panel
    Me.txt_descripcion_proxecto = New System.Windows.Forms.TextBox
    Me.lbl_descripcion_proxecto = New System.Windows.Forms.Label
    Me.pnl_localizacion_proxecto = New System.Windows.Forms.Panel
    Me.Control_ir_a_01 = New controles.Control_ir_a
    Me.lbl_info = New System.Windows.Forms.Label
    Me.txt_provincia_proxecto = New System.Windows.Forms.TextBox
    Me.txt_concello_proxecto = New System.Windows.Forms.TextBox
    Me.lbl_provincia_proxecto = New System.Windows.Forms.Label
    Me.lbl_concello_proxecto = New System.Windows.Forms.Label
    Me.txt_numero_proxecto = New System.Windows.Forms.TextBox
    Me.lbl_numero_proxecto = New System.Windows.Forms.Label
    Me.txt_direccion_proxecto = New System.Windows.Forms.TextBox
    Me.lbl_direccion_proxecto = New System.Windows.Forms.Label
    Me.pnl_numero_plantas_sotos_proxecto = New System.Windows.Forms.Panel
    Me.txt_numero_plantas_proxecto = New controles.TextBox_Int(Me.components)
    Me.txt_numero_sotos_proxecto = New controles.TextBox_Int(Me.components)
    Me.lbl_numero_sotos_proxecto = New System.Windows.Forms.Label
    Me.lbl_numero_plantas_proxecto = New System.Windows.Forms.Label
    Me.btn_aceptar = New System.Windows.Forms.Button
    Me.btn_cancelar = New System.Windows.Forms.Button
    Me.pnl_nome_proxecto = New System.Windows.Forms.Panel
    Me.txt_nome_proxecto = New System.Windows.Forms.TextBox
    Me.lbl_nome_proxecto = New System.Windows.Forms.Label
    Me.Panel1 = New System.Windows.Forms.Panel
    Me.Pnl_tipo_obra = New System.Windows.Forms.Panel
    Me.Txt_tipo_obra = New System.Windows.Forms.TextBox
    Me.Label1 = New System.Windows.Forms.Label
    Me.pnl_descripcion_proxecto.SuspendLayout()
    Me.pnl_localizacion_proxecto.SuspendLayout()
    Me.pnl_numero_plantas_sotos_proxecto.SuspendLayout()
    Me.pnl_nome_proxecto.SuspendLayout()
    Me.Panel1.SuspendLayout()
    Me.Pnl_tipo_obra.SuspendLayout()
    Me.SuspendLayout()
    '
    'pnl_descripcion_proxecto
    '
    Me.pnl_descripcion_proxecto.BackColor = System.Drawing.Color.White
    Me.pnl_descripcion_proxecto.Controls.Add(Me.txt_descripcion_proxecto)
    Me.pnl_descripcion_proxecto.Controls.Add(Me.lbl_descripcion_proxecto)
    Me.pnl_descripcion_proxecto.Location = New System.Drawing.Point(8, 8)
    Me.pnl_descripcion_proxecto.Name = "pnl_descripcion_proxecto"
    Me.pnl_descripcion_proxecto.Size = New System.Drawing.Size(360, 216)
    Me.pnl_descripcion_proxecto.TabIndex = 3
    Me.pnl_descripcion_proxecto.Visible = False
    '
    'txt_descripcion_proxecto
    '
    Me.txt_descripcion_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txt_descripcion_proxecto.Location = New System.Drawing.Point(24, 72)
    Me.txt_descripcion_proxecto.Name = "txt_descripcion_proxecto"
    Me.txt_descripcion_proxecto.Size = New System.Drawing.Size(304, 20)
    Me.txt_descripcion_proxecto.TabIndex = 4
    Me.txt_descripcion_proxecto.Text = ""
    Me.txt_descripcion_proxecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'lbl_descripcion_proxecto
    '
    Me.lbl_descripcion_proxecto.Location = New System.Drawing.Point(32, 48)
    Me.lbl_descripcion_proxecto.Name = "lbl_descripcion_proxecto"
    Me.lbl_descripcion_proxecto.Size = New System.Drawing.Size(296, 16)
    Me.lbl_descripcion_proxecto.TabIndex = 3
    Me.lbl_descripcion_proxecto.Text = "Descripción do proxecto"
    Me.lbl_descripcion_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'pnl_localizacion_proxecto
    '
    Me.pnl_localizacion_proxecto.BackColor = System.Drawing.Color.White
    Me.pnl_localizacion_proxecto.Controls.Add(Me.Control_ir_a_01)
    Me.pnl_localizacion_proxecto.Controls.Add(Me.lbl_info)
    Me.pnl_localizacion_proxecto.Controls.Add(Me.txt_provincia_proxecto)
    Me.pnl_localizacion_proxecto.Controls.Add(Me.txt_concello_proxecto)
    Me.pnl_localizacion_proxecto.Controls.Add(Me.lbl_provincia_proxecto)
    Me.pnl_localizacion_proxecto.Controls.Add(Me.lbl_concello_proxecto)
    Me.pnl_localizacion_proxecto.Controls.Add(Me.txt_numero_proxecto)
    Me.pnl_localizacion_proxecto.Controls.Add(Me.lbl_numero_proxecto)
    Me.pnl_localizacion_proxecto.Controls.Add(Me.txt_direccion_proxecto)
    Me.pnl_localizacion_proxecto.Controls.Add(Me.lbl_direccion_proxecto)
    Me.pnl_localizacion_proxecto.Location = New System.Drawing.Point(8, 8)
    Me.pnl_localizacion_proxecto.Name = "pnl_localizacion_proxecto"
    Me.pnl_localizacion_proxecto.Size = New System.Drawing.Size(360, 216)
    Me.pnl_localizacion_proxecto.TabIndex = 4
    Me.pnl_localizacion_proxecto.Visible = False
    '
    'Control_ir_a_01
    '
    Me.Control_ir_a_01.BackColor = System.Drawing.Color.White
    Me.Control_ir_a_01.CorDeFondo = System.Drawing.Color.White
    Me.Control_ir_a_01.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_ir_a_01.Location = New System.Drawing.Point(24, 176)
    Me.Control_ir_a_01.Name = "Control_ir_a_01"
    Me.Control_ir_a_01.Size = New System.Drawing.Size(32, 24)
    Me.Control_ir_a_01.TabIndex = 344
    '
    'lbl_info
    '
    Me.lbl_info.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_info.Location = New System.Drawing.Point(60, 168)
    Me.lbl_info.Name = "lbl_info"
    Me.lbl_info.Size = New System.Drawing.Size(270, 40)
    Me.lbl_info.TabIndex = 343
    Me.lbl_info.Text = "La Provincia y el municipio se han obtenido de los datos generales, para modifica" & _
        "rlos pulse en la imagen"
    Me.lbl_info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'txt_provincia_proxecto
    '
    Me.txt_provincia_proxecto.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.txt_provincia_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txt_provincia_proxecto.Location = New System.Drawing.Point(24, 104)
    Me.txt_provincia_proxecto.Name = "txt_provincia_proxecto"
    Me.txt_provincia_proxecto.ReadOnly = True
    Me.txt_provincia_proxecto.Size = New System.Drawing.Size(310, 20)
    Me.txt_provincia_proxecto.TabIndex = 11
    Me.txt_provincia_proxecto.Text = ""
    Me.txt_provincia_proxecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txt_concello_proxecto
    '
    Me.txt_concello_proxecto.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.txt_concello_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txt_concello_proxecto.Location = New System.Drawing.Point(24, 144)
    Me.txt_concello_proxecto.Name = "txt_concello_proxecto"
    Me.txt_concello_proxecto.ReadOnly = True
    Me.txt_concello_proxecto.Size = New System.Drawing.Size(310, 20)
    Me.txt_concello_proxecto.TabIndex = 10
    Me.txt_concello_proxecto.Text = ""
    Me.txt_concello_proxecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'lbl_provincia_proxecto
    '
    Me.lbl_provincia_proxecto.Location = New System.Drawing.Point(24, 88)
    Me.lbl_provincia_proxecto.Name = "lbl_provincia_proxecto"
    Me.lbl_provincia_proxecto.Size = New System.Drawing.Size(310, 16)
    Me.lbl_provincia_proxecto.TabIndex = 9
    Me.lbl_provincia_proxecto.Text = "Provincia"
    Me.lbl_provincia_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lbl_concello_proxecto
    '
    Me.lbl_concello_proxecto.Location = New System.Drawing.Point(24, 128)
    Me.lbl_concello_proxecto.Name = "lbl_concello_proxecto"
    Me.lbl_concello_proxecto.Size = New System.Drawing.Size(310, 16)
    Me.lbl_concello_proxecto.TabIndex = 7
    Me.lbl_concello_proxecto.Text = "Concello"
    Me.lbl_concello_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'txt_numero_proxecto
    '
    Me.txt_numero_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txt_numero_proxecto.Location = New System.Drawing.Point(24, 64)
    Me.txt_numero_proxecto.Name = "txt_numero_proxecto"
    Me.txt_numero_proxecto.Size = New System.Drawing.Size(310, 20)
    Me.txt_numero_proxecto.TabIndex = 6
    Me.txt_numero_proxecto.Text = ""
    Me.txt_numero_proxecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'lbl_numero_proxecto
    '
    Me.lbl_numero_proxecto.Location = New System.Drawing.Point(24, 48)
    Me.lbl_numero_proxecto.Name = "lbl_numero_proxecto"
    Me.lbl_numero_proxecto.Size = New System.Drawing.Size(310, 16)
    Me.lbl_numero_proxecto.TabIndex = 5
    Me.lbl_numero_proxecto.Text = "Número"
    Me.lbl_numero_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'txt_direccion_proxecto
    '
    Me.txt_direccion_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txt_direccion_proxecto.Location = New System.Drawing.Point(24, 24)
    Me.txt_direccion_proxecto.Name = "txt_direccion_proxecto"
    Me.txt_direccion_proxecto.Size = New System.Drawing.Size(310, 20)
    Me.txt_direccion_proxecto.TabIndex = 4
    Me.txt_direccion_proxecto.Text = ""
    Me.txt_direccion_proxecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'lbl_direccion_proxecto
    '
    Me.lbl_direccion_proxecto.Location = New System.Drawing.Point(24, 8)
    Me.lbl_direccion_proxecto.Name = "lbl_direccion_proxecto"
    Me.lbl_direccion_proxecto.Size = New System.Drawing.Size(310, 16)
    Me.lbl_direccion_proxecto.TabIndex = 3
    Me.lbl_direccion_proxecto.Text = "Dirección"
    Me.lbl_direccion_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'pnl_numero_plantas_sotos_proxecto
    '
    Me.pnl_numero_plantas_sotos_proxecto.BackColor = System.Drawing.Color.White
    Me.pnl_numero_plantas_sotos_proxecto.Controls.Add(Me.txt_numero_plantas_proxecto)
    Me.pnl_numero_plantas_sotos_proxecto.Controls.Add(Me.txt_numero_sotos_proxecto)
    Me.pnl_numero_plantas_sotos_proxecto.Controls.Add(Me.lbl_numero_sotos_proxecto)
    Me.pnl_numero_plantas_sotos_proxecto.Controls.Add(Me.lbl_numero_plantas_proxecto)
    Me.pnl_numero_plantas_sotos_proxecto.Location = New System.Drawing.Point(8, 8)
    Me.pnl_numero_plantas_sotos_proxecto.Name = "pnl_numero_plantas_sotos_proxecto"
    Me.pnl_numero_plantas_sotos_proxecto.Size = New System.Drawing.Size(360, 216)
    Me.pnl_numero_plantas_sotos_proxecto.TabIndex = 5
    Me.pnl_numero_plantas_sotos_proxecto.Visible = False
    '
    'txt_numero_plantas_proxecto
    '
    Me.txt_numero_plantas_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txt_numero_plantas_proxecto.Location = New System.Drawing.Point(212, 52)
    Me.txt_numero_plantas_proxecto.Name = "txt_numero_plantas_proxecto"
    Me.txt_numero_plantas_proxecto.TabIndex = 8
    Me.txt_numero_plantas_proxecto.Text = ""
    '
    'txt_numero_sotos_proxecto
    '
    Me.txt_numero_sotos_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txt_numero_sotos_proxecto.Location = New System.Drawing.Point(212, 96)
    Me.txt_numero_sotos_proxecto.Name = "txt_numero_sotos_proxecto"
    Me.txt_numero_sotos_proxecto.TabIndex = 7
    Me.txt_numero_sotos_proxecto.Text = ""
    '
    'lbl_numero_sotos_proxecto
    '
    Me.lbl_numero_sotos_proxecto.Location = New System.Drawing.Point(24, 96)
    Me.lbl_numero_sotos_proxecto.Name = "lbl_numero_sotos_proxecto"
    Me.lbl_numero_sotos_proxecto.Size = New System.Drawing.Size(170, 24)
    Me.lbl_numero_sotos_proxecto.TabIndex = 5
    Me.lbl_numero_sotos_proxecto.Text = "Número de sotos"
    Me.lbl_numero_sotos_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'lbl_numero_plantas_proxecto
    '
    Me.lbl_numero_plantas_proxecto.Location = New System.Drawing.Point(24, 48)
    Me.lbl_numero_plantas_proxecto.Name = "lbl_numero_plantas_proxecto"
    Me.lbl_numero_plantas_proxecto.Size = New System.Drawing.Size(170, 24)
    Me.lbl_numero_plantas_proxecto.TabIndex = 3
    Me.lbl_numero_plantas_proxecto.Text = "Número de plantas"
    Me.lbl_numero_plantas_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'btn_aceptar
    '
    Me.btn_aceptar.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.btn_aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btn_aceptar.ForeColor = System.Drawing.Color.White
    Me.btn_aceptar.Location = New System.Drawing.Point(64, 224)
    Me.btn_aceptar.Name = "btn_aceptar"
    Me.btn_aceptar.Size = New System.Drawing.Size(100, 24)
    Me.btn_aceptar.TabIndex = 8
    Me.btn_aceptar.Text = "Aceptar"
    '
    'btn_cancelar
    '
    Me.btn_cancelar.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.btn_cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btn_cancelar.ForeColor = System.Drawing.Color.White
    Me.btn_cancelar.Location = New System.Drawing.Point(184, 224)
    Me.btn_cancelar.Name = "btn_cancelar"
    Me.btn_cancelar.Size = New System.Drawing.Size(104, 24)
    Me.btn_cancelar.TabIndex = 9
    Me.btn_cancelar.Text = "Cancelar"
    '
    'pnl_nome_proxecto
    '
    Me.pnl_nome_proxecto.BackColor = System.Drawing.Color.White
    Me.pnl_nome_proxecto.Controls.Add(Me.txt_nome_proxecto)
    Me.pnl_nome_proxecto.Controls.Add(Me.lbl_nome_proxecto)
    Me.pnl_nome_proxecto.Location = New System.Drawing.Point(8, 8)
    Me.pnl_nome_proxecto.Name = "pnl_nome_proxecto"
    Me.pnl_nome_proxecto.Size = New System.Drawing.Size(360, 216)
    Me.pnl_nome_proxecto.TabIndex = 10
    Me.pnl_nome_proxecto.Visible = False
    '
    'txt_nome_proxecto
    '
    Me.txt_nome_proxecto.Location = New System.Drawing.Point(24, 72)
    Me.txt_nome_proxecto.Name = "txt_nome_proxecto"
    Me.txt_nome_proxecto.Size = New System.Drawing.Size(304, 20)
    Me.txt_nome_proxecto.TabIndex = 4
    Me.txt_nome_proxecto.Text = ""
    Me.txt_nome_proxecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'lbl_nome_proxecto
    '
    Me.lbl_nome_proxecto.Location = New System.Drawing.Point(32, 48)
    Me.lbl_nome_proxecto.Name = "lbl_nome_proxecto"
    Me.lbl_nome_proxecto.Size = New System.Drawing.Size(296, 16)
    Me.lbl_nome_proxecto.TabIndex = 3
    Me.lbl_nome_proxecto.Text = "Nome do proxecto"
    Me.lbl_nome_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.White
    Me.Panel1.Controls.Add(Me.btn_cancelar)
    Me.Panel1.Controls.Add(Me.btn_aceptar)
    Me.Panel1.Location = New System.Drawing.Point(8, 8)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(360, 256)
    Me.Panel1.TabIndex = 11
    '
    'Pnl_tipo_obra
    '
    Me.Pnl_tipo_obra.BackColor = System.Drawing.Color.White
    Me.Pnl_tipo_obra.Controls.Add(Me.Txt_tipo_obra)
    Me.Pnl_tipo_obra.Controls.Add(Me.Label1)
    Me.Pnl_tipo_obra.Location = New System.Drawing.Point(8, 8)
    Me.Pnl_tipo_obra.Name = "Pnl_tipo_obra"
    Me.Pnl_tipo_obra.Size = New System.Drawing.Size(360, 216)
    Me.Pnl_tipo_obra.TabIndex = 10
    Me.Pnl_tipo_obra.Visible = False
    '
    'Txt_tipo_obra
    '
    Me.Txt_tipo_obra.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Txt_tipo_obra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Txt_tipo_obra.Location = New System.Drawing.Point(24, 72)
    Me.Txt_tipo_obra.Name = "Txt_tipo_obra"
    Me.Txt_tipo_obra.ReadOnly = True
    Me.Txt_tipo_obra.Size = New System.Drawing.Size(304, 20)
    Me.Txt_tipo_obra.TabIndex = 4
    Me.Txt_tipo_obra.Text = ""
    Me.Txt_tipo_obra.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label1
    '
    Me.Label1.Location = New System.Drawing.Point(32, 48)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(296, 16)
    Me.Label1.TabIndex = 3
    Me.Label1.Text = "Tipo de obra"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'form_modificar_proxecto
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.ClientSize = New System.Drawing.Size(376, 272)
    Me.Controls.Add(Me.pnl_localizacion_proxecto)
    Me.Controls.Add(Me.pnl_numero_plantas_sotos_proxecto)
    Me.Controls.Add(Me.pnl_nome_proxecto)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.pnl_descripcion_proxecto)
    Me.Controls.Add(Me.Pnl_tipo_obra)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximumSize = New System.Drawing.Size(376, 272)
    Me.Name = "form_modificar_proxecto"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Controls.SetChildIndex(Me.Pnl_tipo_obra, 0)
    Me.Controls.SetChildIndex(Me.pnl_descripcion_proxecto, 0)
    Me.Controls.SetChildIndex(Me.Panel1, 0)
    Me.Controls.SetChildIndex(Me.pnl_nome_proxecto, 0)
    Me.Controls.SetChildIndex(Me.pnl_numero_plantas_sotos_proxecto, 0)
    Me.Controls.SetChildIndex(Me.pnl_localizacion_proxecto, 0)
    Me.pnl_descripcion_proxecto.ResumeLayout(False)
    Me.pnl_localizacion_proxecto.ResumeLayout(False)
    Me.pnl_numero_plantas_sotos_proxecto.ResumeLayout(False)
    Me.pnl_nome_proxecto.ResumeLayout(False)
    Me.Panel1.ResumeLayout(False)
    Me.Pnl_tipo_obra.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub

End Class
