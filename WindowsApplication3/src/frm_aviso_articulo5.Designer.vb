<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_aviso_articulo5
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents lb_limite3 As System.Windows.Forms.Label
    Public WithEvents lb_limite2 As System.Windows.Forms.Label
    Public WithEvents lb_limite1 As System.Windows.Forms.Label
    Public WithEvents lb_limite5 As System.Windows.Forms.Label
    Public WithEvents lb_limite4 As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lb_limite6 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_aviso_articulo5))
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lb_limite6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lb_limite3 = New System.Windows.Forms.Label
        Me.lb_limite2 = New System.Windows.Forms.Label
        Me.lb_limite1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lb_limite5 = New System.Windows.Forms.Label
        Me.lb_limite4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(368, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "No puede haber  un cerramiento  de valor mayor  que los  estipulados en el artículo 5 de la norma"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lb_limite6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.lb_limite3)
        Me.GroupBox1.Controls.Add(Me.lb_limite2)
        Me.GroupBox1.Controls.Add(Me.lb_limite1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(352, 96)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ceramientos exteriores"
        '
        'lb_limite6
        '
        Me.lb_limite6.Location = New System.Drawing.Point(272, 56)
        Me.lb_limite6.Name = "lb_limite6"
        Me.lb_limite6.Size = New System.Drawing.Size(72, 16)
        Me.lb_limite6.TabIndex = 7
        Me.lb_limite6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(24, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(192, 16)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Fachadas pesadas (> 200 kg/m²)"
        '
        'lb_limite3
        '
        Me.lb_limite3.Location = New System.Drawing.Point(272, 72)
        Me.lb_limite3.Name = "lb_limite3"
        Me.lb_limite3.Size = New System.Drawing.Size(72, 16)
        Me.lb_limite3.TabIndex = 5
        Me.lb_limite3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_limite2
        '
        Me.lb_limite2.Location = New System.Drawing.Point(272, 40)
        Me.lb_limite2.Name = "lb_limite2"
        Me.lb_limite2.Size = New System.Drawing.Size(72, 16)
        Me.lb_limite2.TabIndex = 4
        Me.lb_limite2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_limite1
        '
        Me.lb_limite1.Location = New System.Drawing.Point(272, 24)
        Me.lb_limite1.Name = "lb_limite1"
        Me.lb_limite1.Size = New System.Drawing.Size(72, 16)
        Me.lb_limite1.TabIndex = 3
        Me.lb_limite1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Forjados sobre espacio abierto"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Fachadas ligeras (= 200 kg/m²)"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Cubiertas"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lb_limite5)
        Me.GroupBox2.Controls.Add(Me.lb_limite4)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 160)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(352, 64)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cerramientos con locales no calefactados"
        '
        'lb_limite5
        '
        Me.lb_limite5.Location = New System.Drawing.Point(272, 40)
        Me.lb_limite5.Name = "lb_limite5"
        Me.lb_limite5.Size = New System.Drawing.Size(72, 16)
        Me.lb_limite5.TabIndex = 4
        Me.lb_limite5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_limite4
        '
        Me.lb_limite4.Location = New System.Drawing.Point(272, 24)
        Me.lb_limite4.Name = "lb_limite4"
        Me.lb_limite4.Size = New System.Drawing.Size(72, 16)
        Me.lb_limite4.TabIndex = 3
        Me.lb_limite4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(24, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Suelos o techos"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(24, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Paredes"
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.SystemColors.Info
        Me.Label10.Location = New System.Drawing.Point(280, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "kcal/h m² °C"
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(4, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(376, 232)
        Me.Panel1.TabIndex = 4
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(260, 4)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'frm_aviso_articulo5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.ClientSize = New System.Drawing.Size(384, 260)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(200, 300)
        Me.Name = "frm_aviso_articulo5"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_aviso_articulo5"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
