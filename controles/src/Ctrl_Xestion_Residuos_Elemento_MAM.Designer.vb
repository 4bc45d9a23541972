<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ctrl_Xestion_Residuos_Elemento_MAM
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
    Friend WithEvents ck As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lb_descripcion As System.Windows.Forms.Label
    Friend WithEvents lb_codigo As System.Windows.Forms.Label
    Friend WithEvents tb_Cantidad As controles.Textbox_num
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ck = New System.Windows.Forms.CheckBox
        Me.lb_descripcion = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tb_volumen = New controles.Textbox_num
        Me.lb_codigo = New System.Windows.Forms.Label
        Me.tb_Cantidad = New controles.Textbox_num
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ck
        '
        Me.ck.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ck.Location = New System.Drawing.Point(0, -1)
        Me.ck.Name = "ck"
        Me.ck.Size = New System.Drawing.Size(26, 30)
        Me.ck.TabIndex = 0
        Me.ck.Tag = "3"
        '
        'lb_descripcion
        '
        Me.lb_descripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_descripcion.Location = New System.Drawing.Point(124, -1)
        Me.lb_descripcion.Name = "lb_descripcion"
        Me.lb_descripcion.Size = New System.Drawing.Size(100, 31)
        Me.lb_descripcion.TabIndex = 1
        Me.lb_descripcion.Text = "Label1"
        Me.lb_descripcion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.tb_Cantidad)
        Me.Panel1.Controls.Add(Me.tb_volumen)
        Me.Panel1.Controls.Add(Me.lb_codigo)
        Me.Panel1.Controls.Add(Me.ck)
        Me.Panel1.Controls.Add(Me.lb_descripcion)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(576, 32)
        Me.Panel1.TabIndex = 2
        Me.Panel1.Tag = "2"
        '
        'tb_volumen
        '
        Me.tb_volumen.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.tb_volumen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_volumen.Location = New System.Drawing.Point(502, -2)
        Me.tb_volumen.Multiline = True
        Me.tb_volumen.Name = "tb_volumen"
        Me.tb_volumen.Size = New System.Drawing.Size(72, 34)
        Me.tb_volumen.TabIndex = 5
        Me.tb_volumen.Tag = "5"
        Me.tb_volumen.Text = ""
        Me.tb_volumen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lb_codigo
        '
        Me.lb_codigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_codigo.Location = New System.Drawing.Point(25, -1)
        Me.lb_codigo.Name = "lb_codigo"
        Me.lb_codigo.Size = New System.Drawing.Size(100, 31)
        Me.lb_codigo.TabIndex = 2
        Me.lb_codigo.Text = "Label2"
        Me.lb_codigo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_Cantidad
        '
        Me.tb_Cantidad.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.tb_Cantidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_Cantidad.Location = New System.Drawing.Point(432, -2)
        Me.tb_Cantidad.Multiline = True
        Me.tb_Cantidad.Name = "tb_Cantidad"
        Me.tb_Cantidad.Size = New System.Drawing.Size(72, 34)
        Me.tb_Cantidad.TabIndex = 4
        Me.tb_Cantidad.Tag = "4"
        Me.tb_Cantidad.Text = ""
        Me.tb_Cantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ctrl_Xestion_Residuos_Elemento_MAM
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Ctrl_Xestion_Residuos_Elemento_MAM"
        Me.Size = New System.Drawing.Size(612, 116)
        Me.Tag = "1"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tb_volumen As controles.Textbox_num

End Class
