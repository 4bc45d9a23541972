<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_calefaccion_ganancias
    Inherits formulario_resx.form_resx

    'Descartar invalidaciones de formulario para limpiar la lista de componentes.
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tb_num_personas As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lb_gan_ocupacion As System.Windows.Forms.Label
    Friend WithEvents lb_gan_iluminacion As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Lb_ganancias As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_calefaccion_ganancias))
        Me.Label1 = New System.Windows.Forms.Label
        Me.tb_num_personas = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lb_gan_ocupacion = New System.Windows.Forms.Label
        Me.lb_gan_iluminacion = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Lb_ganancias = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(168, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Ganancias del local"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_num_personas
        '
        Me.tb_num_personas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_num_personas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_num_personas.Location = New System.Drawing.Point(264, 104)
        Me.tb_num_personas.Name = "tb_num_personas"
        Me.tb_num_personas.Size = New System.Drawing.Size(152, 22)
        Me.tb_num_personas.TabIndex = 6
        Me.tb_num_personas.Text = "0"
        Me.tb_num_personas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Número de personas"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Ganancias por ocupación"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(208, 23)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Clase de trabajo"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(224, 23)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Ganancias por iluminación"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"Ligero", "Moderado", "Pesado"})
        Me.ComboBox1.Location = New System.Drawing.Point(264, 136)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(156, 21)
        Me.ComboBox1.TabIndex = 10
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {"Ligero", "Moderado", "Pesado"})
        Me.ComboBox2.Location = New System.Drawing.Point(264, 160)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(156, 21)
        Me.ComboBox2.TabIndex = 12
        Me.ComboBox2.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(208, 23)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Actividad"
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(208, 23)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Tipo de iluminacion"
        '
        'ComboBox3
        '
        Me.ComboBox3.Items.AddRange(New Object() {"Pocas luminarias", "Muchas luminarias"})
        Me.ComboBox3.Location = New System.Drawing.Point(264, 212)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(156, 21)
        Me.ComboBox3.TabIndex = 14
        '
        'ComboBox4
        '
        Me.ComboBox4.Items.AddRange(New Object() {"Viviendas", "Bibliotecas, centros de enseñanza"})
        Me.ComboBox4.Location = New System.Drawing.Point(264, 236)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(156, 21)
        Me.ComboBox4.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 236)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(208, 23)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Uso del local"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(480, 108)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 32)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Total ganancias por ocupacion"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_gan_ocupacion
        '
        Me.lb_gan_ocupacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_gan_ocupacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_gan_ocupacion.Location = New System.Drawing.Point(480, 140)
        Me.lb_gan_ocupacion.Name = "lb_gan_ocupacion"
        Me.lb_gan_ocupacion.Size = New System.Drawing.Size(104, 28)
        Me.lb_gan_ocupacion.TabIndex = 18
        Me.lb_gan_ocupacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_gan_iluminacion
        '
        Me.lb_gan_iluminacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_gan_iluminacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_gan_iluminacion.Location = New System.Drawing.Point(480, 232)
        Me.lb_gan_iluminacion.Name = "lb_gan_iluminacion"
        Me.lb_gan_iluminacion.Size = New System.Drawing.Size(104, 28)
        Me.lb_gan_iluminacion.TabIndex = 20
        Me.lb_gan_iluminacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(480, 200)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 32)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Total ganancias por iluminacion"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb_ganancias
        '
        Me.Lb_ganancias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lb_ganancias.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_ganancias.Location = New System.Drawing.Point(480, 308)
        Me.Lb_ganancias.Name = "Lb_ganancias"
        Me.Lb_ganancias.Size = New System.Drawing.Size(104, 28)
        Me.Lb_ganancias.TabIndex = 22
        Me.Lb_ganancias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(480, 272)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 36)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Total ganancias"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label10.Location = New System.Drawing.Point(12, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(536, 23)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "AVISO: Estaria del lado de la seguridad no tener en cuenta las ganancias termicas obtenidas"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(8, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 28)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "Aceptar"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Button1)
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(456, 344)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.Size = New System.Drawing.Size(156, 44)
        Me.WinRoundPanel1.TabIndex = 268
        '
        'frm_calefaccion_ganancias
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(622, 396)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Lb_ganancias)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lb_gan_iluminacion)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lb_gan_ocupacion)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tb_num_personas)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_calefaccion_ganancias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.tb_num_personas, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.ComboBox1, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.ComboBox2, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.ComboBox3, 0)
        Me.Controls.SetChildIndex(Me.ComboBox4, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.lb_gan_ocupacion, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.lb_gan_iluminacion, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.Lb_ganancias, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.WinRoundPanel1, 0)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
