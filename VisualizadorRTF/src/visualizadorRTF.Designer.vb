Partial Class visualizadorRTF
    Inherits formulario_resx.form_resx

#Region " Windows Form Designer generated code "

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
    Friend WithEvents wb As AxSHDocVw.AxWebBrowser
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Public WithEvents Label187 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(visualizadorRTF))
        Me.wb = New AxSHDocVw.AxWebBrowser()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.lb_cierra_form = New System.Windows.Forms.Label()
        CType(Me.wb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'wb
        '
        Me.wb.Enabled = True
        Me.wb.Location = New System.Drawing.Point(0, 40)
        Me.wb.OcxState = CType(resources.GetObject("wb.OcxState"), System.Windows.Forms.AxHost.State)
        Me.wb.Size = New System.Drawing.Size(824, 576)
        Me.wb.TabIndex = 5
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Label187.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label187.Location = New System.Drawing.Point(4, 8)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(825, 24)
        Me.Label187.TabIndex = 348
        Me.Label187.Text = "Documento previsualizado"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 349
        '
        'visualizadorRTF
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.wb)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "visualizadorRTF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.wb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
