<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_mensaxe_idioma
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Friend WithEvents btn_Aceptar As System.Windows.Forms.Button
    Friend WithEvents pnl_mensaxe As System.Windows.Forms.Panel
    Friend WithEvents lbl_mensaxe As System.Windows.Forms.Label
    Friend WithEvents Btn_Cancelar As System.Windows.Forms.Button

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_mensaxe_idioma))
        Me.btn_Aceptar = New System.Windows.Forms.Button
        Me.pnl_mensaxe = New System.Windows.Forms.Panel
        Me.Btn_Cancelar = New System.Windows.Forms.Button
        Me.lbl_mensaxe = New System.Windows.Forms.Label
        Me.pnl_mensaxe.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Aceptar
        '
        Me.btn_Aceptar.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Aceptar.ForeColor = System.Drawing.Color.White
        Me.btn_Aceptar.Location = New System.Drawing.Point(50, 85)
        Me.btn_Aceptar.Name = "btn_Aceptar"
        Me.btn_Aceptar.Size = New System.Drawing.Size(100, 24)
        Me.btn_Aceptar.TabIndex = 0
        Me.btn_Aceptar.Text = "&Aceptar"
        '
        'pnl_mensaxe
        '
        Me.pnl_mensaxe.BackColor = System.Drawing.Color.White
        Me.pnl_mensaxe.Controls.Add(Me.Btn_Cancelar)
        Me.pnl_mensaxe.Controls.Add(Me.lbl_mensaxe)
        Me.pnl_mensaxe.Controls.Add(Me.btn_Aceptar)
        Me.pnl_mensaxe.Location = New System.Drawing.Point(5, 5)
        Me.pnl_mensaxe.Name = "pnl_mensaxe"
        Me.pnl_mensaxe.Size = New System.Drawing.Size(340, 115)
        Me.pnl_mensaxe.TabIndex = 1
        '
        'Btn_Cancelar
        '
        Me.Btn_Cancelar.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Btn_Cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Cancelar.ForeColor = System.Drawing.Color.White
        Me.Btn_Cancelar.Location = New System.Drawing.Point(190, 85)
        Me.Btn_Cancelar.Name = "Btn_Cancelar"
        Me.Btn_Cancelar.Size = New System.Drawing.Size(100, 24)
        Me.Btn_Cancelar.TabIndex = 2
        Me.Btn_Cancelar.Text = "&Cancelar"
        '
        'lbl_mensaxe
        '
        Me.lbl_mensaxe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_mensaxe.Location = New System.Drawing.Point(8, 8)
        Me.lbl_mensaxe.Name = "lbl_mensaxe"
        Me.lbl_mensaxe.Size = New System.Drawing.Size(328, 72)
        Me.lbl_mensaxe.TabIndex = 1
        Me.lbl_mensaxe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form_mensaxe_idioma
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(350, 125)
        Me.Controls.Add(Me.pnl_mensaxe)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_mensaxe_idioma"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form_mensaxe_idioma"
        Me.pnl_mensaxe.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
