Partial Class Form_importar_proxecto
    Inherits formulario_resx.form_resx

#Region " Windows Form Designer generated code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents WinRoundPanel3 As System.Windows.Forms.Panel
    Friend WithEvents txt_Arquivo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Nome As System.Windows.Forms.Label
    Friend WithEvents txt_Directorio As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Directorio As System.Windows.Forms.Label
    Friend WithEvents btn_Importar As System.Windows.Forms.Button
    Friend WithEvents btn_Examinar_Arquivo As System.Windows.Forms.Button
    Friend WithEvents btn_Examinar_Directorio As System.Windows.Forms.Button
    Friend WithEvents btn_pechar As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_importar_proxecto))
        Me.WinRoundPanel3 = New System.Windows.Forms.Panel
        Me.btn_Examinar_Arquivo = New System.Windows.Forms.Button
        Me.btn_pechar = New System.Windows.Forms.Button
        Me.btn_Importar = New System.Windows.Forms.Button
        Me.txt_Arquivo = New System.Windows.Forms.TextBox
        Me.lbl_Nome = New System.Windows.Forms.Label
        Me.btn_Examinar_Directorio = New System.Windows.Forms.Button
        Me.txt_Directorio = New System.Windows.Forms.TextBox
        Me.lbl_Directorio = New System.Windows.Forms.Label
        Me.WinRoundPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinRoundPanel3
        '
        Me.WinRoundPanel3.BackColor = System.Drawing.Color.White
        Me.WinRoundPanel3.Controls.Add(Me.btn_Examinar_Arquivo)
        Me.WinRoundPanel3.Controls.Add(Me.btn_pechar)
        Me.WinRoundPanel3.Controls.Add(Me.btn_Importar)
        Me.WinRoundPanel3.Controls.Add(Me.txt_Arquivo)
        Me.WinRoundPanel3.Controls.Add(Me.lbl_Nome)
        Me.WinRoundPanel3.Controls.Add(Me.btn_Examinar_Directorio)
        Me.WinRoundPanel3.Controls.Add(Me.txt_Directorio)
        Me.WinRoundPanel3.Controls.Add(Me.lbl_Directorio)
        Me.WinRoundPanel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel3.Location = New System.Drawing.Point(8, 8)
        Me.WinRoundPanel3.Name = "WinRoundPanel3"
        Me.WinRoundPanel3.Size = New System.Drawing.Size(624, 184)
        Me.WinRoundPanel3.TabIndex = 5
        '
        'btn_Examinar_Arquivo
        '
        Me.btn_Examinar_Arquivo.BackColor = System.Drawing.Color.White
        Me.btn_Examinar_Arquivo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Examinar_Arquivo.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.btn_Examinar_Arquivo.Location = New System.Drawing.Point(520, 20)
        Me.btn_Examinar_Arquivo.Name = "btn_Examinar_Arquivo"
        Me.btn_Examinar_Arquivo.Size = New System.Drawing.Size(96, 24)
        Me.btn_Examinar_Arquivo.TabIndex = 7
        Me.btn_Examinar_Arquivo.Text = "Examinar..."
        '
        'btn_pechar
        '
        Me.btn_pechar.BackColor = System.Drawing.Color.White
        Me.btn_pechar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_pechar.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.btn_pechar.Location = New System.Drawing.Point(515, 150)
        Me.btn_pechar.Name = "btn_pechar"
        Me.btn_pechar.Size = New System.Drawing.Size(96, 24)
        Me.btn_pechar.TabIndex = 6
        Me.btn_pechar.Text = "&Pechar"
        '
        'btn_Importar
        '
        Me.btn_Importar.BackColor = System.Drawing.Color.White
        Me.btn_Importar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Importar.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.btn_Importar.Location = New System.Drawing.Point(400, 150)
        Me.btn_Importar.Name = "btn_Importar"
        Me.btn_Importar.Size = New System.Drawing.Size(96, 24)
        Me.btn_Importar.TabIndex = 5
        Me.btn_Importar.Text = "&Importar"
        '
        'txt_Arquivo
        '
        Me.txt_Arquivo.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.txt_Arquivo.Location = New System.Drawing.Point(144, 20)
        Me.txt_Arquivo.Name = "txt_Arquivo"
        Me.txt_Arquivo.Size = New System.Drawing.Size(368, 24)
        Me.txt_Arquivo.TabIndex = 4
        Me.txt_Arquivo.Text = ""
        '
        'lbl_Nome
        '
        Me.lbl_Nome.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lbl_Nome.Location = New System.Drawing.Point(8, 20)
        Me.lbl_Nome.Name = "lbl_Nome"
        Me.lbl_Nome.Size = New System.Drawing.Size(128, 24)
        Me.lbl_Nome.TabIndex = 3
        Me.lbl_Nome.Text = "Arquivo a importar: "
        Me.lbl_Nome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Examinar_Directorio
        '
        Me.btn_Examinar_Directorio.BackColor = System.Drawing.Color.White
        Me.btn_Examinar_Directorio.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Examinar_Directorio.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.btn_Examinar_Directorio.Location = New System.Drawing.Point(520, 85)
        Me.btn_Examinar_Directorio.Name = "btn_Examinar_Directorio"
        Me.btn_Examinar_Directorio.Size = New System.Drawing.Size(96, 24)
        Me.btn_Examinar_Directorio.TabIndex = 2
        Me.btn_Examinar_Directorio.Text = "Examinar..."
        '
        'txt_Directorio
        '
        Me.txt_Directorio.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txt_Directorio.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.txt_Directorio.Location = New System.Drawing.Point(144, 85)
        Me.txt_Directorio.Name = "txt_Directorio"
        Me.txt_Directorio.Size = New System.Drawing.Size(368, 24)
        Me.txt_Directorio.TabIndex = 1
        Me.txt_Directorio.Text = ""
        '
        'lbl_Directorio
        '
        Me.lbl_Directorio.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Directorio.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lbl_Directorio.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lbl_Directorio.Location = New System.Drawing.Point(8, 85)
        Me.lbl_Directorio.Name = "lbl_Directorio"
        Me.lbl_Directorio.Size = New System.Drawing.Size(128, 24)
        Me.lbl_Directorio.TabIndex = 0
        Me.lbl_Directorio.Text = "Directorio destino: "
        Me.lbl_Directorio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form_importar_proxecto
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.ClientSize = New System.Drawing.Size(642, 199)
        Me.Controls.Add(Me.WinRoundPanel3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(650, 233)
        Me.MinimumSize = New System.Drawing.Size(650, 224)
        Me.Name = "Form_importar_proxecto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importar proxecto"
        Me.WinRoundPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
