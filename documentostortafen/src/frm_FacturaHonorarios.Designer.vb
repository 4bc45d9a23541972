Partial Public Class frm_FacturaHonorarios
    Inherits formulario_resx.form_resx

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents link_anhadir As System.Windows.Forms.LinkLabel
    Friend WithEvents link_eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tb_num_factura As System.Windows.Forms.TextBox
    Friend WithEvents tb_minuta As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tb_expediente As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lb_iva As System.Windows.Forms.Label
    Friend WithEvents lb_retencion As System.Windows.Forms.Label
    Friend WithEvents lb_total As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tb_iva As System.Windows.Forms.TextBox
    Friend WithEvents tb_retencion As System.Windows.Forms.TextBox
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents WinButton5 As System.Windows.Forms.Button
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents Btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents Btn_grabar As System.Windows.Forms.Button
    Friend WithEvents TextControl_invisible As controles.TextControl_01
    Friend WithEvents Panel_invisible As System.Windows.Forms.Panel
    Friend WithEvents DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Control_lista_axentes_cliente As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_sociedad As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_arquitecto As Agentes.Control_lista_axentes

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_FacturaHonorarios))
        Me.WinButton5 = New System.Windows.Forms.Button
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_sociedad = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_arquitecto = New Agentes.Control_lista_axentes
        Me.DateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.tb_expediente = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb_minuta = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tb_num_factura = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lb_total = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lb_retencion = New System.Windows.Forms.Label
        Me.lb_iva = New System.Windows.Forms.Label
        Me.tb_retencion = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.tb_iva = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.link_eliminar = New System.Windows.Forms.LinkLabel
        Me.link_anhadir = New System.Windows.Forms.LinkLabel
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Btn_rematar = New System.Windows.Forms.Button
        Me.Btn_visualizar = New System.Windows.Forms.Button
        Me.Btn_grabar = New System.Windows.Forms.Button
        Me.Label187 = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.TextControl_invisible = New controles.TextControl_01
        Me.Panel_invisible = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel_invisible.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinButton5
        '
        Me.WinButton5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.WinButton5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.WinButton5.Location = New System.Drawing.Point(656, 640)
        Me.WinButton5.Name = "WinButton5"
        Me.WinButton5.Size = New System.Drawing.Size(88, 32)
        Me.WinButton5.TabIndex = 71
        Me.WinButton5.Text = "Vista previa"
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
        Me.progressCaracteristicas.TabIndex = 84
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 86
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
        Me.Lkl_anterior.TabIndex = 85
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_anterior.Visible = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_sociedad)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_arquitecto)
        Me.Panel1.Controls.Add(Me.DateTimePicker)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.tb_expediente)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.tb_minuta)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.tb_num_factura)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(818, 520)
        Me.Panel1.TabIndex = 87
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_cliente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_cliente.Location = New System.Drawing.Point(250, 128)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(528, 26)
        Me.Control_lista_axentes_cliente.TabIndex = 396
        '
        'Control_lista_axentes_sociedad
        '
        Me.Control_lista_axentes_sociedad.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_sociedad.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_sociedad.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Control_lista_axentes_sociedad.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_sociedad.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_sociedad.Location = New System.Drawing.Point(250, 322)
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
        Me.Control_lista_axentes_arquitecto.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_arquitecto.Location = New System.Drawing.Point(250, 210)
        Me.Control_lista_axentes_arquitecto.Modificado = False
        Me.Control_lista_axentes_arquitecto.Name = "Control_lista_axentes_arquitecto"
        Me.Control_lista_axentes_arquitecto.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_arquitecto.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_arquitecto.TabIndex = 394
        '
        'DateTimePicker
        '
        Me.DateTimePicker.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.DateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker.Location = New System.Drawing.Point(250, 400)
        Me.DateTimePicker.Name = "DateTimePicker"
        Me.DateTimePicker.Size = New System.Drawing.Size(250, 22)
        Me.DateTimePicker.TabIndex = 181
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 322)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(232, 24)
        Me.Label10.TabIndex = 92
        Me.Label10.Text = "Sociedades"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 210)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(232, 24)
        Me.Label9.TabIndex = 91
        Me.Label9.Text = "Arquitectos"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(232, 24)
        Me.Label8.TabIndex = 90
        Me.Label8.Text = "Clientes"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_expediente
        '
        Me.tb_expediente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_expediente.Location = New System.Drawing.Point(250, 76)
        Me.tb_expediente.Name = "tb_expediente"
        Me.tb_expediente.TabIndex = 89
        Me.tb_expediente.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 24)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Número de expediente"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_minuta
        '
        Me.tb_minuta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_minuta.Location = New System.Drawing.Point(250, 50)
        Me.tb_minuta.Name = "tb_minuta"
        Me.tb_minuta.TabIndex = 87
        Me.tb_minuta.Text = ""
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 24)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "Número minuta gestión de cobro"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_num_factura
        '
        Me.tb_num_factura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_num_factura.Location = New System.Drawing.Point(250, 24)
        Me.tb_num_factura.Name = "tb_num_factura"
        Me.tb_num_factura.TabIndex = 85
        Me.tb_num_factura.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 24)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "Número de factura"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.lb_total)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.lb_retencion)
        Me.Panel2.Controls.Add(Me.lb_iva)
        Me.Panel2.Controls.Add(Me.tb_retencion)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.tb_iva)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.link_eliminar)
        Me.Panel2.Controls.Add(Me.link_anhadir)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(818, 520)
        Me.Panel2.TabIndex = 88
        '
        'lb_total
        '
        Me.lb_total.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_total.Location = New System.Drawing.Point(560, 380)
        Me.lb_total.Name = "lb_total"
        Me.lb_total.Size = New System.Drawing.Size(136, 23)
        Me.lb_total.TabIndex = 93
        Me.lb_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(184, 388)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(176, 16)
        Me.Label11.TabIndex = 92
        Me.Label11.Text = "Total"
        '
        'lb_retencion
        '
        Me.lb_retencion.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_retencion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_retencion.Location = New System.Drawing.Point(560, 348)
        Me.lb_retencion.Name = "lb_retencion"
        Me.lb_retencion.Size = New System.Drawing.Size(136, 23)
        Me.lb_retencion.TabIndex = 91
        Me.lb_retencion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_iva
        '
        Me.lb_iva.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_iva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_iva.Location = New System.Drawing.Point(560, 324)
        Me.lb_iva.Name = "lb_iva"
        Me.lb_iva.Size = New System.Drawing.Size(136, 23)
        Me.lb_iva.TabIndex = 90
        Me.lb_iva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_retencion
        '
        Me.tb_retencion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_retencion.Location = New System.Drawing.Point(448, 348)
        Me.tb_retencion.Name = "tb_retencion"
        Me.tb_retencion.TabIndex = 89
        Me.tb_retencion.Text = "15"
        Me.tb_retencion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(184, 356)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(176, 16)
        Me.Label7.TabIndex = 88
        Me.Label7.Text = "Retenciones (IRPF) %"
        '
        'tb_iva
        '
        Me.tb_iva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_iva.Location = New System.Drawing.Point(448, 324)
        Me.tb_iva.Name = "tb_iva"
        Me.tb_iva.TabIndex = 87
        Me.tb_iva.Text = "16"
        Me.tb_iva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(184, 332)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(176, 16)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "Iva (%)"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(562, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 23)
        Me.Label5.TabIndex = 80
        Me.Label5.Text = "Importe"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(48, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(515, 23)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Concepto. Descripción del trabajo. Emplazamiento y localidad."
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Location = New System.Drawing.Point(48, 88)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(744, 186)
        Me.Panel3.TabIndex = 77
        '
        'link_eliminar
        '
        Me.link_eliminar.Enabled = False
        Me.link_eliminar.Image = CType(resources.GetObject("link_eliminar.Image"), System.Drawing.Image)
        Me.link_eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.link_eliminar.LinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.link_eliminar.Location = New System.Drawing.Point(576, 280)
        Me.link_eliminar.Name = "link_eliminar"
        Me.link_eliminar.Size = New System.Drawing.Size(84, 16)
        Me.link_eliminar.TabIndex = 76
        Me.link_eliminar.TabStop = True
        Me.link_eliminar.Text = "Eliminar"
        Me.link_eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'link_anhadir
        '
        Me.link_anhadir.Image = CType(resources.GetObject("link_anhadir.Image"), System.Drawing.Image)
        Me.link_anhadir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.link_anhadir.LinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.link_anhadir.Location = New System.Drawing.Point(472, 280)
        Me.link_anhadir.Name = "link_anhadir"
        Me.link_anhadir.Size = New System.Drawing.Size(72, 16)
        Me.link_anhadir.TabIndex = 75
        Me.link_anhadir.TabStop = True
        Me.link_anhadir.Text = "Añadir "
        Me.link_anhadir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.WinRoundPanel1.TabIndex = 185
        '
        'Btn_rematar
        '
        Me.Btn_rematar.BackColor = System.Drawing.Color.White
        Me.Btn_rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_rematar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_rematar.Name = "Btn_rematar"
        Me.Btn_rematar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_rematar.TabIndex = 46
        Me.Btn_rematar.Text = "Finalizar"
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
        Me.Btn_visualizar.Text = "Visualizar"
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
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label187.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.Location = New System.Drawing.Point(4, 8)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(825, 24)
        Me.Label187.TabIndex = 322
        Me.Label187.Text = "Factura de honorarios"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 354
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
        Me.Panel_invisible.TabIndex = 356
        '
        'frm_FacturaHonorarios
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
        Me.Controls.Add(Me.WinButton5)
        Me.Controls.Add(Me.Panel_invisible)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 17
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_FacturaHonorarios"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_FacturaHonorarios"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
