<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_axentes_xestion_proxecto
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
  Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
  Public WithEvents lbl_titulo As System.Windows.Forms.Label

  'Requerido por el Diseñador de Windows Forms
  Private components As System.ComponentModel.IContainer
  Friend WithEvents Control_agentes1 As Agentes.Control_agentes

  'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
  'Se puede modificar usando el Diseñador de Windows Forms.  
  'No lo modifique con el editor de código.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_axentes_xestion_proxecto))
    Me.lb_cierra_form = New System.Windows.Forms.Label
    Me.lbl_titulo = New System.Windows.Forms.Label
    Me.Control_agentes1 = New Agentes.Control_agentes
    Me.SuspendLayout()
    '
    'lb_cierra_form
    '
    Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
    Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
    Me.lb_cierra_form.Name = "lb_cierra_form"
    Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
    Me.lb_cierra_form.TabIndex = 354
    '
    'lbl_titulo
    '
    Me.lbl_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.lbl_titulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_titulo.ForeColor = System.Drawing.Color.White
    Me.lbl_titulo.Location = New System.Drawing.Point(4, 8)
    Me.lbl_titulo.Name = "lbl_titulo"
    Me.lbl_titulo.Size = New System.Drawing.Size(825, 24)
    Me.lbl_titulo.TabIndex = 353
    Me.lbl_titulo.Text = "Gestión agentes del proyecto"
    Me.lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Control_agentes1
    '
    Me.Control_agentes1.BackColor = System.Drawing.Color.White
    Me.Control_agentes1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Control_agentes1.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
    Me.Control_agentes1.Location = New System.Drawing.Point(22, 62)
    Me.Control_agentes1.Modificado = False
    Me.Control_agentes1.Name = "Control_agentes1"
    Me.Control_agentes1.Size = New System.Drawing.Size(792, 454)
    Me.Control_agentes1.TabIndex = 356
    '
    'Form_axentes_xestion_proxecto
    '
    Me.AutoScale = False
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(833, 632)
    Me.Controls.Add(Me.Control_agentes1)
    Me.Controls.Add(Me.lb_cierra_form)
    Me.Controls.Add(Me.lbl_titulo)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Id_Form = 11
    Me.MaximumSize = New System.Drawing.Size(833, 632)
    Me.Name = "Form_axentes_xestion_proxecto"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    Me.Text = "Gestión agentes"
    Me.ResumeLayout(False)

  End Sub

End Class
