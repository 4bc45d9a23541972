Partial Class Control_locais_existentes_datos
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Txt_Nome_elemento As System.Windows.Forms.TextBox

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Ckb_01 As System.Windows.Forms.CheckBox
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
      Me.Txt_Nome_elemento = New System.Windows.Forms.TextBox
      Me.Ckb_01 = New System.Windows.Forms.CheckBox
      Me.SuspendLayout()
      '
      'Txt_Nome_elemento
      '
      Me.Txt_Nome_elemento.AcceptsReturn = True
      Me.Txt_Nome_elemento.AutoSize = False
      Me.Txt_Nome_elemento.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
      Me.Txt_Nome_elemento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.Txt_Nome_elemento.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Txt_Nome_elemento.Location = New System.Drawing.Point(22, 1)
      Me.Txt_Nome_elemento.Name = "Txt_Nome_elemento"
      Me.Txt_Nome_elemento.ReadOnly = True
      Me.Txt_Nome_elemento.Size = New System.Drawing.Size(320, 20)
      Me.Txt_Nome_elemento.TabIndex = 0
      Me.Txt_Nome_elemento.Text = ""
      '
      'Ckb_01
      '
      Me.Ckb_01.Location = New System.Drawing.Point(1, 1)
      Me.Ckb_01.Name = "Ckb_01"
      Me.Ckb_01.Size = New System.Drawing.Size(20, 20)
      Me.Ckb_01.TabIndex = 1
      Me.Ckb_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'Control_locais_existentes_datos
      '
      Me.Controls.Add(Me.Ckb_01)
      Me.Controls.Add(Me.Txt_Nome_elemento)
      Me.Name = "Control_locais_existentes_datos"
      Me.Size = New System.Drawing.Size(344, 22)
      Me.ResumeLayout(False)

    End Sub

End Class
