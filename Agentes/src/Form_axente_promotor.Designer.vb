Partial Public Class Form_axente_promotor
    Inherits formulario_resx.form_resx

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
    Friend WithEvents Label_Tipo As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents WinRoundPanel2 As controles.PanelRedondeado
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Control_lista_axentes1 As Control_lista_axentes
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_axente_promotor))
        Me.Label_Tipo = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Control_lista_axentes1 = New Agentes.Control_lista_axentes
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.WinRoundPanel2 = New controles.PanelRedondeado
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.WinRoundPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_Tipo
        '
        Me.Label_Tipo.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Label_Tipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Tipo.ForeColor = System.Drawing.Color.White
        Me.Label_Tipo.Location = New System.Drawing.Point(4, 8)
        Me.Label_Tipo.Name = "Label_Tipo"
        Me.Label_Tipo.Size = New System.Drawing.Size(825, 24)
        Me.Label_Tipo.TabIndex = 1
        Me.Label_Tipo.Text = "Nombre del promotor del encargo"
        Me.Label_Tipo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Control_lista_axentes1)
        Me.Panel1.Controls.Add(Me.lb_cierra_form)
        Me.Panel1.Controls.Add(Me.WinRoundPanel2)
        Me.Panel1.Controls.Add(Me.Label_Tipo)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(833, 632)
        Me.Panel1.TabIndex = 83
        '
        'Control_lista_axentes1
        '
        Me.Control_lista_axentes1.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes1.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes1.Localizacion_Lkl_eliminar = New System.Drawing.Point(670, 294)
        Me.Control_lista_axentes1.Localizacion_Lkl_engadir = New System.Drawing.Point(580, 294)
        Me.Control_lista_axentes1.Location = New System.Drawing.Point(36, 90)
        Me.Control_lista_axentes1.Modificado = False
        Me.Control_lista_axentes1.Name = "Control_lista_axentes1"
        Me.Control_lista_axentes1.Size = New System.Drawing.Size(760, 316)
        Me.Control_lista_axentes1.Size_panel = New System.Drawing.Size(760, 282)
        Me.Control_lista_axentes1.TabIndex = 351
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 350
        '
        'WinRoundPanel2
        '
        Me.WinRoundPanel2.AnchoBorde = 1
        Me.WinRoundPanel2.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel2.Controls.Add(Me.btn_finalizar)
        Me.WinRoundPanel2.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel2.CorBorde = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.WinRoundPanel2.CorFondo = System.Drawing.Color.FromArgb(CType(162, Byte), CType(183, Byte), CType(201, Byte))
        Me.WinRoundPanel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel2.Location = New System.Drawing.Point(564, 480)
        Me.WinRoundPanel2.Name = "WinRoundPanel2"
        Me.WinRoundPanel2.RadioOO = 4
        Me.WinRoundPanel2.RadioOY = 4
        Me.WinRoundPanel2.RadioXO = 4
        Me.WinRoundPanel2.RadioXY = 4
        Me.WinRoundPanel2.Size = New System.Drawing.Size(256, 36)
        Me.WinRoundPanel2.TabIndex = 83
        '
        'btn_finalizar
        '
        Me.btn_finalizar.BackColor = System.Drawing.Color.White
        Me.btn_finalizar.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.btn_grabar_datos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_grabar_datos.Location = New System.Drawing.Point(130, 6)
        Me.btn_grabar_datos.Name = "btn_grabar_datos"
        Me.btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar_datos.TabIndex = 42
        Me.btn_grabar_datos.Text = "Grabar datos"
        '
        'Form_axente_promotor
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 528)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 11
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_axente_promotor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel1.ResumeLayout(False)
        Me.WinRoundPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
