Partial Class frm_certificacion_solidez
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

    Friend WithEvents WinLabel6 As System.Windows.Forms.Label
    Friend WithEvents WinLabel7 As System.Windows.Forms.Label
    Friend WithEvents ck_representante As System.Windows.Forms.CheckBox
    Friend WithEvents WinLabel1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lb_destino_local As System.Windows.Forms.Label
    Friend WithEvents tb_destino_local As System.Windows.Forms.TextBox
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar As System.Windows.Forms.Button
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Public WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Control_lista_axentes_representante As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_cliente As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_arquitecto As Agentes.Control_lista_axentes

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_certificacion_solidez))
        Me.WinLabel6 = New System.Windows.Forms.Label
        Me.WinLabel7 = New System.Windows.Forms.Label
        Me.ck_representante = New System.Windows.Forms.CheckBox
        Me.WinLabel1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Control_lista_axentes_representante = New Agentes.Control_lista_axentes
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.lb_destino_local = New System.Windows.Forms.Label
        Me.tb_destino_local = New System.Windows.Forms.TextBox
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.btn_grabar = New System.Windows.Forms.Button
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.Label187 = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_arquitecto = New Agentes.Control_lista_axentes
        Me.Panel1.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinLabel6
        '
        Me.WinLabel6.BackColor = System.Drawing.Color.White
        Me.WinLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel6.ForeColor = System.Drawing.Color.Black
        Me.WinLabel6.Location = New System.Drawing.Point(16, 160)
        Me.WinLabel6.Name = "WinLabel6"
        Me.WinLabel6.Size = New System.Drawing.Size(232, 24)
        Me.WinLabel6.TabIndex = 155
        Me.WinLabel6.Text = "Clientes"
        Me.WinLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinLabel7
        '
        Me.WinLabel7.BackColor = System.Drawing.Color.White
        Me.WinLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(0, Byte))
        Me.WinLabel7.Location = New System.Drawing.Point(16, 66)
        Me.WinLabel7.Name = "WinLabel7"
        Me.WinLabel7.Size = New System.Drawing.Size(232, 24)
        Me.WinLabel7.TabIndex = 157
        Me.WinLabel7.Text = "Arquitectos"
        Me.WinLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ck_representante
        '
        Me.ck_representante.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_representante.Location = New System.Drawing.Point(16, 272)
        Me.ck_representante.Name = "ck_representante"
        Me.ck_representante.Size = New System.Drawing.Size(312, 24)
        Me.ck_representante.TabIndex = 159
        Me.ck_representante.Text = "Marque si el cliente es representado por alguien"
        '
        'WinLabel1
        '
        Me.WinLabel1.BackColor = System.Drawing.Color.White
        Me.WinLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel1.ForeColor = System.Drawing.Color.Black
        Me.WinLabel1.Location = New System.Drawing.Point(0, 16)
        Me.WinLabel1.Name = "WinLabel1"
        Me.WinLabel1.Size = New System.Drawing.Size(232, 24)
        Me.WinLabel1.TabIndex = 160
        Me.WinLabel1.Text = "Representantes"
        Me.WinLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.WinLabel1)
        Me.Panel1.Controls.Add(Me.Control_lista_axentes_representante)
        Me.Panel1.Location = New System.Drawing.Point(16, 296)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(792, 66)
        Me.Panel1.TabIndex = 162
        Me.Panel1.Visible = False
        '
        'Control_lista_axentes_representante
        '
        Me.Control_lista_axentes_representante.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_representante.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_representante.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_representante.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_representante.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_representante.Location = New System.Drawing.Point(234, 16)
        Me.Control_lista_axentes_representante.Modificado = False
        Me.Control_lista_axentes_representante.Name = "Control_lista_axentes_representante"
        Me.Control_lista_axentes_representante.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_representante.Size_panel = New System.Drawing.Size(528, 24)
        Me.Control_lista_axentes_representante.TabIndex = 395
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(250, 476)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(250, 22)
        Me.DateTimePicker1.TabIndex = 163
        '
        'lb_destino_local
        '
        Me.lb_destino_local.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_destino_local.ForeColor = System.Drawing.Color.Black
        Me.lb_destino_local.Location = New System.Drawing.Point(16, 432)
        Me.lb_destino_local.Name = "lb_destino_local"
        Me.lb_destino_local.Size = New System.Drawing.Size(232, 24)
        Me.lb_destino_local.TabIndex = 164
        Me.lb_destino_local.Text = "Local destinado a :"
        Me.lb_destino_local.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_destino_local
        '
        Me.tb_destino_local.AutoSize = False
        Me.tb_destino_local.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_destino_local.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_destino_local.Location = New System.Drawing.Point(250, 432)
        Me.tb_destino_local.Name = "tb_destino_local"
        Me.tb_destino_local.Size = New System.Drawing.Size(528, 24)
        Me.tb_destino_local.TabIndex = 165
        Me.tb_destino_local.Text = ""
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
        Me.WinRoundPanel1.TabIndex = 166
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
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Label187.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.Location = New System.Drawing.Point(4, 8)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(825, 24)
        Me.Label187.TabIndex = 321
        Me.Label187.Text = "Certificación técnica de solidez y seguridad"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_cliente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_cliente.Location = New System.Drawing.Point(250, 160)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(528, 26)
        Me.Control_lista_axentes_cliente.TabIndex = 396
        '
        'Control_lista_axentes_arquitecto
        '
        Me.Control_lista_axentes_arquitecto.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_arquitecto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_arquitecto.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 54)
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 54)
        Me.Control_lista_axentes_arquitecto.Location = New System.Drawing.Point(250, 66)
        Me.Control_lista_axentes_arquitecto.Modificado = False
        Me.Control_lista_axentes_arquitecto.Name = "Control_lista_axentes_arquitecto"
        Me.Control_lista_axentes_arquitecto.Size = New System.Drawing.Size(528, 68)
        Me.Control_lista_axentes_arquitecto.Size_panel = New System.Drawing.Size(528, 52)
        Me.Control_lista_axentes_arquitecto.TabIndex = 394
        '
        'frm_certificacion_solidez
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Controls.Add(Me.Control_lista_axentes_arquitecto)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.tb_destino_local)
        Me.Controls.Add(Me.lb_destino_local)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ck_representante)
        Me.Controls.Add(Me.WinLabel7)
        Me.Controls.Add(Me.WinLabel6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 7
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_certificacion_solidez"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel1.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
