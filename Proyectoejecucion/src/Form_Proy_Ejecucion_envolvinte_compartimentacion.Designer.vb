Partial Class Form_Proy_Ejecucion_envolvinte_compartimentacion
    Inherits formulario_resx.form_resx

    'Form esta substituíndo o método Dispose para limpar a lista de compoñentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requirido pola área de deseño de Windows Forms
    Private components As System.ComponentModel.IContainer

    'OBSERVACIÓN: o seguinte procedemento é necesario polo deseñador de Windows Forms
    'Pódese modificar usando o deseñador de Windows Forms. 
    'Non o modifique co editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proy_Ejecucion_envolvinte_compartimentacion))
        Me.lbl_titulo = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Btn_rematar = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.Btn_visualizar = New System.Windows.Forms.Button
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Pnl_01 = New System.Windows.Forms.Panel
        Me.Control_informacion_envolvinte = New controles.Control_informacion
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextControl_011 = New controles.TextControl_01
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.Pnl_02 = New System.Windows.Forms.Panel
        Me.TextControl_012 = New controles.TextControl_01
        Me.Control_informacion_compartimentacion = New controles.Control_informacion
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextControl_09_invisible = New controles.TextControl_01
        Me.WinRoundPanel1.SuspendLayout()
        Me.Pnl_01.SuspendLayout()
        Me.Pnl_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_titulo
        '
        Me.lbl_titulo.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lbl_titulo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.lbl_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lbl_titulo.Name = "lbl_titulo"
        Me.lbl_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lbl_titulo.TabIndex = 2
        Me.lbl_titulo.Text = "Sistema envolvente y de compartimentación"
        Me.lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_visualizar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(162, Byte), CType(183, Byte), CType(201, Byte))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 50
        '
        'Btn_rematar
        '
        Me.Btn_rematar.BackColor = System.Drawing.Color.White
        Me.Btn_rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_rematar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_rematar.Name = "Btn_rematar"
        Me.Btn_rematar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_rematar.TabIndex = 45
        Me.Btn_rematar.Text = "Finalizar"
        '
        'btn_grabar_datos
        '
        Me.btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar_datos.Name = "btn_grabar_datos"
        Me.btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar_datos.TabIndex = 42
        Me.btn_grabar_datos.Text = "grabar datos"
        '
        'Btn_visualizar
        '
        Me.Btn_visualizar.BackColor = System.Drawing.Color.White
        Me.Btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.Btn_visualizar.Name = "Btn_visualizar"
        Me.Btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_visualizar.TabIndex = 44
        Me.Btn_visualizar.Text = "Visualizar"
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(121, Byte), CType(147, Byte), CType(169, Byte))
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 2
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 307
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 309
        Me.LinkLabel_siguiente.TabStop = True
        Me.LinkLabel_siguiente.Text = "Siguiente"
        Me.LinkLabel_siguiente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel_anterior
        '
        Me.LinkLabel_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.LinkLabel_anterior.Location = New System.Drawing.Point(14, 596)
        Me.LinkLabel_anterior.Name = "LinkLabel_anterior"
        Me.LinkLabel_anterior.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_anterior.TabIndex = 308
        Me.LinkLabel_anterior.TabStop = True
        Me.LinkLabel_anterior.Text = "Anterior"
        Me.LinkLabel_anterior.Visible = False
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'Pnl_01
        '
        Me.Pnl_01.Controls.Add(Me.Control_informacion_envolvinte)
        Me.Pnl_01.Controls.Add(Me.Label2)
        Me.Pnl_01.Controls.Add(Me.TextControl_011)
        Me.Pnl_01.Controls.Add(Me.TextControl_08_invisible)
        Me.Pnl_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_01.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_01.Name = "Pnl_01"
        Me.Pnl_01.Size = New System.Drawing.Size(818, 520)
        Me.Pnl_01.TabIndex = 12
        '
        'Control_informacion_envolvinte
        '
        Me.Control_informacion_envolvinte.BackColor = System.Drawing.Color.White
        Me.Control_informacion_envolvinte.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_envolvinte.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_envolvinte.Location = New System.Drawing.Point(400, 56)
        Me.Control_informacion_envolvinte.Name = "Control_informacion_envolvinte"
        Me.Control_informacion_envolvinte.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_envolvinte.TabIndex = 317
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(45, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(725, 40)
        Me.Label2.TabIndex = 128
        Me.Label2.Text = "Sistema envolvente"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(45, 88)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 384)
        Me.TextControl_011.TabIndex = 13
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(128, 208)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(416, 224)
        Me.TextControl_08_invisible.TabIndex = 319
        '
        'Pnl_02
        '
        Me.Pnl_02.Controls.Add(Me.TextControl_012)
        Me.Pnl_02.Controls.Add(Me.Control_informacion_compartimentacion)
        Me.Pnl_02.Controls.Add(Me.Label6)
        Me.Pnl_02.Controls.Add(Me.TextControl_09_invisible)
        Me.Pnl_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_02.Location = New System.Drawing.Point(8, 36)
        Me.Pnl_02.Name = "Pnl_02"
        Me.Pnl_02.Size = New System.Drawing.Size(818, 520)
        Me.Pnl_02.TabIndex = 10
        '
        'TextControl_012
        '
        Me.TextControl_012.Location = New System.Drawing.Point(40, 88)
        Me.TextControl_012.Name = "TextControl_012"
        Me.TextControl_012.Size = New System.Drawing.Size(725, 384)
        Me.TextControl_012.TabIndex = 11
        '
        'Control_informacion_compartimentacion
        '
        Me.Control_informacion_compartimentacion.BackColor = System.Drawing.Color.White
        Me.Control_informacion_compartimentacion.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_compartimentacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_compartimentacion.Location = New System.Drawing.Point(400, 56)
        Me.Control_informacion_compartimentacion.Name = "Control_informacion_compartimentacion"
        Me.Control_informacion_compartimentacion.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_compartimentacion.TabIndex = 318
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(40, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(725, 40)
        Me.Label6.TabIndex = 128
        Me.Label6.Text = "Sistema de compartimentación"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextControl_09_invisible
        '
        Me.TextControl_09_invisible.Location = New System.Drawing.Point(168, 200)
        Me.TextControl_09_invisible.Name = "TextControl_09_invisible"
        Me.TextControl_09_invisible.Size = New System.Drawing.Size(368, 184)
        Me.TextControl_09_invisible.TabIndex = 320
        '
        'Form_Proy_Ejecucion_envolvinte_compartimentacion
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lbl_titulo)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Pnl_01)
        Me.Controls.Add(Me.Pnl_02)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 71
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proy_Ejecucion_envolvinte_compartimentacion"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_Estudio_Previo_def_trabajo"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Pnl_01.ResumeLayout(False)
        Me.Pnl_02.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents Pnl_01 As System.Windows.Forms.Panel
    Friend WithEvents Pnl_02 As System.Windows.Forms.Panel
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents Btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents Control_informacion_envolvinte As controles.Control_informacion
    Friend WithEvents Control_informacion_compartimentacion As controles.Control_informacion
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents TextControl_012 As controles.TextControl_01
    Friend WithEvents TextControl_09_invisible As controles.TextControl_01

End Class
