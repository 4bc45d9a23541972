Partial Class frm_reconocimiento_compatibilidad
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

    Friend WithEvents lb_proyecto As System.Windows.Forms.Label
    Friend WithEvents lb_situacion As System.Windows.Forms.Label
    Friend WithEvents WinLabel7 As Label
    Friend WithEvents WinLabel6 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents btn_grabar As System.Windows.Forms.Button
    Public WithEvents Label187 As Label
    Friend WithEvents lb_municipio_info As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents txt_situacion_valor As System.Windows.Forms.TextBox
    Friend WithEvents txt_proyecto_valor As System.Windows.Forms.TextBox
    Friend WithEvents Control_ir_a1 As controles.Control_ir_a
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents Control_lista_axentes_cliente As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_arquitecto As Agentes.Control_lista_axentes

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_reconocimiento_compatibilidad))
        Me.lb_proyecto = New System.Windows.Forms.Label
        Me.txt_proyecto_valor = New System.Windows.Forms.TextBox
        Me.txt_situacion_valor = New System.Windows.Forms.TextBox
        Me.lb_situacion = New System.Windows.Forms.Label
        Me.WinLabel7 = New System.Windows.Forms.Label
        Me.WinLabel6 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Btn_rematar = New System.Windows.Forms.Button
        Me.btn_grabar = New System.Windows.Forms.Button
        Me.btn_visualizar = New System.Windows.Forms.Button
        Me.Label187 = New System.Windows.Forms.Label
        Me.lb_municipio_info = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Control_ir_a1 = New controles.Control_ir_a
        Me.Control_lista_axentes_cliente = New Agentes.Control_lista_axentes
        Me.Control_lista_axentes_arquitecto = New Agentes.Control_lista_axentes
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lb_proyecto
        '
        Me.lb_proyecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_proyecto.ForeColor = System.Drawing.Color.Black
        Me.lb_proyecto.Location = New System.Drawing.Point(24, 66)
        Me.lb_proyecto.Name = "lb_proyecto"
        Me.lb_proyecto.Size = New System.Drawing.Size(232, 24)
        Me.lb_proyecto.TabIndex = 1
        Me.lb_proyecto.Text = "Proyecto"
        Me.lb_proyecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_proyecto_valor
        '
        Me.txt_proyecto_valor.AutoSize = False
        Me.txt_proyecto_valor.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_proyecto_valor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_proyecto_valor.Location = New System.Drawing.Point(258, 66)
        Me.txt_proyecto_valor.Name = "txt_proyecto_valor"
        Me.txt_proyecto_valor.ReadOnly = True
        Me.txt_proyecto_valor.Size = New System.Drawing.Size(250, 23)
        Me.txt_proyecto_valor.TabIndex = 2
        Me.txt_proyecto_valor.Text = ""
        '
        'txt_situacion_valor
        '
        Me.txt_situacion_valor.AutoSize = False
        Me.txt_situacion_valor.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_situacion_valor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_situacion_valor.Location = New System.Drawing.Point(258, 99)
        Me.txt_situacion_valor.Name = "txt_situacion_valor"
        Me.txt_situacion_valor.ReadOnly = True
        Me.txt_situacion_valor.Size = New System.Drawing.Size(250, 23)
        Me.txt_situacion_valor.TabIndex = 4
        Me.txt_situacion_valor.Text = ""
        '
        'lb_situacion
        '
        Me.lb_situacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_situacion.ForeColor = System.Drawing.Color.Black
        Me.lb_situacion.Location = New System.Drawing.Point(24, 98)
        Me.lb_situacion.Name = "lb_situacion"
        Me.lb_situacion.Size = New System.Drawing.Size(232, 24)
        Me.lb_situacion.TabIndex = 3
        Me.lb_situacion.Text = "Situación"
        Me.lb_situacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinLabel7
        '
        Me.WinLabel7.BackColor = System.Drawing.Color.White
        Me.WinLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel7.ForeColor = System.Drawing.Color.Black
        Me.WinLabel7.Location = New System.Drawing.Point(24, 238)
        Me.WinLabel7.Name = "WinLabel7"
        Me.WinLabel7.Size = New System.Drawing.Size(232, 24)
        Me.WinLabel7.TabIndex = 83
        Me.WinLabel7.Text = "Arquitectos"
        Me.WinLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinLabel6
        '
        Me.WinLabel6.BackColor = System.Drawing.Color.White
        Me.WinLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel6.ForeColor = System.Drawing.Color.Black
        Me.WinLabel6.Location = New System.Drawing.Point(24, 168)
        Me.WinLabel6.Name = "WinLabel6"
        Me.WinLabel6.Size = New System.Drawing.Size(232, 24)
        Me.WinLabel6.TabIndex = 82
        Me.WinLabel6.Text = "Promotor"
        Me.WinLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(258, 306)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(250, 22)
        Me.DateTimePicker1.TabIndex = 147
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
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
        Me.WinRoundPanel1.TabIndex = 155
        '
        'Btn_rematar
        '
        Me.Btn_rematar.BackColor = System.Drawing.Color.White
        Me.Btn_rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_rematar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_rematar.Name = "Btn_rematar"
        Me.Btn_rematar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_rematar.TabIndex = 48
        Me.Btn_rematar.Text = "&Finalizar"
        '
        'btn_grabar
        '
        Me.btn_grabar.BackColor = System.Drawing.Color.White
        Me.btn_grabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar.Name = "btn_grabar"
        Me.btn_grabar.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar.TabIndex = 1
        Me.btn_grabar.Text = "&Grabar"
        '
        'btn_visualizar
        '
        Me.btn_visualizar.BackColor = System.Drawing.Color.White
        Me.btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_visualizar.Name = "btn_visualizar"
        Me.btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_visualizar.TabIndex = 0
        Me.btn_visualizar.Text = "&Visualizar"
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
        Me.Label187.TabIndex = 325
        Me.Label187.Text = "Reconocimiento de compatibilidad"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_municipio_info
        '
        Me.lb_municipio_info.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_municipio_info.Location = New System.Drawing.Point(548, 95)
        Me.lb_municipio_info.Name = "lb_municipio_info"
        Me.lb_municipio_info.Size = New System.Drawing.Size(264, 32)
        Me.lb_municipio_info.TabIndex = 327
        Me.lb_municipio_info.Text = "Este dato se ha obtenido de los datos generales del proyecto, para modificarlo pu" & _
            "lse en la imagen"
        Me.lb_municipio_info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 357
        '
        'Control_ir_a1
        '
        Me.Control_ir_a1.BackColor = System.Drawing.Color.White
        Me.Control_ir_a1.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a1.Location = New System.Drawing.Point(512, 97)
        Me.Control_ir_a1.Name = "Control_ir_a1"
        Me.Control_ir_a1.Size = New System.Drawing.Size(32, 28)
        Me.Control_ir_a1.TabIndex = 358
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_cliente.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_cliente.Location = New System.Drawing.Point(258, 168)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(528, 26)
        Me.Control_lista_axentes_cliente.TabIndex = 403
        '
        'Control_lista_axentes_arquitecto
        '
        Me.Control_lista_axentes_arquitecto.BackColor = System.Drawing.Color.White
        Me.Control_lista_axentes_arquitecto.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Control_lista_axentes_arquitecto.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_arquitecto.Location = New System.Drawing.Point(258, 238)
        Me.Control_lista_axentes_arquitecto.Modificado = False
        Me.Control_lista_axentes_arquitecto.Name = "Control_lista_axentes_arquitecto"
        Me.Control_lista_axentes_arquitecto.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_arquitecto.Size_panel = New System.Drawing.Size(528, 24)
        Me.Control_lista_axentes_arquitecto.TabIndex = 402
        '
        'frm_reconocimiento_compatibilidad
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 640)
        Me.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Controls.Add(Me.Control_lista_axentes_arquitecto)
        Me.Controls.Add(Me.Control_ir_a1)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_municipio_info)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.WinLabel7)
        Me.Controls.Add(Me.WinLabel6)
        Me.Controls.Add(Me.txt_situacion_valor)
        Me.Controls.Add(Me.lb_situacion)
        Me.Controls.Add(Me.txt_proyecto_valor)
        Me.Controls.Add(Me.lb_proyecto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 19
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_reconocimiento_compatibilidad"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_reconocimiento_compatibilidad"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
