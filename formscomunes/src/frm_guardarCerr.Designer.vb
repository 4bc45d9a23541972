Partial Class frm_guardarCerr

#Region " Código generado por el Diseñador de Windows Forms "

	'Reemplazar a Dispose para limpiar la lista de componentes.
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

	Friend WithEvents WinLabel1 As System.Windows.Forms.Label
	Friend WithEvents WinLabel2 As System.Windows.Forms.Label
	Friend WithEvents WinTextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents WinButton1 As System.Windows.Forms.Button
	Friend WithEvents WinButton2 As System.Windows.Forms.Button
	Friend WithEvents WinLabel3 As System.Windows.Forms.Label
	Friend WithEvents WinLabel4 As System.Windows.Forms.Label

	'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
	'Puede modificarse usando el Diseñador de Windows Forms. 
	'No lo modifique con el editor de código.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_guardarCerr))
		Me.WinLabel1 = New System.Windows.Forms.Label
		Me.WinLabel2 = New System.Windows.Forms.Label
		Me.WinTextBox1 = New System.Windows.Forms.TextBox
		Me.WinButton1 = New System.Windows.Forms.Button
		Me.WinButton2 = New System.Windows.Forms.Button
		Me.WinLabel3 = New System.Windows.Forms.Label
		Me.WinLabel4 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'WinLabel1
		'
		Me.WinLabel1.BackColor = System.Drawing.Color.White
		Me.WinLabel1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.WinLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.WinLabel1.Location = New System.Drawing.Point(0, 16)
		Me.WinLabel1.Name = "WinLabel1"
		Me.WinLabel1.Size = New System.Drawing.Size(414, 32)
		Me.WinLabel1.TabIndex = 0
		Me.WinLabel1.Text = "Guardar Cerramiento"
		'
		'WinLabel2
		'
		Me.WinLabel2.BackColor = System.Drawing.Color.White
		Me.WinLabel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.WinLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.WinLabel2.Location = New System.Drawing.Point(40, 80)
		Me.WinLabel2.Name = "WinLabel2"
		Me.WinLabel2.Size = New System.Drawing.Size(80, 24)
		Me.WinLabel2.TabIndex = 1
		Me.WinLabel2.Text = "Nombre:"
		'
		'WinTextBox1
		'
		Me.WinTextBox1.BackColor = System.Drawing.Color.White
		Me.WinTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.WinTextBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.WinTextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
		Me.WinTextBox1.Location = New System.Drawing.Point(128, 80)
		Me.WinTextBox1.Name = "WinTextBox1"
		Me.WinTextBox1.Size = New System.Drawing.Size(232, 23)
		Me.WinTextBox1.TabIndex = 2
		Me.WinTextBox1.Text = ""
		'
		'WinButton1
		'
		Me.WinButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.WinButton1.Font = New System.Drawing.Font("Tahoma", 8.0!)
		Me.WinButton1.Location = New System.Drawing.Point(96, 320)
		Me.WinButton1.Name = "WinButton1"
		Me.WinButton1.Size = New System.Drawing.Size(100, 24)
		Me.WinButton1.TabIndex = 15
		Me.WinButton1.Text = "&Aceptar"
		'
		'WinButton2
		'
		Me.WinButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.WinButton2.Font = New System.Drawing.Font("Tahoma", 8.0!)
		Me.WinButton2.Location = New System.Drawing.Point(224, 320)
		Me.WinButton2.Name = "WinButton2"
		Me.WinButton2.Size = New System.Drawing.Size(100, 24)
		Me.WinButton2.TabIndex = 16
		Me.WinButton2.Text = "&Cancelar"
		'
		'WinLabel3
		'
		Me.WinLabel3.BackColor = System.Drawing.Color.White
		Me.WinLabel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.WinLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.WinLabel3.Location = New System.Drawing.Point(56, 120)
		Me.WinLabel3.Name = "WinLabel3"
		Me.WinLabel3.Size = New System.Drawing.Size(304, 32)
		Me.WinLabel3.TabIndex = 17
		Me.WinLabel3.Text = "Materiales que hay que guardar"
		'
		'WinLabel4
		'
		Me.WinLabel4.BackColor = System.Drawing.Color.White
		Me.WinLabel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.WinLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.WinLabel4.Location = New System.Drawing.Point(56, 144)
		Me.WinLabel4.Name = "WinLabel4"
		Me.WinLabel4.Size = New System.Drawing.Size(304, 160)
		Me.WinLabel4.TabIndex = 18
		'
		'frm_guardarCerr
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(408, 359)
		Me.Controls.Add(Me.WinLabel4)
		Me.Controls.Add(Me.WinLabel3)
		Me.Controls.Add(Me.WinButton2)
		Me.Controls.Add(Me.WinButton1)
		Me.Controls.Add(Me.WinTextBox1)
		Me.Controls.Add(Me.WinLabel2)
		Me.Controls.Add(Me.WinLabel1)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximumSize = New System.Drawing.Size(416, 393)
		Me.Name = "frm_guardarCerr"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Guardar cerramiento"
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
