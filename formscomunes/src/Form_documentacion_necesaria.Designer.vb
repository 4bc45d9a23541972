Partial Public Class Form_documentacion_necesaria
    Inherits formulario_resx.form_resx
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Rtb_documentacion_necesaria As System.Windows.Forms.RichTextBox
    Public WithEvents lb_titulo As System.Windows.Forms.Label

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_documentacion_necesaria))
        Me.Rtb_documentacion_necesaria = New System.Windows.Forms.RichTextBox
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Rtb_documentacion_necesaria
        '
        Me.Rtb_documentacion_necesaria.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Rtb_documentacion_necesaria.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rtb_documentacion_necesaria.Location = New System.Drawing.Point(56, 72)
        Me.Rtb_documentacion_necesaria.Name = "Rtb_documentacion_necesaria"
        Me.Rtb_documentacion_necesaria.ReadOnly = True
        Me.Rtb_documentacion_necesaria.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.Rtb_documentacion_necesaria.Size = New System.Drawing.Size(721, 512)
        Me.Rtb_documentacion_necesaria.TabIndex = 12
        Me.Rtb_documentacion_necesaria.Text = ""
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(816, 24)
        Me.lb_titulo.TabIndex = 349
        Me.lb_titulo.Text = "Documentación necesaria"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(696, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 353
        '
        'Form_documentacion_necesaria
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.Rtb_documentacion_necesaria)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 1002
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_documentacion_necesaria"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)

    End Sub

End Class
