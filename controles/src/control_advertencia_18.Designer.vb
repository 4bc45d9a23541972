Partial Class control_advertencia_18
    Inherits System.Windows.Forms.UserControl

#Region "Destructor"

    'UserControl1 overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

#Region "Compoñentes"
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    Friend WithEvents Pictb_Vertical5 As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(control_advertencia_18))
        Me.Pictb_Vertical5 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'Pictb_Vertical5
        '
        Me.Pictb_Vertical5.BackColor = System.Drawing.Color.Transparent
        Me.Pictb_Vertical5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pictb_Vertical5.Image = CType(resources.GetObject("Pictb_Vertical5.Image"), System.Drawing.Image)
        Me.Pictb_Vertical5.Location = New System.Drawing.Point(0, -2)
        Me.Pictb_Vertical5.Name = "Pictb_Vertical5"
        Me.Pictb_Vertical5.Size = New System.Drawing.Size(24, 22)
        Me.Pictb_Vertical5.TabIndex = 115
        Me.Pictb_Vertical5.TabStop = False
        '
        'control_advertencia_18
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Pictb_Vertical5)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Name = "control_advertencia_18"
        Me.Size = New System.Drawing.Size(24, 24)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
