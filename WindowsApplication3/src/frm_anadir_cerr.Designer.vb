Partial Class frm_anadir_cerr
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    Friend WithEvents WinButton1 As System.Windows.Forms.Button
    Friend WithEvents WinButton2 As System.Windows.Forms.Button
    Friend WithEvents WinImageButton1 As System.Windows.Forms.Button
    Friend WithEvents WinLinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents cmb_cerramientos As controles.control_combo_flat
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_anadir_cerr))
        Me.cmb_cerramientos = New controles.control_combo_flat
        Me.WinButton1 = New System.Windows.Forms.Button
        Me.WinButton2 = New System.Windows.Forms.Button
        Me.WinImageButton1 = New System.Windows.Forms.Button
        Me.WinLinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'cmb_cerramientos
        '
        Me.cmb_cerramientos.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmb_cerramientos.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cmb_cerramientos.ButtonColor = System.Drawing.SystemColors.Control
        Me.cmb_cerramientos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmb_cerramientos.Location = New System.Drawing.Point(16, 48)
        Me.cmb_cerramientos.Name = "cmb_cerramientos"
        Me.cmb_cerramientos.Size = New System.Drawing.Size(352, 24)
        Me.cmb_cerramientos.TabIndex = 1
        '
        'WinButton1
        '
        Me.WinButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.WinButton1.Location = New System.Drawing.Point(48, 160)
        Me.WinButton1.Name = "WinButton1"
        Me.WinButton1.Size = New System.Drawing.Size(128, 24)
        Me.WinButton1.TabIndex = 2
        Me.WinButton1.Text = "Aceptar"
        '
        'WinButton2
        '
        Me.WinButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.WinButton2.Location = New System.Drawing.Point(208, 160)
        Me.WinButton2.Name = "WinButton2"
        Me.WinButton2.Size = New System.Drawing.Size(128, 24)
        Me.WinButton2.TabIndex = 3
        Me.WinButton2.Text = "Cancelar"
        '
        'WinImageButton1
        '
        Me.WinImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WinImageButton1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinImageButton1.Image = CType(resources.GetObject("WinImageButton1.Image"), System.Drawing.Image)
        Me.WinImageButton1.Location = New System.Drawing.Point(88, 104)
        Me.WinImageButton1.Name = "WinImageButton1"
        Me.WinImageButton1.Size = New System.Drawing.Size(24, 24)
        Me.WinImageButton1.TabIndex = 5
        Me.WinImageButton1.TabStop = False
        '
        'WinLinkLabel1
        '
        Me.WinLinkLabel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel1.Location = New System.Drawing.Point(120, 104)
        Me.WinLinkLabel1.Name = "WinLinkLabel1"
        Me.WinLinkLabel1.Size = New System.Drawing.Size(184, 24)
        Me.WinLinkLabel1.TabIndex = 6
        Me.WinLinkLabel1.TabStop = True
        Me.WinLinkLabel1.Text = "Añadir nuevo cerramiento"
        Me.WinLinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_anadir_cerr
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(384, 197)
        Me.Controls.Add(Me.WinLinkLabel1)
        Me.Controls.Add(Me.WinImageButton1)
        Me.Controls.Add(Me.WinButton2)
        Me.Controls.Add(Me.WinButton1)
        Me.Controls.Add(Me.cmb_cerramientos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_anadir_cerr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seleccione o cree un cerramiento"
        Me.ResumeLayout(False)

    End Sub

End Class
