Partial Class frm_LE_Informacion
    Inherits formulario_resx.form_resx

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
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_LE_Informacion))
		Me.lb_cierra_form = New System.Windows.Forms.Label
		Me.lb_titulo = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Control_informacion_01 = New controles.Control_informacion
		Me.Control_informacion_02 = New controles.Control_informacion
		Me.Groupb1 = New controles.Groupb
		Me.Groupb1.SuspendLayout()
		Me.SuspendLayout()
		'
		'lb_cierra_form
		'
		Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
		Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
		Me.lb_cierra_form.Name = "lb_cierra_form"
		Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
		Me.lb_cierra_form.TabIndex = 355
		'
		'lb_titulo
		'
		Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
		Me.lb_titulo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lb_titulo.ForeColor = System.Drawing.Color.White
		Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
		Me.lb_titulo.Name = "lb_titulo"
		Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
		Me.lb_titulo.TabIndex = 354
		Me.lb_titulo.Text = "Libro del edificio. Informacion"
		Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(28, 76)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(336, 23)
		Me.Label1.TabIndex = 356
		Me.Label1.Text = "-   Quién debe realizar el libro del edificio"
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(28, 132)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(336, 23)
		Me.Label2.TabIndex = 357
		Me.Label2.Text = "-   Obligaciones de los agentes"
		'
		'Control_informacion_01
		'
		Me.Control_informacion_01.BackColor = System.Drawing.Color.White
		Me.Control_informacion_01.CorDeFondo = System.Drawing.Color.White
		Me.Control_informacion_01.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Control_informacion_01.Location = New System.Drawing.Point(364, 72)
		Me.Control_informacion_01.Name = "Control_informacion_01"
		Me.Control_informacion_01.Size = New System.Drawing.Size(28, 28)
		Me.Control_informacion_01.TabIndex = 358
		'
		'Control_informacion_02
		'
		Me.Control_informacion_02.BackColor = System.Drawing.Color.White
		Me.Control_informacion_02.CorDeFondo = System.Drawing.Color.White
		Me.Control_informacion_02.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Control_informacion_02.Location = New System.Drawing.Point(364, 128)
		Me.Control_informacion_02.Name = "Control_informacion_02"
		Me.Control_informacion_02.Size = New System.Drawing.Size(28, 28)
		Me.Control_informacion_02.TabIndex = 359
		'
		'Groupb1
		'
		Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
		Me.Groupb1.Controls.Add(Me.Control_informacion_01)
		Me.Groupb1.Controls.Add(Me.Control_informacion_02)
		Me.Groupb1.Controls.Add(Me.Label2)
		Me.Groupb1.Controls.Add(Me.Label1)
		Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb1.Location = New System.Drawing.Point(24, 128)
		Me.Groupb1.Name = "Groupb1"
		Me.Groupb1.Size = New System.Drawing.Size(784, 272)
		Me.Groupb1.TabIndex = 381
		Me.Groupb1.TabStop = False
		Me.Groupb1.Text = "Información"
		'
		'frm_LE_Informacion
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(833, 632)
		Me.Controls.Add(Me.Groupb1)
		Me.Controls.Add(Me.lb_cierra_form)
		Me.Controls.Add(Me.lb_titulo)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Id_Form = 101
		Me.Location = New System.Drawing.Point(100, 186)
		Me.Name = "frm_LE_Informacion"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Groupb1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Control_informacion_01 As controles.Control_informacion
    Friend WithEvents Control_informacion_02 As controles.Control_informacion
    Friend WithEvents Groupb1 As controles.Groupb

End Class
