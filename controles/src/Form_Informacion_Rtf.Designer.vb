Partial Class Form_Informacion_Rtf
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

    Friend WithEvents lbl_info As System.Windows.Forms.Label
    Friend WithEvents TxC As TXTextControl.TextControl

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Public WithEvents lbl_titulo As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Informacion_Rtf))
        Me.lbl_titulo = New System.Windows.Forms.Label()
        Me.lbl_info = New System.Windows.Forms.Label()
        Me.TxC = New TXTextControl.TextControl()
        Me.SuspendLayout()
        '
        'lbl_titulo
        '
        Me.lbl_titulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_titulo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_titulo.Location = New System.Drawing.Point(0, 0)
        Me.lbl_titulo.Name = "lbl_titulo"
        Me.lbl_titulo.Size = New System.Drawing.Size(728, 56)
        Me.lbl_titulo.TabIndex = 1
        Me.lbl_titulo.Text = "TITULO"
        Me.lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_titulo.UseMnemonic = False
        '
        'lbl_info
        '
        Me.lbl_info.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbl_info.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_info.Location = New System.Drawing.Point(0, 374)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(728, 40)
        Me.lbl_info.TabIndex = 2
        Me.lbl_info.Text = "PE_DE_PAXINA"
        Me.lbl_info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxC
        '
        Me.TxC.EditMode = TXTextControl.EditMode.ReadOnly
        Me.TxC.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.TxC.Location = New System.Drawing.Point(16, 60)
        Me.TxC.Name = "TxC"
        Me.TxC.Size = New System.Drawing.Size(696, 312)
        Me.TxC.TabIndex = 3
        '
        'Form_Informacion_Rtf
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(728, 414)
        Me.Controls.Add(Me.TxC)
        Me.Controls.Add(Me.lbl_info)
        Me.Controls.Add(Me.lbl_titulo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(736, 448)
        Me.Name = "Form_Informacion_Rtf"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Formulario Rtf"
        Me.ResumeLayout(False)

    End Sub

End Class
