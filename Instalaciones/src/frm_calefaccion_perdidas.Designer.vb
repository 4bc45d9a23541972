<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_calefaccion_perdidas
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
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
    Public WithEvents tb_renovaciones As System.Windows.Forms.TextBox
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents lb_exterior As System.Windows.Forms.Label
    Friend WithEvents Lbl_axuda As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar en el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_calefaccion_perdidas))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb_renovaciones = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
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
        Me.Lbl_axuda = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(264, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Pérdidas del local"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Pérdidas por ventilación"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 23)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Número de renovaciones diarias"
        '
        'tb_renovaciones
        '
        Me.tb_renovaciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_renovaciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_renovaciones.Location = New System.Drawing.Point(280, 80)
        Me.tb_renovaciones.Name = "tb_renovaciones"
        Me.tb_renovaciones.Size = New System.Drawing.Size(152, 22)
        Me.tb_renovaciones.TabIndex = 3
        Me.tb_renovaciones.Text = ""
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(224, 23)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Pérdidas por transmisión"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(596, 4)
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
        Me.Label5.Location = New System.Drawing.Point(96, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 23)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Descripcion"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(196, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 23)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Superficie"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(280, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 23)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Orientación"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(348, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(224, 23)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Cerramientos"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(4, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 23)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Ubicacion"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_controles
        '
        Me.Panel_controles.AutoScroll = True
        Me.Panel_controles.Location = New System.Drawing.Point(4, 180)
        Me.Panel_controles.Name = "Panel_controles"
        Me.Panel_controles.Size = New System.Drawing.Size(696, 216)
        Me.Panel_controles.TabIndex = 19
        '
        'link_anhadir
        '
        Me.link_anhadir.Image = CType(resources.GetObject("link_anhadir.Image"), System.Drawing.Image)
        Me.link_anhadir.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.link_anhadir.LinkColor = System.Drawing.Color.Black
        Me.link_anhadir.Location = New System.Drawing.Point(28, 412)
        Me.link_anhadir.Name = "link_anhadir"
        Me.link_anhadir.Size = New System.Drawing.Size(112, 20)
        Me.link_anhadir.TabIndex = 20
        Me.link_anhadir.TabStop = True
        Me.link_anhadir.Text = "Añadir paramento"
        Me.link_anhadir.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'link_eliminar
        '
        Me.link_eliminar.Image = CType(resources.GetObject("link_eliminar.Image"), System.Drawing.Image)
        Me.link_eliminar.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.link_eliminar.LinkColor = System.Drawing.Color.Black
        Me.link_eliminar.Location = New System.Drawing.Point(156, 412)
        Me.link_eliminar.Name = "link_eliminar"
        Me.link_eliminar.Size = New System.Drawing.Size(112, 20)
        Me.link_eliminar.TabIndex = 21
        Me.link_eliminar.TabStop = True
        Me.link_eliminar.Text = "Eliminar paramento"
        Me.link_eliminar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Button1)
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(592, 396)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.Size = New System.Drawing.Size(152, 40)
        Me.WinRoundPanel1.TabIndex = 267
        '
        'lb_exterior
        '
        Me.lb_exterior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_exterior.Location = New System.Drawing.Point(576, 152)
        Me.lb_exterior.Name = "lb_exterior"
        Me.lb_exterior.Size = New System.Drawing.Size(96, 23)
        Me.lb_exterior.TabIndex = 268
        Me.lb_exterior.Text = "Cara exterior"
        Me.lb_exterior.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_axuda
        '
        Me.Lbl_axuda.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_axuda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_axuda.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_axuda.ForeColor = System.Drawing.Color.White
        Me.Lbl_axuda.Image = CType(resources.GetObject("Lbl_axuda.Image"), System.Drawing.Image)
        Me.Lbl_axuda.Location = New System.Drawing.Point(464, 78)
        Me.Lbl_axuda.Name = "Lbl_axuda"
        Me.Lbl_axuda.Size = New System.Drawing.Size(26, 26)
        Me.Lbl_axuda.TabIndex = 348
        Me.Lbl_axuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_calefaccion_perdidas
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(746, 440)
        Me.Controls.Add(Me.lb_exterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.link_eliminar)
        Me.Controls.Add(Me.link_anhadir)
        Me.Controls.Add(Me.Panel_controles)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tb_renovaciones)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Lbl_axuda)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(752, 464)
        Me.Name = "frm_calefaccion_perdidas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.SetChildIndex(Me.Lbl_axuda, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.tb_renovaciones, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Panel_controles, 0)
        Me.Controls.SetChildIndex(Me.link_anhadir, 0)
        Me.Controls.SetChildIndex(Me.link_eliminar, 0)
        Me.Controls.SetChildIndex(Me.WinRoundPanel1, 0)
        Me.Controls.SetChildIndex(Me.lb_exterior, 0)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
