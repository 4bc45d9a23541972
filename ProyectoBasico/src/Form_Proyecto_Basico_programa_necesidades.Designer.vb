Partial Class Form_Proyecto_Basico_programa_necesidades
    Inherits formulario_resx.form_resx

    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Panel_cons As System.Windows.Forms.Panel
    Friend WithEvents lb_tit_construida As System.Windows.Forms.Label
    Friend WithEvents lb_tit_comp As System.Windows.Forms.Label
    Friend WithEvents lb_tit_util As System.Windows.Forms.Label
    Friend WithEvents lb_tit_planta As System.Windows.Forms.Label
    Friend WithEvents total_util As System.Windows.Forms.Label
    Friend WithEvents lb_tot_construida As System.Windows.Forms.Label
    Friend WithEvents lb_tot_computable As System.Windows.Forms.Label
    Friend WithEvents total_construida As System.Windows.Forms.Label
    Friend WithEvents total_computable As System.Windows.Forms.Label
    Friend WithEvents lb_tot_util As System.Windows.Forms.Label
    Friend WithEvents Panel_estructura As System.Windows.Forms.Panel
    Friend WithEvents Panel_cons_total As System.Windows.Forms.Panel
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proyecto_Basico_programa_necesidades))
        Me.Label1 = New System.Windows.Forms.Label
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Button2 = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Panel_cons = New System.Windows.Forms.Panel
        Me.lb_tit_construida = New System.Windows.Forms.Label
        Me.lb_tit_comp = New System.Windows.Forms.Label
        Me.lb_tit_util = New System.Windows.Forms.Label
        Me.lb_tit_planta = New System.Windows.Forms.Label
        Me.total_util = New System.Windows.Forms.Label
        Me.lb_tot_construida = New System.Windows.Forms.Label
        Me.lb_tot_computable = New System.Windows.Forms.Label
        Me.total_construida = New System.Windows.Forms.Label
        Me.total_computable = New System.Windows.Forms.Label
        Me.lb_tot_util = New System.Windows.Forms.Label
        Me.Panel_estructura = New System.Windows.Forms.Panel
        Me.Panel_cons_total = New System.Windows.Forms.Panel
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel_cons.SuspendLayout()
        Me.Panel_cons_total.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(825, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Programa de necesidades (cuadro de superficies) - m²"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 42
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
        Me.LinkLabel_anterior.TabIndex = 41
        Me.LinkLabel_anterior.TabStop = True
        Me.LinkLabel_anterior.Text = "Anterior"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Button2)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.Controls.Add(Me.Button3)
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
        Me.WinRoundPanel1.TabIndex = 49
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(6, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 24)
        Me.Button2.TabIndex = 45
        Me.Button2.Text = "Finalizar"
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
        Me.btn_grabar_datos.Text = "Grabar datos"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(130, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 24)
        Me.Button3.TabIndex = 44
        Me.Button3.Text = "Visualizar"
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(121, Byte), CType(147, Byte), CType(169, Byte))
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 5
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 305
        '
        'Panel_cons
        '
        Me.Panel_cons.AutoScroll = True
        Me.Panel_cons.Controls.Add(Me.lb_tit_construida)
        Me.Panel_cons.Controls.Add(Me.lb_tit_comp)
        Me.Panel_cons.Controls.Add(Me.lb_tit_util)
        Me.Panel_cons.Controls.Add(Me.lb_tit_planta)
        Me.Panel_cons.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cons.Location = New System.Drawing.Point(0, 0)
        Me.Panel_cons.Name = "Panel_cons"
        Me.Panel_cons.Size = New System.Drawing.Size(556, 412)
        Me.Panel_cons.TabIndex = 306
        '
        'lb_tit_construida
        '
        Me.lb_tit_construida.BackColor = System.Drawing.Color.LightGray
        Me.lb_tit_construida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_tit_construida.Location = New System.Drawing.Point(388, 4)
        Me.lb_tit_construida.Name = "lb_tit_construida"
        Me.lb_tit_construida.Size = New System.Drawing.Size(148, 40)
        Me.lb_tit_construida.TabIndex = 3
        Me.lb_tit_construida.Text = "Superficie construída"
        Me.lb_tit_construida.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_tit_comp
        '
        Me.lb_tit_comp.BackColor = System.Drawing.Color.LightGray
        Me.lb_tit_comp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_tit_comp.Location = New System.Drawing.Point(240, 4)
        Me.lb_tit_comp.Name = "lb_tit_comp"
        Me.lb_tit_comp.Size = New System.Drawing.Size(148, 40)
        Me.lb_tit_comp.TabIndex = 2
        Me.lb_tit_comp.Text = "Superficie computable construída"
        Me.lb_tit_comp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_tit_util
        '
        Me.lb_tit_util.BackColor = System.Drawing.Color.LightGray
        Me.lb_tit_util.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_tit_util.Location = New System.Drawing.Point(92, 4)
        Me.lb_tit_util.Name = "lb_tit_util"
        Me.lb_tit_util.Size = New System.Drawing.Size(148, 40)
        Me.lb_tit_util.TabIndex = 1
        Me.lb_tit_util.Text = "Superficie útil"
        Me.lb_tit_util.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_tit_planta
        '
        Me.lb_tit_planta.BackColor = System.Drawing.Color.LightGray
        Me.lb_tit_planta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_tit_planta.Location = New System.Drawing.Point(8, 4)
        Me.lb_tit_planta.Name = "lb_tit_planta"
        Me.lb_tit_planta.Size = New System.Drawing.Size(84, 40)
        Me.lb_tit_planta.TabIndex = 0
        Me.lb_tit_planta.Text = "Planta"
        Me.lb_tit_planta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'total_util
        '
        Me.total_util.BackColor = System.Drawing.Color.White
        Me.total_util.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.total_util.Location = New System.Drawing.Point(48, 452)
        Me.total_util.Name = "total_util"
        Me.total_util.Size = New System.Drawing.Size(148, 28)
        Me.total_util.TabIndex = 320
        Me.total_util.Text = "0"
        Me.total_util.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_tot_construida
        '
        Me.lb_tot_construida.BackColor = System.Drawing.Color.LightGray
        Me.lb_tot_construida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_tot_construida.Location = New System.Drawing.Point(352, 412)
        Me.lb_tot_construida.Name = "lb_tot_construida"
        Me.lb_tot_construida.Size = New System.Drawing.Size(148, 32)
        Me.lb_tot_construida.TabIndex = 319
        Me.lb_tot_construida.Text = "Total construída"
        Me.lb_tot_construida.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_tot_computable
        '
        Me.lb_tot_computable.BackColor = System.Drawing.Color.LightGray
        Me.lb_tot_computable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_tot_computable.Location = New System.Drawing.Point(200, 412)
        Me.lb_tot_computable.Name = "lb_tot_computable"
        Me.lb_tot_computable.Size = New System.Drawing.Size(148, 32)
        Me.lb_tot_computable.TabIndex = 318
        Me.lb_tot_computable.Text = "Total computable const."
        Me.lb_tot_computable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'total_construida
        '
        Me.total_construida.BackColor = System.Drawing.Color.White
        Me.total_construida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.total_construida.Location = New System.Drawing.Point(352, 452)
        Me.total_construida.Name = "total_construida"
        Me.total_construida.Size = New System.Drawing.Size(148, 28)
        Me.total_construida.TabIndex = 322
        Me.total_construida.Text = "0"
        Me.total_construida.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'total_computable
        '
        Me.total_computable.BackColor = System.Drawing.Color.White
        Me.total_computable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.total_computable.Location = New System.Drawing.Point(200, 452)
        Me.total_computable.Name = "total_computable"
        Me.total_computable.Size = New System.Drawing.Size(148, 28)
        Me.total_computable.TabIndex = 321
        Me.total_computable.Text = "0"
        Me.total_computable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_tot_util
        '
        Me.lb_tot_util.BackColor = System.Drawing.Color.LightGray
        Me.lb_tot_util.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_tot_util.Location = New System.Drawing.Point(48, 412)
        Me.lb_tot_util.Name = "lb_tot_util"
        Me.lb_tot_util.Size = New System.Drawing.Size(148, 32)
        Me.lb_tot_util.TabIndex = 317
        Me.lb_tot_util.Text = "Total útil"
        Me.lb_tot_util.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_estructura
        '
        Me.Panel_estructura.Location = New System.Drawing.Point(544, 40)
        Me.Panel_estructura.Name = "Panel_estructura"
        Me.Panel_estructura.Size = New System.Drawing.Size(285, 476)
        Me.Panel_estructura.TabIndex = 308
        '
        'Panel_cons_total
        '
        Me.Panel_cons_total.Controls.Add(Me.total_computable)
        Me.Panel_cons_total.Controls.Add(Me.lb_tot_util)
        Me.Panel_cons_total.Controls.Add(Me.total_util)
        Me.Panel_cons_total.Controls.Add(Me.lb_tot_construida)
        Me.Panel_cons_total.Controls.Add(Me.lb_tot_computable)
        Me.Panel_cons_total.Controls.Add(Me.total_construida)
        Me.Panel_cons_total.Controls.Add(Me.Panel_cons)
        Me.Panel_cons_total.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cons_total.Location = New System.Drawing.Point(0, 44)
        Me.Panel_cons_total.Name = "Panel_cons_total"
        Me.Panel_cons_total.Size = New System.Drawing.Size(556, 484)
        Me.Panel_cons_total.TabIndex = 324
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'Form_Proyecto_Basico_programa_necesidades
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Panel_cons_total)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel_estructura)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 14
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proyecto_Basico_programa_necesidades"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_Estudio_Previo_def_trabajo"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel_cons.ResumeLayout(False)
        Me.Panel_cons_total.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
