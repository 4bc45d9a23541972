Partial Class Control_utilidades
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PctBox_01 As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Tmr_01 As System.Windows.Forms.Timer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_utilidades))
        Me.PctBox_01 = New System.Windows.Forms.PictureBox
        Me.Tmr_01 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'PctBox_01
        '
        Me.PctBox_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PctBox_01.Image = CType(resources.GetObject("PctBox_01.Image"), System.Drawing.Image)
        Me.PctBox_01.Location = New System.Drawing.Point(0, 0)
        Me.PctBox_01.Name = "PctBox_01"
        Me.PctBox_01.Size = New System.Drawing.Size(50, 50)
        Me.PctBox_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PctBox_01.TabIndex = 0
        Me.PctBox_01.TabStop = False
        '
        'Tmr_01
        '
        Me.Tmr_01.Interval = 40
        '
        'Control_utilidades
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.PctBox_01)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Name = "Control_utilidades"
        Me.Size = New System.Drawing.Size(50, 50)
        Me.ResumeLayout(False)

    End Sub
End Class
