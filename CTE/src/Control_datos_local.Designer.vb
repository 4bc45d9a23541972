<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_datos_local
    Inherits System.Windows.Forms.UserControl

    'UserControl1 reemplaza a Dispose para limpiar la lista de componentes.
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

    Friend WithEvents Control_advertencia As controles.control_advertencia
    Friend WithEvents Txt_Nome_do_local As System.Windows.Forms.TextBox

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Txt_Nome_do_local = New System.Windows.Forms.TextBox
        Me.Control_advertencia = New controles.control_advertencia
        Me.SuspendLayout()
        '
        'Txt_Nome_do_local
        '
        Me.Txt_Nome_do_local.AcceptsReturn = True
        Me.Txt_Nome_do_local.AutoSize = False
        Me.Txt_Nome_do_local.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Nome_do_local.Location = New System.Drawing.Point(1, 1)
        Me.Txt_Nome_do_local.Multiline = True
        Me.Txt_Nome_do_local.Name = "Txt_Nome_do_local"
        Me.Txt_Nome_do_local.Size = New System.Drawing.Size(280, 24)
        Me.Txt_Nome_do_local.TabIndex = 1
        Me.Txt_Nome_do_local.Text = ""
        '
        'Control_advertencia
        '
        Me.Control_advertencia.BackColor = System.Drawing.Color.White
        Me.Control_advertencia.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia.Location = New System.Drawing.Point(285, 1)
        Me.Control_advertencia.mensaxe = ""
        Me.Control_advertencia.Name = "Control_advertencia"
        Me.Control_advertencia.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia.TabIndex = 2
        Me.Control_advertencia.Visible = False
        '
        'Control_datos_local
        '
        Me.Controls.Add(Me.Control_advertencia)
        Me.Controls.Add(Me.Txt_Nome_do_local)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_datos_local"
        Me.Size = New System.Drawing.Size(310, 26)
        Me.ResumeLayout(False)

    End Sub

End Class
