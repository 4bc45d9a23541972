Partial Class Control_sector_datos
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "Control advertencia"
    Friend WithEvents Control_advertencia As controles.control_advertencia
#End Region

#Region "Entradas de texto"
    Friend WithEvents Txt_01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_02 As System.Windows.Forms.TextBox
#End Region

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Txt_01 = New System.Windows.Forms.TextBox
        Me.Control_advertencia = New controles.control_advertencia
        Me.Txt_02 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Txt_01
        '
        Me.Txt_01.AcceptsReturn = True
        Me.Txt_01.AutoSize = False
        Me.Txt_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_01.Location = New System.Drawing.Point(1, 1)
        Me.Txt_01.Multiline = True
        Me.Txt_01.Name = "Txt_01"
        Me.Txt_01.Size = New System.Drawing.Size(228, 24)
        Me.Txt_01.TabIndex = 14
        Me.Txt_01.Text = ""
        '
        'Control_advertencia
        '
        Me.Control_advertencia.BackColor = System.Drawing.Color.White
        Me.Control_advertencia.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia.Location = New System.Drawing.Point(329, 1)
        Me.Control_advertencia.mensaxe = ""
        Me.Control_advertencia.Name = "Control_advertencia"
        Me.Control_advertencia.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia.TabIndex = 18
        '
        'Txt_02
        '
        Me.Txt_02.AcceptsReturn = True
        Me.Txt_02.AutoSize = False
        Me.Txt_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_02.Location = New System.Drawing.Point(231, 1)
        Me.Txt_02.Multiline = True
        Me.Txt_02.Name = "Txt_02"
        Me.Txt_02.Size = New System.Drawing.Size(96, 24)
        Me.Txt_02.TabIndex = 19
        Me.Txt_02.Text = ""
        '
        'Control_sector_datos
        '
        Me.Controls.Add(Me.Txt_02)
        Me.Controls.Add(Me.Control_advertencia)
        Me.Controls.Add(Me.Txt_01)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_sector_datos"
        Me.Size = New System.Drawing.Size(354, 26)
        Me.ResumeLayout(False)

    End Sub

End Class
