<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Estudio_Previo_advertencias
    Inherits formulario_resx.form_resx


    'Requerido para diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lb_advertencia_titulo_memoria As System.Windows.Forms.Label
    Friend WithEvents lb_advertencia_titulo_planos As System.Windows.Forms.Label
    Public WithEvents tbRTF_memoria As System.Windows.Forms.RichTextBox
    Public WithEvents tbRTF_planos As System.Windows.Forms.RichTextBox
    Public WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Estudio_Previo_advertencias))
        Me.lb_advertencia_titulo_memoria = New System.Windows.Forms.Label
        Me.lb_advertencia_titulo_planos = New System.Windows.Forms.Label
        Me.tbRTF_memoria = New System.Windows.Forms.RichTextBox
        Me.tbRTF_planos = New System.Windows.Forms.RichTextBox
        Me.Label187 = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lb_advertencia_titulo_memoria
        '
        Me.lb_advertencia_titulo_memoria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_advertencia_titulo_memoria.Location = New System.Drawing.Point(24, 88)
        Me.lb_advertencia_titulo_memoria.Name = "lb_advertencia_titulo_memoria"
        Me.lb_advertencia_titulo_memoria.Size = New System.Drawing.Size(384, 24)
        Me.lb_advertencia_titulo_memoria.TabIndex = 4
        Me.lb_advertencia_titulo_memoria.Text = "MEMORIA"
        Me.lb_advertencia_titulo_memoria.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_advertencia_titulo_memoria.Visible = False
        '
        'lb_advertencia_titulo_planos
        '
        Me.lb_advertencia_titulo_planos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_advertencia_titulo_planos.Location = New System.Drawing.Point(416, 88)
        Me.lb_advertencia_titulo_planos.Name = "lb_advertencia_titulo_planos"
        Me.lb_advertencia_titulo_planos.Size = New System.Drawing.Size(344, 24)
        Me.lb_advertencia_titulo_planos.TabIndex = 5
        Me.lb_advertencia_titulo_planos.Text = "PLANOS"
        Me.lb_advertencia_titulo_planos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_advertencia_titulo_planos.Visible = False
        '
        'tbRTF_memoria
        '
        Me.tbRTF_memoria.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbRTF_memoria.Location = New System.Drawing.Point(24, 48)
        Me.tbRTF_memoria.Name = "tbRTF_memoria"
        Me.tbRTF_memoria.Size = New System.Drawing.Size(384, 576)
        Me.tbRTF_memoria.TabIndex = 8
        Me.tbRTF_memoria.Text = ""
        '
        'tbRTF_planos
        '
        Me.tbRTF_planos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbRTF_planos.Location = New System.Drawing.Point(416, 48)
        Me.tbRTF_planos.Name = "tbRTF_planos"
        Me.tbRTF_planos.Size = New System.Drawing.Size(384, 576)
        Me.tbRTF_planos.TabIndex = 9
        Me.tbRTF_planos.Text = ""
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label187.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label187.Location = New System.Drawing.Point(4, 8)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(816, 24)
        Me.Label187.TabIndex = 348
        Me.Label187.Text = "Advertencias"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(696, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'Form_Estudio_Previo_advertencias
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.tbRTF_planos)
        Me.Controls.Add(Me.tbRTF_memoria)
        Me.Controls.Add(Me.lb_advertencia_titulo_planos)
        Me.Controls.Add(Me.lb_advertencia_titulo_memoria)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Estudio_Previo_advertencias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_Estudio_Previo_datos_finca"
        Me.Controls.SetChildIndex(Me.lb_advertencia_titulo_memoria, 0)
        Me.Controls.SetChildIndex(Me.lb_advertencia_titulo_planos, 0)
        Me.Controls.SetChildIndex(Me.tbRTF_memoria, 0)
        Me.Controls.SetChildIndex(Me.tbRTF_planos, 0)
        Me.Controls.SetChildIndex(Me.Label187, 0)
        Me.Controls.SetChildIndex(Me.lb_cierra_form, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
