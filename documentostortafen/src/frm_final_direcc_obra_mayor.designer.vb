Partial Class frm_final_direcc_obra_mayor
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

    Friend WithEvents cb_delegacion As System.Windows.Forms.ComboBox
    Friend WithEvents lb_delegacion As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar As System.Windows.Forms.Button
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents WinLabel1 As System.Windows.Forms.Label
    Friend WithEvents WinLabel2 As System.Windows.Forms.Label
    Friend WithEvents WinLabel7 As System.Windows.Forms.Label
    Friend WithEvents WinLabel6 As System.Windows.Forms.Label
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lb_aparejador As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lb_fecha_expedicion As System.Windows.Forms.Label
    Friend WithEvents lb_fecha_finalizacion As System.Windows.Forms.Label
    Public WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Control_lista_axentes_arquitecto As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_arquitecto_autor As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_constructor As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_cliente As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_arquitecto_tecnico As Agentes.Control_lista_axentes

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_final_direcc_obra_mayor))
        Me.cb_delegacion = New System.Windows.Forms.ComboBox
        Me.lb_delegacion = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.btn_grabar = New System.Windows.Forms.Button
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.WinLabel1 = New System.Windows.Forms.Label
        Me.WinLabel2 = New System.Windows.Forms.Label
        Me.WinLabel7 = New System.Windows.Forms.Label
        Me.WinLabel6 = New System.Windows.Forms.Label
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.lb_fecha_expedicion = New System.Windows.Forms.Label
        Me.lb_fecha_finalizacion = New System.Windows.Forms.Label
        Me.lb_aparejador = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Control_lista_axentes_arquitecto = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_arquitecto_autor = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_constructor = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_arquitecto_tecnico = New Agentes.Control_lista_axentes
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cb_delegacion
        '
        Me.cb_delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_delegacion.ItemHeight = 16
        Me.cb_delegacion.Items.AddRange(New Object() {"A Coruña", "Ferrol", "Lugo", "Ourense", "Pontevedra", "Santiago de Compostela", "Vigo"})
        Me.cb_delegacion.Location = New System.Drawing.Point(250, 96)
        Me.cb_delegacion.Name = "cb_delegacion"
        Me.cb_delegacion.Size = New System.Drawing.Size(232, 24)
        Me.cb_delegacion.TabIndex = 200
        '
        'lb_delegacion
        '
        Me.lb_delegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_delegacion.ForeColor = System.Drawing.Color.Black
        Me.lb_delegacion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_delegacion.Location = New System.Drawing.Point(16, 96)
        Me.lb_delegacion.Name = "lb_delegacion"
        Me.lb_delegacion.Size = New System.Drawing.Size(232, 24)
        Me.lb_delegacion.TabIndex = 199
        Me.lb_delegacion.Text = "Delegación:"
        Me.lb_delegacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.WinRoundPanel1.TabIndex = 195
        '
        'btn_finalizar
        '
        Me.btn_finalizar.BackColor = System.Drawing.Color.White
        Me.btn_finalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_finalizar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_finalizar.ImeMode = System.Windows.Forms.ImeMode.NoControl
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
        Me.btn_grabar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_grabar.ImeMode = System.Windows.Forms.ImeMode.NoControl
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
        Me.btn_visualizar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_visualizar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_visualizar.Name = "btn_visualizar"
        Me.btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_visualizar.TabIndex = 0
        Me.btn_visualizar.Text = "Visualizar"
        '
        'WinLabel1
        '
        Me.WinLabel1.BackColor = System.Drawing.Color.White
        Me.WinLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel1.ForeColor = System.Drawing.Color.Black
        Me.WinLabel1.Location = New System.Drawing.Point(16, 154)
        Me.WinLabel1.Name = "WinLabel1"
        Me.WinLabel1.Size = New System.Drawing.Size(232, 24)
        Me.WinLabel1.TabIndex = 192
        Me.WinLabel1.Text = "Arquitecto autor del proyecto"
        Me.WinLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinLabel2
        '
        Me.WinLabel2.BackColor = System.Drawing.Color.White
        Me.WinLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel2.ForeColor = System.Drawing.Color.Black
        Me.WinLabel2.Location = New System.Drawing.Point(16, 314)
        Me.WinLabel2.Name = "WinLabel2"
        Me.WinLabel2.Size = New System.Drawing.Size(232, 24)
        Me.WinLabel2.TabIndex = 190
        Me.WinLabel2.Text = "Contratista"
        Me.WinLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinLabel7
        '
        Me.WinLabel7.BackColor = System.Drawing.Color.White
        Me.WinLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel7.ForeColor = System.Drawing.Color.Black
        Me.WinLabel7.Location = New System.Drawing.Point(16, 24)
        Me.WinLabel7.Name = "WinLabel7"
        Me.WinLabel7.Size = New System.Drawing.Size(232, 24)
        Me.WinLabel7.TabIndex = 188
        Me.WinLabel7.Text = "Arquitecto que firma el certificado"
        Me.WinLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinLabel6
        '
        Me.WinLabel6.BackColor = System.Drawing.Color.White
        Me.WinLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel6.ForeColor = System.Drawing.Color.Black
        Me.WinLabel6.Location = New System.Drawing.Point(16, 224)
        Me.WinLabel6.Name = "WinLabel6"
        Me.WinLabel6.Size = New System.Drawing.Size(232, 24)
        Me.WinLabel6.TabIndex = 186
        Me.WinLabel6.Text = "Clientes"
        Me.WinLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.progressCaracteristicas.TabIndex = 202
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 204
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
        Me.LinkLabel_anterior.TabIndex = 203
        Me.LinkLabel_anterior.TabStop = True
        Me.LinkLabel_anterior.Text = "Anterior"
        Me.LinkLabel_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_arquitecto)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_arquitecto_autor)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_constructor)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Panel1.Controls.Add(Me.WinLabel6)
        Me.Panel1.Controls.Add(Me.WinLabel1)
        Me.Panel1.Controls.Add(Me.lb_delegacion)
        Me.Panel1.Controls.Add(Me.cb_delegacion)
        Me.Panel1.Controls.Add(Me.WinLabel2)
        Me.Panel1.Controls.Add(Me.WinLabel7)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(818, 520)
        Me.Panel1.TabIndex = 205
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Control_lista_axentes_arquitecto_tecnico)
        Me.Panel2.Controls.Add(Me.DateTimePicker1)
        Me.Panel2.Controls.Add(Me.DateTimePicker2)
        Me.Panel2.Controls.Add(Me.lb_fecha_expedicion)
        Me.Panel2.Controls.Add(Me.lb_fecha_finalizacion)
        Me.Panel2.Controls.Add(Me.lb_aparejador)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(818, 520)
        Me.Panel2.TabIndex = 206
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(250, 98)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(250, 22)
        Me.DateTimePicker1.TabIndex = 201
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker2.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(250, 140)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(250, 22)
        Me.DateTimePicker2.TabIndex = 202
        '
        'lb_fecha_expedicion
        '
        Me.lb_fecha_expedicion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_fecha_expedicion.ForeColor = System.Drawing.Color.Black
        Me.lb_fecha_expedicion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_fecha_expedicion.Location = New System.Drawing.Point(16, 98)
        Me.lb_fecha_expedicion.Name = "lb_fecha_expedicion"
        Me.lb_fecha_expedicion.Size = New System.Drawing.Size(232, 24)
        Me.lb_fecha_expedicion.TabIndex = 203
        Me.lb_fecha_expedicion.Text = "Fecha de expedición del documento:"
        Me.lb_fecha_expedicion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_fecha_finalizacion
        '
        Me.lb_fecha_finalizacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_fecha_finalizacion.ForeColor = System.Drawing.Color.Black
        Me.lb_fecha_finalizacion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_fecha_finalizacion.Location = New System.Drawing.Point(16, 140)
        Me.lb_fecha_finalizacion.Name = "lb_fecha_finalizacion"
        Me.lb_fecha_finalizacion.Size = New System.Drawing.Size(232, 24)
        Me.lb_fecha_finalizacion.TabIndex = 204
        Me.lb_fecha_finalizacion.Text = "Fecha de finalización de obra:"
        Me.lb_fecha_finalizacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_aparejador
        '
        Me.lb_aparejador.BackColor = System.Drawing.Color.White
        Me.lb_aparejador.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_aparejador.ForeColor = System.Drawing.Color.Black
        Me.lb_aparejador.Location = New System.Drawing.Point(16, 24)
        Me.lb_aparejador.Name = "lb_aparejador"
        Me.lb_aparejador.Size = New System.Drawing.Size(232, 24)
        Me.lb_aparejador.TabIndex = 188
        Me.lb_aparejador.Text = "Aparejador "
        Me.lb_aparejador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label187.TabIndex = 324
        Me.Label187.Text = "Certificación final de la dirección de la obra (mayor)"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 356
        '
        'Control_lista_axentes_arquitecto
        '
        Me.Control_lista_axentes_arquitecto.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_arquitecto.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Control_lista_axentes_arquitecto.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_arquitecto.Location = New System.Drawing.Point(250, 24)
        Me.Control_lista_axentes_arquitecto.Modificado = False
        Me.Control_lista_axentes_arquitecto.Name = "Control_lista_axentes_arquitecto"
        Me.Control_lista_axentes_arquitecto.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_arquitecto.Size_panel = New System.Drawing.Size(528, 24)
        Me.Control_lista_axentes_arquitecto.TabIndex = 400
        '
        'Control_lista_axentes_arquitecto_autor
        '
        Me.Control_lista_axentes_arquitecto_autor.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_arquitecto_autor.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Control_lista_axentes_arquitecto_autor.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_arquitecto_autor.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_arquitecto_autor.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_arquitecto_autor.Location = New System.Drawing.Point(252, 154)
        Me.Control_lista_axentes_arquitecto_autor.Modificado = False
        Me.Control_lista_axentes_arquitecto_autor.Name = "Control_lista_axentes_arquitecto_autor"
        Me.Control_lista_axentes_arquitecto_autor.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_arquitecto_autor.Size_panel = New System.Drawing.Size(528, 26)
        Me.Control_lista_axentes_arquitecto_autor.TabIndex = 401
        '
        'Control_lista_axentes_constructor
        '
        Me.Control_lista_axentes_constructor.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_constructor.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Control_lista_axentes_constructor.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_constructor.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_constructor.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_constructor.Location = New System.Drawing.Point(250, 314)
        Me.Control_lista_axentes_constructor.Modificado = False
        Me.Control_lista_axentes_constructor.Name = "Control_lista_axentes_constructor"
        Me.Control_lista_axentes_constructor.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_constructor.Size_panel = New System.Drawing.Size(528, 26)
        Me.Control_lista_axentes_constructor.TabIndex = 399
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_cliente.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_cliente.Location = New System.Drawing.Point(250, 224)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(528, 24)
        Me.Control_lista_axentes_cliente.TabIndex = 398
        '
        'Control_lista_axentes_arquitecto_tecnico
        '
        Me.Control_lista_axentes_arquitecto_tecnico.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_arquitecto_tecnico.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Control_lista_axentes_arquitecto_tecnico.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_arquitecto_tecnico.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_arquitecto_tecnico.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_arquitecto_tecnico.Location = New System.Drawing.Point(250, 24)
        Me.Control_lista_axentes_arquitecto_tecnico.Modificado = False
        Me.Control_lista_axentes_arquitecto_tecnico.Name = "Control_lista_axentes_arquitecto_tecnico"
        Me.Control_lista_axentes_arquitecto_tecnico.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_arquitecto_tecnico.Size_panel = New System.Drawing.Size(528, 24)
        Me.Control_lista_axentes_arquitecto_tecnico.TabIndex = 397
        '
        'frm_final_direcc_obra_mayor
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
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 5
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_final_direcc_obra_mayor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_final_direcc_obra_mayor"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
