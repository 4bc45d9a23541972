Partial Public Class frm_solicitud_visado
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

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents WinLabel7 As System.Windows.Forms.Label
    Friend WithEvents WinLabel6 As System.Windows.Forms.Label
    Friend WithEvents lb_situacion As System.Windows.Forms.Label
    Friend WithEvents lb_proyecto As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar As System.Windows.Forms.Button
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lb_motivos As System.Windows.Forms.Label
    Friend WithEvents ck_ayuntamiento As System.Windows.Forms.CheckBox
    Friend WithEvents ck_organismo As System.Windows.Forms.CheckBox
    Friend WithEvents ck_otros As System.Windows.Forms.CheckBox
    Friend WithEvents ck_promotor As System.Windows.Forms.CheckBox
    Friend WithEvents ck_arquitecto As System.Windows.Forms.CheckBox
    Friend WithEvents ck_errores As System.Windows.Forms.CheckBox
    Friend WithEvents tb_otros As System.Windows.Forms.TextBox
    Friend WithEvents lb_expediente As System.Windows.Forms.Label
    Friend WithEvents tb_organismo As System.Windows.Forms.TextBox
    Friend WithEvents lb_documentos As System.Windows.Forms.Label
    Public WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents tb_documentos As System.Windows.Forms.TextBox
    Friend WithEvents tb_modificaciones As System.Windows.Forms.TextBox
    Friend WithEvents lb_modificaciones As System.Windows.Forms.Label
    Friend WithEvents tb_expediente As System.Windows.Forms.TextBox
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents lb_municipio_info As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents txt_situacion_valor As System.Windows.Forms.TextBox
    Friend WithEvents txt_proyecto_valor As System.Windows.Forms.TextBox
    Friend WithEvents Control_ir_a_01 As controles.Control_ir_a
    Friend WithEvents Control_lista_axentes_cliente As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_arquitecto As Agentes.Control_lista_axentes

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_solicitud_visado))
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.WinLabel7 = New System.Windows.Forms.Label
        Me.WinLabel6 = New System.Windows.Forms.Label
        Me.txt_situacion_valor = New System.Windows.Forms.TextBox
        Me.lb_situacion = New System.Windows.Forms.Label
        Me.txt_proyecto_valor = New System.Windows.Forms.TextBox
        Me.lb_proyecto = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.btn_grabar = New System.Windows.Forms.Button
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Control_ir_a_01 = New controles.Control_ir_a
        Me.lb_municipio_info = New System.Windows.Forms.Label
        Me.tb_expediente = New System.Windows.Forms.TextBox
        Me.lb_expediente = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.tb_modificaciones = New System.Windows.Forms.TextBox
        Me.lb_modificaciones = New System.Windows.Forms.Label
        Me.tb_documentos = New System.Windows.Forms.TextBox
        Me.lb_documentos = New System.Windows.Forms.Label
        Me.tb_organismo = New System.Windows.Forms.TextBox
        Me.tb_otros = New System.Windows.Forms.TextBox
        Me.lb_motivos = New System.Windows.Forms.Label
        Me.ck_ayuntamiento = New System.Windows.Forms.CheckBox
        Me.ck_organismo = New System.Windows.Forms.CheckBox
        Me.ck_otros = New System.Windows.Forms.CheckBox
        Me.ck_promotor = New System.Windows.Forms.CheckBox
        Me.ck_arquitecto = New System.Windows.Forms.CheckBox
        Me.ck_errores = New System.Windows.Forms.CheckBox
        Me.Label187 = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_arquitecto = New Agentes.Control_lista_axentes
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(250, 290)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(250, 22)
        Me.DateTimePicker1.TabIndex = 156
        '
        'WinLabel7
        '
        Me.WinLabel7.BackColor = System.Drawing.Color.White
        Me.WinLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel7.ForeColor = System.Drawing.Color.Black
        Me.WinLabel7.Location = New System.Drawing.Point(16, 230)
        Me.WinLabel7.Name = "WinLabel7"
        Me.WinLabel7.Size = New System.Drawing.Size(232, 24)
        Me.WinLabel7.TabIndex = 153
        Me.WinLabel7.Text = "Arquitectos"
        Me.WinLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinLabel6
        '
        Me.WinLabel6.BackColor = System.Drawing.Color.White
        Me.WinLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel6.ForeColor = System.Drawing.Color.Black
        Me.WinLabel6.Location = New System.Drawing.Point(16, 160)
        Me.WinLabel6.Name = "WinLabel6"
        Me.WinLabel6.Size = New System.Drawing.Size(232, 24)
        Me.WinLabel6.TabIndex = 152
        Me.WinLabel6.Text = "Promotor"
        Me.WinLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_situacion_valor
        '
        Me.txt_situacion_valor.AutoSize = False
        Me.txt_situacion_valor.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.txt_situacion_valor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_situacion_valor.Location = New System.Drawing.Point(250, 96)
        Me.txt_situacion_valor.Name = "txt_situacion_valor"
        Me.txt_situacion_valor.ReadOnly = True
        Me.txt_situacion_valor.Size = New System.Drawing.Size(250, 23)
        Me.txt_situacion_valor.TabIndex = 151
        Me.txt_situacion_valor.Text = ""
        '
        'lb_situacion
        '
        Me.lb_situacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_situacion.ForeColor = System.Drawing.Color.Black
        Me.lb_situacion.Location = New System.Drawing.Point(16, 96)
        Me.lb_situacion.Name = "lb_situacion"
        Me.lb_situacion.Size = New System.Drawing.Size(232, 24)
        Me.lb_situacion.TabIndex = 150
        Me.lb_situacion.Text = "Situación"
        Me.lb_situacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_proyecto_valor
        '
        Me.txt_proyecto_valor.AutoSize = False
        Me.txt_proyecto_valor.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.txt_proyecto_valor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_proyecto_valor.Location = New System.Drawing.Point(250, 64)
        Me.txt_proyecto_valor.Name = "txt_proyecto_valor"
        Me.txt_proyecto_valor.ReadOnly = True
        Me.txt_proyecto_valor.Size = New System.Drawing.Size(250, 23)
        Me.txt_proyecto_valor.TabIndex = 149
        Me.txt_proyecto_valor.Text = ""
        '
        'lb_proyecto
        '
        Me.lb_proyecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_proyecto.ForeColor = System.Drawing.Color.Black
        Me.lb_proyecto.Location = New System.Drawing.Point(16, 64)
        Me.lb_proyecto.Name = "lb_proyecto"
        Me.lb_proyecto.Size = New System.Drawing.Size(232, 24)
        Me.lb_proyecto.TabIndex = 148
        Me.lb_proyecto.Text = "Proyecto"
        Me.lb_proyecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_finalizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_visualizar)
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
        Me.WinRoundPanel1.TabIndex = 164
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
        Me.progressCaracteristicas.PasosTotales = 2
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 165
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 167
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
        Me.LinkLabel_anterior.TabIndex = 166
        Me.LinkLabel_anterior.TabStop = True
        Me.LinkLabel_anterior.Text = "Anterior"
        Me.LinkLabel_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_arquitecto)
        Me.Panel1.Controls.Add(Me.Control_ir_a_01)
        Me.Panel1.Controls.Add(Me.lb_municipio_info)
        Me.Panel1.Controls.Add(Me.tb_expediente)
        Me.Panel1.Controls.Add(Me.lb_expediente)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.WinLabel7)
        Me.Panel1.Controls.Add(Me.WinLabel6)
        Me.Panel1.Controls.Add(Me.txt_situacion_valor)
        Me.Panel1.Controls.Add(Me.lb_situacion)
        Me.Panel1.Controls.Add(Me.txt_proyecto_valor)
        Me.Panel1.Controls.Add(Me.lb_proyecto)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(818, 520)
        Me.Panel1.TabIndex = 168
        '
        'Control_ir_a_01
        '
        Me.Control_ir_a_01.BackColor = System.Drawing.Color.White
        Me.Control_ir_a_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_01.Location = New System.Drawing.Point(502, 95)
        Me.Control_ir_a_01.Name = "Control_ir_a_01"
        Me.Control_ir_a_01.Size = New System.Drawing.Size(32, 28)
        Me.Control_ir_a_01.TabIndex = 360
        '
        'lb_municipio_info
        '
        Me.lb_municipio_info.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_municipio_info.Location = New System.Drawing.Point(538, 93)
        Me.lb_municipio_info.Name = "lb_municipio_info"
        Me.lb_municipio_info.Size = New System.Drawing.Size(264, 32)
        Me.lb_municipio_info.TabIndex = 329
        Me.lb_municipio_info.Text = "Este dato se ha obtenido de los datos generales del proyecto, para modificarlo pu" & _
            "lse en la imagen"
        Me.lb_municipio_info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_expediente
        '
        Me.tb_expediente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_expediente.Location = New System.Drawing.Point(250, 24)
        Me.tb_expediente.Name = "tb_expediente"
        Me.tb_expediente.Size = New System.Drawing.Size(250, 22)
        Me.tb_expediente.TabIndex = 158
        Me.tb_expediente.Text = ""
        '
        'lb_expediente
        '
        Me.lb_expediente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_expediente.ForeColor = System.Drawing.Color.Black
        Me.lb_expediente.Location = New System.Drawing.Point(16, 24)
        Me.lb_expediente.Name = "lb_expediente"
        Me.lb_expediente.Size = New System.Drawing.Size(232, 24)
        Me.lb_expediente.TabIndex = 157
        Me.lb_expediente.Text = "Expediente"
        Me.lb_expediente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.tb_modificaciones)
        Me.Panel2.Controls.Add(Me.lb_modificaciones)
        Me.Panel2.Controls.Add(Me.tb_documentos)
        Me.Panel2.Controls.Add(Me.lb_documentos)
        Me.Panel2.Controls.Add(Me.tb_organismo)
        Me.Panel2.Controls.Add(Me.tb_otros)
        Me.Panel2.Controls.Add(Me.lb_motivos)
        Me.Panel2.Controls.Add(Me.ck_ayuntamiento)
        Me.Panel2.Controls.Add(Me.ck_organismo)
        Me.Panel2.Controls.Add(Me.ck_otros)
        Me.Panel2.Controls.Add(Me.ck_promotor)
        Me.Panel2.Controls.Add(Me.ck_arquitecto)
        Me.Panel2.Controls.Add(Me.ck_errores)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(818, 520)
        Me.Panel2.TabIndex = 169
        '
        'tb_modificaciones
        '
        Me.tb_modificaciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_modificaciones.Location = New System.Drawing.Point(16, 352)
        Me.tb_modificaciones.Multiline = True
        Me.tb_modificaciones.Name = "tb_modificaciones"
        Me.tb_modificaciones.Size = New System.Drawing.Size(752, 80)
        Me.tb_modificaciones.TabIndex = 183
        Me.tb_modificaciones.Text = ""
        '
        'lb_modificaciones
        '
        Me.lb_modificaciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_modificaciones.Location = New System.Drawing.Point(16, 328)
        Me.lb_modificaciones.Name = "lb_modificaciones"
        Me.lb_modificaciones.Size = New System.Drawing.Size(488, 23)
        Me.lb_modificaciones.TabIndex = 182
        Me.lb_modificaciones.Text = "Modificaciones introducidas sobre expedientes ya visados"
        '
        'tb_documentos
        '
        Me.tb_documentos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_documentos.Location = New System.Drawing.Point(16, 240)
        Me.tb_documentos.Multiline = True
        Me.tb_documentos.Name = "tb_documentos"
        Me.tb_documentos.Size = New System.Drawing.Size(752, 80)
        Me.tb_documentos.TabIndex = 181
        Me.tb_documentos.Text = ""
        '
        'lb_documentos
        '
        Me.lb_documentos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_documentos.Location = New System.Drawing.Point(16, 216)
        Me.lb_documentos.Name = "lb_documentos"
        Me.lb_documentos.Size = New System.Drawing.Size(488, 23)
        Me.lb_documentos.TabIndex = 180
        Me.lb_documentos.Text = "Documentos que se acompañan. Indicar el Nº de plano"
        '
        'tb_organismo
        '
        Me.tb_organismo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_organismo.Location = New System.Drawing.Point(312, 72)
        Me.tb_organismo.Name = "tb_organismo"
        Me.tb_organismo.Size = New System.Drawing.Size(456, 22)
        Me.tb_organismo.TabIndex = 179
        Me.tb_organismo.Text = ""
        Me.tb_organismo.Visible = False
        '
        'tb_otros
        '
        Me.tb_otros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_otros.Location = New System.Drawing.Point(312, 168)
        Me.tb_otros.Name = "tb_otros"
        Me.tb_otros.Size = New System.Drawing.Size(456, 22)
        Me.tb_otros.TabIndex = 178
        Me.tb_otros.Text = ""
        Me.tb_otros.Visible = False
        '
        'lb_motivos
        '
        Me.lb_motivos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_motivos.Location = New System.Drawing.Point(16, 16)
        Me.lb_motivos.Name = "lb_motivos"
        Me.lb_motivos.Size = New System.Drawing.Size(240, 23)
        Me.lb_motivos.TabIndex = 171
        Me.lb_motivos.Text = "Motivos por los que solicita el visado"
        '
        'ck_ayuntamiento
        '
        Me.ck_ayuntamiento.Location = New System.Drawing.Point(16, 48)
        Me.ck_ayuntamiento.Name = "ck_ayuntamiento"
        Me.ck_ayuntamiento.Size = New System.Drawing.Size(288, 24)
        Me.ck_ayuntamiento.TabIndex = 172
        Me.ck_ayuntamiento.Text = "Exigencias del ayuntamiento"
        '
        'ck_organismo
        '
        Me.ck_organismo.Location = New System.Drawing.Point(16, 72)
        Me.ck_organismo.Name = "ck_organismo"
        Me.ck_organismo.Size = New System.Drawing.Size(288, 24)
        Me.ck_organismo.TabIndex = 173
        Me.ck_organismo.Text = "Exigencias de otro organismo (indicar)"
        '
        'ck_otros
        '
        Me.ck_otros.Location = New System.Drawing.Point(16, 168)
        Me.ck_otros.Name = "ck_otros"
        Me.ck_otros.Size = New System.Drawing.Size(288, 24)
        Me.ck_otros.TabIndex = 177
        Me.ck_otros.Text = "Otros (indicar)"
        '
        'ck_promotor
        '
        Me.ck_promotor.Location = New System.Drawing.Point(16, 96)
        Me.ck_promotor.Name = "ck_promotor"
        Me.ck_promotor.Size = New System.Drawing.Size(288, 24)
        Me.ck_promotor.TabIndex = 174
        Me.ck_promotor.Text = "Exigencias del promotor"
        '
        'ck_arquitecto
        '
        Me.ck_arquitecto.Location = New System.Drawing.Point(16, 120)
        Me.ck_arquitecto.Name = "ck_arquitecto"
        Me.ck_arquitecto.Size = New System.Drawing.Size(288, 24)
        Me.ck_arquitecto.TabIndex = 175
        Me.ck_arquitecto.Text = "Iniciativa del Arquitecto"
        '
        'ck_errores
        '
        Me.ck_errores.Location = New System.Drawing.Point(16, 144)
        Me.ck_errores.Name = "ck_errores"
        Me.ck_errores.Size = New System.Drawing.Size(288, 24)
        Me.ck_errores.TabIndex = 176
        Me.ck_errores.Text = "Errores iniciales"
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Label187.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label187.Location = New System.Drawing.Point(4, 8)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(825, 24)
        Me.Label187.TabIndex = 326
        Me.Label187.Text = "Solicitud de visado de documentos"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 358
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_cliente.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_cliente.Location = New System.Drawing.Point(250, 160)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(528, 26)
        Me.Control_lista_axentes_cliente.TabIndex = 407
        '
        'Control_lista_axentes_arquitecto
        '
        Me.Control_lista_axentes_arquitecto.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_arquitecto.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Control_lista_axentes_arquitecto.Idioma = Idiomas.IdiomasUtilidades.Idiomas.galego
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_arquitecto.Location = New System.Drawing.Point(250, 230)
        Me.Control_lista_axentes_arquitecto.Modificado = False
        Me.Control_lista_axentes_arquitecto.Name = "Control_lista_axentes_arquitecto"
        Me.Control_lista_axentes_arquitecto.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_arquitecto.Size_panel = New System.Drawing.Size(528, 24)
        Me.Control_lista_axentes_arquitecto.TabIndex = 406
        '
        'frm_solicitud_visado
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
        Me.Id_Form = 9
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_solicitud_visado"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_solicitud_visado"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
