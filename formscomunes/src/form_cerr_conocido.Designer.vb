Partial Public Class form_cerr_conocido
    Inherits formulario_resx.form_resx

    Private components As System.ComponentModel.IContainer

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel_CalculoPeche As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_PecheConocido As System.Windows.Forms.LinkLabel

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form_cerr_conocido))
        Me.LinkLabel_CalculoPeche = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_PecheConocido = New System.Windows.Forms.LinkLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'LinkLabel_CalculoPeche
        '
        Me.LinkLabel_CalculoPeche.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_CalculoPeche.LinkColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.LinkLabel_CalculoPeche.Location = New System.Drawing.Point(36, 60)
        Me.LinkLabel_CalculoPeche.Name = "LinkLabel_CalculoPeche"
        Me.LinkLabel_CalculoPeche.Size = New System.Drawing.Size(324, 16)
        Me.LinkLabel_CalculoPeche.TabIndex = 82
        Me.LinkLabel_CalculoPeche.TabStop = True
        Me.LinkLabel_CalculoPeche.Text = "Calcular K dun peche definindo os seus materiais"
        Me.LinkLabel_CalculoPeche.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel_PecheConocido
        '
        Me.LinkLabel_PecheConocido.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_PecheConocido.LinkColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.LinkLabel_PecheConocido.Location = New System.Drawing.Point(36, 24)
        Me.LinkLabel_PecheConocido.Name = "LinkLabel_PecheConocido"
        Me.LinkLabel_PecheConocido.Size = New System.Drawing.Size(324, 16)
        Me.LinkLabel_PecheConocido.TabIndex = 81
        Me.LinkLabel_PecheConocido.TabStop = True
        Me.LinkLabel_PecheConocido.Text = "Engadir peche do cal coñecemos o seu K"
        Me.LinkLabel_PecheConocido.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(20, 28)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 83
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(20, 64)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 84
        Me.PictureBox2.TabStop = False
        '
        'form_cerr_conocido
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(388, 102)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel_CalculoPeche)
        Me.Controls.Add(Me.LinkLabel_PecheConocido)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form_cerr_conocido"
        Me.Text = "Novo Peche"
        Me.Controls.SetChildIndex(Me.LinkLabel_PecheConocido, 0)
        Me.Controls.SetChildIndex(Me.LinkLabel_CalculoPeche, 0)
        Me.Controls.SetChildIndex(Me.PictureBox1, 0)
        Me.Controls.SetChildIndex(Me.PictureBox2, 0)
        Me.ResumeLayout(False)

    End Sub
End Class
