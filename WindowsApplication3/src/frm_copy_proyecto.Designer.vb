Imports funciones.funciones
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_copy_proyecto
    Inherits formulario_resx.form_resx

    'Descartar reemplazos de Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents Groupb2 As controles.Groupb
    Friend WithEvents lb_origen As System.Windows.Forms.Label
    Friend WithEvents lb_destino As System.Windows.Forms.Label
    Friend WithEvents tb_nombre_destino As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_aceptar As controles.boton_color
    Friend WithEvents btn_cancelar As controles.boton_color
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btn_examinar As controles.boton_color
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lb_ruta_destino As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lb_nombre_origen As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_copy_proyecto))
        Me.Groupb1 = New controles.Groupb()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lb_nombre_origen = New System.Windows.Forms.Label()
        Me.lb_origen = New System.Windows.Forms.Label()
        Me.Groupb2 = New controles.Groupb()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lb_ruta_destino = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.tb_nombre_destino = New System.Windows.Forms.TextBox()
        Me.btn_examinar = New controles.boton_color()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lb_destino = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btn_cancelar = New controles.boton_color()
        Me.btn_aceptar = New controles.boton_color()
        Me.lb_cierra_form = New System.Windows.Forms.Label()
        Me.Groupb1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.Panel4)
        Me.Groupb1.Controls.Add(Me.lb_origen)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Location = New System.Drawing.Point(12, 12)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(544, 96)
        Me.Groupb1.TabIndex = 3
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = "Proyecto origen"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lb_nombre_origen)
        Me.Panel4.Location = New System.Drawing.Point(12, 44)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(426, 26)
        Me.Panel4.TabIndex = 11
        '
        'lb_nombre_origen
        '
        Me.lb_nombre_origen.BackColor = System.Drawing.Color.White
        Me.lb_nombre_origen.Location = New System.Drawing.Point(2, 2)
        Me.lb_nombre_origen.Name = "lb_nombre_origen"
        Me.lb_nombre_origen.Size = New System.Drawing.Size(422, 22)
        Me.lb_nombre_origen.TabIndex = 0
        Me.lb_nombre_origen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_nombre_origen.UseMnemonic = False
        '
        'lb_origen
        '
        Me.lb_origen.BackColor = System.Drawing.Color.White
        Me.lb_origen.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_origen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_origen.Location = New System.Drawing.Point(12, 24)
        Me.lb_origen.Name = "lb_origen"
        Me.lb_origen.Size = New System.Drawing.Size(176, 23)
        Me.lb_origen.TabIndex = 2
        Me.lb_origen.Text = "Nombre:"
        '
        'Groupb2
        '
        Me.Groupb2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb2.Controls.Add(Me.Panel3)
        Me.Groupb2.Controls.Add(Me.Panel2)
        Me.Groupb2.Controls.Add(Me.btn_examinar)
        Me.Groupb2.Controls.Add(Me.Label1)
        Me.Groupb2.Controls.Add(Me.lb_destino)
        Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb2.Location = New System.Drawing.Point(12, 120)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(544, 156)
        Me.Groupb2.TabIndex = 4
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = "Proyecto destino"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Panel3.Controls.Add(Me.lb_ruta_destino)
        Me.Panel3.Location = New System.Drawing.Point(12, 92)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(426, 36)
        Me.Panel3.TabIndex = 10
        '
        'lb_ruta_destino
        '
        Me.lb_ruta_destino.BackColor = System.Drawing.Color.White
        Me.lb_ruta_destino.Location = New System.Drawing.Point(2, 2)
        Me.lb_ruta_destino.Name = "lb_ruta_destino"
        Me.lb_ruta_destino.Size = New System.Drawing.Size(422, 30)
        Me.lb_ruta_destino.TabIndex = 0
        Me.lb_ruta_destino.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Panel2.Controls.Add(Me.tb_nombre_destino)
        Me.Panel2.Location = New System.Drawing.Point(12, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(426, 26)
        Me.Panel2.TabIndex = 9
        '
        'tb_nombre_destino
        '
        Me.tb_nombre_destino.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_nombre_destino.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_nombre_destino.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.tb_nombre_destino.Location = New System.Drawing.Point(2, 2)
        Me.tb_nombre_destino.Multiline = True
        Me.tb_nombre_destino.Name = "tb_nombre_destino"
        Me.tb_nombre_destino.Size = New System.Drawing.Size(422, 22)
        Me.tb_nombre_destino.TabIndex = 4
        Me.tb_nombre_destino.Text = ""
        '
        'btn_examinar
        '
        Me.btn_examinar.ActiveBackColor = System.Drawing.Color.LightGray
        Me.btn_examinar.ActiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_examinar.ActiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_examinar.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_examinar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_examinar.CursorDesenabled = System.Windows.Forms.Cursors.Default
        Me.btn_examinar.CursorEnabled = System.Windows.Forms.Cursors.Hand
        Me.btn_examinar.DesanebledBackColor = System.Drawing.Color.White
        Me.btn_examinar.DesanebledFontColor = System.Drawing.Color.LightGray
        Me.btn_examinar.DesenabledBorderColor = System.Drawing.Color.LightGray
        Me.btn_examinar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_examinar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_examinar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_examinar.InactiveBackColor = System.Drawing.Color.White
        Me.btn_examinar.InactiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_examinar.InactiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_examinar.Location = New System.Drawing.Point(448, 96)
        Me.btn_examinar.Name = "btn_examinar"
        Me.btn_examinar.TabIndex = 7
        Me.btn_examinar.Text = "Examinar"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Ruta del Proyecto:"
        '
        'lb_destino
        '
        Me.lb_destino.BackColor = System.Drawing.Color.White
        Me.lb_destino.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_destino.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_destino.Location = New System.Drawing.Point(12, 24)
        Me.lb_destino.Name = "lb_destino"
        Me.lb_destino.Size = New System.Drawing.Size(96, 23)
        Me.lb_destino.TabIndex = 3
        Me.lb_destino.Text = "Nombre:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.btn_cancelar)
        Me.Panel1.Controls.Add(Me.btn_aceptar)
        Me.Panel1.Controls.Add(Me.Groupb1)
        Me.Panel1.Controls.Add(Me.Groupb2)
        Me.Panel1.Location = New System.Drawing.Point(4, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(568, 320)
        Me.Panel1.TabIndex = 5
        '
        'btn_cancelar
        '
        Me.btn_cancelar.ActiveBackColor = System.Drawing.Color.LightGray
        Me.btn_cancelar.ActiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cancelar.ActiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cancelar.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_cancelar.CursorDesenabled = System.Windows.Forms.Cursors.Default
        Me.btn_cancelar.CursorEnabled = System.Windows.Forms.Cursors.Hand
        Me.btn_cancelar.DesanebledBackColor = System.Drawing.Color.White
        Me.btn_cancelar.DesanebledFontColor = System.Drawing.Color.LightGray
        Me.btn_cancelar.DesenabledBorderColor = System.Drawing.Color.LightGray
        Me.btn_cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cancelar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cancelar.InactiveBackColor = System.Drawing.Color.White
        Me.btn_cancelar.InactiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cancelar.InactiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cancelar.Location = New System.Drawing.Point(480, 288)
        Me.btn_cancelar.Name = "btn_cancelar"
        Me.btn_cancelar.TabIndex = 6
        Me.btn_cancelar.Text = "Cancelar"
        '
        'btn_aceptar
        '
        Me.btn_aceptar.ActiveBackColor = System.Drawing.Color.LightGray
        Me.btn_aceptar.ActiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_aceptar.ActiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_aceptar.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_aceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_aceptar.CursorDesenabled = System.Windows.Forms.Cursors.Default
        Me.btn_aceptar.CursorEnabled = System.Windows.Forms.Cursors.Hand
        Me.btn_aceptar.DesanebledBackColor = System.Drawing.Color.White
        Me.btn_aceptar.DesanebledFontColor = System.Drawing.Color.LightGray
        Me.btn_aceptar.DesenabledBorderColor = System.Drawing.Color.LightGray
        Me.btn_aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_aceptar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_aceptar.InactiveBackColor = System.Drawing.Color.White
        Me.btn_aceptar.InactiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_aceptar.InactiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_aceptar.Location = New System.Drawing.Point(400, 288)
        Me.btn_aceptar.Name = "btn_aceptar"
        Me.btn_aceptar.TabIndex = 5
        Me.btn_aceptar.Text = "Aceptar"
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(452, 4)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 351
        '
        'frm_copy_proyecto
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(576, 348)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Panel1)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_copy_proyecto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Groupb1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
