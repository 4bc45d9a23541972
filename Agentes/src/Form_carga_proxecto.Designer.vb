<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_carga_proxecto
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
  Public WithEvents Label187 As System.Windows.Forms.Label
  Friend WithEvents btn_buscar As System.Windows.Forms.Button
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Public WithEvents tbx_ruta_proxecto As System.Windows.Forms.Label
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_carga_proxecto))
    Me.Label187 = New System.Windows.Forms.Label
    Me.btn_buscar = New System.Windows.Forms.Button
    Me.Button1 = New System.Windows.Forms.Button
    Me.Button2 = New System.Windows.Forms.Button
    Me.Label1 = New System.Windows.Forms.Label
    Me.tbx_ruta_proxecto = New System.Windows.Forms.Label
    Me.SuspendLayout()
    '
    'Label187
    '
    Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Label187.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label187.ForeColor = System.Drawing.Color.White
    Me.Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.Label187.Location = New System.Drawing.Point(8, 16)
    Me.Label187.Name = "Label187"
    Me.Label187.Size = New System.Drawing.Size(560, 24)
    Me.Label187.TabIndex = 334
    Me.Label187.Text = "Ruta del proyecto"
    Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'btn_buscar
    '
    Me.btn_buscar.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btn_buscar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btn_buscar.Location = New System.Drawing.Point(16, 128)
    Me.btn_buscar.Name = "btn_buscar"
    Me.btn_buscar.Size = New System.Drawing.Size(72, 24)
    Me.btn_buscar.TabIndex = 336
    Me.btn_buscar.Text = "Buscar ..."
    Me.btn_buscar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Button1
    '
    Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button1.Location = New System.Drawing.Point(354, 188)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(100, 24)
    Me.Button1.TabIndex = 338
    Me.Button1.Text = "Aceptar"
    '
    'Button2
    '
    Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button2.Location = New System.Drawing.Point(458, 188)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(100, 24)
    Me.Button2.TabIndex = 339
    Me.Button2.Text = "Cancelar"
    '
    'Label1
    '
    Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Label1.Location = New System.Drawing.Point(16, 48)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(544, 23)
    Me.Label1.TabIndex = 340
    Me.Label1.Text = "Seleccione la carpeta del proyecto que desea cargar"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tbx_ruta_proxecto
    '
    Me.tbx_ruta_proxecto.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.tbx_ruta_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tbx_ruta_proxecto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.tbx_ruta_proxecto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tbx_ruta_proxecto.Location = New System.Drawing.Point(16, 78)
    Me.tbx_ruta_proxecto.Name = "tbx_ruta_proxecto"
    Me.tbx_ruta_proxecto.Size = New System.Drawing.Size(544, 42)
    Me.tbx_ruta_proxecto.TabIndex = 341
    Me.tbx_ruta_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Form_carga_proxecto
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(576, 222)
    Me.Controls.Add(Me.tbx_ruta_proxecto)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.Button2)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.btn_buscar)
    Me.Controls.Add(Me.Label187)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "Form_carga_proxecto"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.ResumeLayout(False)

  End Sub

End Class
