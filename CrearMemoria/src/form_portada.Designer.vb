<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_portada
    Inherits formulario_resx.form_resx

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lb_imagen As System.Windows.Forms.Label
    Friend WithEvents btn_imagen As System.Windows.Forms.Button
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents img_portada As System.Windows.Forms.PictureBox
    Friend WithEvents lb_nombre As System.Windows.Forms.Label
    Friend WithEvents lb_promotor As System.Windows.Forms.Label
    Friend WithEvents lb_arquitecto As System.Windows.Forms.Label
    Friend WithEvents lb_fecha As System.Windows.Forms.Label
    Friend WithEvents tb_nombre As System.Windows.Forms.TextBox
    Friend WithEvents tb_promotor As System.Windows.Forms.TextBox
    Friend WithEvents tb_arquitecto As System.Windows.Forms.TextBox
    Friend WithEvents fecha As System.Windows.Forms.DateTimePicker
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form_portada))
        Me.lb_imagen = New System.Windows.Forms.Label
        Me.btn_imagen = New System.Windows.Forms.Button
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Button1 = New System.Windows.Forms.Button
        Me.btn_finalizar = New System.Windows.Forms.Button
        Me.img_portada = New System.Windows.Forms.PictureBox
        Me.lb_nombre = New System.Windows.Forms.Label
        Me.lb_promotor = New System.Windows.Forms.Label
        Me.lb_arquitecto = New System.Windows.Forms.Label
        Me.lb_fecha = New System.Windows.Forms.Label
        Me.tb_nombre = New System.Windows.Forms.TextBox
        Me.tb_promotor = New System.Windows.Forms.TextBox
        Me.tb_arquitecto = New System.Windows.Forms.TextBox
        Me.fecha = New System.Windows.Forms.DateTimePicker
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lb_imagen
        '
        Me.lb_imagen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_imagen.ForeColor = System.Drawing.Color.Black
        Me.lb_imagen.Location = New System.Drawing.Point(8, 20)
        Me.lb_imagen.Name = "lb_imagen"
        Me.lb_imagen.Size = New System.Drawing.Size(272, 28)
        Me.lb_imagen.TabIndex = 0
        Me.lb_imagen.Text = "Imagen de la portada"
        Me.lb_imagen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_imagen
        '
        Me.btn_imagen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_imagen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_imagen.ForeColor = System.Drawing.Color.Black
        Me.btn_imagen.Location = New System.Drawing.Point(12, 48)
        Me.btn_imagen.Name = "btn_imagen"
        Me.btn_imagen.Size = New System.Drawing.Size(104, 23)
        Me.btn_imagen.TabIndex = 1
        Me.btn_imagen.Text = "Seleccionar"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Button1)
        Me.WinRoundPanel1.Controls.Add(Me.btn_finalizar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(88, 336)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(276, 40)
        Me.WinRoundPanel1.TabIndex = 54
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(148, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 24)
        Me.Button1.TabIndex = 48
        Me.Button1.Text = "Cancelar"
        '
        'btn_finalizar
        '
        Me.btn_finalizar.BackColor = System.Drawing.Color.White
        Me.btn_finalizar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_finalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_finalizar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_finalizar.ForeColor = System.Drawing.Color.Black
        Me.btn_finalizar.Location = New System.Drawing.Point(8, 8)
        Me.btn_finalizar.Name = "btn_finalizar"
        Me.btn_finalizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_finalizar.TabIndex = 47
        Me.btn_finalizar.Text = "Aceptar"
        '
        'img_portada
        '
        Me.img_portada.Location = New System.Drawing.Point(304, 12)
        Me.img_portada.Name = "img_portada"
        Me.img_portada.Size = New System.Drawing.Size(104, 76)
        Me.img_portada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.img_portada.TabIndex = 55
        Me.img_portada.TabStop = False
        '
        'lb_nombre
        '
        Me.lb_nombre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nombre.ForeColor = System.Drawing.Color.Black
        Me.lb_nombre.Location = New System.Drawing.Point(8, 100)
        Me.lb_nombre.Name = "lb_nombre"
        Me.lb_nombre.Size = New System.Drawing.Size(188, 23)
        Me.lb_nombre.TabIndex = 56
        Me.lb_nombre.Text = "Nombre del Proyecto:"
        '
        'lb_promotor
        '
        Me.lb_promotor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_promotor.ForeColor = System.Drawing.Color.Black
        Me.lb_promotor.Location = New System.Drawing.Point(8, 160)
        Me.lb_promotor.Name = "lb_promotor"
        Me.lb_promotor.Size = New System.Drawing.Size(188, 23)
        Me.lb_promotor.TabIndex = 57
        Me.lb_promotor.Text = "Nombre del Promotor:"
        '
        'lb_arquitecto
        '
        Me.lb_arquitecto.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_arquitecto.ForeColor = System.Drawing.Color.Black
        Me.lb_arquitecto.Location = New System.Drawing.Point(8, 220)
        Me.lb_arquitecto.Name = "lb_arquitecto"
        Me.lb_arquitecto.Size = New System.Drawing.Size(188, 23)
        Me.lb_arquitecto.TabIndex = 58
        Me.lb_arquitecto.Text = "Nombre del arquitecto:"
        '
        'lb_fecha
        '
        Me.lb_fecha.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_fecha.ForeColor = System.Drawing.Color.Black
        Me.lb_fecha.Location = New System.Drawing.Point(12, 288)
        Me.lb_fecha.Name = "lb_fecha"
        Me.lb_fecha.Size = New System.Drawing.Size(168, 23)
        Me.lb_fecha.TabIndex = 59
        Me.lb_fecha.Text = "Fecha :"
        '
        'tb_nombre
        '
        Me.tb_nombre.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_nombre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_nombre.ForeColor = System.Drawing.Color.Black
        Me.tb_nombre.Location = New System.Drawing.Point(8, 124)
        Me.tb_nombre.Multiline = True
        Me.tb_nombre.Name = "tb_nombre"
        Me.tb_nombre.Size = New System.Drawing.Size(436, 32)
        Me.tb_nombre.TabIndex = 60
        Me.tb_nombre.Text = ""
        Me.tb_nombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb_promotor
        '
        Me.tb_promotor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_promotor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_promotor.ForeColor = System.Drawing.Color.Black
        Me.tb_promotor.Location = New System.Drawing.Point(8, 184)
        Me.tb_promotor.Multiline = True
        Me.tb_promotor.Name = "tb_promotor"
        Me.tb_promotor.Size = New System.Drawing.Size(436, 32)
        Me.tb_promotor.TabIndex = 61
        Me.tb_promotor.Text = ""
        Me.tb_promotor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb_arquitecto
        '
        Me.tb_arquitecto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_arquitecto.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_arquitecto.ForeColor = System.Drawing.Color.Black
        Me.tb_arquitecto.Location = New System.Drawing.Point(8, 244)
        Me.tb_arquitecto.Multiline = True
        Me.tb_arquitecto.Name = "tb_arquitecto"
        Me.tb_arquitecto.Size = New System.Drawing.Size(436, 32)
        Me.tb_arquitecto.TabIndex = 62
        Me.tb_arquitecto.Text = ""
        Me.tb_arquitecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fecha
        '
        Me.fecha.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.fecha.CalendarTrailingForeColor = System.Drawing.SystemColors.Control
        Me.fecha.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fecha.Location = New System.Drawing.Point(188, 288)
        Me.fecha.Name = "fecha"
        Me.fecha.Size = New System.Drawing.Size(256, 21)
        Me.fecha.TabIndex = 63
        '
        'form_portada
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(454, 380)
        Me.Controls.Add(Me.fecha)
        Me.Controls.Add(Me.tb_arquitecto)
        Me.Controls.Add(Me.tb_promotor)
        Me.Controls.Add(Me.tb_nombre)
        Me.Controls.Add(Me.lb_fecha)
        Me.Controls.Add(Me.lb_arquitecto)
        Me.Controls.Add(Me.lb_promotor)
        Me.Controls.Add(Me.lb_nombre)
        Me.Controls.Add(Me.img_portada)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.btn_imagen)
        Me.Controls.Add(Me.lb_imagen)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form_portada"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
