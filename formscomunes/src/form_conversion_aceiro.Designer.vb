Partial Public Class form_conversion_aceiro
    Inherits formulario_resx.form_resx
    Friend WithEvents lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents rtbx_conversion_aceiros As System.Windows.Forms.RichTextBox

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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form_conversion_aceiro))
        Me.rtbx_conversion_aceiros = New System.Windows.Forms.RichTextBox
        Me.lbl_titulo = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'rtbx_conversion_aceiros
        '
        Me.rtbx_conversion_aceiros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtbx_conversion_aceiros.Location = New System.Drawing.Point(16, 56)
        Me.rtbx_conversion_aceiros.Name = "rtbx_conversion_aceiros"
        Me.rtbx_conversion_aceiros.ReadOnly = True
        Me.rtbx_conversion_aceiros.Size = New System.Drawing.Size(560, 336)
        Me.rtbx_conversion_aceiros.TabIndex = 0
        Me.rtbx_conversion_aceiros.Text = ""
        '
        'lbl_titulo
        '
        Me.lbl_titulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_titulo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lbl_titulo.Location = New System.Drawing.Point(0, 0)
        Me.lbl_titulo.Name = "lbl_titulo"
        Me.lbl_titulo.Size = New System.Drawing.Size(560, 40)
        Me.lbl_titulo.TabIndex = 1
        Me.lbl_titulo.Text = "PERFILES Y CHAPAS DE ACERO LAMINADO NBE-EA-95 EQUIVALENCIAS CON UNE-EN 10025"
        Me.lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'form_conversion_aceiro
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(592, 430)
        Me.Controls.Add(Me.lbl_titulo)
        Me.Controls.Add(Me.rtbx_conversion_aceiros)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(600, 464)
        Me.Name = "form_conversion_aceiro"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Equivalencia NBE-EA-95 CON UNE-EN 10025"
        Me.Controls.SetChildIndex(Me.rtbx_conversion_aceiros, 0)
        Me.Controls.SetChildIndex(Me.lbl_titulo, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
