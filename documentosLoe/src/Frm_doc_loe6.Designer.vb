<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_doc_loe6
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

    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lb_proyecto As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar As System.Windows.Forms.Button
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lb_fecha_finalizacion As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lb_nombre_entidad_promotora As System.Windows.Forms.Label
    Friend WithEvents lb_nombre_entidad_constructora As System.Windows.Forms.Label
    Friend WithEvents lb_motivo_rechazo As System.Windows.Forms.Label
    Friend WithEvents rb_motivo1 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_motivo2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_motivo As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tb_justif_rechazo As System.Windows.Forms.TextBox
    Friend WithEvents tb_plazo As System.Windows.Forms.TextBox
    Public WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Control_lista_axentes_proyectista As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_ent_constructora As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_constructor As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_ent_promotora As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_cliente As Agentes.Control_lista_axentes
    Friend WithEvents tb_licencia As System.Windows.Forms.TextBox
    Friend WithEvents Control_lista_axentes_director_de_obra As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_director_ejec_obra As Agentes.Control_lista_axentes
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Frm_doc_loe6))
        Me.Label9 = New System.Windows.Forms.Label
        Me.lb_proyecto = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.btn_grabar = New System.Windows.Forms.Button
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Control_lista_axentes_proyectista = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_ent_constructora = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_constructor = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_ent_promotora = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.tb_licencia = New System.Windows.Forms.TextBox
        Me.lb_nombre_entidad_constructora = New System.Windows.Forms.Label
        Me.lb_nombre_entidad_promotora = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Control_lista_axentes_director_de_obra = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_director_ejec_obra = New Agentes.Control_lista_axentes
        Me.Label11 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.tb_plazo = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel_motivo = New System.Windows.Forms.Panel
        Me.tb_justif_rechazo = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.rb_motivo2 = New System.Windows.Forms.RadioButton
        Me.rb_motivo1 = New System.Windows.Forms.RadioButton
        Me.lb_motivo_rechazo = New System.Windows.Forms.Label
        Me.lb_fecha_finalizacion = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label187 = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel_motivo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 370)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(232, 24)
        Me.Label9.TabIndex = 243
        Me.Label9.Text = "Proyectista /s"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_proyecto
        '
        Me.lb_proyecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_proyecto.Location = New System.Drawing.Point(16, 24)
        Me.lb_proyecto.Name = "lb_proyecto"
        Me.lb_proyecto.Size = New System.Drawing.Size(232, 24)
        Me.lb_proyecto.TabIndex = 240
        Me.lb_proyecto.Text = "Licencia de obras"
        Me.lb_proyecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 214)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 24)
        Me.Label3.TabIndex = 239
        Me.Label3.Text = "Constructor/es"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 24)
        Me.Label2.TabIndex = 238
        Me.Label2.Text = "Promotor/es"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.WinRoundPanel1.TabIndex = 234
        '
        'btn_finalizar
        '
        Me.btn_finalizar.BackColor = System.Drawing.Color.White
        Me.btn_finalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_finalizar.Location = New System.Drawing.Point(6, 6)
        Me.btn_finalizar.Name = "btn_finalizar"
        Me.btn_finalizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_finalizar.TabIndex = 5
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
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 2
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 254
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 256
        Me.LinkLabel_siguiente.TabStop = True
        Me.LinkLabel_siguiente.Text = "Siguiente"
        Me.LinkLabel_siguiente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel_anterior
        '
        Me.LinkLabel_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_anterior.Location = New System.Drawing.Point(14, 596)
        Me.LinkLabel_anterior.Name = "LinkLabel_anterior"
        Me.LinkLabel_anterior.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_anterior.TabIndex = 255
        Me.LinkLabel_anterior.TabStop = True
        Me.LinkLabel_anterior.Text = "Anterior"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_proyectista)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_ent_constructora)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_constructor)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_ent_promotora)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Panel1.Controls.Add(Me.tb_licencia)
        Me.Panel1.Controls.Add(Me.lb_nombre_entidad_constructora)
        Me.Panel1.Controls.Add(Me.lb_nombre_entidad_promotora)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.lb_proyecto)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(818, 510)
        Me.Panel1.TabIndex = 257
        '
        'Control_lista_axentes_proyectista
        '
        Me.Control_lista_axentes_proyectista.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_proyectista.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_proyectista.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_proyectista.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_proyectista.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_proyectista.Location = New System.Drawing.Point(250, 370)
        Me.Control_lista_axentes_proyectista.Modificado = False
        Me.Control_lista_axentes_proyectista.Name = "Control_lista_axentes_proyectista"
        Me.Control_lista_axentes_proyectista.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_proyectista.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_proyectista.TabIndex = 378
        '
        'Control_lista_axentes_ent_constructora
        '
        Me.Control_lista_axentes_ent_constructora.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_ent_constructora.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_ent_constructora.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_ent_constructora.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_ent_constructora.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_ent_constructora.Location = New System.Drawing.Point(250, 292)
        Me.Control_lista_axentes_ent_constructora.Modificado = False
        Me.Control_lista_axentes_ent_constructora.Name = "Control_lista_axentes_ent_constructora"
        Me.Control_lista_axentes_ent_constructora.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_ent_constructora.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_ent_constructora.TabIndex = 377
        '
        'Control_lista_axentes_constructor
        '
        Me.Control_lista_axentes_constructor.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_constructor.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_constructor.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_constructor.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_constructor.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_constructor.Location = New System.Drawing.Point(250, 214)
        Me.Control_lista_axentes_constructor.Modificado = False
        Me.Control_lista_axentes_constructor.Name = "Control_lista_axentes_constructor"
        Me.Control_lista_axentes_constructor.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_constructor.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_constructor.TabIndex = 376
        '
        'Control_lista_axentes_ent_promotora
        '
        Me.Control_lista_axentes_ent_promotora.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_ent_promotora.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_ent_promotora.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_ent_promotora.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_ent_promotora.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_ent_promotora.Location = New System.Drawing.Point(250, 136)
        Me.Control_lista_axentes_ent_promotora.Modificado = False
        Me.Control_lista_axentes_ent_promotora.Name = "Control_lista_axentes_ent_promotora"
        Me.Control_lista_axentes_ent_promotora.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_ent_promotora.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_ent_promotora.TabIndex = 375
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_cliente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_cliente.Location = New System.Drawing.Point(250, 58)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_cliente.TabIndex = 374
        '
        'tb_licencia
        '
        Me.tb_licencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_licencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_licencia.Location = New System.Drawing.Point(250, 24)
        Me.tb_licencia.Name = "tb_licencia"
        Me.tb_licencia.Size = New System.Drawing.Size(262, 22)
        Me.tb_licencia.TabIndex = 373
        Me.tb_licencia.Text = ""
        '
        'lb_nombre_entidad_constructora
        '
        Me.lb_nombre_entidad_constructora.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nombre_entidad_constructora.Location = New System.Drawing.Point(16, 292)
        Me.lb_nombre_entidad_constructora.Name = "lb_nombre_entidad_constructora"
        Me.lb_nombre_entidad_constructora.Size = New System.Drawing.Size(232, 24)
        Me.lb_nombre_entidad_constructora.TabIndex = 263
        Me.lb_nombre_entidad_constructora.Text = "Nombre de la entidad constructora"
        Me.lb_nombre_entidad_constructora.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_nombre_entidad_promotora
        '
        Me.lb_nombre_entidad_promotora.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nombre_entidad_promotora.Location = New System.Drawing.Point(16, 136)
        Me.lb_nombre_entidad_promotora.Name = "lb_nombre_entidad_promotora"
        Me.lb_nombre_entidad_promotora.Size = New System.Drawing.Size(232, 24)
        Me.lb_nombre_entidad_promotora.TabIndex = 259
        Me.lb_nombre_entidad_promotora.Text = "Nombre de la entidad promotora"
        Me.lb_nombre_entidad_promotora.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.Control_lista_axentes_director_de_obra)
        Me.Panel2.Controls.Add(Me.Control_lista_axentes_director_ejec_obra)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.DateTimePicker2)
        Me.Panel2.Controls.Add(Me.tb_plazo)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Panel_motivo)
        Me.Panel2.Controls.Add(Me.rb_motivo2)
        Me.Panel2.Controls.Add(Me.rb_motivo1)
        Me.Panel2.Controls.Add(Me.lb_motivo_rechazo)
        Me.Panel2.Controls.Add(Me.lb_fecha_finalizacion)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.DateTimePicker1)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(818, 510)
        Me.Panel2.TabIndex = 258
        '
        'Control_lista_axentes_director_de_obra
        '
        Me.Control_lista_axentes_director_de_obra.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_director_de_obra.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_director_de_obra.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_director_de_obra.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_director_de_obra.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_director_de_obra.Location = New System.Drawing.Point(250, 24)
        Me.Control_lista_axentes_director_de_obra.Modificado = False
        Me.Control_lista_axentes_director_de_obra.Name = "Control_lista_axentes_director_de_obra"
        Me.Control_lista_axentes_director_de_obra.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_director_de_obra.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_director_de_obra.TabIndex = 371
        '
        'Control_lista_axentes_director_ejec_obra
        '
        Me.Control_lista_axentes_director_ejec_obra.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_director_ejec_obra.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_director_ejec_obra.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_lista_axentes_director_ejec_obra.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_director_ejec_obra.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_director_ejec_obra.Location = New System.Drawing.Point(250, 104)
        Me.Control_lista_axentes_director_ejec_obra.Modificado = False
        Me.Control_lista_axentes_director_ejec_obra.Name = "Control_lista_axentes_director_ejec_obra"
        Me.Control_lista_axentes_director_ejec_obra.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_director_ejec_obra.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_director_ejec_obra.TabIndex = 372
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(32, 472)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(216, 24)
        Me.Label11.TabIndex = 271
        Me.Label11.Text = "Fecha para la recepción de la obra"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker2.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.DateTimePicker2.Location = New System.Drawing.Point(250, 472)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(248, 24)
        Me.DateTimePicker2.TabIndex = 270
        '
        'tb_plazo
        '
        Me.tb_plazo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_plazo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_plazo.Location = New System.Drawing.Point(250, 437)
        Me.tb_plazo.Name = "tb_plazo"
        Me.tb_plazo.Size = New System.Drawing.Size(528, 22)
        Me.tb_plazo.TabIndex = 269
        Me.tb_plazo.Text = ""
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(32, 434)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(216, 30)
        Me.Label10.TabIndex = 268
        Me.Label10.Text = "Plazo para solucionar los motivos del rechazo "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_motivo
        '
        Me.Panel_motivo.Controls.Add(Me.tb_justif_rechazo)
        Me.Panel_motivo.Controls.Add(Me.Label8)
        Me.Panel_motivo.Location = New System.Drawing.Point(30, 330)
        Me.Panel_motivo.Name = "Panel_motivo"
        Me.Panel_motivo.Size = New System.Drawing.Size(776, 88)
        Me.Panel_motivo.TabIndex = 267
        Me.Panel_motivo.Visible = False
        '
        'tb_justif_rechazo
        '
        Me.tb_justif_rechazo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_justif_rechazo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_justif_rechazo.Location = New System.Drawing.Point(220, 16)
        Me.tb_justif_rechazo.Multiline = True
        Me.tb_justif_rechazo.Name = "tb_justif_rechazo"
        Me.tb_justif_rechazo.Size = New System.Drawing.Size(528, 60)
        Me.tb_justif_rechazo.TabIndex = 264
        Me.tb_justif_rechazo.Text = ""
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(210, 60)
        Me.Label8.TabIndex = 263
        Me.Label8.Text = "Justificación de la motivación expuesta"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rb_motivo2
        '
        Me.rb_motivo2.Location = New System.Drawing.Point(32, 306)
        Me.rb_motivo2.Name = "rb_motivo2"
        Me.rb_motivo2.Size = New System.Drawing.Size(400, 24)
        Me.rb_motivo2.TabIndex = 266
        Me.rb_motivo2.Text = "La obra no se adecúa a las condiciones contractuales"
        '
        'rb_motivo1
        '
        Me.rb_motivo1.Location = New System.Drawing.Point(32, 274)
        Me.rb_motivo1.Name = "rb_motivo1"
        Me.rb_motivo1.Size = New System.Drawing.Size(400, 24)
        Me.rb_motivo1.TabIndex = 265
        Me.rb_motivo1.Text = "La obra no está terminada"
        '
        'lb_motivo_rechazo
        '
        Me.lb_motivo_rechazo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_motivo_rechazo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_motivo_rechazo.Location = New System.Drawing.Point(16, 242)
        Me.lb_motivo_rechazo.Name = "lb_motivo_rechazo"
        Me.lb_motivo_rechazo.Size = New System.Drawing.Size(600, 20)
        Me.lb_motivo_rechazo.TabIndex = 264
        Me.lb_motivo_rechazo.Text = "El promotor declara que rechaza la obra por los motivos siguientes:"
        Me.lb_motivo_rechazo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_fecha_finalizacion
        '
        Me.lb_fecha_finalizacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_fecha_finalizacion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_fecha_finalizacion.Location = New System.Drawing.Point(16, 192)
        Me.lb_fecha_finalizacion.Name = "lb_fecha_finalizacion"
        Me.lb_fecha_finalizacion.Size = New System.Drawing.Size(232, 24)
        Me.lb_fecha_finalizacion.TabIndex = 258
        Me.lb_fecha_finalizacion.Text = "Fecha de finalización de obra:"
        Me.lb_fecha_finalizacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(232, 24)
        Me.Label7.TabIndex = 255
        Me.Label7.Text = "Director de la ejecución de la obra"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(232, 24)
        Me.Label5.TabIndex = 254
        Me.Label5.Text = "Director de la obra"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.DateTimePicker1.Location = New System.Drawing.Point(250, 192)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(250, 24)
        Me.DateTimePicker1.TabIndex = 257
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label187.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label187.Location = New System.Drawing.Point(4, 8)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(680, 36)
        Me.Label187.TabIndex = 332
        Me.Label187.Text = "Acta de recepción de edificio terminado. Para los casos de  rechazo de la recepci" & _
            "ón por parte del  promotor"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 18)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 343
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(684, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 36)
        Me.Label1.TabIndex = 344
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frm_doc_loe6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 51
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Frm_doc_loe6"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Frm_doc_loe6"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel_motivo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
