<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_doc_loe9
    Inherits formulario_resx.form_resx

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar As System.Windows.Forms.Button
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Public WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Control_lista_axentes_director_de_obra As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_director_ejec_obra As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_proyectista As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_constructor As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_cliente As Agentes.Control_lista_axentes
    Friend WithEvents tb_licencia As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lb_fecha_finalizacion As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lb_proyecto As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Frm_doc_loe9))
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.btn_grabar = New System.Windows.Forms.Button
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.Label187 = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Control_lista_axentes_director_de_obra = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_director_ejec_obra = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_proyectista = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_constructor = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.tb_licencia = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.lb_fecha_finalizacion = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lb_proyecto = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_finalizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_visualizar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 165
        '
        'btn_finalizar
        '
        Me.btn_finalizar.BackColor = System.Drawing.Color.White
        Me.btn_finalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_finalizar.Location = New System.Drawing.Point(6, 6)
        Me.btn_finalizar.Name = "btn_finalizar"
        Me.btn_finalizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_finalizar.TabIndex = 8
        Me.btn_finalizar.Text = "Finalizar"
        '
        'btn_grabar
        '
        Me.btn_grabar.BackColor = System.Drawing.Color.White
        Me.btn_grabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar.Name = "btn_grabar"
        Me.btn_grabar.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar.TabIndex = 1
        Me.btn_grabar.Text = "Grabar"
        '
        'btn_visualizar
        '
        Me.btn_visualizar.BackColor = System.Drawing.Color.White
        Me.btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_visualizar.Name = "btn_visualizar"
        Me.btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_visualizar.TabIndex = 0
        Me.btn_visualizar.Text = "Visualizar"
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label187.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label187.Location = New System.Drawing.Point(4, 8)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(825, 24)
        Me.Label187.TabIndex = 333
        Me.Label187.Text = "Notificación al promotor de la terminación de la obra"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 340
        '
        'Control_lista_axentes_director_de_obra
        '
        Me.Control_lista_axentes_director_de_obra.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_director_de_obra.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_director_de_obra.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_director_de_obra.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_director_de_obra.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_director_de_obra.Location = New System.Drawing.Point(258, 340)
        Me.Control_lista_axentes_director_de_obra.Modificado = False
        Me.Control_lista_axentes_director_de_obra.Name = "Control_lista_axentes_director_de_obra"
        Me.Control_lista_axentes_director_de_obra.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_director_de_obra.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_director_de_obra.TabIndex = 397
        '
        'Control_lista_axentes_director_ejec_obra
        '
        Me.Control_lista_axentes_director_ejec_obra.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_director_ejec_obra.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_director_ejec_obra.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_director_ejec_obra.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_director_ejec_obra.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_director_ejec_obra.Location = New System.Drawing.Point(258, 420)
        Me.Control_lista_axentes_director_ejec_obra.Modificado = False
        Me.Control_lista_axentes_director_ejec_obra.Name = "Control_lista_axentes_director_ejec_obra"
        Me.Control_lista_axentes_director_ejec_obra.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_director_ejec_obra.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_director_ejec_obra.TabIndex = 398
        '
        'Control_lista_axentes_proyectista
        '
        Me.Control_lista_axentes_proyectista.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_proyectista.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_proyectista.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_proyectista.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_proyectista.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_proyectista.Location = New System.Drawing.Point(258, 260)
        Me.Control_lista_axentes_proyectista.Modificado = False
        Me.Control_lista_axentes_proyectista.Name = "Control_lista_axentes_proyectista"
        Me.Control_lista_axentes_proyectista.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_proyectista.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_proyectista.TabIndex = 396
        '
        'Control_lista_axentes_constructor
        '
        Me.Control_lista_axentes_constructor.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_constructor.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_constructor.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_constructor.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_constructor.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_constructor.Location = New System.Drawing.Point(258, 180)
        Me.Control_lista_axentes_constructor.Modificado = False
        Me.Control_lista_axentes_constructor.Name = "Control_lista_axentes_constructor"
        Me.Control_lista_axentes_constructor.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_constructor.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_constructor.TabIndex = 395
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_cliente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_cliente.Location = New System.Drawing.Point(258, 100)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_cliente.TabIndex = 394
        '
        'tb_licencia
        '
        Me.tb_licencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_licencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_licencia.Location = New System.Drawing.Point(258, 66)
        Me.tb_licencia.Name = "tb_licencia"
        Me.tb_licencia.Size = New System.Drawing.Size(528, 22)
        Me.tb_licencia.TabIndex = 393
        Me.tb_licencia.Text = ""
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(258, 502)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(250, 22)
        Me.DateTimePicker1.TabIndex = 391
        '
        'lb_fecha_finalizacion
        '
        Me.lb_fecha_finalizacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_fecha_finalizacion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_fecha_finalizacion.Location = New System.Drawing.Point(24, 502)
        Me.lb_fecha_finalizacion.Name = "lb_fecha_finalizacion"
        Me.lb_fecha_finalizacion.Size = New System.Drawing.Size(232, 24)
        Me.lb_fecha_finalizacion.TabIndex = 392
        Me.lb_fecha_finalizacion.Text = "Fecha de finalización de obra:"
        Me.lb_fecha_finalizacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(24, 260)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(232, 24)
        Me.Label9.TabIndex = 390
        Me.Label9.Text = "Proyectista /s"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 420)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(232, 24)
        Me.Label7.TabIndex = 389
        Me.Label7.Text = "Director/es de la ejecución de la obra"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(24, 340)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(232, 24)
        Me.Label5.TabIndex = 388
        Me.Label5.Text = "Director/es de la obra"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_proyecto
        '
        Me.lb_proyecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_proyecto.Location = New System.Drawing.Point(24, 66)
        Me.lb_proyecto.Name = "lb_proyecto"
        Me.lb_proyecto.Size = New System.Drawing.Size(232, 24)
        Me.lb_proyecto.TabIndex = 387
        Me.lb_proyecto.Text = "Licencia de obras"
        Me.lb_proyecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 180)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 24)
        Me.Label3.TabIndex = 386
        Me.Label3.Text = "Constructor/es"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 24)
        Me.Label2.TabIndex = 385
        Me.Label2.Text = "Promotor/es"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frm_doc_loe9
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Control_lista_axentes_director_de_obra)
        Me.Controls.Add(Me.Control_lista_axentes_director_ejec_obra)
        Me.Controls.Add(Me.Control_lista_axentes_proyectista)
        Me.Controls.Add(Me.Control_lista_axentes_constructor)
        Me.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Controls.Add(Me.tb_licencia)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.lb_fecha_finalizacion)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lb_proyecto)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 54
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Frm_doc_loe9"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
