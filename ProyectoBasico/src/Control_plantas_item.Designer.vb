Partial Class Control_plantas_item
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
    Friend WithEvents Control_advertencia As controles.control_advertencia

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Txt_01 = New System.Windows.Forms.TextBox
        Me.Control_advertencia = New controles.control_advertencia
        Me.Txt_02 = New System.Windows.Forms.TextBox
        Me.Txt_03 = New System.Windows.Forms.TextBox
        Me.Txt_04 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Txt_01
        '
        Me.Txt_01.AcceptsReturn = True
        Me.Txt_01.AutoSize = False
        Me.Txt_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_01.Location = New System.Drawing.Point(1, 1)
        Me.Txt_01.Multiline = True
        Me.Txt_01.Name = "Txt_01"
        Me.Txt_01.Size = New System.Drawing.Size(170, 20)
        Me.Txt_01.TabIndex = 1
        Me.Txt_01.Text = ""
        '
        'Control_advertencia
        '
        Me.Control_advertencia.BackColor = System.Drawing.Color.White
        Me.Control_advertencia.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia.Location = New System.Drawing.Point(467, -1)
        Me.Control_advertencia.mensaxe = ""
        Me.Control_advertencia.Name = "Control_advertencia"
        Me.Control_advertencia.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia.TabIndex = 0
        Me.Control_advertencia.Visible = False
        '
        'Txt_02
        '
        Me.Txt_02.AcceptsReturn = True
        Me.Txt_02.AutoSize = False
        Me.Txt_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_02.Location = New System.Drawing.Point(173, 1)
        Me.Txt_02.Multiline = True
        Me.Txt_02.Name = "Txt_02"
        Me.Txt_02.ReadOnly = True
        Me.Txt_02.Size = New System.Drawing.Size(96, 20)
        Me.Txt_02.TabIndex = 0
        Me.Txt_02.Text = ""
        '
        'Txt_03
        '
        Me.Txt_03.AcceptsReturn = True
        Me.Txt_03.AutoSize = False
        Me.Txt_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_03.Location = New System.Drawing.Point(271, 1)
        Me.Txt_03.Multiline = True
        Me.Txt_03.Name = "Txt_03"
        Me.Txt_03.ReadOnly = True
        Me.Txt_03.Size = New System.Drawing.Size(96, 20)
        Me.Txt_03.TabIndex = 2
        Me.Txt_03.Text = ""
        '
        'Txt_04
        '
        Me.Txt_04.AutoSize = False
        Me.Txt_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_04.Location = New System.Drawing.Point(369, 1)
        Me.Txt_04.Multiline = True
        Me.Txt_04.Name = "Txt_04"
        Me.Txt_04.ReadOnly = True
        Me.Txt_04.Size = New System.Drawing.Size(96, 20)
        Me.Txt_04.TabIndex = 3
        Me.Txt_04.Text = ""
        '
        'Control_plantas_item
        '
        Me.Controls.Add(Me.Txt_04)
        Me.Controls.Add(Me.Txt_03)
        Me.Controls.Add(Me.Txt_02)
        Me.Controls.Add(Me.Control_advertencia)
        Me.Controls.Add(Me.Txt_01)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_plantas_item"
        Me.Size = New System.Drawing.Size(491, 22)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Txt_01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_02 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_03 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_04 As System.Windows.Forms.TextBox

End Class
