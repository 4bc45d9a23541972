Partial Class contrato_pres_serv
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

    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_municipio As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tb_doc_aportada As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tb_honorarios As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tb_forma_pago As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tb_otras_condiciones As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tb_entrega_a_cuenta As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents r_cli_ret_tra_ofi_col As System.Windows.Forms.RadioButton
    Friend WithEvents r_cli_ret_tra_est_arq As System.Windows.Forms.RadioButton
    Friend WithEvents tb_importe_int_visado As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lb_clase_trabajo As System.Windows.Forms.Label
    Friend WithEvents ck_proyecto_basico As System.Windows.Forms.CheckBox
    Friend WithEvents ck_documentacion As System.Windows.Forms.CheckBox
    Friend WithEvents ck_direccion_obra As System.Windows.Forms.CheckBox
    Friend WithEvents ck_proyecto_ejecucion As System.Windows.Forms.CheckBox
    Friend WithEvents ck_Anteproyecto As System.Windows.Forms.CheckBox
    Friend WithEvents ck_estudio_previo As System.Windows.Forms.CheckBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lb_municipio_info As System.Windows.Forms.Label
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents btn_grabar As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents txt_concello As System.Windows.Forms.TextBox
    Friend WithEvents Control_ir_a1 As controles.Control_ir_a
    Friend WithEvents Control_lista_axentes_representante As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_cliente As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_sociedad As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_arquitecto As Agentes.Control_lista_axentes

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(contrato_pres_serv))
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label_municipio = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Button1 = New System.Windows.Forms.Button
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.btn_grabar = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tb_doc_aportada = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.tb_honorarios = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.tb_forma_pago = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.tb_otras_condiciones = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.tb_entrega_a_cuenta = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.r_cli_ret_tra_ofi_col = New System.Windows.Forms.RadioButton
        Me.r_cli_ret_tra_est_arq = New System.Windows.Forms.RadioButton
        Me.tb_importe_int_visado = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Control_ir_a1 = New controles.Control_ir_a
        Me.lb_municipio_info = New System.Windows.Forms.Label
        Me.ck_proyecto_basico = New System.Windows.Forms.CheckBox
        Me.ck_documentacion = New System.Windows.Forms.CheckBox
        Me.ck_direccion_obra = New System.Windows.Forms.CheckBox
        Me.ck_proyecto_ejecucion = New System.Windows.Forms.CheckBox
        Me.ck_Anteproyecto = New System.Windows.Forms.CheckBox
        Me.ck_estudio_previo = New System.Windows.Forms.CheckBox
        Me.lb_clase_trabajo = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txt_concello = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Control_lista_axentes_representante = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_sociedad = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_arquitecto = New Agentes.Control_lista_axentes
        Me.Label15 = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(250, 450)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(250, 22)
        Me.DateTimePicker1.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 32)
        Me.Label2.TabIndex = 148
        Me.Label2.Text = "Arquitectos que aparecerán  en el contrato"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 264)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 24)
        Me.Label1.TabIndex = 150
        Me.Label1.Text = "Cliente"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_municipio
        '
        Me.Label_municipio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_municipio.Location = New System.Drawing.Point(16, 24)
        Me.Label_municipio.Name = "Label_municipio"
        Me.Label_municipio.Size = New System.Drawing.Size(232, 24)
        Me.Label_municipio.TabIndex = 152
        Me.Label_municipio.Text = "Clase de trabajo"
        Me.Label_municipio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Button1)
        Me.WinRoundPanel1.Controls.Add(Me.btn_visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(162, 183, 201)
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 154
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(6, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 24)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "Finalizar"
        '
        'btn_visualizar
        '
        Me.btn_visualizar.BackColor = System.Drawing.Color.White
        Me.btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_visualizar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_visualizar.Name = "btn_visualizar"
        Me.btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_visualizar.TabIndex = 15
        Me.btn_visualizar.Text = "Visualizar"
        '
        'btn_grabar
        '
        Me.btn_grabar.BackColor = System.Drawing.Color.White
        Me.btn_grabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_grabar.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar.Name = "btn_grabar"
        Me.btn_grabar.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar.TabIndex = 16
        Me.btn_grabar.Text = "&Grabar"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 24)
        Me.Label3.TabIndex = 156
        Me.Label3.Text = "En nombre de la sociedad"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(232, 24)
        Me.Label4.TabIndex = 158
        Me.Label4.Text = "Representante"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(232, 24)
        Me.Label5.TabIndex = 160
        Me.Label5.Text = "Doc. aportada por el cliente"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_doc_aportada
        '
        Me.tb_doc_aportada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_doc_aportada.Location = New System.Drawing.Point(250, 140)
        Me.tb_doc_aportada.Multiline = True
        Me.tb_doc_aportada.Name = "tb_doc_aportada"
        Me.tb_doc_aportada.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tb_doc_aportada.Size = New System.Drawing.Size(528, 60)
        Me.tb_doc_aportada.TabIndex = 6
        Me.tb_doc_aportada.Text = ""
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(132, 210)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 24)
        Me.Label6.TabIndex = 162
        Me.Label6.Text = "Honorarios"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_honorarios
        '
        Me.tb_honorarios.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_honorarios.Location = New System.Drawing.Point(250, 210)
        Me.tb_honorarios.Name = "tb_honorarios"
        Me.tb_honorarios.Size = New System.Drawing.Size(88, 24)
        Me.tb_honorarios.TabIndex = 7
        Me.tb_honorarios.Text = ""
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(354, 210)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 24)
        Me.Label7.TabIndex = 164
        Me.Label7.Text = "Forma de pago"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_forma_pago
        '
        Me.tb_forma_pago.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_forma_pago.Location = New System.Drawing.Point(470, 210)
        Me.tb_forma_pago.Name = "tb_forma_pago"
        Me.tb_forma_pago.Size = New System.Drawing.Size(88, 24)
        Me.tb_forma_pago.TabIndex = 8
        Me.tb_forma_pago.Text = ""
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 328)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(232, 24)
        Me.Label8.TabIndex = 168
        Me.Label8.Text = "Otras condiciones particulares"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_otras_condiciones
        '
        Me.tb_otras_condiciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_otras_condiciones.Location = New System.Drawing.Point(250, 328)
        Me.tb_otras_condiciones.Multiline = True
        Me.tb_otras_condiciones.Name = "tb_otras_condiciones"
        Me.tb_otras_condiciones.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tb_otras_condiciones.Size = New System.Drawing.Size(528, 60)
        Me.tb_otras_condiciones.TabIndex = 13
        Me.tb_otras_condiciones.Text = ""
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(574, 210)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 24)
        Me.Label9.TabIndex = 166
        Me.Label9.Text = "Entrega a cuenta"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_entrega_a_cuenta
        '
        Me.tb_entrega_a_cuenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_entrega_a_cuenta.Location = New System.Drawing.Point(690, 210)
        Me.tb_entrega_a_cuenta.Name = "tb_entrega_a_cuenta"
        Me.tb_entrega_a_cuenta.Size = New System.Drawing.Size(88, 24)
        Me.tb_entrega_a_cuenta.TabIndex = 9
        Me.tb_entrega_a_cuenta.Text = ""
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 450)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(232, 24)
        Me.Label10.TabIndex = 169
        Me.Label10.Text = "Fecha"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 250)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(256, 24)
        Me.Label11.TabIndex = 170
        Me.Label11.Text = "El cliente retirará el trabajo profesional"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'r_cli_ret_tra_ofi_col
        '
        Me.r_cli_ret_tra_ofi_col.Location = New System.Drawing.Point(280, 250)
        Me.r_cli_ret_tra_ofi_col.Name = "r_cli_ret_tra_ofi_col"
        Me.r_cli_ret_tra_ofi_col.Size = New System.Drawing.Size(240, 24)
        Me.r_cli_ret_tra_ofi_col.TabIndex = 10
        Me.r_cli_ret_tra_ofi_col.Text = "En las oficinas colegiales"
        '
        'r_cli_ret_tra_est_arq
        '
        Me.r_cli_ret_tra_est_arq.Location = New System.Drawing.Point(528, 250)
        Me.r_cli_ret_tra_est_arq.Name = "r_cli_ret_tra_est_arq"
        Me.r_cli_ret_tra_est_arq.Size = New System.Drawing.Size(240, 24)
        Me.r_cli_ret_tra_est_arq.TabIndex = 11
        Me.r_cli_ret_tra_est_arq.Text = "En el estudio del arquitecto"
        '
        'tb_importe_int_visado
        '
        Me.tb_importe_int_visado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_importe_int_visado.Location = New System.Drawing.Point(690, 288)
        Me.tb_importe_int_visado.Name = "tb_importe_int_visado"
        Me.tb_importe_int_visado.Size = New System.Drawing.Size(88, 24)
        Me.tb_importe_int_visado.TabIndex = 12
        Me.tb_importe_int_visado.Text = ""
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 288)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(656, 24)
        Me.Label12.TabIndex = 174
        Me.Label12.Text = "Importe de derecho de intervención del visado"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(16, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(232, 24)
        Me.Label13.TabIndex = 176
        Me.Label13.Text = "Fases"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(121, 147, 169)
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 2
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 310
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 312
        Me.LinkLabel_siguiente.TabStop = True
        Me.LinkLabel_siguiente.Text = "Siguiente"
        Me.LinkLabel_siguiente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel_anterior
        '
        Me.LinkLabel_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_anterior.LinkColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.LinkLabel_anterior.Location = New System.Drawing.Point(14, 596)
        Me.LinkLabel_anterior.Name = "LinkLabel_anterior"
        Me.LinkLabel_anterior.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_anterior.TabIndex = 311
        Me.LinkLabel_anterior.TabStop = True
        Me.LinkLabel_anterior.Text = "Anterior"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.tb_honorarios)
        Me.Panel2.Controls.Add(Me.Control_ir_a1)
        Me.Panel2.Controls.Add(Me.lb_municipio_info)
        Me.Panel2.Controls.Add(Me.ck_proyecto_basico)
        Me.Panel2.Controls.Add(Me.ck_documentacion)
        Me.Panel2.Controls.Add(Me.ck_direccion_obra)
        Me.Panel2.Controls.Add(Me.ck_proyecto_ejecucion)
        Me.Panel2.Controls.Add(Me.ck_Anteproyecto)
        Me.Panel2.Controls.Add(Me.ck_estudio_previo)
        Me.Panel2.Controls.Add(Me.lb_clase_trabajo)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.txt_concello)
        Me.Panel2.Controls.Add(Me.r_cli_ret_tra_ofi_col)
        Me.Panel2.Controls.Add(Me.r_cli_ret_tra_est_arq)
        Me.Panel2.Controls.Add(Me.tb_importe_int_visado)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.DateTimePicker1)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.tb_doc_aportada)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.tb_forma_pago)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.tb_otras_condiciones)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.tb_entrega_a_cuenta)
        Me.Panel2.Controls.Add(Me.Label_municipio)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(818, 520)
        Me.Panel2.TabIndex = 313
        '
        'Control_ir_a1
        '
        Me.Control_ir_a1.BackColor = System.Drawing.Color.White
        Me.Control_ir_a1.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a1.Location = New System.Drawing.Point(504, 402)
        Me.Control_ir_a1.Name = "Control_ir_a1"
        Me.Control_ir_a1.Size = New System.Drawing.Size(32, 28)
        Me.Control_ir_a1.TabIndex = 349
        '
        'lb_municipio_info
        '
        Me.lb_municipio_info.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_municipio_info.Location = New System.Drawing.Point(540, 399)
        Me.lb_municipio_info.Name = "lb_municipio_info"
        Me.lb_municipio_info.Size = New System.Drawing.Size(264, 32)
        Me.lb_municipio_info.TabIndex = 188
        Me.lb_municipio_info.Text = "Este dato se ha obtenido de los datos generales del proyecto, para modificarlo pulse en la imagen"
        Me.lb_municipio_info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ck_proyecto_basico
        '
        Me.ck_proyecto_basico.Location = New System.Drawing.Point(250, 108)
        Me.ck_proyecto_basico.Name = "ck_proyecto_basico"
        Me.ck_proyecto_basico.Size = New System.Drawing.Size(208, 24)
        Me.ck_proyecto_basico.TabIndex = 186
        Me.ck_proyecto_basico.Text = "Proyecto básico"
        '
        'ck_documentacion
        '
        Me.ck_documentacion.Location = New System.Drawing.Point(478, 108)
        Me.ck_documentacion.Name = "ck_documentacion"
        Me.ck_documentacion.Size = New System.Drawing.Size(208, 24)
        Me.ck_documentacion.TabIndex = 185
        Me.ck_documentacion.Text = "Documentación"
        '
        'ck_direccion_obra
        '
        Me.ck_direccion_obra.Location = New System.Drawing.Point(478, 84)
        Me.ck_direccion_obra.Name = "ck_direccion_obra"
        Me.ck_direccion_obra.Size = New System.Drawing.Size(208, 24)
        Me.ck_direccion_obra.TabIndex = 184
        Me.ck_direccion_obra.Text = "Dirección de obra"
        '
        'ck_proyecto_ejecucion
        '
        Me.ck_proyecto_ejecucion.Location = New System.Drawing.Point(478, 60)
        Me.ck_proyecto_ejecucion.Name = "ck_proyecto_ejecucion"
        Me.ck_proyecto_ejecucion.Size = New System.Drawing.Size(208, 24)
        Me.ck_proyecto_ejecucion.TabIndex = 183
        Me.ck_proyecto_ejecucion.Text = "Proyecto de ejecución"
        '
        'ck_Anteproyecto
        '
        Me.ck_Anteproyecto.Location = New System.Drawing.Point(250, 84)
        Me.ck_Anteproyecto.Name = "ck_Anteproyecto"
        Me.ck_Anteproyecto.Size = New System.Drawing.Size(208, 24)
        Me.ck_Anteproyecto.TabIndex = 182
        Me.ck_Anteproyecto.Text = "Anteproyecto"
        '
        'ck_estudio_previo
        '
        Me.ck_estudio_previo.Location = New System.Drawing.Point(250, 60)
        Me.ck_estudio_previo.Name = "ck_estudio_previo"
        Me.ck_estudio_previo.Size = New System.Drawing.Size(208, 24)
        Me.ck_estudio_previo.TabIndex = 181
        Me.ck_estudio_previo.Text = "Estudio previo"
        '
        'lb_clase_trabajo
        '
        Me.lb_clase_trabajo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_clase_trabajo.Location = New System.Drawing.Point(250, 24)
        Me.lb_clase_trabajo.Name = "lb_clase_trabajo"
        Me.lb_clase_trabajo.Size = New System.Drawing.Size(528, 24)
        Me.lb_clase_trabajo.TabIndex = 180
        Me.lb_clase_trabajo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(16, 402)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(232, 24)
        Me.Label14.TabIndex = 179
        Me.Label14.Text = "Municipio"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_concello
        '
        Me.txt_concello.AutoSize = False
        Me.txt_concello.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.txt_concello.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_concello.Location = New System.Drawing.Point(250, 402)
        Me.txt_concello.Name = "txt_concello"
        Me.txt_concello.ReadOnly = True
        Me.txt_concello.Size = New System.Drawing.Size(250, 24)
        Me.txt_concello.TabIndex = 178
        Me.txt_concello.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_representante)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_sociedad)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_arquitecto)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(818, 520)
        Me.Panel1.TabIndex = 314
        '
        'Control_lista_axentes_representante
        '
        Me.Control_lista_axentes_representante.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_representante.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_representante.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_representante.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_representante.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_representante.Location = New System.Drawing.Point(250, 184)
        Me.Control_lista_axentes_representante.Modificado = False
        Me.Control_lista_axentes_representante.Name = "Control_lista_axentes_representante"
        Me.Control_lista_axentes_representante.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_representante.Size_panel = New System.Drawing.Size(528, 24)
        Me.Control_lista_axentes_representante.TabIndex = 392
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_cliente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_cliente.Location = New System.Drawing.Point(250, 264)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(528, 26)
        Me.Control_lista_axentes_cliente.TabIndex = 393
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
        Me.Control_lista_axentes_sociedad.TabIndex = 391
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
        Me.Control_lista_axentes_arquitecto.TabIndex = 390
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(4, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(825, 24)
        Me.Label15.TabIndex = 318
        Me.Label15.Text = "Contrato de prestación de servicios"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 349
        '
        'contrato_pres_serv
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 1
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "contrato_pres_serv"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "contrato_pres_serv"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
