Partial Class frm_acerca
    Inherits formulario_resx.form_resx

#Region " Código generado por Windows Forms Designer "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel_desarrollo As System.Windows.Forms.Panel
    Friend WithEvents Panel_junta As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel_cat As System.Windows.Forms.Panel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_acerca))
        Me.Panel_desarrollo = New System.Windows.Forms.Panel
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Panel_junta = New System.Windows.Forms.Panel
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel_cat = New System.Windows.Forms.Panel
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel_desarrollo.SuspendLayout()
        Me.Panel_junta.SuspendLayout()
        Me.Panel_cat.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_desarrollo
        '
        Me.Panel_desarrollo.Controls.Add(Me.RichTextBox1)
        Me.Panel_desarrollo.Location = New System.Drawing.Point(0, 0)
        Me.Panel_desarrollo.Name = "Panel_desarrollo"
        Me.Panel_desarrollo.Size = New System.Drawing.Size(624, 376)
        Me.Panel_desarrollo.TabIndex = 0
        Me.Panel_desarrollo.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(16, 16)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(600, 352)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = ""
        '
        'Panel_junta
        '
        Me.Panel_junta.Controls.Add(Me.RichTextBox2)
        Me.Panel_junta.Controls.Add(Me.Label2)
        Me.Panel_junta.Location = New System.Drawing.Point(0, 0)
        Me.Panel_junta.Name = "Panel_junta"
        Me.Panel_junta.Size = New System.Drawing.Size(624, 376)
        Me.Panel_junta.TabIndex = 1
        Me.Panel_junta.Visible = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Location = New System.Drawing.Point(16, 64)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(600, 304)
        Me.RichTextBox2.TabIndex = 1
        Me.RichTextBox2.Text = ""
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(568, 56)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "-Junta de Gobierno del Colegio Profesional de Ejemplo:"
        '
        'Panel_cat
        '
        Me.Panel_cat.Controls.Add(Me.RichTextBox3)
        Me.Panel_cat.Controls.Add(Me.Label3)
        Me.Panel_cat.Location = New System.Drawing.Point(0, 0)
        Me.Panel_cat.Name = "Panel_cat"
        Me.Panel_cat.Size = New System.Drawing.Size(624, 376)
        Me.Panel_cat.TabIndex = 2
        Me.Panel_cat.Visible = False
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Location = New System.Drawing.Point(16, 40)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(600, 328)
        Me.RichTextBox3.TabIndex = 1
        Me.RichTextBox3.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(504, 32)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Comisión de Asesoramento Tecnolóxico"
        '
        'frm_acerca
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(626, 376)
        Me.Controls.Add(Me.Panel_desarrollo)
        Me.Controls.Add(Me.Panel_junta)
        Me.Controls.Add(Me.Panel_cat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_acerca"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.SetChildIndex(Me.Panel_cat, 0)
        Me.Controls.SetChildIndex(Me.Panel_junta, 0)
        Me.Controls.SetChildIndex(Me.Panel_desarrollo, 0)
        Me.Panel_desarrollo.ResumeLayout(False)
        Me.Panel_junta.ResumeLayout(False)
        Me.Panel_cat.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
