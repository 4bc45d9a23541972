Partial Public Class form_cerramientoK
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

    Friend WithEvents lbNombre As System.Windows.Forms.Label
    Friend WithEvents tbNombre As System.Windows.Forms.TextBox
    Friend WithEvents lbK As System.Windows.Forms.Label
    Friend WithEvents tbK As controles.Textbox_num
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form_cerramientoK))
        Me.lbNombre = New System.Windows.Forms.Label
        Me.tbNombre = New System.Windows.Forms.TextBox
        Me.lbK = New System.Windows.Forms.Label
        Me.tbK = New controles.Textbox_num
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbNombre
        '
        Me.lbNombre.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNombre.Location = New System.Drawing.Point(24, 48)
        Me.lbNombre.Name = "lbNombre"
        Me.lbNombre.TabIndex = 0
        Me.lbNombre.Text = "Nome:"
        '
        'tbNombre
        '
        Me.tbNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbNombre.Location = New System.Drawing.Point(136, 48)
        Me.tbNombre.Name = "tbNombre"
        Me.tbNombre.Size = New System.Drawing.Size(144, 20)
        Me.tbNombre.TabIndex = 1
        Me.tbNombre.Text = ""
        '
        'lbK
        '
        Me.lbK.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbK.Location = New System.Drawing.Point(24, 88)
        Me.lbK.Name = "lbK"
        Me.lbK.TabIndex = 2
        Me.lbK.Text = "K  (W/m²ºC):"
        '
        'tbK
        '
        Me.tbK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbK.Location = New System.Drawing.Point(136, 84)
        Me.tbK.Name = "tbK"
        Me.tbK.Size = New System.Drawing.Size(144, 20)
        Me.tbK.TabIndex = 3
        Me.tbK.Text = ""
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btnAceptar)
        Me.WinRoundPanel1.Controls.Add(Me.btnCancelar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(88, 144)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(244, 40)
        Me.WinRoundPanel1.TabIndex = 46
        '
        'btnAceptar
        '
        Me.btnAceptar.BackColor = System.Drawing.Color.White
        Me.btnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAceptar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btnAceptar.Location = New System.Drawing.Point(4, 8)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(112, 24)
        Me.btnAceptar.TabIndex = 41
        Me.btnAceptar.Text = "Aceptar"
        '
        'btnCancelar
        '
        Me.btnCancelar.BackColor = System.Drawing.Color.White
        Me.btnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btnCancelar.Location = New System.Drawing.Point(124, 8)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(112, 24)
        Me.btnCancelar.TabIndex = 43
        Me.btnCancelar.Text = "Cancelar"
        '
        'form_cerramientoK
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(348, 198)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.tbK)
        Me.Controls.Add(Me.lbK)
        Me.Controls.Add(Me.tbNombre)
        Me.Controls.Add(Me.lbNombre)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form_cerramientoK"
        Me.Text = "Datos do peche"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
