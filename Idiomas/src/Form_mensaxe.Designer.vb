Partial Class Form_mensaxe
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_etiqueta As System.Windows.Forms.Label
    Public WithEvents lbl_mensaxe As System.Windows.Forms.Label
    Friend WithEvents pnl_informacion As Idiomas.ctrl_panel_circular
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents btn_cancelar As System.Windows.Forms.Button
    Public WithEvents btn_aceptar As System.Windows.Forms.Button
    Friend WithEvents pnl_advertencia As Idiomas.ctrl_panel_circular
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_mensaxe))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnl_advertencia = New Idiomas.ctrl_panel_circular()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnl_informacion = New Idiomas.ctrl_panel_circular()
        Me.lbl_etiqueta = New System.Windows.Forms.Label()
        Me.btn_cancelar = New System.Windows.Forms.Button()
        Me.btn_aceptar = New System.Windows.Forms.Button()
        Me.lbl_mensaxe = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.pnl_advertencia.SuspendLayout()
        Me.pnl_informacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.pnl_advertencia)
        Me.Panel1.Controls.Add(Me.pnl_informacion)
        Me.Panel1.Controls.Add(Me.btn_cancelar)
        Me.Panel1.Controls.Add(Me.btn_aceptar)
        Me.Panel1.Controls.Add(Me.lbl_mensaxe)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(384, 144)
        Me.Panel1.TabIndex = 0
        '
        'pnl_advertencia
        '
        Me.pnl_advertencia.BackColor = System.Drawing.Color.Red
        Me.pnl_advertencia.Controls.Add(Me.Label1)
        Me.pnl_advertencia.Location = New System.Drawing.Point(8, 88)
        Me.pnl_advertencia.Name = "pnl_advertencia"
        Me.pnl_advertencia.Size = New System.Drawing.Size(40, 40)
        Me.pnl_advertencia.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_informacion
        '
        Me.pnl_informacion.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.pnl_informacion.Controls.Add(Me.lbl_etiqueta)
        Me.pnl_informacion.Location = New System.Drawing.Point(8, 25)
        Me.pnl_informacion.Name = "pnl_informacion"
        Me.pnl_informacion.Size = New System.Drawing.Size(40, 40)
        Me.pnl_informacion.TabIndex = 3
        '
        'lbl_etiqueta
        '
        Me.lbl_etiqueta.Font = New System.Drawing.Font("Book Antiqua", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_etiqueta.ForeColor = System.Drawing.Color.White
        Me.lbl_etiqueta.Location = New System.Drawing.Point(0, 0)
        Me.lbl_etiqueta.Name = "lbl_etiqueta"
        Me.lbl_etiqueta.Size = New System.Drawing.Size(40, 40)
        Me.lbl_etiqueta.TabIndex = 0
        Me.lbl_etiqueta.Text = "i"
        Me.lbl_etiqueta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_cancelar
        '
        Me.btn_cancelar.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_cancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cancelar.Location = New System.Drawing.Point(216, 104)
        Me.btn_cancelar.Name = "btn_cancelar"
        Me.btn_cancelar.Size = New System.Drawing.Size(100, 30)
        Me.btn_cancelar.TabIndex = 2
        Me.btn_cancelar.Text = "Cancelar"
        '
        'btn_aceptar
        '
        Me.btn_aceptar.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_aceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_aceptar.Location = New System.Drawing.Point(74, 104)
        Me.btn_aceptar.Name = "btn_aceptar"
        Me.btn_aceptar.Size = New System.Drawing.Size(100, 30)
        Me.btn_aceptar.TabIndex = 1
        Me.btn_aceptar.Text = "Aceptar"
        '
        'lbl_mensaxe
        '
        Me.lbl_mensaxe.Location = New System.Drawing.Point(64, 8)
        Me.lbl_mensaxe.Name = "lbl_mensaxe"
        Me.lbl_mensaxe.Size = New System.Drawing.Size(310, 88)
        Me.lbl_mensaxe.TabIndex = 0
        Me.lbl_mensaxe.Text = "mensaxe"
        Me.lbl_mensaxe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form_mensaxe
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(400, 160)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_mensaxe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.pnl_advertencia.ResumeLayout(False)
        Me.pnl_informacion.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
