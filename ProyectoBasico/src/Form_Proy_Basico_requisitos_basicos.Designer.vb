<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Proy_Basico_requisitos_basicos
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

    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Pnl_02 As System.Windows.Forms.Panel
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents Btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents Control_informacion As controles.Control_informacion
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents TextControl_invisible As controles.TextControl_01
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proy_Basico_requisitos_basicos))
        Me.Label1 = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Btn_rematar = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.Btn_visualizar = New System.Windows.Forms.Button
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Pnl_02 = New System.Windows.Forms.Panel
        Me.TextControl_011 = New controles.TextControl_01
        Me.Control_informacion = New controles.Control_informacion
        Me.TextControl_invisible = New controles.TextControl_01
        Me.WinRoundPanel1.SuspendLayout()
        Me.Pnl_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(825, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Requisitos básicos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_visualizar)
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
        Me.WinRoundPanel1.TabIndex = 50
        '
        'Btn_rematar
        '
        Me.Btn_rematar.BackColor = System.Drawing.Color.White
        Me.Btn_rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_rematar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_rematar.Name = "Btn_rematar"
        Me.Btn_rematar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_rematar.TabIndex = 45
        Me.Btn_rematar.Text = "Finalizar"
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
        'Btn_visualizar
        '
        Me.Btn_visualizar.BackColor = System.Drawing.Color.White
        Me.Btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.Btn_visualizar.Name = "Btn_visualizar"
        Me.Btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_visualizar.TabIndex = 44
        Me.Btn_visualizar.Text = "Visualizar"
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'Pnl_02
        '
        Me.Pnl_02.Controls.Add(Me.TextControl_011)
        Me.Pnl_02.Controls.Add(Me.Control_informacion)
        Me.Pnl_02.Controls.Add(Me.TextControl_invisible)
        Me.Pnl_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_02.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_02.Name = "Pnl_02"
        Me.Pnl_02.Size = New System.Drawing.Size(818, 520)
        Me.Pnl_02.TabIndex = 10
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(45, 88)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 400)
        Me.TextControl_011.TabIndex = 11
        '
        'Control_informacion
        '
        Me.Control_informacion.BackColor = System.Drawing.Color.White
        Me.Control_informacion.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion.Location = New System.Drawing.Point(400, 8)
        Me.Control_informacion.Name = "Control_informacion"
        Me.Control_informacion.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion.TabIndex = 316
        '
        'TextControl_invisible
        '
        Me.TextControl_invisible.Location = New System.Drawing.Point(88, 200)
        Me.TextControl_invisible.Name = "TextControl_invisible"
        Me.TextControl_invisible.Size = New System.Drawing.Size(656, 200)
        Me.TextControl_invisible.TabIndex = 318
        '
        'Form_Proy_Basico_requisitos_basicos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Pnl_02)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 82
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proy_Basico_requisitos_basicos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_Estudio_Previo_def_trabajo"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Pnl_02.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
