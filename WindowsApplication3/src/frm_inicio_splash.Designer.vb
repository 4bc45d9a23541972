Partial Class frm_inicio_splash
	Inherits formulario_resx.form_resx
	#Region "Código generado por el Diseñador de Windows Forms "

	'El Diseñador de Windows Forms requiere este método.
    Private components As System.ComponentModel.IContainer

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents lb_accion As System.Windows.Forms.Label

    'Requerido por el Diseñador de Windows Forms
    'No puede modificarse utilizando el Diseñador de Windows Forms. 
    'Se puede modificar usando el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_inicio_splash))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lb_accion = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'lb_accion
        '
        Me.lb_accion.BackColor = System.Drawing.Color.White
        Me.lb_accion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_accion.Location = New System.Drawing.Point(88, 160)
        Me.lb_accion.Name = "lb_accion"
        Me.lb_accion.Size = New System.Drawing.Size(424, 24)
        Me.lb_accion.TabIndex = 20
        Me.lb_accion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_inicio_splash
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(624, 360)
        Me.ControlBox = False
        Me.Controls.Add(Me.lb_accion)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_inicio_splash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
