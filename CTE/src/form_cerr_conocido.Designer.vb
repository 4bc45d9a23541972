Imports System.ComponentModel
Imports OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_cerr_conocido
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
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel_CalculoPeche As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_PecheConocido As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmb_cerramientos As controles.control_combo_flat
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents lb_titulo As System.Windows.Forms.LinkLabel

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CTE.form_cerr_conocido))
        Me.LinkLabel_CalculoPeche = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_PecheConocido = New System.Windows.Forms.LinkLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmb_cerramientos = New controles.control_combo_flat
        Me.lb_titulo = New System.Windows.Forms.LinkLabel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkLabel_CalculoPeche
        '
        Me.LinkLabel_CalculoPeche.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel_CalculoPeche.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_CalculoPeche.LinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel_CalculoPeche.Location = New System.Drawing.Point(44, 116)
        Me.LinkLabel_CalculoPeche.Name = "LinkLabel_CalculoPeche"
        Me.LinkLabel_CalculoPeche.Size = New System.Drawing.Size(324, 16)
        Me.LinkLabel_CalculoPeche.TabIndex = 82
        Me.LinkLabel_CalculoPeche.TabStop = True
        Me.LinkLabel_CalculoPeche.Text = "Calcula U del cerramiento definiendo su materiales"
        Me.LinkLabel_CalculoPeche.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel_PecheConocido
        '
        Me.LinkLabel_PecheConocido.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel_PecheConocido.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_PecheConocido.LinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel_PecheConocido.Location = New System.Drawing.Point(44, 74)
        Me.LinkLabel_PecheConocido.Name = "LinkLabel_PecheConocido"
        Me.LinkLabel_PecheConocido.Size = New System.Drawing.Size(324, 16)
        Me.LinkLabel_PecheConocido.TabIndex = 81
        Me.LinkLabel_PecheConocido.TabStop = True
        Me.LinkLabel_PecheConocido.Text = "Añadir cerramiento con U conocido"
        Me.LinkLabel_PecheConocido.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(28, 76)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 83
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(28, 118)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 84
        Me.PictureBox2.TabStop = False
        '
        'cmb_cerramientos
        '
        Me.cmb_cerramientos.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmb_cerramientos.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cmb_cerramientos.ButtonColor = System.Drawing.SystemColors.Control
        Me.cmb_cerramientos.DropDownWidth = 352
        Me.cmb_cerramientos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_cerramientos.Location = New System.Drawing.Point(28, 38)
        Me.cmb_cerramientos.MaxDropDownItems = 10
        Me.cmb_cerramientos.Name = "cmb_cerramientos"
        Me.cmb_cerramientos.Size = New System.Drawing.Size(376, 22)
        Me.cmb_cerramientos.TabIndex = 85
        '
        'lb_titulo
        '
        Me.lb_titulo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_titulo.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lb_titulo.LinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Location = New System.Drawing.Point(28, 14)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(364, 22)
        Me.lb_titulo.TabIndex = 86
        Me.lb_titulo.TabStop = True
        Me.lb_titulo.Text = "Cargar cerramiento almacenado"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(28, 8)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 87
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btnAceptar)
        Me.WinRoundPanel1.Controls.Add(Me.btnCancelar)
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(158, 150)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.Size = New System.Drawing.Size(244, 40)
        Me.WinRoundPanel1.TabIndex = 88
        '
        'btnAceptar
        '
        Me.btnAceptar.BackColor = System.Drawing.Color.White
        Me.btnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAceptar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Location = New System.Drawing.Point(8, 8)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(112, 24)
        Me.btnAceptar.TabIndex = 41
        Me.btnAceptar.Text = "Aceptar"
        '
        'btnCancelar
        '
        Me.btnCancelar.BackColor = System.Drawing.Color.White
        Me.btnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Location = New System.Drawing.Point(124, 8)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(112, 24)
        Me.btnCancelar.TabIndex = 43
        Me.btnCancelar.Text = "Cancelar"
        '
        'form_cerr_conocido
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(422, 205)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.cmb_cerramientos)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel_CalculoPeche)
        Me.Controls.Add(Me.LinkLabel_PecheConocido)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form_cerr_conocido"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.SetChildIndex(Me.LinkLabel_PecheConocido, 0)
        Me.Controls.SetChildIndex(Me.LinkLabel_CalculoPeche, 0)
        Me.Controls.SetChildIndex(Me.PictureBox1, 0)
        Me.Controls.SetChildIndex(Me.PictureBox2, 0)
        Me.Controls.SetChildIndex(Me.cmb_cerramientos, 0)
        Me.Controls.SetChildIndex(Me.lb_titulo, 0)
        Me.Controls.SetChildIndex(Me.PictureBox3, 0)
        Me.Controls.SetChildIndex(Me.WinRoundPanel1, 0)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
