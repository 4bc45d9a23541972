Partial Class Form_caracteristicas_cons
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

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel_fases_obra As System.Windows.Forms.Panel
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents tb_desc_demoliciones As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lb_titulo_dem As System.Windows.Forms.Label
    Friend WithEvents tb_desc_movimientos As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tb_desc_cimentacion As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tb_desc_cubiertas As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tb_desc_cerramientos As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tb_desc_acabados As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tb_desc_inst As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents lbl_titulo As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_caracteristicas_cons))
        Me.Panel_fases_obra = New System.Windows.Forms.Panel()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.WinRoundPanel1 = New controles.PanelRedondeado()
        Me.btn_finalizar = New System.Windows.Forms.Button()
        Me.btn_visualizar = New System.Windows.Forms.Button()
        Me.btn_grabar_datos = New System.Windows.Forms.Button()
        Me.progressCaracteristicas = New controles.BarraProgreso()
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_titulo = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.tb_desc_demoliciones = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lb_titulo_dem = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.tb_desc_movimientos = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.tb_desc_cimentacion = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.tb_desc_cubiertas = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.tb_desc_cerramientos = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.tb_desc_acabados = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.tb_desc_inst = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lb_cierra_form = New System.Windows.Forms.Label()
        Me.lb_titulo = New System.Windows.Forms.Label()
        Me.Panel_fases_obra.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_fases_obra
        '
        Me.Panel_fases_obra.AutoScroll = True
        Me.Panel_fases_obra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_fases_obra.Controls.Add(Me.CheckBox7)
        Me.Panel_fases_obra.Controls.Add(Me.CheckBox6)
        Me.Panel_fases_obra.Controls.Add(Me.CheckBox5)
        Me.Panel_fases_obra.Controls.Add(Me.CheckBox4)
        Me.Panel_fases_obra.Controls.Add(Me.CheckBox3)
        Me.Panel_fases_obra.Controls.Add(Me.CheckBox2)
        Me.Panel_fases_obra.Controls.Add(Me.CheckBox1)
        Me.Panel_fases_obra.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_fases_obra.Location = New System.Drawing.Point(176, 88)
        Me.Panel_fases_obra.Name = "Panel_fases_obra"
        Me.Panel_fases_obra.Size = New System.Drawing.Size(496, 184)
        Me.Panel_fases_obra.TabIndex = 43
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(10, 155)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox7.TabIndex = 6
        Me.CheckBox7.Text = "Instalaciones"
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(10, 130)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox6.TabIndex = 5
        Me.CheckBox6.Text = "Acabados"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(10, 105)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = "Albañilería y cerramientos"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(10, 80)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "Cubiertas"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(10, 55)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Cimentación y estructuras"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(10, 30)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Movimiento de tierras"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(10, 5)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Demoliciones"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_finalizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 53
        '
        'btn_finalizar
        '
        Me.btn_finalizar.BackColor = System.Drawing.Color.White
        Me.btn_finalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_finalizar.Location = New System.Drawing.Point(6, 6)
        Me.btn_finalizar.Name = "btn_finalizar"
        Me.btn_finalizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_finalizar.TabIndex = 47
        Me.btn_finalizar.Text = "Finalizar"
        '
        'btn_visualizar
        '
        Me.btn_visualizar.BackColor = System.Drawing.Color.White
        Me.btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_visualizar.Name = "btn_visualizar"
        Me.btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_visualizar.TabIndex = 46
        Me.btn_visualizar.Text = "Visualizar"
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
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.Transparent
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 54
        Me.progressCaracteristicas.PasosTotales = 1
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 56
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
        Me.LinkLabel_anterior.TabIndex = 55
        Me.LinkLabel_anterior.TabStop = True
        Me.LinkLabel_anterior.Text = "Anterior"
        Me.LinkLabel_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.lbl_titulo)
        Me.Panel1.Controls.Add(Me.Panel_fases_obra)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(824, 480)
        Me.Panel1.TabIndex = 57
        '
        'lbl_titulo
        '
        Me.lbl_titulo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo.Location = New System.Drawing.Point(184, 56)
        Me.lbl_titulo.Name = "lbl_titulo"
        Me.lbl_titulo.Size = New System.Drawing.Size(480, 24)
        Me.lbl_titulo.TabIndex = 44
        Me.lbl_titulo.Text = "Sinalar o que se executará"
        Me.lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.tb_desc_demoliciones)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.lb_titulo_dem)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(824, 480)
        Me.Panel2.TabIndex = 58
        '
        'tb_desc_demoliciones
        '
        Me.tb_desc_demoliciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_desc_demoliciones.Location = New System.Drawing.Point(88, 96)
        Me.tb_desc_demoliciones.Multiline = True
        Me.tb_desc_demoliciones.Name = "tb_desc_demoliciones"
        Me.tb_desc_demoliciones.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tb_desc_demoliciones.Size = New System.Drawing.Size(600, 152)
        Me.tb_desc_demoliciones.TabIndex = 9
        Me.tb_desc_demoliciones.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(96, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(592, 23)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Modifique el siguiente texto si lo considera necesario "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_titulo_dem
        '
        Me.lb_titulo_dem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_dem.Location = New System.Drawing.Point(96, 32)
        Me.lb_titulo_dem.Name = "lb_titulo_dem"
        Me.lb_titulo_dem.Size = New System.Drawing.Size(592, 23)
        Me.lb_titulo_dem.TabIndex = 7
        Me.lb_titulo_dem.Text = "Demoliciones"
        Me.lb_titulo_dem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.tb_desc_movimientos)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.Location = New System.Drawing.Point(8, 40)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(824, 480)
        Me.Panel3.TabIndex = 59
        '
        'tb_desc_movimientos
        '
        Me.tb_desc_movimientos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_desc_movimientos.Location = New System.Drawing.Point(96, 80)
        Me.tb_desc_movimientos.Multiline = True
        Me.tb_desc_movimientos.Name = "tb_desc_movimientos"
        Me.tb_desc_movimientos.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tb_desc_movimientos.Size = New System.Drawing.Size(600, 152)
        Me.tb_desc_movimientos.TabIndex = 12
        Me.tb_desc_movimientos.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(104, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(592, 23)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Modifique el siguiente texto si lo considera necesario "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(104, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(592, 23)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Movimientos de tierras"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.tb_desc_cimentacion)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel4.Location = New System.Drawing.Point(8, 40)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(824, 480)
        Me.Panel4.TabIndex = 60
        '
        'tb_desc_cimentacion
        '
        Me.tb_desc_cimentacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_desc_cimentacion.Location = New System.Drawing.Point(96, 80)
        Me.tb_desc_cimentacion.Multiline = True
        Me.tb_desc_cimentacion.Name = "tb_desc_cimentacion"
        Me.tb_desc_cimentacion.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tb_desc_cimentacion.Size = New System.Drawing.Size(600, 152)
        Me.tb_desc_cimentacion.TabIndex = 15
        Me.tb_desc_cimentacion.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(104, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(592, 23)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Modifique el siguiente texto si lo considera necesario "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(104, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(592, 23)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Cimentación y estructuras"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.Controls.Add(Me.tb_desc_cubiertas)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel5.Location = New System.Drawing.Point(8, 40)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(824, 480)
        Me.Panel5.TabIndex = 61
        '
        'tb_desc_cubiertas
        '
        Me.tb_desc_cubiertas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_desc_cubiertas.Location = New System.Drawing.Point(96, 96)
        Me.tb_desc_cubiertas.Multiline = True
        Me.tb_desc_cubiertas.Name = "tb_desc_cubiertas"
        Me.tb_desc_cubiertas.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tb_desc_cubiertas.Size = New System.Drawing.Size(600, 152)
        Me.tb_desc_cubiertas.TabIndex = 15
        Me.tb_desc_cubiertas.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(104, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(592, 23)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Modifique el siguiente texto si lo considera necesario "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(104, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(592, 23)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Cubiertas"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.tb_desc_cerramientos)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel6.Location = New System.Drawing.Point(8, 40)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(824, 480)
        Me.Panel6.TabIndex = 62
        '
        'tb_desc_cerramientos
        '
        Me.tb_desc_cerramientos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_desc_cerramientos.Location = New System.Drawing.Point(96, 80)
        Me.tb_desc_cerramientos.Multiline = True
        Me.tb_desc_cerramientos.Name = "tb_desc_cerramientos"
        Me.tb_desc_cerramientos.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tb_desc_cerramientos.Size = New System.Drawing.Size(600, 152)
        Me.tb_desc_cerramientos.TabIndex = 18
        Me.tb_desc_cerramientos.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(104, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(592, 23)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Modifique el siguiente texto si lo considera necesario "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(104, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(592, 23)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Albañilería y cerramientos"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.Controls.Add(Me.tb_desc_acabados)
        Me.Panel7.Controls.Add(Me.Label11)
        Me.Panel7.Controls.Add(Me.Label12)
        Me.Panel7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel7.Location = New System.Drawing.Point(8, 40)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(824, 480)
        Me.Panel7.TabIndex = 63
        '
        'tb_desc_acabados
        '
        Me.tb_desc_acabados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_desc_acabados.Location = New System.Drawing.Point(96, 96)
        Me.tb_desc_acabados.Multiline = True
        Me.tb_desc_acabados.Name = "tb_desc_acabados"
        Me.tb_desc_acabados.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tb_desc_acabados.Size = New System.Drawing.Size(600, 152)
        Me.tb_desc_acabados.TabIndex = 18
        Me.tb_desc_acabados.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(104, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(592, 23)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Modifique el siguiente texto si lo considera necesario "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(104, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(592, 23)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Acabados"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.Controls.Add(Me.tb_desc_inst)
        Me.Panel8.Controls.Add(Me.Label13)
        Me.Panel8.Controls.Add(Me.Label14)
        Me.Panel8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel8.Location = New System.Drawing.Point(8, 40)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(824, 480)
        Me.Panel8.TabIndex = 64
        '
        'tb_desc_inst
        '
        Me.tb_desc_inst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_desc_inst.Location = New System.Drawing.Point(88, 88)
        Me.tb_desc_inst.Multiline = True
        Me.tb_desc_inst.Name = "tb_desc_inst"
        Me.tb_desc_inst.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tb_desc_inst.Size = New System.Drawing.Size(600, 152)
        Me.tb_desc_inst.TabIndex = 18
        Me.tb_desc_inst.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(96, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(592, 23)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Modifique el siguiente texto si lo considera necesario "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(96, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(592, 23)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Instalaciones"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(688, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 342
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(820, 24)
        Me.lb_titulo.TabIndex = 341
        Me.lb_titulo.Text = "Características constructivas"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form_caracteristicas_cons
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 31
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_caracteristicas_cons"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Controls.SetChildIndex(Me.Panel8, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.Panel3, 0)
        Me.Controls.SetChildIndex(Me.Panel4, 0)
        Me.Controls.SetChildIndex(Me.Panel5, 0)
        Me.Controls.SetChildIndex(Me.Panel6, 0)
        Me.Controls.SetChildIndex(Me.Panel7, 0)
        Me.Controls.SetChildIndex(Me.WinRoundPanel1, 0)
        Me.Controls.SetChildIndex(Me.LinkLabel_anterior, 0)
        Me.Controls.SetChildIndex(Me.LinkLabel_siguiente, 0)
        Me.Controls.SetChildIndex(Me.progressCaracteristicas, 0)
        Me.Controls.SetChildIndex(Me.lb_titulo, 0)
        Me.Controls.SetChildIndex(Me.lb_cierra_form, 0)
        Me.Panel_fases_obra.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
