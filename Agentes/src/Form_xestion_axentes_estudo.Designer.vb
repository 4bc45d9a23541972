Partial Class Form_xestion_axentes_estudo
    Inherits formulario_resx.form_resx

    Friend WithEvents Control_agentes1 As Control_agentes
    Friend WithEvents Label1 As System.Windows.Forms.Label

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
    'Puede modificarse en el Diseñador de Windows Forms.  
    'No lo modifique en el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_xestion_axentes_estudo))
        Me.Control_agentes1 = New Control_agentes()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Control_agentes1
        '
        Me.Control_agentes1.BackColor = System.Drawing.Color.White
        Me.Control_agentes1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_agentes1.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_agentes1.Location = New System.Drawing.Point(12, 54)
        Me.Control_agentes1.Modificado = False
        Me.Control_agentes1.Name = "Control_agentes1"
        Me.Control_agentes1.Size = New System.Drawing.Size(792, 434)
        Me.Control_agentes1.TabIndex = 356
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(162, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(514, 34)
        Me.Label1.TabIndex = 357
        Me.Label1.Text = "Agentes del estudio"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form_xestion_axentes_estudo
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(814, 504)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Control_agentes1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 11
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(833, 632)
        Me.Name = "Form_xestion_axentes_estudo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestión de los agentes del estudio"
        Me.ResumeLayout(False)

    End Sub
End Class
