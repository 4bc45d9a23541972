Partial Class Control_listado_sectores
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents lbl_nome_sector As System.Windows.Forms.Label
    Friend WithEvents pnl_datos_sectores As System.Windows.Forms.Panel

    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lbl_nome_sector = New System.Windows.Forms.Label
        Me.pnl_datos_sectores = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'lbl_nome_sector
        '
        Me.lbl_nome_sector.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_nome_sector.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nome_sector.ForeColor = System.Drawing.Color.Black
        Me.lbl_nome_sector.Location = New System.Drawing.Point(0, 0)
        Me.lbl_nome_sector.Name = "lbl_nome_sector"
        Me.lbl_nome_sector.Size = New System.Drawing.Size(320, 20)
        Me.lbl_nome_sector.TabIndex = 0
        Me.lbl_nome_sector.Text = "Nombre Sector"
        Me.lbl_nome_sector.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_datos_sectores
        '
        Me.pnl_datos_sectores.AutoScroll = True
        Me.pnl_datos_sectores.Location = New System.Drawing.Point(0, 21)
        Me.pnl_datos_sectores.Name = "pnl_datos_sectores"
        Me.pnl_datos_sectores.Size = New System.Drawing.Size(345, 90)
        Me.pnl_datos_sectores.TabIndex = 2
        '
        'Control_listado_sectores
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.lbl_nome_sector)
        Me.Controls.Add(Me.pnl_datos_sectores)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_listado_sectores"
        Me.Size = New System.Drawing.Size(350, 112)
        Me.ResumeLayout(False)

    End Sub

End Class
