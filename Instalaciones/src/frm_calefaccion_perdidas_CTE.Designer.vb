<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frm_calefaccion_perdidas_CTE
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel_controles As System.Windows.Forms.Panel
    Friend WithEvents link_anhadir As System.Windows.Forms.LinkLabel
    Friend WithEvents link_eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents tb_renovaciones As System.Windows.Forms.TextBox
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_calefaccion_perdidas_CTE))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb_renovaciones = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel_controles = New System.Windows.Forms.Panel
        Me.link_anhadir = New System.Windows.Forms.LinkLabel
        Me.link_eliminar = New System.Windows.Forms.LinkLabel
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.lb_exterior = New System.Windows.Forms.Label
        Me.lb_axudaGradosDia = New System.Windows.Forms.Label
        Me.Groupb1 = New controles.Groupb
        Me.Groupb2 = New controles.Groupb
        Me.WinRoundPanel1.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(768, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Pérdidas del local"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 23)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Número de renovaciones diarias"
        '
        'tb_renovaciones
        '
        Me.tb_renovaciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_renovaciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_renovaciones.Location = New System.Drawing.Point(262, 22)
        Me.tb_renovaciones.Name = "tb_renovaciones"
        Me.tb_renovaciones.Size = New System.Drawing.Size(152, 22)
        Me.tb_renovaciones.TabIndex = 3
        Me.tb_renovaciones.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(604, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(144, 148)
        Me.Panel1.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(8, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 24)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Aceptar"
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(100, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Descripcion"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(200, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 23)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Superficie"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(278, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 23)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Orientación"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(352, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(228, 23)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Cerramientos"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 23)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Ubicacion"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_controles
        '
        Me.Panel_controles.AutoScroll = True
        Me.Panel_controles.Location = New System.Drawing.Point(10, 50)
        Me.Panel_controles.Name = "Panel_controles"
        Me.Panel_controles.Size = New System.Drawing.Size(696, 216)
        Me.Panel_controles.TabIndex = 19
        '
        'link_anhadir
        '
        Me.link_anhadir.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.link_anhadir.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.link_anhadir.LinkColor = System.Drawing.Color.Black
        Me.link_anhadir.Location = New System.Drawing.Point(18, 266)
        Me.link_anhadir.Name = "link_anhadir"
        Me.link_anhadir.Size = New System.Drawing.Size(112, 20)
        Me.link_anhadir.TabIndex = 20
        Me.link_anhadir.TabStop = True
        Me.link_anhadir.Text = "Añadir paramento"
        Me.link_anhadir.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'link_eliminar
        '
        Me.link_eliminar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.link_eliminar.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.link_eliminar.LinkColor = System.Drawing.Color.Black
        Me.link_eliminar.Location = New System.Drawing.Point(146, 266)
        Me.link_eliminar.Name = "link_eliminar"
        Me.link_eliminar.Size = New System.Drawing.Size(112, 20)
        Me.link_eliminar.TabIndex = 21
        Me.link_eliminar.TabStop = True
        Me.link_eliminar.Text = "Eliminar paramento"
        Me.link_eliminar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Button1)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(618, 458)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(152, 40)
        Me.WinRoundPanel1.TabIndex = 267
        '
        'lb_exterior
        '
        Me.lb_exterior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_exterior.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_exterior.Location = New System.Drawing.Point(580, 22)
        Me.lb_exterior.Name = "lb_exterior"
        Me.lb_exterior.TabIndex = 268
        Me.lb_exterior.Text = "Cara exterior"
        Me.lb_exterior.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_axudaGradosDia
        '
        Me.lb_axudaGradosDia.BackColor = System.Drawing.Color.Transparent
        Me.lb_axudaGradosDia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_axudaGradosDia.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_axudaGradosDia.ForeColor = System.Drawing.Color.White
        Me.lb_axudaGradosDia.Image = CType(resources.GetObject("lb_axudaGradosDia.Image"), System.Drawing.Image)
        Me.lb_axudaGradosDia.Location = New System.Drawing.Point(486, 28)
        Me.lb_axudaGradosDia.Name = "lb_axudaGradosDia"
        Me.lb_axudaGradosDia.Size = New System.Drawing.Size(26, 26)
        Me.lb_axudaGradosDia.TabIndex = 348
        Me.lb_axudaGradosDia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.Panel_controles)
        Me.Groupb1.Controls.Add(Me.lb_exterior)
        Me.Groupb1.Controls.Add(Me.Label9)
        Me.Groupb1.Controls.Add(Me.Label5)
        Me.Groupb1.Controls.Add(Me.Label6)
        Me.Groupb1.Controls.Add(Me.Label7)
        Me.Groupb1.Controls.Add(Me.Label8)
        Me.Groupb1.Controls.Add(Me.link_anhadir)
        Me.Groupb1.Controls.Add(Me.link_eliminar)
        Me.Groupb1.Location = New System.Drawing.Point(6, 164)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(766, 292)
        Me.Groupb1.TabIndex = 349
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = "Pérdidas por transmisión"
        '
        'Groupb2
        '
        Me.Groupb2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb2.Controls.Add(Me.tb_renovaciones)
        Me.Groupb2.Controls.Add(Me.Label3)
        Me.Groupb2.Controls.Add(Me.lb_axudaGradosDia)
        Me.Groupb2.Location = New System.Drawing.Point(6, 52)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(578, 100)
        Me.Groupb2.TabIndex = 350
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = "Pérdidas por ventilación"
        '
        'frm_calefaccion_perdidas_CTE
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(796, 500)
        Me.Controls.Add(Me.Groupb2)
        Me.Controls.Add(Me.Groupb1)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_calefaccion_perdidas_CTE"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents lb_exterior As System.Windows.Forms.Label
    Friend WithEvents lb_axudaGradosDia As System.Windows.Forms.Label
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents Groupb2 As controles.Groupb
End Class
