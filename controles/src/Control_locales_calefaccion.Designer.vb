<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class control_locales_calefaccion
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Necesario para el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ck = New System.Windows.Forms.CheckBox
        Me.lb_nombre = New System.Windows.Forms.Label
        Me.lb_superficie = New System.Windows.Forms.Label
        Me.tb_volumen = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'ck
        '
        Me.ck.Checked = True
        Me.ck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ck.Location = New System.Drawing.Point(0, 0)
        Me.ck.Name = "ck"
        Me.ck.Size = New System.Drawing.Size(16, 24)
        Me.ck.TabIndex = 0
        '
        'lb_nombre
        '
        Me.lb_nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_nombre.Location = New System.Drawing.Point(64, 0)
        Me.lb_nombre.Name = "lb_nombre"
        Me.lb_nombre.Size = New System.Drawing.Size(288, 24)
        Me.lb_nombre.TabIndex = 1
        Me.lb_nombre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_superficie
        '
        Me.lb_superficie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_superficie.Location = New System.Drawing.Point(360, 0)
        Me.lb_superficie.Name = "lb_superficie"
        Me.lb_superficie.Size = New System.Drawing.Size(160, 24)
        Me.lb_superficie.TabIndex = 2
        Me.lb_superficie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_volumen
        '
        Me.tb_volumen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_volumen.Location = New System.Drawing.Point(528, 0)
        Me.tb_volumen.Multiline = True
        Me.tb_volumen.Name = "tb_volumen"
        Me.tb_volumen.Size = New System.Drawing.Size(120, 24)
        Me.tb_volumen.TabIndex = 3
        Me.tb_volumen.Text = ""
        '
        'control_locales_calefaccion
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tb_volumen)
        Me.Controls.Add(Me.lb_superficie)
        Me.Controls.Add(Me.lb_nombre)
        Me.Controls.Add(Me.ck)
        Me.Name = "control_locales_calefaccion"
        Me.Size = New System.Drawing.Size(648, 24)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents lb_nombre As System.Windows.Forms.Label
    Public WithEvents lb_superficie As System.Windows.Forms.Label
    Public WithEvents tb_volumen As System.Windows.Forms.TextBox
    Public WithEvents ck As System.Windows.Forms.CheckBox

End Class
