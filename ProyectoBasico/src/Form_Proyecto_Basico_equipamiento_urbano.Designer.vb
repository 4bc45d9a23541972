<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Proyecto_Basico_equipamiento_urbano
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

    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ck_1 As System.Windows.Forms.CheckBox
    Friend WithEvents lb_otros As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents ck_6 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_5 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_4 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_2 As System.Windows.Forms.CheckBox
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents TextControl_invisible As controles.TextControl_01
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents Btn_visualizar As System.Windows.Forms.Button
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proyecto_Basico_equipamiento_urbano))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextControl_011 = New controles.TextControl_01
        Me.lb_otros = New System.Windows.Forms.Label
        Me.ck_6 = New System.Windows.Forms.CheckBox
        Me.ck_5 = New System.Windows.Forms.CheckBox
        Me.ck_4 = New System.Windows.Forms.CheckBox
        Me.ck_3 = New System.Windows.Forms.CheckBox
        Me.ck_2 = New System.Windows.Forms.CheckBox
        Me.ck_1 = New System.Windows.Forms.CheckBox
        Me.TextControl_invisible = New controles.TextControl_01
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Btn_rematar = New System.Windows.Forms.Button
        Me.Btn_visualizar = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(825, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Justificación de los equipamientos urbanos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextControl_011)
        Me.Panel1.Controls.Add(Me.lb_otros)
        Me.Panel1.Controls.Add(Me.ck_6)
        Me.Panel1.Controls.Add(Me.ck_5)
        Me.Panel1.Controls.Add(Me.ck_4)
        Me.Panel1.Controls.Add(Me.ck_3)
        Me.Panel1.Controls.Add(Me.ck_2)
        Me.Panel1.Controls.Add(Me.ck_1)
        Me.Panel1.Controls.Add(Me.TextControl_invisible)
        Me.Panel1.Location = New System.Drawing.Point(56, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(704, 444)
        Me.Panel1.TabIndex = 10
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(104, 256)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(544, 168)
        Me.TextControl_011.TabIndex = 11
        '
        'lb_otros
        '
        Me.lb_otros.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_otros.Location = New System.Drawing.Point(104, 240)
        Me.lb_otros.Name = "lb_otros"
        Me.lb_otros.TabIndex = 6
        Me.lb_otros.Text = "Otros"
        '
        'ck_6
        '
        Me.ck_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_6.Location = New System.Drawing.Point(104, 200)
        Me.ck_6.Name = "ck_6"
        Me.ck_6.Size = New System.Drawing.Size(544, 24)
        Me.ck_6.TabIndex = 6
        Me.ck_6.Text = "Acceso rodado por Vía Publica"
        '
        'ck_5
        '
        Me.ck_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_5.Location = New System.Drawing.Point(104, 168)
        Me.ck_5.Name = "ck_5"
        Me.ck_5.Size = New System.Drawing.Size(544, 24)
        Me.ck_5.TabIndex = 5
        Me.ck_5.Text = "Suministro de telefonía"
        '
        'ck_4
        '
        Me.ck_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_4.Location = New System.Drawing.Point(104, 136)
        Me.ck_4.Name = "ck_4"
        Me.ck_4.Size = New System.Drawing.Size(544, 24)
        Me.ck_4.TabIndex = 4
        Me.ck_4.Text = "Suministro de gas"
        '
        'ck_3
        '
        Me.ck_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_3.Location = New System.Drawing.Point(104, 104)
        Me.ck_3.Name = "ck_3"
        Me.ck_3.Size = New System.Drawing.Size(544, 24)
        Me.ck_3.TabIndex = 3
        Me.ck_3.Text = "Suministros de energía eléctrica"
        '
        'ck_2
        '
        Me.ck_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_2.Location = New System.Drawing.Point(104, 72)
        Me.ck_2.Name = "ck_2"
        Me.ck_2.Size = New System.Drawing.Size(544, 24)
        Me.ck_2.TabIndex = 2
        Me.ck_2.Text = "Evacuación de aguas residuales a la Red Municipal de Saneamiento/Fosa Séptica"
        '
        'ck_1
        '
        Me.ck_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_1.Location = New System.Drawing.Point(104, 40)
        Me.ck_1.Name = "ck_1"
        Me.ck_1.Size = New System.Drawing.Size(544, 24)
        Me.ck_1.TabIndex = 1
        Me.ck_1.Text = "Abastecimiento de agua potable"
        '
        'TextControl_invisible
        '
        Me.TextControl_invisible.Location = New System.Drawing.Point(128, 272)
        Me.TextControl_invisible.Name = "TextControl_invisible"
        Me.TextControl_invisible.Size = New System.Drawing.Size(472, 144)
        Me.TextControl_invisible.TabIndex = 9
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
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
        Me.WinRoundPanel1.TabIndex = 55
        '
        'Btn_rematar
        '
        Me.Btn_rematar.BackColor = System.Drawing.Color.White
        Me.Btn_rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_rematar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_rematar.Name = "Btn_rematar"
        Me.Btn_rematar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_rematar.TabIndex = 47
        Me.Btn_rematar.Text = "Finalizar"
        '
        'Btn_visualizar
        '
        Me.Btn_visualizar.BackColor = System.Drawing.Color.White
        Me.Btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.Btn_visualizar.Name = "Btn_visualizar"
        Me.Btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_visualizar.TabIndex = 46
        Me.Btn_visualizar.Text = "Visualizar"
        '
        'btn_grabar_datos
        '
        Me.btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar_datos.Name = "btn_grabar_datos"
        Me.btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar_datos.TabIndex = 42
        Me.btn_grabar_datos.Text = "Grabar datos"
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 350
        '
        'Form_Proyecto_Basico_equipamiento_urbano
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 58
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proyecto_Basico_equipamiento_urbano"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_Estudio_Previo_def_trabajo"
        Me.Panel1.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
