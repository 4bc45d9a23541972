Partial Class form_cerramientoK
#Region " Windows Form Designer generated code "
    Public Sub New(ByVal oConn_P As OleDb.OleDbConnection, ByVal oConn_G As OleDb.OleDbConnection, Optional ByVal Resistencia As Boolean = False)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        _esResistencia = Resistencia
        conexionG = oConn_G
        conexionP = oConn_P
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form_cerramientoK))
        Me.lbNombre = New System.Windows.Forms.Label
        Me.tbNombre = New System.Windows.Forms.TextBox
        Me.lbK = New System.Windows.Forms.Label
        Me.tbK = New controles.Textbox_num
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.tbR = New controles.Textbox_num
        Me.lbR = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbNombre
        '
        Me.lbNombre.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNombre.Location = New System.Drawing.Point(24, 40)
        Me.lbNombre.Name = "lbNombre"
        Me.lbNombre.TabIndex = 0
        Me.lbNombre.Text = "Nombre:"
        Me.lbNombre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbNombre
        '
        Me.tbNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbNombre.Location = New System.Drawing.Point(136, 40)
        Me.tbNombre.Multiline = True
        Me.tbNombre.Name = "tbNombre"
        Me.tbNombre.Size = New System.Drawing.Size(168, 48)
        Me.tbNombre.TabIndex = 1
        Me.tbNombre.Text = ""
        '
        'lbK
        '
        Me.lbK.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbK.Location = New System.Drawing.Point(24, 104)
        Me.lbK.Name = "lbK"
        Me.lbK.TabIndex = 2
        Me.lbK.Tag = "definicion_U"
        Me.lbK.Text = "U  (W/m²ºK):"
        '
        'tbK
        '
        Me.tbK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbK.Location = New System.Drawing.Point(136, 104)
        Me.tbK.Name = "tbK"
        Me.tbK.Size = New System.Drawing.Size(168, 20)
        Me.tbK.TabIndex = 3
        Me.tbK.Text = ""
        Me.tbK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btnAceptar)
        Me.WinRoundPanel1.Controls.Add(Me.btnCancelar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(56, 168)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(244, 40)
        Me.WinRoundPanel1.TabIndex = 46
        '
        'btnAceptar
        '
        Me.btnAceptar.BackColor = System.Drawing.Color.White
        Me.btnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAceptar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btnAceptar.Location = New System.Drawing.Point(6, 8)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(112, 24)
        Me.btnAceptar.TabIndex = 41
        Me.btnAceptar.Text = "Aceptar"
        '
        'btnCancelar
        '
        Me.btnCancelar.BackColor = System.Drawing.Color.White
        Me.btnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btnCancelar.Location = New System.Drawing.Point(126, 8)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(112, 24)
        Me.btnCancelar.TabIndex = 43
        Me.btnCancelar.Text = "Cancelar"
        '
        'tbR
        '
        Me.tbR.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbR.Location = New System.Drawing.Point(136, 136)
        Me.tbR.Name = "tbR"
        Me.tbR.ReadOnly = True
        Me.tbR.Size = New System.Drawing.Size(168, 20)
        Me.tbR.TabIndex = 48
        Me.tbR.Text = ""
        Me.tbR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbR
        '
        Me.lbR.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbR.Location = New System.Drawing.Point(24, 136)
        Me.lbR.Name = "lbR"
        Me.lbR.Size = New System.Drawing.Size(112, 23)
        Me.lbR.TabIndex = 47
        Me.lbR.Tag = "definicion_R"
        Me.lbR.Text = "R  (m²ºK/W):"
        '
        'form_cerramientoK
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(348, 213)
        Me.Controls.Add(Me.tbR)
        Me.Controls.Add(Me.lbR)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.tbK)
        Me.Controls.Add(Me.lbK)
        Me.Controls.Add(Me.tbNombre)
        Me.Controls.Add(Me.lbNombre)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form_cerramientoK"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbNombre As System.Windows.Forms.Label
    Friend WithEvents tbNombre As System.Windows.Forms.TextBox
    Friend WithEvents lbK As System.Windows.Forms.Label
    Friend WithEvents tbK As controles.Textbox_num
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents tbR As controles.Textbox_num
    Friend WithEvents lbR As System.Windows.Forms.Label
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

#End Region
End Class
