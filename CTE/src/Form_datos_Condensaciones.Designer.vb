<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_datos_Condensaciones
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lb_t_localidad As System.Windows.Forms.Label
    Friend WithEvents lb_t_interior As System.Windows.Forms.Label
    Friend WithEvents lb_hr_localidad As System.Windows.Forms.Label
    Friend WithEvents lb_clase_higrometria As System.Windows.Forms.Label
    Friend WithEvents Boton_color1 As controles.boton_color
    Friend WithEvents tb_t_interior As System.Windows.Forms.TextBox
    Friend WithEvents tb_hr_localidad As System.Windows.Forms.TextBox
    Friend WithEvents tb_t_localidad As System.Windows.Forms.TextBox
    Friend WithEvents ccf_higrotermia As controles.control_combo_flat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_datos_Condensaciones))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lb_t_localidad = New System.Windows.Forms.Label
        Me.lb_t_interior = New System.Windows.Forms.Label
        Me.lb_hr_localidad = New System.Windows.Forms.Label
        Me.lb_clase_higrometria = New System.Windows.Forms.Label
        Me.Boton_color1 = New controles.boton_color
        Me.ccf_higrotermia = New controles.control_combo_flat
        Me.tb_t_interior = New System.Windows.Forms.TextBox
        Me.tb_hr_localidad = New System.Windows.Forms.TextBox
        Me.tb_t_localidad = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(352, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Temperaturas"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(352, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Tipo de Higrotermia"
        '
        'lb_t_localidad
        '
        Me.lb_t_localidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_t_localidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_t_localidad.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_t_localidad.Location = New System.Drawing.Point(304, 64)
        Me.lb_t_localidad.Name = "lb_t_localidad"
        Me.lb_t_localidad.Size = New System.Drawing.Size(56, 23)
        Me.lb_t_localidad.TabIndex = 5
        Me.lb_t_localidad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb_t_interior
        '
        Me.lb_t_interior.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_t_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_t_interior.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_t_interior.Location = New System.Drawing.Point(304, 112)
        Me.lb_t_interior.Name = "lb_t_interior"
        Me.lb_t_interior.Size = New System.Drawing.Size(56, 23)
        Me.lb_t_interior.TabIndex = 6
        Me.lb_t_interior.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb_hr_localidad
        '
        Me.lb_hr_localidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_hr_localidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_hr_localidad.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_hr_localidad.Location = New System.Drawing.Point(304, 88)
        Me.lb_hr_localidad.Name = "lb_hr_localidad"
        Me.lb_hr_localidad.Size = New System.Drawing.Size(56, 23)
        Me.lb_hr_localidad.TabIndex = 7
        Me.lb_hr_localidad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb_clase_higrometria
        '
        Me.lb_clase_higrometria.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_clase_higrometria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_clase_higrometria.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_clase_higrometria.Location = New System.Drawing.Point(288, 200)
        Me.lb_clase_higrometria.Name = "lb_clase_higrometria"
        Me.lb_clase_higrometria.Size = New System.Drawing.Size(56, 23)
        Me.lb_clase_higrometria.TabIndex = 9
        Me.lb_clase_higrometria.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Boton_color1
        '
        Me.Boton_color1.ActiveBackColor = System.Drawing.Color.LightGray
        Me.Boton_color1.ActiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Boton_color1.ActiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Boton_color1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Boton_color1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Boton_color1.CursorDesenabled = System.Windows.Forms.Cursors.Default
        Me.Boton_color1.CursorEnabled = System.Windows.Forms.Cursors.Hand
        Me.Boton_color1.DesanebledBackColor = System.Drawing.Color.White
        Me.Boton_color1.DesanebledFontColor = System.Drawing.Color.LightGray
        Me.Boton_color1.DesenabledBorderColor = System.Drawing.Color.LightGray
        Me.Boton_color1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Boton_color1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Boton_color1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Boton_color1.InactiveBackColor = System.Drawing.Color.White
        Me.Boton_color1.InactiveBorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Boton_color1.InactiveFontColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Boton_color1.Location = New System.Drawing.Point(208, 240)
        Me.Boton_color1.Name = "Boton_color1"
        Me.Boton_color1.Size = New System.Drawing.Size(152, 20)
        Me.Boton_color1.TabIndex = 168
        Me.Boton_color1.Text = "Aceptar"
        Me.Boton_color1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ccf_higrotermia
        '
        Me.ccf_higrotermia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ccf_higrotermia.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_higrotermia.Items.AddRange(New Object() {"3", "4", "5"})
        Me.ccf_higrotermia.Location = New System.Drawing.Point(304, 200)
        Me.ccf_higrotermia.Name = "ccf_higrotermia"
        Me.ccf_higrotermia.Size = New System.Drawing.Size(56, 21)
        Me.ccf_higrotermia.TabIndex = 170
        '
        'tb_t_interior
        '
        Me.tb_t_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_t_interior.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.tb_t_interior.Location = New System.Drawing.Point(280, 112)
        Me.tb_t_interior.Name = "tb_t_interior"
        Me.tb_t_interior.Size = New System.Drawing.Size(56, 23)
        Me.tb_t_interior.TabIndex = 171
        Me.tb_t_interior.Text = ""
        '
        'tb_hr_localidad
        '
        Me.tb_hr_localidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hr_localidad.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.tb_hr_localidad.Location = New System.Drawing.Point(280, 88)
        Me.tb_hr_localidad.Name = "tb_hr_localidad"
        Me.tb_hr_localidad.Size = New System.Drawing.Size(56, 23)
        Me.tb_hr_localidad.TabIndex = 172
        Me.tb_hr_localidad.Text = ""
        '
        'tb_t_localidad
        '
        Me.tb_t_localidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_t_localidad.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.tb_t_localidad.Location = New System.Drawing.Point(280, 64)
        Me.tb_t_localidad.Name = "tb_t_localidad"
        Me.tb_t_localidad.Size = New System.Drawing.Size(56, 23)
        Me.tb_t_localidad.TabIndex = 173
        Me.tb_t_localidad.Text = ""
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(224, 23)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Clase de Higrotermia:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(224, 23)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Temperatura localidad (ºC):"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(224, 23)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Humedad relativa exterior (%):"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(224, 23)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Temperatura interior (ºC):"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form_datos_Condensaciones
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(376, 277)
        Me.Controls.Add(Me.tb_t_localidad)
        Me.Controls.Add(Me.tb_hr_localidad)
        Me.Controls.Add(Me.tb_t_interior)
        Me.Controls.Add(Me.ccf_higrotermia)
        Me.Controls.Add(Me.Boton_color1)
        Me.Controls.Add(Me.lb_clase_higrometria)
        Me.Controls.Add(Me.lb_hr_localidad)
        Me.Controls.Add(Me.lb_t_interior)
        Me.Controls.Add(Me.lb_t_localidad)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_datos_Condensaciones"
        Me.ResumeLayout(False)

    End Sub

End Class
