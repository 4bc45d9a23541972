Partial Class Form_TextControl
    Inherits System.Windows.Forms.Form

#Region " Código generado por Windows Forms Designer "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public WithEvents TextControl_011 As TextControl_01
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_TextControl))
        Me.TextControl_011 = New TextControl_01
        Me.SuspendLayout()
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(16, 40)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(240, 192)
        Me.TextControl_011.TabIndex = 0
        '
        'Form_TextControl
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.TextControl_011)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_TextControl"
        Me.Text = "Form_TextControl"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
