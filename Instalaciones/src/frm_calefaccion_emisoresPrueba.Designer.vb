<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_calefaccion_emisoresPrueba
    Inherits formulario_resx.form_resx

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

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
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_emisor As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_aceptar As System.Windows.Forms.Button
    Friend WithEvents cb_marca As System.Windows.Forms.ComboBox
    Friend WithEvents cb_modelo As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lb_a As System.Windows.Forms.Label
    Friend WithEvents lb_capacidad As System.Windows.Forms.Label
    Friend WithEvents lb_b As System.Windows.Forms.Label
    Friend WithEvents lb_c As System.Windows.Forms.Label
    Friend WithEvents lb_d As System.Windows.Forms.Label
    Friend WithEvents lb_peso As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lb_w As System.Windows.Forms.Label
    Friend WithEvents lb_w_elemento As System.Windows.Forms.Label
    Friend WithEvents lb_exponente As System.Windows.Forms.Label
    Friend WithEvents lb_exp As System.Windows.Forms.Label
    Friend WithEvents Panel_Roca As System.Windows.Forms.Panel
    Friend WithEvents Panel_Runtal As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label

    'El Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_calefaccion_emisoresPrueba))
        Me.Label1 = New System.Windows.Forms.Label
        Me.cb_marca = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cb_modelo = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox_emisor = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_aceptar = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lb_a = New System.Windows.Forms.Label
        Me.lb_capacidad = New System.Windows.Forms.Label
        Me.lb_b = New System.Windows.Forms.Label
        Me.lb_c = New System.Windows.Forms.Label
        Me.lb_d = New System.Windows.Forms.Label
        Me.lb_peso = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lb_w_elemento = New System.Windows.Forms.Label
        Me.lb_w = New System.Windows.Forms.Label
        Me.lb_exponente = New System.Windows.Forms.Label
        Me.lb_exp = New System.Windows.Forms.Label
        Me.Panel_Roca = New System.Windows.Forms.Panel
        Me.Panel_Runtal = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel_Roca.SuspendLayout()
        Me.Panel_Runtal.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(240, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Emisores"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cb_marca
        '
        Me.cb_marca.Location = New System.Drawing.Point(16, 64)
        Me.cb_marca.Name = "cb_marca"
        Me.cb_marca.Size = New System.Drawing.Size(248, 21)
        Me.cb_marca.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(208, 23)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Seleccione marca"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cb_modelo
        '
        Me.cb_modelo.Location = New System.Drawing.Point(16, 108)
        Me.cb_modelo.Name = "cb_modelo"
        Me.cb_modelo.Size = New System.Drawing.Size(248, 21)
        Me.cb_modelo.TabIndex = 19
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(208, 23)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Seleccione modelo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox_emisor
        '
        Me.PictureBox_emisor.Location = New System.Drawing.Point(24, 140)
        Me.PictureBox_emisor.Name = "PictureBox_emisor"
        Me.PictureBox_emisor.Size = New System.Drawing.Size(228, 180)
        Me.PictureBox_emisor.TabIndex = 20
        Me.PictureBox_emisor.TabStop = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 23)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Caracteristicas"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_aceptar)
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(600, 564)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.Size = New System.Drawing.Size(148, 40)
        Me.WinRoundPanel1.TabIndex = 266
        '
        'btn_aceptar
        '
        Me.btn_aceptar.BackColor = System.Drawing.Color.White
        Me.btn_aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_aceptar.Location = New System.Drawing.Point(8, 8)
        Me.btn_aceptar.Name = "btn_aceptar"
        Me.btn_aceptar.Size = New System.Drawing.Size(128, 23)
        Me.btn_aceptar.TabIndex = 1
        Me.btn_aceptar.Text = "Aceptar"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(320, 76)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(382, 248)
        Me.PictureBox1.TabIndex = 267
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.TabIndex = 268
        Me.Label4.Text = "Cota A (mm):"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.TabIndex = 270
        Me.Label5.Text = "Cota B (mm):"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.TabIndex = 272
        Me.Label6.Text = "Cota C (mm):"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.TabIndex = 274
        Me.Label8.Text = "Cota D (mm):"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(244, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 20)
        Me.Label9.TabIndex = 276
        Me.Label9.Text = "Capacidad agua:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_a
        '
        Me.lb_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_a.Location = New System.Drawing.Point(120, 60)
        Me.lb_a.Name = "lb_a"
        Me.lb_a.Size = New System.Drawing.Size(100, 20)
        Me.lb_a.TabIndex = 277
        Me.lb_a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_capacidad
        '
        Me.lb_capacidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_capacidad.Location = New System.Drawing.Point(360, 60)
        Me.lb_capacidad.Name = "lb_capacidad"
        Me.lb_capacidad.Size = New System.Drawing.Size(100, 20)
        Me.lb_capacidad.TabIndex = 278
        Me.lb_capacidad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_b
        '
        Me.lb_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_b.Location = New System.Drawing.Point(120, 84)
        Me.lb_b.Name = "lb_b"
        Me.lb_b.Size = New System.Drawing.Size(100, 20)
        Me.lb_b.TabIndex = 279
        Me.lb_b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_c
        '
        Me.lb_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_c.Location = New System.Drawing.Point(120, 108)
        Me.lb_c.Name = "lb_c"
        Me.lb_c.Size = New System.Drawing.Size(100, 20)
        Me.lb_c.TabIndex = 280
        Me.lb_c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_d
        '
        Me.lb_d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_d.Location = New System.Drawing.Point(120, 132)
        Me.lb_d.Name = "lb_d"
        Me.lb_d.Size = New System.Drawing.Size(100, 20)
        Me.lb_d.TabIndex = 281
        Me.lb_d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_peso
        '
        Me.lb_peso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_peso.Location = New System.Drawing.Point(360, 84)
        Me.lb_peso.Name = "lb_peso"
        Me.lb_peso.Size = New System.Drawing.Size(100, 20)
        Me.lb_peso.TabIndex = 283
        Me.lb_peso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(244, 84)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 20)
        Me.Label16.TabIndex = 282
        Me.Label16.Text = "Peso aproximado:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_w_elemento
        '
        Me.lb_w_elemento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_w_elemento.Location = New System.Drawing.Point(360, 108)
        Me.lb_w_elemento.Name = "lb_w_elemento"
        Me.lb_w_elemento.Size = New System.Drawing.Size(100, 20)
        Me.lb_w_elemento.TabIndex = 285
        Me.lb_w_elemento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_w
        '
        Me.lb_w.Location = New System.Drawing.Point(244, 108)
        Me.lb_w.Name = "lb_w"
        Me.lb_w.Size = New System.Drawing.Size(112, 20)
        Me.lb_w.TabIndex = 284
        Me.lb_w.Text = "W/h por elemento :"
        Me.lb_w.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_exponente
        '
        Me.lb_exponente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_exponente.Location = New System.Drawing.Point(360, 132)
        Me.lb_exponente.Name = "lb_exponente"
        Me.lb_exponente.Size = New System.Drawing.Size(100, 20)
        Me.lb_exponente.TabIndex = 287
        Me.lb_exponente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_exp
        '
        Me.lb_exp.Location = New System.Drawing.Point(244, 132)
        Me.lb_exp.Name = "lb_exp"
        Me.lb_exp.Size = New System.Drawing.Size(112, 36)
        Me.lb_exp.TabIndex = 286
        Me.lb_exp.Text = "Exponente ""n"" de la carga caracteristicas:"
        Me.lb_exp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Roca
        '
        Me.Panel_Roca.Controls.Add(Me.Label3)
        Me.Panel_Roca.Controls.Add(Me.Label4)
        Me.Panel_Roca.Controls.Add(Me.Label5)
        Me.Panel_Roca.Controls.Add(Me.Label6)
        Me.Panel_Roca.Controls.Add(Me.Label8)
        Me.Panel_Roca.Controls.Add(Me.Label9)
        Me.Panel_Roca.Controls.Add(Me.lb_a)
        Me.Panel_Roca.Controls.Add(Me.lb_capacidad)
        Me.Panel_Roca.Controls.Add(Me.lb_b)
        Me.Panel_Roca.Controls.Add(Me.lb_c)
        Me.Panel_Roca.Controls.Add(Me.lb_d)
        Me.Panel_Roca.Controls.Add(Me.lb_peso)
        Me.Panel_Roca.Controls.Add(Me.Label16)
        Me.Panel_Roca.Controls.Add(Me.lb_w_elemento)
        Me.Panel_Roca.Controls.Add(Me.lb_w)
        Me.Panel_Roca.Controls.Add(Me.lb_exponente)
        Me.Panel_Roca.Controls.Add(Me.lb_exp)
        Me.Panel_Roca.Location = New System.Drawing.Point(20, 360)
        Me.Panel_Roca.Name = "Panel_Roca"
        Me.Panel_Roca.Size = New System.Drawing.Size(560, 212)
        Me.Panel_Roca.TabIndex = 288
        '
        'Panel_Runtal
        '
        Me.Panel_Runtal.Controls.Add(Me.Label10)
        Me.Panel_Runtal.Location = New System.Drawing.Point(20, 360)
        Me.Panel_Runtal.Name = "Panel_Runtal"
        Me.Panel_Runtal.Size = New System.Drawing.Size(560, 212)
        Me.Panel_Runtal.TabIndex = 289
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Altura A: "
        '
        'frm_calefaccion_emisoresPrueba
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(766, 622)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.PictureBox_emisor)
        Me.Controls.Add(Me.cb_modelo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cb_marca)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel_Runtal)
        Me.Controls.Add(Me.Panel_Roca)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_calefaccion_emisoresPrueba"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.SetChildIndex(Me.Panel_Roca, 0)
        Me.Controls.SetChildIndex(Me.Panel_Runtal, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.cb_marca, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.cb_modelo, 0)
        Me.Controls.SetChildIndex(Me.PictureBox_emisor, 0)
        Me.Controls.SetChildIndex(Me.WinRoundPanel1, 0)
        Me.Controls.SetChildIndex(Me.PictureBox1, 0)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel_Roca.ResumeLayout(False)
        Me.Panel_Runtal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
