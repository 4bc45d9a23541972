Partial Class frm_comunicacion_encargo
    Inherits formulario_resx.form_resx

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

    Friend WithEvents WinLabel1 As System.Windows.Forms.Label
    Friend WithEvents ck_representante As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Panel_representantes As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lb_objeto_encargo As System.Windows.Forms.Label
    Friend WithEvents lb_fases As System.Windows.Forms.Label
    Friend WithEvents ck_estudio_previo As System.Windows.Forms.CheckBox
    Friend WithEvents ck_Anteproyecto As System.Windows.Forms.CheckBox
    Friend WithEvents ck_proyecto_ejecucion As System.Windows.Forms.CheckBox
    Friend WithEvents ck_direccion_obra As System.Windows.Forms.CheckBox
    Friend WithEvents lb_num_viviendas As System.Windows.Forms.Label
    Friend WithEvents tb_num_viviendas As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_obra_ofic_no As System.Windows.Forms.RadioButton
    Friend WithEvents rb_obra_ofic_si As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_vivienda_PO As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rb_vivienda_PO_si As System.Windows.Forms.RadioButton
    Friend WithEvents rb_vivienda_PO_no As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lb_fase_proyecto As System.Windows.Forms.Label
    Friend WithEvents lb_coordinacionSS_proyecto As System.Windows.Forms.Label
    Friend WithEvents lb_redaccion_estudio_basico_SS As System.Windows.Forms.Label
    Friend WithEvents lb_redaccion_estudio_SS As System.Windows.Forms.Label
    Friend WithEvents lb_coordinacionSS_direccion_obra As System.Windows.Forms.Label
    Friend WithEvents lb_fase_direccion_obra As System.Windows.Forms.Label
    Friend WithEvents rb_fase_proyecto_1_si As System.Windows.Forms.RadioButton
    Friend WithEvents rb_fase_proyecto_1_no As System.Windows.Forms.RadioButton
    Friend WithEvents rb_fase_proyecto_2_si As System.Windows.Forms.RadioButton
    Friend WithEvents rb_fase_proyecto_2_no As System.Windows.Forms.RadioButton
    Friend WithEvents rb_fase_proyecto_3_si As System.Windows.Forms.RadioButton
    Friend WithEvents rb_fase_proyecto_3_no As System.Windows.Forms.RadioButton
    Friend WithEvents rb_fase_direccion_obra_1_si As System.Windows.Forms.RadioButton
    Friend WithEvents rb_fase_direccion_obra_1_no As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ck_documentacion As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ck_proyecto_basico As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents rb_gestion_cobro_si As System.Windows.Forms.RadioButton
    Friend WithEvents rb_gestion_cobro_no As System.Windows.Forms.RadioButton
    Friend WithEvents lb_gestion_cobro As System.Windows.Forms.Label
    Public WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents Btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents Btn_grabar As System.Windows.Forms.Button
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents TextControl_invisible As controles.TextControl_01
    Friend WithEvents Panel_invisible As System.Windows.Forms.Panel
    Friend WithEvents Control_lista_axentes_sociedad As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_arquitecto As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_representante As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_cliente As Agentes.Control_lista_axentes

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_comunicacion_encargo))
        Me.Panel_representantes = New System.Windows.Forms.Panel
        Me.WinLabel1 = New System.Windows.Forms.Label
        Me.Control_lista_axentes_representante = New Agentes.Control_lista_axentes
        Me.ck_representante = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_sociedad = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_arquitecto = New Agentes.Control_lista_axentes
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Btn_rematar = New System.Windows.Forms.Button
        Me.Btn_visualizar = New System.Windows.Forms.Button
        Me.Btn_grabar = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.rb_gestion_cobro_si = New System.Windows.Forms.RadioButton
        Me.rb_gestion_cobro_no = New System.Windows.Forms.RadioButton
        Me.lb_gestion_cobro = New System.Windows.Forms.Label
        Me.ck_proyecto_basico = New System.Windows.Forms.CheckBox
        Me.ck_documentacion = New System.Windows.Forms.CheckBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.rb_fase_direccion_obra_1_si = New System.Windows.Forms.RadioButton
        Me.rb_fase_direccion_obra_1_no = New System.Windows.Forms.RadioButton
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.rb_fase_proyecto_3_si = New System.Windows.Forms.RadioButton
        Me.rb_fase_proyecto_3_no = New System.Windows.Forms.RadioButton
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.rb_fase_proyecto_2_si = New System.Windows.Forms.RadioButton
        Me.rb_fase_proyecto_2_no = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.rb_fase_proyecto_1_si = New System.Windows.Forms.RadioButton
        Me.rb_fase_proyecto_1_no = New System.Windows.Forms.RadioButton
        Me.lb_coordinacionSS_direccion_obra = New System.Windows.Forms.Label
        Me.lb_fase_direccion_obra = New System.Windows.Forms.Label
        Me.lb_redaccion_estudio_SS = New System.Windows.Forms.Label
        Me.lb_redaccion_estudio_basico_SS = New System.Windows.Forms.Label
        Me.lb_coordinacionSS_proyecto = New System.Windows.Forms.Label
        Me.lb_fase_proyecto = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel_vivienda_PO = New System.Windows.Forms.Panel
        Me.rb_vivienda_PO_si = New System.Windows.Forms.RadioButton
        Me.rb_vivienda_PO_no = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.rb_obra_ofic_si = New System.Windows.Forms.RadioButton
        Me.rb_obra_ofic_no = New System.Windows.Forms.RadioButton
        Me.tb_num_viviendas = New System.Windows.Forms.TextBox
        Me.lb_num_viviendas = New System.Windows.Forms.Label
        Me.ck_direccion_obra = New System.Windows.Forms.CheckBox
        Me.ck_proyecto_ejecucion = New System.Windows.Forms.CheckBox
        Me.ck_Anteproyecto = New System.Windows.Forms.CheckBox
        Me.ck_estudio_previo = New System.Windows.Forms.CheckBox
        Me.lb_fases = New System.Windows.Forms.Label
        Me.lb_objeto_encargo = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.TextControl_invisible = New controles.TextControl_01
        Me.Panel_invisible = New System.Windows.Forms.Panel
        Me.Panel_representantes.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel_vivienda_PO.SuspendLayout()
        Me.Panel_invisible.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_representantes
        '
        Me.Panel_representantes.Controls.Add(Me.WinLabel1)
        Me.Panel_representantes.Controls.Add(Me.Control_lista_axentes_representante)
        Me.Panel_representantes.Location = New System.Drawing.Point(8, 306)
        Me.Panel_representantes.Name = "Panel_representantes"
        Me.Panel_representantes.Size = New System.Drawing.Size(792, 66)
        Me.Panel_representantes.TabIndex = 174
        Me.Panel_representantes.Visible = False
        '
        'WinLabel1
        '
        Me.WinLabel1.BackColor = System.Drawing.Color.White
        Me.WinLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel1.ForeColor = System.Drawing.Color.Black
        Me.WinLabel1.Location = New System.Drawing.Point(8, 8)
        Me.WinLabel1.Name = "WinLabel1"
        Me.WinLabel1.Size = New System.Drawing.Size(232, 24)
        Me.WinLabel1.TabIndex = 160
        Me.WinLabel1.Text = "Representantes"
        Me.WinLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_lista_axentes_representante
        '
        Me.Control_lista_axentes_representante.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_representante.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_representante.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_representante.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_representante.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_representante.Location = New System.Drawing.Point(242, 8)
        Me.Control_lista_axentes_representante.Modificado = False
        Me.Control_lista_axentes_representante.Name = "Control_lista_axentes_representante"
        Me.Control_lista_axentes_representante.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_representante.Size_panel = New System.Drawing.Size(528, 26)
        Me.Control_lista_axentes_representante.TabIndex = 397
        '
        'ck_representante
        '
        Me.ck_representante.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_representante.Location = New System.Drawing.Point(8, 282)
        Me.ck_representante.Name = "ck_representante"
        Me.ck_representante.Size = New System.Drawing.Size(312, 24)
        Me.ck_representante.TabIndex = 173
        Me.ck_representante.Text = "Marque si el cliente es representado por alguien"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 184)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 24)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = "Clientes"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(16, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 24)
        Me.Label3.TabIndex = 178
        Me.Label3.Text = "Sociedad"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(16, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(232, 24)
        Me.Label4.TabIndex = 179
        Me.Label4.Text = "Arquitectos"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_sociedad)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_arquitecto)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel_representantes)
        Me.Panel1.Controls.Add(Me.ck_representante)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(818, 520)
        Me.Panel1.TabIndex = 180
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_cliente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_cliente.Location = New System.Drawing.Point(250, 184)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(528, 24)
        Me.Control_lista_axentes_cliente.TabIndex = 396
        '
        'Control_lista_axentes_sociedad
        '
        Me.Control_lista_axentes_sociedad.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_sociedad.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_sociedad.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_sociedad.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_sociedad.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_sociedad.Location = New System.Drawing.Point(250, 104)
        Me.Control_lista_axentes_sociedad.Modificado = False
        Me.Control_lista_axentes_sociedad.Name = "Control_lista_axentes_sociedad"
        Me.Control_lista_axentes_sociedad.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_sociedad.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_sociedad.TabIndex = 395
        '
        'Control_lista_axentes_arquitecto
        '
        Me.Control_lista_axentes_arquitecto.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_arquitecto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_arquitecto.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_arquitecto.Location = New System.Drawing.Point(250, 24)
        Me.Control_lista_axentes_arquitecto.Modificado = False
        Me.Control_lista_axentes_arquitecto.Name = "Control_lista_axentes_arquitecto"
        Me.Control_lista_axentes_arquitecto.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_arquitecto.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_arquitecto.TabIndex = 394
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.DateTimePicker1.Location = New System.Drawing.Point(250, 390)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(250, 24)
        Me.DateTimePicker1.TabIndex = 180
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
        Me.progressCaracteristicas.TabIndex = 181
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 183
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_seguinte.Visible = False
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 182
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_anterior.Visible = False
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_grabar)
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
        Me.WinRoundPanel1.TabIndex = 184
        '
        'Btn_rematar
        '
        Me.Btn_rematar.BackColor = System.Drawing.Color.White
        Me.Btn_rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_rematar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_rematar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_rematar.Name = "Btn_rematar"
        Me.Btn_rematar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_rematar.TabIndex = 47
        Me.Btn_rematar.Text = "&Finalizar"
        '
        'Btn_visualizar
        '
        Me.Btn_visualizar.BackColor = System.Drawing.Color.White
        Me.Btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_visualizar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.Btn_visualizar.Name = "Btn_visualizar"
        Me.Btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_visualizar.TabIndex = 30
        Me.Btn_visualizar.Text = "&Visualizar"
        '
        'Btn_grabar
        '
        Me.Btn_grabar.BackColor = System.Drawing.Color.White
        Me.Btn_grabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_grabar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_grabar.Location = New System.Drawing.Point(254, 6)
        Me.Btn_grabar.Name = "Btn_grabar"
        Me.Btn_grabar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_grabar.TabIndex = 29
        Me.Btn_grabar.Text = "&Grabar"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.lb_gestion_cobro)
        Me.Panel2.Controls.Add(Me.ck_proyecto_basico)
        Me.Panel2.Controls.Add(Me.ck_documentacion)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.lb_coordinacionSS_direccion_obra)
        Me.Panel2.Controls.Add(Me.lb_fase_direccion_obra)
        Me.Panel2.Controls.Add(Me.lb_redaccion_estudio_SS)
        Me.Panel2.Controls.Add(Me.lb_redaccion_estudio_basico_SS)
        Me.Panel2.Controls.Add(Me.lb_coordinacionSS_proyecto)
        Me.Panel2.Controls.Add(Me.lb_fase_proyecto)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.tb_num_viviendas)
        Me.Panel2.Controls.Add(Me.lb_num_viviendas)
        Me.Panel2.Controls.Add(Me.ck_direccion_obra)
        Me.Panel2.Controls.Add(Me.ck_proyecto_ejecucion)
        Me.Panel2.Controls.Add(Me.ck_Anteproyecto)
        Me.Panel2.Controls.Add(Me.ck_estudio_previo)
        Me.Panel2.Controls.Add(Me.lb_fases)
        Me.Panel2.Controls.Add(Me.lb_objeto_encargo)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(818, 520)
        Me.Panel2.TabIndex = 185
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.rb_gestion_cobro_si)
        Me.Panel7.Controls.Add(Me.rb_gestion_cobro_no)
        Me.Panel7.Location = New System.Drawing.Point(432, 444)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(320, 24)
        Me.Panel7.TabIndex = 33
        '
        'rb_gestion_cobro_si
        '
        Me.rb_gestion_cobro_si.Location = New System.Drawing.Point(16, 8)
        Me.rb_gestion_cobro_si.Name = "rb_gestion_cobro_si"
        Me.rb_gestion_cobro_si.Size = New System.Drawing.Size(104, 16)
        Me.rb_gestion_cobro_si.TabIndex = 25
        Me.rb_gestion_cobro_si.Text = "Sí"
        '
        'rb_gestion_cobro_no
        '
        Me.rb_gestion_cobro_no.Checked = True
        Me.rb_gestion_cobro_no.Location = New System.Drawing.Point(176, 8)
        Me.rb_gestion_cobro_no.Name = "rb_gestion_cobro_no"
        Me.rb_gestion_cobro_no.Size = New System.Drawing.Size(104, 16)
        Me.rb_gestion_cobro_no.TabIndex = 24
        Me.rb_gestion_cobro_no.TabStop = True
        Me.rb_gestion_cobro_no.Text = "No"
        '
        'lb_gestion_cobro
        '
        Me.lb_gestion_cobro.Location = New System.Drawing.Point(16, 444)
        Me.lb_gestion_cobro.Name = "lb_gestion_cobro"
        Me.lb_gestion_cobro.Size = New System.Drawing.Size(344, 24)
        Me.lb_gestion_cobro.TabIndex = 32
        Me.lb_gestion_cobro.Text = "¿El colegio gestionará el cobro de honorarios?"
        '
        'ck_proyecto_basico
        '
        Me.ck_proyecto_basico.Location = New System.Drawing.Point(284, 76)
        Me.ck_proyecto_basico.Name = "ck_proyecto_basico"
        Me.ck_proyecto_basico.Size = New System.Drawing.Size(208, 24)
        Me.ck_proyecto_basico.TabIndex = 31
        Me.ck_proyecto_basico.Text = "Proyecto básico"
        '
        'ck_documentacion
        '
        Me.ck_documentacion.Location = New System.Drawing.Point(512, 76)
        Me.ck_documentacion.Name = "ck_documentacion"
        Me.ck_documentacion.Size = New System.Drawing.Size(208, 24)
        Me.ck_documentacion.TabIndex = 30
        Me.ck_documentacion.Text = "Documentación"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.rb_fase_direccion_obra_1_si)
        Me.Panel6.Controls.Add(Me.rb_fase_direccion_obra_1_no)
        Me.Panel6.Location = New System.Drawing.Point(432, 380)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(320, 24)
        Me.Panel6.TabIndex = 29
        '
        'rb_fase_direccion_obra_1_si
        '
        Me.rb_fase_direccion_obra_1_si.Location = New System.Drawing.Point(16, 8)
        Me.rb_fase_direccion_obra_1_si.Name = "rb_fase_direccion_obra_1_si"
        Me.rb_fase_direccion_obra_1_si.Size = New System.Drawing.Size(104, 16)
        Me.rb_fase_direccion_obra_1_si.TabIndex = 25
        Me.rb_fase_direccion_obra_1_si.Text = "Sí"
        '
        'rb_fase_direccion_obra_1_no
        '
        Me.rb_fase_direccion_obra_1_no.Checked = True
        Me.rb_fase_direccion_obra_1_no.Location = New System.Drawing.Point(176, 8)
        Me.rb_fase_direccion_obra_1_no.Name = "rb_fase_direccion_obra_1_no"
        Me.rb_fase_direccion_obra_1_no.Size = New System.Drawing.Size(104, 16)
        Me.rb_fase_direccion_obra_1_no.TabIndex = 24
        Me.rb_fase_direccion_obra_1_no.TabStop = True
        Me.rb_fase_direccion_obra_1_no.Text = "No"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.rb_fase_proyecto_3_si)
        Me.Panel5.Controls.Add(Me.rb_fase_proyecto_3_no)
        Me.Panel5.Location = New System.Drawing.Point(432, 332)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(320, 24)
        Me.Panel5.TabIndex = 28
        '
        'rb_fase_proyecto_3_si
        '
        Me.rb_fase_proyecto_3_si.Location = New System.Drawing.Point(16, 8)
        Me.rb_fase_proyecto_3_si.Name = "rb_fase_proyecto_3_si"
        Me.rb_fase_proyecto_3_si.Size = New System.Drawing.Size(104, 16)
        Me.rb_fase_proyecto_3_si.TabIndex = 23
        Me.rb_fase_proyecto_3_si.Text = "Sí"
        '
        'rb_fase_proyecto_3_no
        '
        Me.rb_fase_proyecto_3_no.Checked = True
        Me.rb_fase_proyecto_3_no.Location = New System.Drawing.Point(176, 8)
        Me.rb_fase_proyecto_3_no.Name = "rb_fase_proyecto_3_no"
        Me.rb_fase_proyecto_3_no.Size = New System.Drawing.Size(104, 16)
        Me.rb_fase_proyecto_3_no.TabIndex = 22
        Me.rb_fase_proyecto_3_no.TabStop = True
        Me.rb_fase_proyecto_3_no.Text = "No"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.rb_fase_proyecto_2_si)
        Me.Panel4.Controls.Add(Me.rb_fase_proyecto_2_no)
        Me.Panel4.Location = New System.Drawing.Point(432, 308)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(320, 24)
        Me.Panel4.TabIndex = 27
        '
        'rb_fase_proyecto_2_si
        '
        Me.rb_fase_proyecto_2_si.Location = New System.Drawing.Point(16, 8)
        Me.rb_fase_proyecto_2_si.Name = "rb_fase_proyecto_2_si"
        Me.rb_fase_proyecto_2_si.Size = New System.Drawing.Size(104, 16)
        Me.rb_fase_proyecto_2_si.TabIndex = 21
        Me.rb_fase_proyecto_2_si.Text = "Sí"
        '
        'rb_fase_proyecto_2_no
        '
        Me.rb_fase_proyecto_2_no.Checked = True
        Me.rb_fase_proyecto_2_no.Location = New System.Drawing.Point(176, 8)
        Me.rb_fase_proyecto_2_no.Name = "rb_fase_proyecto_2_no"
        Me.rb_fase_proyecto_2_no.Size = New System.Drawing.Size(104, 16)
        Me.rb_fase_proyecto_2_no.TabIndex = 20
        Me.rb_fase_proyecto_2_no.TabStop = True
        Me.rb_fase_proyecto_2_no.Text = "No"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rb_fase_proyecto_1_si)
        Me.Panel3.Controls.Add(Me.rb_fase_proyecto_1_no)
        Me.Panel3.Location = New System.Drawing.Point(432, 284)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(320, 24)
        Me.Panel3.TabIndex = 26
        '
        'rb_fase_proyecto_1_si
        '
        Me.rb_fase_proyecto_1_si.Location = New System.Drawing.Point(16, 8)
        Me.rb_fase_proyecto_1_si.Name = "rb_fase_proyecto_1_si"
        Me.rb_fase_proyecto_1_si.Size = New System.Drawing.Size(104, 16)
        Me.rb_fase_proyecto_1_si.TabIndex = 19
        Me.rb_fase_proyecto_1_si.Text = "Sí"
        '
        'rb_fase_proyecto_1_no
        '
        Me.rb_fase_proyecto_1_no.Checked = True
        Me.rb_fase_proyecto_1_no.Location = New System.Drawing.Point(176, 8)
        Me.rb_fase_proyecto_1_no.Name = "rb_fase_proyecto_1_no"
        Me.rb_fase_proyecto_1_no.Size = New System.Drawing.Size(104, 16)
        Me.rb_fase_proyecto_1_no.TabIndex = 18
        Me.rb_fase_proyecto_1_no.TabStop = True
        Me.rb_fase_proyecto_1_no.Text = "No"
        '
        'lb_coordinacionSS_direccion_obra
        '
        Me.lb_coordinacionSS_direccion_obra.Location = New System.Drawing.Point(32, 388)
        Me.lb_coordinacionSS_direccion_obra.Name = "lb_coordinacionSS_direccion_obra"
        Me.lb_coordinacionSS_direccion_obra.Size = New System.Drawing.Size(344, 24)
        Me.lb_coordinacionSS_direccion_obra.TabIndex = 17
        Me.lb_coordinacionSS_direccion_obra.Text = "Coordinación en Materia de Seguridad y Salud"
        '
        'lb_fase_direccion_obra
        '
        Me.lb_fase_direccion_obra.Location = New System.Drawing.Point(16, 364)
        Me.lb_fase_direccion_obra.Name = "lb_fase_direccion_obra"
        Me.lb_fase_direccion_obra.Size = New System.Drawing.Size(224, 23)
        Me.lb_fase_direccion_obra.TabIndex = 16
        Me.lb_fase_direccion_obra.Text = "Fase de dirección de obra"
        '
        'lb_redaccion_estudio_SS
        '
        Me.lb_redaccion_estudio_SS.Location = New System.Drawing.Point(32, 340)
        Me.lb_redaccion_estudio_SS.Name = "lb_redaccion_estudio_SS"
        Me.lb_redaccion_estudio_SS.Size = New System.Drawing.Size(344, 24)
        Me.lb_redaccion_estudio_SS.TabIndex = 15
        Me.lb_redaccion_estudio_SS.Text = "Redacción del Estudio de Seguridad y Salud"
        '
        'lb_redaccion_estudio_basico_SS
        '
        Me.lb_redaccion_estudio_basico_SS.Location = New System.Drawing.Point(32, 316)
        Me.lb_redaccion_estudio_basico_SS.Name = "lb_redaccion_estudio_basico_SS"
        Me.lb_redaccion_estudio_basico_SS.Size = New System.Drawing.Size(344, 24)
        Me.lb_redaccion_estudio_basico_SS.TabIndex = 14
        Me.lb_redaccion_estudio_basico_SS.Text = "Redacción del Estudio Básico de Seguridad y Salud"
        '
        'lb_coordinacionSS_proyecto
        '
        Me.lb_coordinacionSS_proyecto.Location = New System.Drawing.Point(32, 292)
        Me.lb_coordinacionSS_proyecto.Name = "lb_coordinacionSS_proyecto"
        Me.lb_coordinacionSS_proyecto.Size = New System.Drawing.Size(344, 24)
        Me.lb_coordinacionSS_proyecto.TabIndex = 13
        Me.lb_coordinacionSS_proyecto.Text = "Coordinación en Materia de Seguridad y Salud"
        '
        'lb_fase_proyecto
        '
        Me.lb_fase_proyecto.Location = New System.Drawing.Point(16, 268)
        Me.lb_fase_proyecto.Name = "lb_fase_proyecto"
        Me.lb_fase_proyecto.Size = New System.Drawing.Size(224, 23)
        Me.lb_fase_proyecto.TabIndex = 12
        Me.lb_fase_proyecto.Text = "Fase de proyecto"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 244)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(536, 23)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Fases encargadas en seguridad y salud (R.D. 1627/97)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel_vivienda_PO)
        Me.GroupBox1.Controls.Add(Me.rb_obra_ofic_si)
        Me.GroupBox1.Controls.Add(Me.rb_obra_ofic_no)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 140)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(696, 96)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "¿Es obra oficial?"
        '
        'Panel_vivienda_PO
        '
        Me.Panel_vivienda_PO.Controls.Add(Me.rb_vivienda_PO_si)
        Me.Panel_vivienda_PO.Controls.Add(Me.rb_vivienda_PO_no)
        Me.Panel_vivienda_PO.Controls.Add(Me.Label5)
        Me.Panel_vivienda_PO.Location = New System.Drawing.Point(168, 16)
        Me.Panel_vivienda_PO.Name = "Panel_vivienda_PO"
        Me.Panel_vivienda_PO.Size = New System.Drawing.Size(520, 40)
        Me.Panel_vivienda_PO.TabIndex = 2
        Me.Panel_vivienda_PO.Visible = False
        '
        'rb_vivienda_PO_si
        '
        Me.rb_vivienda_PO_si.Location = New System.Drawing.Point(248, 8)
        Me.rb_vivienda_PO_si.Name = "rb_vivienda_PO_si"
        Me.rb_vivienda_PO_si.TabIndex = 3
        Me.rb_vivienda_PO_si.Text = "Sí"
        '
        'rb_vivienda_PO_no
        '
        Me.rb_vivienda_PO_no.Checked = True
        Me.rb_vivienda_PO_no.Location = New System.Drawing.Point(408, 8)
        Me.rb_vivienda_PO_no.Name = "rb_vivienda_PO_no"
        Me.rb_vivienda_PO_no.TabIndex = 2
        Me.rb_vivienda_PO_no.TabStop = True
        Me.rb_vivienda_PO_no.Text = "No"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(224, 23)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "¿Es vivienda de  Protección oficial?"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rb_obra_ofic_si
        '
        Me.rb_obra_ofic_si.Location = New System.Drawing.Point(16, 24)
        Me.rb_obra_ofic_si.Name = "rb_obra_ofic_si"
        Me.rb_obra_ofic_si.TabIndex = 1
        Me.rb_obra_ofic_si.Text = "Sí"
        '
        'rb_obra_ofic_no
        '
        Me.rb_obra_ofic_no.Checked = True
        Me.rb_obra_ofic_no.Location = New System.Drawing.Point(16, 56)
        Me.rb_obra_ofic_no.Name = "rb_obra_ofic_no"
        Me.rb_obra_ofic_no.TabIndex = 0
        Me.rb_obra_ofic_no.TabStop = True
        Me.rb_obra_ofic_no.Text = "No"
        '
        'tb_num_viviendas
        '
        Me.tb_num_viviendas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_num_viviendas.Location = New System.Drawing.Point(320, 108)
        Me.tb_num_viviendas.Name = "tb_num_viviendas"
        Me.tb_num_viviendas.Size = New System.Drawing.Size(144, 24)
        Me.tb_num_viviendas.TabIndex = 8
        Me.tb_num_viviendas.Text = ""
        Me.tb_num_viviendas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lb_num_viviendas
        '
        Me.lb_num_viviendas.Location = New System.Drawing.Point(32, 108)
        Me.lb_num_viviendas.Name = "lb_num_viviendas"
        Me.lb_num_viviendas.Size = New System.Drawing.Size(248, 23)
        Me.lb_num_viviendas.TabIndex = 7
        Me.lb_num_viviendas.Text = "Numero de viviendas"
        '
        'ck_direccion_obra
        '
        Me.ck_direccion_obra.Location = New System.Drawing.Point(512, 52)
        Me.ck_direccion_obra.Name = "ck_direccion_obra"
        Me.ck_direccion_obra.Size = New System.Drawing.Size(208, 24)
        Me.ck_direccion_obra.TabIndex = 5
        Me.ck_direccion_obra.Text = "Dirección de obra"
        '
        'ck_proyecto_ejecucion
        '
        Me.ck_proyecto_ejecucion.Location = New System.Drawing.Point(512, 28)
        Me.ck_proyecto_ejecucion.Name = "ck_proyecto_ejecucion"
        Me.ck_proyecto_ejecucion.Size = New System.Drawing.Size(208, 24)
        Me.ck_proyecto_ejecucion.TabIndex = 4
        Me.ck_proyecto_ejecucion.Text = "Proyecto de ejecución"
        '
        'ck_Anteproyecto
        '
        Me.ck_Anteproyecto.Location = New System.Drawing.Point(284, 52)
        Me.ck_Anteproyecto.Name = "ck_Anteproyecto"
        Me.ck_Anteproyecto.Size = New System.Drawing.Size(208, 24)
        Me.ck_Anteproyecto.TabIndex = 3
        Me.ck_Anteproyecto.Text = "Anteproyecto"
        '
        'ck_estudio_previo
        '
        Me.ck_estudio_previo.Location = New System.Drawing.Point(284, 28)
        Me.ck_estudio_previo.Name = "ck_estudio_previo"
        Me.ck_estudio_previo.Size = New System.Drawing.Size(208, 24)
        Me.ck_estudio_previo.TabIndex = 2
        Me.ck_estudio_previo.Text = "Estudio previo"
        '
        'lb_fases
        '
        Me.lb_fases.Location = New System.Drawing.Point(32, 32)
        Me.lb_fases.Name = "lb_fases"
        Me.lb_fases.TabIndex = 1
        Me.lb_fases.Text = "Fases:"
        '
        'lb_objeto_encargo
        '
        Me.lb_objeto_encargo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_objeto_encargo.Location = New System.Drawing.Point(16, 8)
        Me.lb_objeto_encargo.Name = "lb_objeto_encargo"
        Me.lb_objeto_encargo.Size = New System.Drawing.Size(216, 23)
        Me.lb_objeto_encargo.TabIndex = 0
        Me.lb_objeto_encargo.Text = "Objeto de encargo"
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label187.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.Location = New System.Drawing.Point(4, 8)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(825, 24)
        Me.Label187.TabIndex = 321
        Me.Label187.Text = "Comunicación de encargo profesional"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 353
        '
        'TextControl_invisible
        '
        Me.TextControl_invisible.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextControl_invisible.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_invisible.Name = "TextControl_invisible"
        Me.TextControl_invisible.Size = New System.Drawing.Size(725, 384)
        Me.TextControl_invisible.TabIndex = 322
        '
        'Panel_invisible
        '
        Me.Panel_invisible.Controls.Add(Me.TextControl_invisible)
        Me.Panel_invisible.Location = New System.Drawing.Point(40, 100)
        Me.Panel_invisible.Name = "Panel_invisible"
        Me.Panel_invisible.Size = New System.Drawing.Size(725, 384)
        Me.Panel_invisible.TabIndex = 323
        '
        'frm_comunicacion_encargo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.Panel_invisible)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 18
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_comunicacion_encargo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_comunicacion_encargo"
        Me.Panel_representantes.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel_vivienda_PO.ResumeLayout(False)
        Me.Panel_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
