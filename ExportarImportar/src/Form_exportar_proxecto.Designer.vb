Partial Public Class Form_exportar_proxecto
    Inherits formulario_resx.form_resx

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
    Friend WithEvents WinRoundPanel1 As System.Windows.Forms.Panel
    Friend WithEvents pnl As System.Windows.Forms.Panel
    Friend WithEvents lbl_Incluir As System.Windows.Forms.Label
    Friend WithEvents chk_dirObra As System.Windows.Forms.CheckBox
    Friend WithEvents chk_docAsociados As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Memoria As System.Windows.Forms.CheckBox
    Friend WithEvents WinRoundPanel2 As System.Windows.Forms.Panel
    Friend WithEvents lbl_DatosProxecto As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel3 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Directorio As System.Windows.Forms.Label
    Friend WithEvents txt_Directorio As System.Windows.Forms.TextBox
    Friend WithEvents btn_Examinar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_Arquivo As System.Windows.Forms.TextBox
    Friend WithEvents btn_Cancelar As System.Windows.Forms.Button
    Friend WithEvents txt_datos_proxecto As System.Windows.Forms.TextBox
    Friend WithEvents btn_Exportar As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_exportar_proxecto))
        Me.WinRoundPanel1 = New System.Windows.Forms.Panel
        Me.btn_Cancelar = New System.Windows.Forms.Button
        Me.lbl_DatosProxecto = New System.Windows.Forms.Label
        Me.WinRoundPanel2 = New System.Windows.Forms.Panel
        Me.txt_datos_proxecto = New System.Windows.Forms.TextBox
        Me.lbl_Incluir = New System.Windows.Forms.Label
        Me.pnl = New System.Windows.Forms.Panel
        Me.chk_Memoria = New System.Windows.Forms.CheckBox
        Me.chk_docAsociados = New System.Windows.Forms.CheckBox
        Me.chk_dirObra = New System.Windows.Forms.CheckBox
        Me.WinRoundPanel3 = New System.Windows.Forms.Panel
        Me.btn_Exportar = New System.Windows.Forms.Button
        Me.txt_Arquivo = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btn_Examinar = New System.Windows.Forms.Button
        Me.txt_Directorio = New System.Windows.Forms.TextBox
        Me.lbl_Directorio = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.WinRoundPanel2.SuspendLayout()
        Me.pnl.SuspendLayout()
        Me.WinRoundPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.White
        Me.WinRoundPanel1.Controls.Add(Me.btn_Cancelar)
        Me.WinRoundPanel1.Controls.Add(Me.lbl_DatosProxecto)
        Me.WinRoundPanel1.Controls.Add(Me.WinRoundPanel2)
        Me.WinRoundPanel1.Controls.Add(Me.lbl_Incluir)
        Me.WinRoundPanel1.Controls.Add(Me.pnl)
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(8, 136)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.Size = New System.Drawing.Size(624, 312)
        Me.WinRoundPanel1.TabIndex = 4
        '
        'btn_Cancelar
        '
        Me.btn_Cancelar.BackColor = System.Drawing.Color.White
        Me.btn_Cancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Cancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Cancelar.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.btn_Cancelar.Location = New System.Drawing.Point(512, 280)
        Me.btn_Cancelar.Name = "btn_Cancelar"
        Me.btn_Cancelar.Size = New System.Drawing.Size(96, 24)
        Me.btn_Cancelar.TabIndex = 4
        Me.btn_Cancelar.Text = "Cerrar"
        '
        'lbl_DatosProxecto
        '
        Me.lbl_DatosProxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_DatosProxecto.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_DatosProxecto.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lbl_DatosProxecto.Location = New System.Drawing.Point(272, 12)
        Me.lbl_DatosProxecto.Name = "lbl_DatosProxecto"
        Me.lbl_DatosProxecto.Size = New System.Drawing.Size(192, 24)
        Me.lbl_DatosProxecto.TabIndex = 3
        Me.lbl_DatosProxecto.Text = "Datos do Proxecto"
        Me.lbl_DatosProxecto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinRoundPanel2
        '
        Me.WinRoundPanel2.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinRoundPanel2.Controls.Add(Me.txt_datos_proxecto)
        Me.WinRoundPanel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel2.Location = New System.Drawing.Point(264, 24)
        Me.WinRoundPanel2.Name = "WinRoundPanel2"
        Me.WinRoundPanel2.Size = New System.Drawing.Size(344, 232)
        Me.WinRoundPanel2.TabIndex = 2
        '
        'txt_datos_proxecto
        '
        Me.txt_datos_proxecto.BackColor = System.Drawing.Color.White
        Me.txt_datos_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_datos_proxecto.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.txt_datos_proxecto.Location = New System.Drawing.Point(8, 24)
        Me.txt_datos_proxecto.Multiline = True
        Me.txt_datos_proxecto.Name = "txt_datos_proxecto"
        Me.txt_datos_proxecto.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_datos_proxecto.Size = New System.Drawing.Size(328, 200)
        Me.txt_datos_proxecto.TabIndex = 0
        Me.txt_datos_proxecto.Text = "txt_datos_proxecto"
        '
        'lbl_Incluir
        '
        Me.lbl_Incluir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Incluir.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Incluir.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lbl_Incluir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_Incluir.Location = New System.Drawing.Point(24, 116)
        Me.lbl_Incluir.Name = "lbl_Incluir"
        Me.lbl_Incluir.Size = New System.Drawing.Size(224, 24)
        Me.lbl_Incluir.TabIndex = 1
        Me.lbl_Incluir.Text = "Incluir na Exportación"
        Me.lbl_Incluir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl
        '
        Me.pnl.BackColor = System.Drawing.Color.White
        Me.pnl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl.Controls.Add(Me.chk_Memoria)
        Me.pnl.Controls.Add(Me.chk_docAsociados)
        Me.pnl.Controls.Add(Me.chk_dirObra)
        Me.pnl.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnl.Location = New System.Drawing.Point(16, 128)
        Me.pnl.Name = "pnl"
        Me.pnl.Size = New System.Drawing.Size(240, 128)
        Me.pnl.TabIndex = 0
        '
        'chk_Memoria
        '
        Me.chk_Memoria.Enabled = False
        Me.chk_Memoria.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.chk_Memoria.Location = New System.Drawing.Point(16, 32)
        Me.chk_Memoria.Name = "chk_Memoria"
        Me.chk_Memoria.Size = New System.Drawing.Size(232, 16)
        Me.chk_Memoria.TabIndex = 2
        Me.chk_Memoria.Text = "Memoria"
        '
        'chk_docAsociados
        '
        Me.chk_docAsociados.Enabled = False
        Me.chk_docAsociados.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.chk_docAsociados.Location = New System.Drawing.Point(16, 96)
        Me.chk_docAsociados.Name = "chk_docAsociados"
        Me.chk_docAsociados.Size = New System.Drawing.Size(248, 16)
        Me.chk_docAsociados.TabIndex = 1
        Me.chk_docAsociados.Text = "Documentos Asociados"
        '
        'chk_dirObra
        '
        Me.chk_dirObra.Enabled = False
        Me.chk_dirObra.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.chk_dirObra.Location = New System.Drawing.Point(16, 64)
        Me.chk_dirObra.Name = "chk_dirObra"
        Me.chk_dirObra.Size = New System.Drawing.Size(248, 16)
        Me.chk_dirObra.TabIndex = 0
        Me.chk_dirObra.Text = "Dirección de obra"
        '
        'WinRoundPanel3
        '
        Me.WinRoundPanel3.BackColor = System.Drawing.Color.White
        Me.WinRoundPanel3.Controls.Add(Me.btn_Exportar)
        Me.WinRoundPanel3.Controls.Add(Me.txt_Arquivo)
        Me.WinRoundPanel3.Controls.Add(Me.Label1)
        Me.WinRoundPanel3.Controls.Add(Me.btn_Examinar)
        Me.WinRoundPanel3.Controls.Add(Me.txt_Directorio)
        Me.WinRoundPanel3.Controls.Add(Me.lbl_Directorio)
        Me.WinRoundPanel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel3.Location = New System.Drawing.Point(8, 8)
        Me.WinRoundPanel3.Name = "WinRoundPanel3"
        Me.WinRoundPanel3.Size = New System.Drawing.Size(624, 104)
        Me.WinRoundPanel3.TabIndex = 5
        '
        'btn_Exportar
        '
        Me.btn_Exportar.BackColor = System.Drawing.Color.White
        Me.btn_Exportar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Exportar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Exportar.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.btn_Exportar.Location = New System.Drawing.Point(520, 64)
        Me.btn_Exportar.Name = "btn_Exportar"
        Me.btn_Exportar.Size = New System.Drawing.Size(96, 24)
        Me.btn_Exportar.TabIndex = 5
        Me.btn_Exportar.Text = "Exportar"
        '
        'txt_Arquivo
        '
        Me.txt_Arquivo.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.txt_Arquivo.Location = New System.Drawing.Point(144, 64)
        Me.txt_Arquivo.Name = "txt_Arquivo"
        Me.txt_Arquivo.Size = New System.Drawing.Size(368, 24)
        Me.txt_Arquivo.TabIndex = 4
        Me.txt_Arquivo.Text = "txt_Arquivo"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Nome do arquivo: "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_Examinar
        '
        Me.btn_Examinar.BackColor = System.Drawing.Color.White
        Me.btn_Examinar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Examinar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Examinar.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.btn_Examinar.Location = New System.Drawing.Point(520, 16)
        Me.btn_Examinar.Name = "btn_Examinar"
        Me.btn_Examinar.Size = New System.Drawing.Size(96, 24)
        Me.btn_Examinar.TabIndex = 2
        Me.btn_Examinar.Text = "Examinar..."
        '
        'txt_Directorio
        '
        Me.txt_Directorio.BackColor = System.Drawing.Color.White
        Me.txt_Directorio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Directorio.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.txt_Directorio.Location = New System.Drawing.Point(144, 16)
        Me.txt_Directorio.Name = "txt_Directorio"
        Me.txt_Directorio.ReadOnly = True
        Me.txt_Directorio.Size = New System.Drawing.Size(368, 24)
        Me.txt_Directorio.TabIndex = 1
        Me.txt_Directorio.Text = "txt_Directorio"
        '
        'lbl_Directorio
        '
        Me.lbl_Directorio.ForeColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.lbl_Directorio.Location = New System.Drawing.Point(8, 16)
        Me.lbl_Directorio.Name = "lbl_Directorio"
        Me.lbl_Directorio.Size = New System.Drawing.Size(128, 24)
        Me.lbl_Directorio.TabIndex = 0
        Me.lbl_Directorio.Text = "Directorio destino: "
        Me.lbl_Directorio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Form_exportar_proxecto
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CancelButton = Me.btn_Cancelar
        Me.ClientSize = New System.Drawing.Size(642, 454)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.WinRoundPanel3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(650, 488)
        Me.MinimumSize = New System.Drawing.Size(650, 488)
        Me.Name = "Form_exportar_proxecto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exportar proxecto"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.WinRoundPanel2.ResumeLayout(False)
        Me.pnl.ResumeLayout(False)
        Me.WinRoundPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
