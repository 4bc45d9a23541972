Partial Class Frm_doc_loe4
#Region " Código generado por el Diseñador de Windows Forms "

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
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents panel_acta_subsanacion As System.Windows.Forms.Panel
    Friend WithEvents lb_acta_subsanacion As System.Windows.Forms.Label
    Friend WithEvents tb_plazo As System.Windows.Forms.TextBox
    Friend WithEvents rb_promotor_declara1 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_promotor_declara2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents tb_defectos As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lb_defectos As System.Windows.Forms.Label
    Friend WithEvents rb_seguro_constructor1 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_seguro_constructor2 As System.Windows.Forms.RadioButton
    Public WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents lb_municipio_info As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents txt_emplazamiento As System.Windows.Forms.TextBox
    Friend WithEvents txt_edificio As System.Windows.Forms.TextBox
    Friend WithEvents Control_ir_a_02 As controles.Control_ir_a
    Friend WithEvents Control_ir_a_01 As controles.Control_ir_a
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Control_lista_axentes_otros_constructor As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_cliente As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_otros_suministrador As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_otros_subcontratista As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_director_de_obra As Agentes.Control_lista_axentes
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Control_lista_axentes_director_ejec_obra As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_proyectista As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_ent_constructora As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_ent_promotora As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_constructor As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_otros_laboratorio As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_otros_entidad As Agentes.Control_lista_axentes

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Frm_doc_loe4))
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.btn_grabar = New System.Windows.Forms.Button
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Control_lista_axentes_director_ejec_obra = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_director_de_obra = New Agentes.Control_lista_axentes
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rb_seguro_constructor2 = New System.Windows.Forms.RadioButton
        Me.rb_seguro_constructor1 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rb_promotor_declara2 = New System.Windows.Forms.RadioButton
        Me.rb_promotor_declara1 = New System.Windows.Forms.RadioButton
        Me.panel_acta_subsanacion = New System.Windows.Forms.Panel
        Me.tb_plazo = New System.Windows.Forms.TextBox
        Me.lb_acta_subsanacion = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lb_fecha_finalizacion = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Control_lista_axentes_proyectista = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_ent_constructora = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_ent_promotora = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_constructor = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.Control_ir_a_02 = New controles.Control_ir_a
        Me.Control_ir_a_01 = New controles.Control_ir_a
        Me.Label1 = New System.Windows.Forms.Label
        Me.lb_municipio_info = New System.Windows.Forms.Label
        Me.txt_emplazamiento = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txt_edificio = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.lb_nombre_entidad_constructora = New System.Windows.Forms.Label
        Me.lb_nombre_entidad_promotora = New System.Windows.Forms.Label
        Me.tb_licencia = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.lb_proyecto = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Control_lista_axentes_otros_suministrador = New Agentes.Control_lista_axentes
        Me.Label19 = New System.Windows.Forms.Label
        Me.Control_lista_axentes_otros_subcontratista = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_otros_constructor = New Agentes.Control_lista_axentes
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Control_lista_axentes_otros_laboratorio = New Agentes.Control_lista_axentes
        Me.Label15 = New System.Windows.Forms.Label
        Me.Control_lista_axentes_otros_entidad = New Agentes.Control_lista_axentes
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.tb_defectos = New System.Windows.Forms.TextBox
        Me.lb_defectos = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.panel_acta_subsanacion.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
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
        Me.progressCaracteristicas.PasosTotales = 5
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 304
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 306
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
        Me.LinkLabel_anterior.TabIndex = 305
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
        Me.WinRoundPanel1.TabIndex = 303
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
        Me.Panel2.Controls.Add(Me.Control_lista_axentes_director_ejec_obra)
        Me.Panel2.Controls.Add(Me.Control_lista_axentes_director_de_obra)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.DateTimePicker2)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.lb_fecha_finalizacion)
        Me.Panel2.Controls.Add(Me.DateTimePicker1)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(817, 520)
        Me.Panel2.TabIndex = 307
        '
        'Control_lista_axentes_director_ejec_obra
        '
        Me.Control_lista_axentes_director_ejec_obra.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_director_ejec_obra.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_director_ejec_obra.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_director_ejec_obra.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_director_ejec_obra.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_director_ejec_obra.Location = New System.Drawing.Point(250, 128)
        Me.Control_lista_axentes_director_ejec_obra.Modificado = False
        Me.Control_lista_axentes_director_ejec_obra.Name = "Control_lista_axentes_director_ejec_obra"
        Me.Control_lista_axentes_director_ejec_obra.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_director_ejec_obra.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_director_ejec_obra.TabIndex = 368
        '
        'Control_lista_axentes_director_de_obra
        '
        Me.Control_lista_axentes_director_de_obra.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_director_de_obra.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_director_de_obra.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_director_de_obra.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_director_de_obra.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_director_de_obra.Location = New System.Drawing.Point(250, 24)
        Me.Control_lista_axentes_director_de_obra.Modificado = False
        Me.Control_lista_axentes_director_de_obra.Name = "Control_lista_axentes_director_de_obra"
        Me.Control_lista_axentes_director_de_obra.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_director_de_obra.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_director_de_obra.TabIndex = 367
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rb_seguro_constructor2)
        Me.GroupBox2.Controls.Add(Me.rb_seguro_constructor1)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 402)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(764, 100)
        Me.GroupBox2.TabIndex = 293
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "El promotor recibe del constructor la siguiente garantía"
        '
        'rb_seguro_constructor2
        '
        Me.rb_seguro_constructor2.Location = New System.Drawing.Point(24, 64)
        Me.rb_seguro_constructor2.Name = "rb_seguro_constructor2"
        Me.rb_seguro_constructor2.Size = New System.Drawing.Size(552, 24)
        Me.rb_seguro_constructor2.TabIndex = 5
        Me.rb_seguro_constructor2.Text = "La retención del 5% del coste de ejecución material de la obra"
        '
        'rb_seguro_constructor1
        '
        Me.rb_seguro_constructor1.Location = New System.Drawing.Point(24, 32)
        Me.rb_seguro_constructor1.Name = "rb_seguro_constructor1"
        Me.rb_seguro_constructor1.Size = New System.Drawing.Size(552, 24)
        Me.rb_seguro_constructor1.TabIndex = 4
        Me.rb_seguro_constructor1.Text = "Un seguro de daños materiales o de caución"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rb_promotor_declara2)
        Me.GroupBox1.Controls.Add(Me.rb_promotor_declara1)
        Me.GroupBox1.Controls.Add(Me.panel_acta_subsanacion)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 290)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(764, 100)
        Me.GroupBox1.TabIndex = 292
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "El promotor declara:"
        '
        'rb_promotor_declara2
        '
        Me.rb_promotor_declara2.Location = New System.Drawing.Point(24, 48)
        Me.rb_promotor_declara2.Name = "rb_promotor_declara2"
        Me.rb_promotor_declara2.Size = New System.Drawing.Size(336, 32)
        Me.rb_promotor_declara2.TabIndex = 4
        Me.rb_promotor_declara2.Text = "Que recibe la obra a reserva de la debida subsanación de los defectos"
        '
        'rb_promotor_declara1
        '
        Me.rb_promotor_declara1.Location = New System.Drawing.Point(24, 24)
        Me.rb_promotor_declara1.Name = "rb_promotor_declara1"
        Me.rb_promotor_declara1.Size = New System.Drawing.Size(544, 24)
        Me.rb_promotor_declara1.TabIndex = 3
        Me.rb_promotor_declara1.Text = "Que recibe la obra terminada y a su satisfacción"
        '
        'panel_acta_subsanacion
        '
        Me.panel_acta_subsanacion.Controls.Add(Me.tb_plazo)
        Me.panel_acta_subsanacion.Controls.Add(Me.lb_acta_subsanacion)
        Me.panel_acta_subsanacion.Location = New System.Drawing.Point(368, 40)
        Me.panel_acta_subsanacion.Name = "panel_acta_subsanacion"
        Me.panel_acta_subsanacion.Size = New System.Drawing.Size(386, 56)
        Me.panel_acta_subsanacion.TabIndex = 2
        Me.panel_acta_subsanacion.Visible = False
        '
        'tb_plazo
        '
        Me.tb_plazo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_plazo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_plazo.Location = New System.Drawing.Point(168, 24)
        Me.tb_plazo.Name = "tb_plazo"
        Me.tb_plazo.Size = New System.Drawing.Size(208, 22)
        Me.tb_plazo.TabIndex = 286
        Me.tb_plazo.Text = ""
        '
        'lb_acta_subsanacion
        '
        Me.lb_acta_subsanacion.Location = New System.Drawing.Point(16, 16)
        Me.lb_acta_subsanacion.Name = "lb_acta_subsanacion"
        Me.lb_acta_subsanacion.Size = New System.Drawing.Size(144, 32)
        Me.lb_acta_subsanacion.TabIndex = 0
        Me.lb_acta_subsanacion.Text = "debera tener lugar en el plazo de :"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(16, 258)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(232, 24)
        Me.Label8.TabIndex = 291
        Me.Label8.Text = "Fecha de firma del documento"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker2.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.DateTimePicker2.Location = New System.Drawing.Point(250, 258)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(248, 24)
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
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 128)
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
        Me.lb_fecha_finalizacion.Location = New System.Drawing.Point(16, 226)
        Me.lb_fecha_finalizacion.Name = "lb_fecha_finalizacion"
        Me.lb_fecha_finalizacion.Size = New System.Drawing.Size(232, 24)
        Me.lb_fecha_finalizacion.TabIndex = 284
        Me.lb_fecha_finalizacion.Text = "Fecha de finalización de obra:"
        Me.lb_fecha_finalizacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.DateTimePicker1.Location = New System.Drawing.Point(250, 226)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(248, 24)
        Me.DateTimePicker1.TabIndex = 283
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_proyectista)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_ent_constructora)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_ent_promotora)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_constructor)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Panel1.Controls.Add(Me.Control_ir_a_02)
        Me.Panel1.Controls.Add(Me.Control_ir_a_01)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lb_municipio_info)
        Me.Panel1.Controls.Add(Me.txt_emplazamiento)
        Me.Panel1.Controls.Add(Me.Label12)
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
        Me.Panel1.Size = New System.Drawing.Size(817, 520)
        Me.Panel1.TabIndex = 308
        '
        'Control_lista_axentes_proyectista
        '
        Me.Control_lista_axentes_proyectista.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_proyectista.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_proyectista.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_proyectista.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_proyectista.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_proyectista.Location = New System.Drawing.Point(250, 450)
        Me.Control_lista_axentes_proyectista.Modificado = False
        Me.Control_lista_axentes_proyectista.Name = "Control_lista_axentes_proyectista"
        Me.Control_lista_axentes_proyectista.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_proyectista.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_proyectista.TabIndex = 369
        '
        'Control_lista_axentes_ent_constructora
        '
        Me.Control_lista_axentes_ent_constructora.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_ent_constructora.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_ent_constructora.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_ent_constructora.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_ent_constructora.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_ent_constructora.Location = New System.Drawing.Point(250, 372)
        Me.Control_lista_axentes_ent_constructora.Modificado = False
        Me.Control_lista_axentes_ent_constructora.Name = "Control_lista_axentes_ent_constructora"
        Me.Control_lista_axentes_ent_constructora.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_ent_constructora.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_ent_constructora.TabIndex = 368
        '
        'Control_lista_axentes_ent_promotora
        '
        Me.Control_lista_axentes_ent_promotora.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_ent_promotora.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_ent_promotora.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_ent_promotora.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_ent_promotora.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_ent_promotora.Location = New System.Drawing.Point(250, 216)
        Me.Control_lista_axentes_ent_promotora.Modificado = False
        Me.Control_lista_axentes_ent_promotora.Name = "Control_lista_axentes_ent_promotora"
        Me.Control_lista_axentes_ent_promotora.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_ent_promotora.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_ent_promotora.TabIndex = 367
        '
        'Control_lista_axentes_constructor
        '
        Me.Control_lista_axentes_constructor.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_constructor.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_constructor.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_constructor.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_constructor.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_constructor.Location = New System.Drawing.Point(250, 294)
        Me.Control_lista_axentes_constructor.Modificado = False
        Me.Control_lista_axentes_constructor.Name = "Control_lista_axentes_constructor"
        Me.Control_lista_axentes_constructor.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_constructor.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_constructor.TabIndex = 366
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_cliente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_cliente.Location = New System.Drawing.Point(250, 138)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_cliente.TabIndex = 365
        '
        'Control_ir_a_02
        '
        Me.Control_ir_a_02.BackColor = System.Drawing.Color.White
        Me.Control_ir_a_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_02.Location = New System.Drawing.Point(538, 62)
        Me.Control_ir_a_02.Name = "Control_ir_a_02"
        Me.Control_ir_a_02.Size = New System.Drawing.Size(32, 28)
        Me.Control_ir_a_02.TabIndex = 364
        '
        'Control_ir_a_01
        '
        Me.Control_ir_a_01.BackColor = System.Drawing.Color.White
        Me.Control_ir_a_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_01.Location = New System.Drawing.Point(538, 24)
        Me.Control_ir_a_01.Name = "Control_ir_a_01"
        Me.Control_ir_a_01.Size = New System.Drawing.Size(32, 28)
        Me.Control_ir_a_01.TabIndex = 363
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(572, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 28)
        Me.Label1.TabIndex = 333
        Me.Label1.Text = "Este dato se ha obtenido de los datos generales del proyecto, para modificarlo pu" & _
        "lse en la imagen"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_municipio_info
        '
        Me.lb_municipio_info.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_municipio_info.Location = New System.Drawing.Point(572, 61)
        Me.lb_municipio_info.Name = "lb_municipio_info"
        Me.lb_municipio_info.Size = New System.Drawing.Size(230, 28)
        Me.lb_municipio_info.TabIndex = 331
        Me.lb_municipio_info.Text = "Este dato se ha obtenido de los datos generales del proyecto, para modificarlo pu" & _
        "lse en la imagen"
        Me.lb_municipio_info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_emplazamiento
        '
        Me.txt_emplazamiento.AutoSize = False
        Me.txt_emplazamiento.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_emplazamiento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_emplazamiento.Location = New System.Drawing.Point(250, 62)
        Me.txt_emplazamiento.Name = "txt_emplazamiento"
        Me.txt_emplazamiento.ReadOnly = True
        Me.txt_emplazamiento.Size = New System.Drawing.Size(286, 24)
        Me.txt_emplazamiento.TabIndex = 282
        Me.txt_emplazamiento.Text = ""
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 62)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(232, 24)
        Me.Label12.TabIndex = 281
        Me.Label12.Text = "Emplazamiento"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_edificio
        '
        Me.txt_edificio.AutoSize = False
        Me.txt_edificio.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_edificio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_edificio.Location = New System.Drawing.Point(250, 24)
        Me.txt_edificio.Name = "txt_edificio"
        Me.txt_edificio.ReadOnly = True
        Me.txt_edificio.Size = New System.Drawing.Size(286, 24)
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
        Me.lb_nombre_entidad_constructora.Location = New System.Drawing.Point(16, 372)
        Me.lb_nombre_entidad_constructora.Name = "lb_nombre_entidad_constructora"
        Me.lb_nombre_entidad_constructora.Size = New System.Drawing.Size(232, 24)
        Me.lb_nombre_entidad_constructora.TabIndex = 277
        Me.lb_nombre_entidad_constructora.Text = "Nombre de la entidad constructora"
        Me.lb_nombre_entidad_constructora.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_nombre_entidad_promotora
        '
        Me.lb_nombre_entidad_promotora.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nombre_entidad_promotora.Location = New System.Drawing.Point(16, 216)
        Me.lb_nombre_entidad_promotora.Name = "lb_nombre_entidad_promotora"
        Me.lb_nombre_entidad_promotora.Size = New System.Drawing.Size(232, 24)
        Me.lb_nombre_entidad_promotora.TabIndex = 275
        Me.lb_nombre_entidad_promotora.Text = "Nombre de la entidad promotora"
        Me.lb_nombre_entidad_promotora.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_licencia
        '
        Me.tb_licencia.AutoSize = False
        Me.tb_licencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_licencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_licencia.Location = New System.Drawing.Point(250, 100)
        Me.tb_licencia.Name = "tb_licencia"
        Me.tb_licencia.Size = New System.Drawing.Size(286, 24)
        Me.tb_licencia.TabIndex = 273
        Me.tb_licencia.Text = ""
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 450)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(232, 24)
        Me.Label9.TabIndex = 272
        Me.Label9.Text = "Proyectista /s"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_proyecto
        '
        Me.lb_proyecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_proyecto.Location = New System.Drawing.Point(16, 100)
        Me.lb_proyecto.Name = "lb_proyecto"
        Me.lb_proyecto.Size = New System.Drawing.Size(232, 24)
        Me.lb_proyecto.TabIndex = 271
        Me.lb_proyecto.Text = "Licencia de obras"
        Me.lb_proyecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 294)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 24)
        Me.Label3.TabIndex = 270
        Me.Label3.Text = "Constructor/es"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 24)
        Me.Label2.TabIndex = 269
        Me.Label2.Text = "Promotor"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Control_lista_axentes_otros_suministrador)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.Control_lista_axentes_otros_subcontratista)
        Me.Panel3.Controls.Add(Me.Control_lista_axentes_otros_constructor)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.Location = New System.Drawing.Point(8, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(817, 520)
        Me.Panel3.TabIndex = 311
        '
        'Control_lista_axentes_otros_suministrador
        '
        Me.Control_lista_axentes_otros_suministrador.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_otros_suministrador.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_otros_suministrador.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_otros_suministrador.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 102)
        Me.Control_lista_axentes_otros_suministrador.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 102)
        Me.Control_lista_axentes_otros_suministrador.Location = New System.Drawing.Point(250, 302)
        Me.Control_lista_axentes_otros_suministrador.Modificado = False
        Me.Control_lista_axentes_otros_suministrador.Name = "Control_lista_axentes_otros_suministrador"
        Me.Control_lista_axentes_otros_suministrador.Size = New System.Drawing.Size(528, 118)
        Me.Control_lista_axentes_otros_suministrador.Size_panel = New System.Drawing.Size(528, 100)
        Me.Control_lista_axentes_otros_suministrador.TabIndex = 370
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label19.Location = New System.Drawing.Point(16, 302)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(232, 24)
        Me.Label19.TabIndex = 369
        Me.Label19.Text = "Suministradores"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_lista_axentes_otros_subcontratista
        '
        Me.Control_lista_axentes_otros_subcontratista.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_otros_subcontratista.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_otros_subcontratista.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_otros_subcontratista.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 102)
        Me.Control_lista_axentes_otros_subcontratista.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 102)
        Me.Control_lista_axentes_otros_subcontratista.Location = New System.Drawing.Point(250, 174)
        Me.Control_lista_axentes_otros_subcontratista.Modificado = False
        Me.Control_lista_axentes_otros_subcontratista.Name = "Control_lista_axentes_otros_subcontratista"
        Me.Control_lista_axentes_otros_subcontratista.Size = New System.Drawing.Size(528, 118)
        Me.Control_lista_axentes_otros_subcontratista.Size_panel = New System.Drawing.Size(528, 100)
        Me.Control_lista_axentes_otros_subcontratista.TabIndex = 368
        '
        'Control_lista_axentes_otros_constructor
        '
        Me.Control_lista_axentes_otros_constructor.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_otros_constructor.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_otros_constructor.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_otros_constructor.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 102)
        Me.Control_lista_axentes_otros_constructor.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 102)
        Me.Control_lista_axentes_otros_constructor.Location = New System.Drawing.Point(250, 46)
        Me.Control_lista_axentes_otros_constructor.Modificado = False
        Me.Control_lista_axentes_otros_constructor.Name = "Control_lista_axentes_otros_constructor"
        Me.Control_lista_axentes_otros_constructor.Size = New System.Drawing.Size(528, 118)
        Me.Control_lista_axentes_otros_constructor.Size_panel = New System.Drawing.Size(528, 100)
        Me.Control_lista_axentes_otros_constructor.TabIndex = 367
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label14.Location = New System.Drawing.Point(16, 174)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(232, 24)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Subcontratistas"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label13.Location = New System.Drawing.Point(16, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(232, 24)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Constructores"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(760, 23)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Relacion identificativa de otros agentes que han intervenido durante el proceso d" & _
        "e edificación"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Control_lista_axentes_otros_laboratorio)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Control_lista_axentes_otros_entidad)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel4.Location = New System.Drawing.Point(8, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(817, 520)
        Me.Panel4.TabIndex = 312
        '
        'Control_lista_axentes_otros_laboratorio
        '
        Me.Control_lista_axentes_otros_laboratorio.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_otros_laboratorio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_otros_laboratorio.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_otros_laboratorio.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 102)
        Me.Control_lista_axentes_otros_laboratorio.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 102)
        Me.Control_lista_axentes_otros_laboratorio.Location = New System.Drawing.Point(250, 174)
        Me.Control_lista_axentes_otros_laboratorio.Modificado = False
        Me.Control_lista_axentes_otros_laboratorio.Name = "Control_lista_axentes_otros_laboratorio"
        Me.Control_lista_axentes_otros_laboratorio.Size = New System.Drawing.Size(528, 118)
        Me.Control_lista_axentes_otros_laboratorio.Size_panel = New System.Drawing.Size(528, 100)
        Me.Control_lista_axentes_otros_laboratorio.TabIndex = 374
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label15.Location = New System.Drawing.Point(16, 174)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(232, 32)
        Me.Label15.TabIndex = 373
        Me.Label15.Text = "Laboratorio de control de calidad de los materiales"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_lista_axentes_otros_entidad
        '
        Me.Control_lista_axentes_otros_entidad.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_otros_entidad.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_otros_entidad.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_otros_entidad.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 102)
        Me.Control_lista_axentes_otros_entidad.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 102)
        Me.Control_lista_axentes_otros_entidad.Location = New System.Drawing.Point(250, 46)
        Me.Control_lista_axentes_otros_entidad.Modificado = False
        Me.Control_lista_axentes_otros_entidad.Name = "Control_lista_axentes_otros_entidad"
        Me.Control_lista_axentes_otros_entidad.Size = New System.Drawing.Size(528, 118)
        Me.Control_lista_axentes_otros_entidad.Size_panel = New System.Drawing.Size(528, 100)
        Me.Control_lista_axentes_otros_entidad.TabIndex = 372
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label16.Location = New System.Drawing.Point(16, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(232, 32)
        Me.Label16.TabIndex = 371
        Me.Label16.Text = "Entidad de control de calidad de la edificación"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.tb_defectos)
        Me.Panel5.Controls.Add(Me.lb_defectos)
        Me.Panel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel5.Location = New System.Drawing.Point(8, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(817, 520)
        Me.Panel5.TabIndex = 313
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(16, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(728, 23)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Anexo A Acta de recepción de edificio"
        '
        'tb_defectos
        '
        Me.tb_defectos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_defectos.Location = New System.Drawing.Point(64, 80)
        Me.tb_defectos.Multiline = True
        Me.tb_defectos.Name = "tb_defectos"
        Me.tb_defectos.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tb_defectos.Size = New System.Drawing.Size(690, 200)
        Me.tb_defectos.TabIndex = 2
        Me.tb_defectos.Text = ""
        '
        'lb_defectos
        '
        Me.lb_defectos.Location = New System.Drawing.Point(16, 46)
        Me.lb_defectos.Name = "lb_defectos"
        Me.lb_defectos.Size = New System.Drawing.Size(728, 23)
        Me.lb_defectos.TabIndex = 5
        Me.lb_defectos.Text = "Detalle de los defectos observados (describirlos pormenorizadamente)"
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
        Me.Label187.TabIndex = 328
        Me.Label187.Text = "Acta de recepción parcial de obras de edificación correspondiente a fases termina" & _
        "das"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 347
        '
        'Frm_doc_loe4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 49
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Frm_doc_loe4"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.panel_acta_subsanacion.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
