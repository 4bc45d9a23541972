Partial Class Form_planos

    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Public WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents Control_lista_planos As Control_lista_planos
    Friend WithEvents Control_informacion As controles.Control_informacion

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
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_planos))
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Control_lista_planos = New Control_lista_planos
        Me.Control_informacion = New controles.Control_informacion
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_finalizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(162, Byte), CType(183, Byte), CType(201, Byte))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(564, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(256, 36)
        Me.WinRoundPanel1.TabIndex = 310
        '
        'btn_finalizar
        '
        Me.btn_finalizar.BackColor = System.Drawing.Color.White
        Me.btn_finalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_finalizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_finalizar.Location = New System.Drawing.Point(6, 6)
        Me.btn_finalizar.Name = "btn_finalizar"
        Me.btn_finalizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_finalizar.TabIndex = 43
        Me.btn_finalizar.Text = "Finalizar"
        '
        'btn_grabar_datos
        '
        Me.btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_grabar_datos.Location = New System.Drawing.Point(130, 6)
        Me.btn_grabar_datos.Name = "btn_grabar_datos"
        Me.btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar_datos.TabIndex = 42
        Me.btn_grabar_datos.Text = "grabar datos"
        '
        'Label188
        '
        Me.Label188.Image = CType(resources.GetObject("Label188.Image"), System.Drawing.Image)
        Me.Label188.Location = New System.Drawing.Point(705, 12)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(120, 16)
        Me.Label188.TabIndex = 354
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Label187.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.Location = New System.Drawing.Point(4, 8)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(825, 24)
        Me.Label187.TabIndex = 353
        Me.Label187.Text = "Planos"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_lista_planos
        '
        Me.Control_lista_planos.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_planos.Location = New System.Drawing.Point(21, 104)
        Me.Control_lista_planos.Modificado = False
        Me.Control_lista_planos.Name = "Control_lista_planos"
        Me.Control_lista_planos.Size = New System.Drawing.Size(790, 384)
        Me.Control_lista_planos.TabIndex = 356
        '
        'Control_informacion
        '
        Me.Control_informacion.BackColor = System.Drawing.Color.White
        Me.Control_informacion.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion.Location = New System.Drawing.Point(400, 60)
        Me.Control_informacion.Name = "Control_informacion"
        Me.Control_informacion.Size = New System.Drawing.Size(28, 28)
        Me.Control_informacion.TabIndex = 357
        '
        'Form_planos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Control_informacion)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Control_lista_planos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 20
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_planos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_planos"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
