<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_doc_loe5
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseþador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar As System.Windows.Forms.Button
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lb_fecha_finalizacion As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lb_nombre_entidad_constructora As System.Windows.Forms.Label
    Friend WithEvents lb_nombre_entidad_promotora As System.Windows.Forms.Label
    Friend WithEvents tb_licencia As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lb_proyecto As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents txt_edificio As System.Windows.Forms.TextBox
    Friend WithEvents Control_ir_a_01 As controles.Control_ir_a
    Friend WithEvents Control_lista_axentes_cliente As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_ent_promotora As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_constructor As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_ent_constructora As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_proyectista As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_director_de_obra As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_director_ejec_obra As Agentes.Control_lista_axentes

    'NOTA: el Diseþador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseþador de Windows Forms.  
    'No lo modifique con el editor de cµdigo.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Frm_doc_loe5))
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.btn_grabar = New System.Windows.Forms.Button
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lb_fecha_finalizacion = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Control_lista_axentes_director_de_obra = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_director_ejec_obra = New Agentes.Control_lista_axentes
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Control_lista_axentes_proyectista = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_ent_constructora = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_constructor = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_ent_promotora = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.Control_ir_a_01 = New controles.Control_ir_a
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt_edificio = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.lb_nombre_entidad_constructora = New System.Windows.Forms.Label
        Me.lb_nombre_entidad_promotora = New System.Windows.Forms.Label
        Me.tb_licencia = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.lb_proyecto = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.progressCaracteristicas.TabIndex = 296
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 298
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
        Me.LinkLabel_anterior.TabIndex = 297
        Me.LinkLabel_anterior.TabStop = True
        Me.LinkLabel_anterior.Text = "Anterior"
        Me.LinkLabel_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.WinRoundPanel1.TabIndex = 295
        '
        'btn_finalizar
        '
        Me.btn_finalizar.BackColor = System.Drawing.Color.White
        Me.btn_finalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_finalizar.Location = New System.Drawing.Point(6, 6)
        Me.btn_finalizar.Name = "btn_finalizar"
        Me.btn_finalizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_finalizar.TabIndex = 2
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
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.DateTimePicker2)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.lb_fecha_finalizacion)
        Me.Panel2.Controls.Add(Me.DateTimePicker1)
        Me.Panel2.Controls.Add(Me.Control_lista_axentes_director_de_obra)
        Me.Panel2.Controls.Add(Me.Control_lista_axentes_director_ejec_obra)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(818, 520)
        Me.Panel2.TabIndex = 299
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(16, 220)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(232, 24)
        Me.Label8.TabIndex = 291
        Me.Label8.Text = "Fecha de recepción de la obra"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker2.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(250, 220)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(248, 22)
        Me.DateTimePicker2.TabIndex = 290
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(232, 24)
        Me.Label5.TabIndex = 280
        Me.Label5.Text = "Director de la obra"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(232, 24)
        Me.Label7.TabIndex = 281
        Me.Label7.Text = "Director de la ejecución de la obra"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_fecha_finalizacion
        '
        Me.lb_fecha_finalizacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_fecha_finalizacion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_fecha_finalizacion.Location = New System.Drawing.Point(16, 184)
        Me.lb_fecha_finalizacion.Name = "lb_fecha_finalizacion"
        Me.lb_fecha_finalizacion.Size = New System.Drawing.Size(232, 24)
        Me.lb_fecha_finalizacion.TabIndex = 284
        Me.lb_fecha_finalizacion.Text = "Fecha de firma del documento"
        Me.lb_fecha_finalizacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(250, 184)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(248, 22)
        Me.DateTimePicker1.TabIndex = 283
        '
        'Control_lista_axentes_director_de_obra
        '
        Me.Control_lista_axentes_director_de_obra.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_director_de_obra.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_director_de_obra.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Control_lista_axentes_director_de_obra.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_director_de_obra.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_director_de_obra.Location = New System.Drawing.Point(250, 24)
        Me.Control_lista_axentes_director_de_obra.Modificado = False
        Me.Control_lista_axentes_director_de_obra.Name = "Control_lista_axentes_director_de_obra"
        Me.Control_lista_axentes_director_de_obra.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_director_de_obra.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_director_de_obra.TabIndex = 369
        '
        'Control_lista_axentes_director_ejec_obra
        '
        Me.Control_lista_axentes_director_ejec_obra.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_director_ejec_obra.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_director_ejec_obra.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Control_lista_axentes_director_ejec_obra.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_director_ejec_obra.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_director_ejec_obra.Location = New System.Drawing.Point(250, 104)
        Me.Control_lista_axentes_director_ejec_obra.Modificado = False
        Me.Control_lista_axentes_director_ejec_obra.Name = "Control_lista_axentes_director_ejec_obra"
        Me.Control_lista_axentes_director_ejec_obra.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_director_ejec_obra.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_director_ejec_obra.TabIndex = 370
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_proyectista)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_ent_constructora)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_constructor)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_ent_promotora)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Panel1.Controls.Add(Me.Control_ir_a_01)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txt_edificio)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.lb_nombre_entidad_constructora)
        Me.Panel1.Controls.Add(Me.lb_nombre_entidad_promotora)
        Me.Panel1.Controls.Add(Me.tb_licencia)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.lb_proyecto)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(818, 520)
        Me.Panel1.TabIndex = 300
        '
        'Control_lista_axentes_proyectista
        '
        Me.Control_lista_axentes_proyectista.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_proyectista.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_proyectista.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Control_lista_axentes_proyectista.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_proyectista.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_proyectista.Location = New System.Drawing.Point(250, 404)
        Me.Control_lista_axentes_proyectista.Modificado = False
        Me.Control_lista_axentes_proyectista.Name = "Control_lista_axentes_proyectista"
        Me.Control_lista_axentes_proyectista.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_proyectista.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_proyectista.TabIndex = 372
        '
        'Control_lista_axentes_ent_constructora
        '
        Me.Control_lista_axentes_ent_constructora.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_ent_constructora.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_ent_constructora.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Control_lista_axentes_ent_constructora.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_ent_constructora.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_ent_constructora.Location = New System.Drawing.Point(250, 326)
        Me.Control_lista_axentes_ent_constructora.Modificado = False
        Me.Control_lista_axentes_ent_constructora.Name = "Control_lista_axentes_ent_constructora"
        Me.Control_lista_axentes_ent_constructora.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_ent_constructora.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_ent_constructora.TabIndex = 371
        '
        'Control_lista_axentes_constructor
        '
        Me.Control_lista_axentes_constructor.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_constructor.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_constructor.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Control_lista_axentes_constructor.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_constructor.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_constructor.Location = New System.Drawing.Point(250, 248)
        Me.Control_lista_axentes_constructor.Modificado = False
        Me.Control_lista_axentes_constructor.Name = "Control_lista_axentes_constructor"
        Me.Control_lista_axentes_constructor.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_constructor.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_constructor.TabIndex = 370
        '
        'Control_lista_axentes_ent_promotora
        '
        Me.Control_lista_axentes_ent_promotora.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_ent_promotora.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_ent_promotora.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Control_lista_axentes_ent_promotora.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_ent_promotora.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_ent_promotora.Location = New System.Drawing.Point(250, 170)
        Me.Control_lista_axentes_ent_promotora.Modificado = False
        Me.Control_lista_axentes_ent_promotora.Name = "Control_lista_axentes_ent_promotora"
        Me.Control_lista_axentes_ent_promotora.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_ent_promotora.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_ent_promotora.TabIndex = 369
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_cliente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_cliente.Location = New System.Drawing.Point(250, 92)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_cliente.TabIndex = 368
        '
        'Control_ir_a_01
        '
        Me.Control_ir_a_01.BackColor = System.Drawing.Color.White
        Me.Control_ir_a_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_01.Location = New System.Drawing.Point(518, 22)
        Me.Control_ir_a_01.Name = "Control_ir_a_01"
        Me.Control_ir_a_01.Size = New System.Drawing.Size(32, 28)
        Me.Control_ir_a_01.TabIndex = 364
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(550, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 32)
        Me.Label1.TabIndex = 335
        Me.Label1.Text = "Este dato se ha obtenido de los datos generales del proyecto, para modificarlo pu" & _
            "lse en la imagen."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_edificio
        '
        Me.txt_edificio.AutoSize = False
        Me.txt_edificio.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_edificio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_edificio.Location = New System.Drawing.Point(250, 24)
        Me.txt_edificio.Name = "txt_edificio"
        Me.txt_edificio.ReadOnly = True
        Me.txt_edificio.Size = New System.Drawing.Size(262, 24)
        Me.txt_edificio.TabIndex = 280
        Me.txt_edificio.Text = ""
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(232, 24)
        Me.Label10.TabIndex = 279
        Me.Label10.Text = "Edificio"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_nombre_entidad_constructora
        '
        Me.lb_nombre_entidad_constructora.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nombre_entidad_constructora.Location = New System.Drawing.Point(16, 326)
        Me.lb_nombre_entidad_constructora.Name = "lb_nombre_entidad_constructora"
        Me.lb_nombre_entidad_constructora.Size = New System.Drawing.Size(232, 24)
        Me.lb_nombre_entidad_constructora.TabIndex = 277
        Me.lb_nombre_entidad_constructora.Text = "Nombre de la entidad constructora"
        Me.lb_nombre_entidad_constructora.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_nombre_entidad_promotora
        '
        Me.lb_nombre_entidad_promotora.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nombre_entidad_promotora.Location = New System.Drawing.Point(16, 170)
        Me.lb_nombre_entidad_promotora.Name = "lb_nombre_entidad_promotora"
        Me.lb_nombre_entidad_promotora.Size = New System.Drawing.Size(232, 24)
        Me.lb_nombre_entidad_promotora.TabIndex = 275
        Me.lb_nombre_entidad_promotora.Text = "Nombre de la entidad promotora"
        Me.lb_nombre_entidad_promotora.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_licencia
        '
        Me.tb_licencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_licencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_licencia.Location = New System.Drawing.Point(250, 58)
        Me.tb_licencia.Name = "tb_licencia"
        Me.tb_licencia.Size = New System.Drawing.Size(262, 22)
        Me.tb_licencia.TabIndex = 273
        Me.tb_licencia.Text = ""
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 404)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(232, 24)
        Me.Label9.TabIndex = 272
        Me.Label9.Text = "Proyectista /s"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_proyecto
        '
        Me.lb_proyecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_proyecto.Location = New System.Drawing.Point(16, 58)
        Me.lb_proyecto.Name = "lb_proyecto"
        Me.lb_proyecto.Size = New System.Drawing.Size(232, 24)
        Me.lb_proyecto.TabIndex = 271
        Me.lb_proyecto.Text = "Licencia de obras"
        Me.lb_proyecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 24)
        Me.Label3.TabIndex = 270
        Me.Label3.Text = "Constructor/es"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 24)
        Me.Label2.TabIndex = 269
        Me.Label2.Text = "Promotor"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label187.TabIndex = 329
        Me.Label187.Text = "Acta de subsanación de defectos"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 346
        '
        'Frm_doc_loe5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 50
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Frm_doc_loe5"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
