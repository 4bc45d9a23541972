<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cargarCerr
#Region "Código generado por el Diseñador de Windows Forms "
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ' NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    ' Se puede modificar usando el Diseñador de Windows Forms.  
    ' No lo modifique con el editor de código.
    Friend WithEvents WinLabel1 As System.Windows.Forms.Label
    Friend WithEvents cmb_cerramientos As controles.control_combo_flat
    Friend WithEvents Btn_Aceptar As System.Windows.Forms.Button
    Friend WithEvents Btn_Cancelar As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_cargarCerr))
        Me.cmb_cerramientos = New controles.control_combo_flat()
        Me.WinLabel1 = New System.Windows.Forms.Label()
        Me.Btn_Aceptar = New System.Windows.Forms.Button()
        Me.Btn_Cancelar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmb_cerramientos
        '
        Me.cmb_cerramientos.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmb_cerramientos.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cmb_cerramientos.ButtonColor = System.Drawing.SystemColors.Control
        Me.cmb_cerramientos.DropDownWidth = 352
        Me.cmb_cerramientos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmb_cerramientos.Location = New System.Drawing.Point(48, 72)
        Me.cmb_cerramientos.MaxDropDownItems = 10
        Me.cmb_cerramientos.Name = "cmb_cerramientos"
        Me.cmb_cerramientos.Size = New System.Drawing.Size(352, 24)
        Me.cmb_cerramientos.TabIndex = 0
        '
        'WinLabel1
        '
        Me.WinLabel1.BackColor = System.Drawing.Color.White
        Me.WinLabel1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinLabel1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel1.Location = New System.Drawing.Point(104, 24)
        Me.WinLabel1.Name = "WinLabel1"
        Me.WinLabel1.Size = New System.Drawing.Size(240, 24)
        Me.WinLabel1.TabIndex = 1
        Me.WinLabel1.TabStop = False
        Me.WinLabel1.Text = "Cerramientos almacenados"
        Me.WinLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Btn_Aceptar
        '
        Me.Btn_Aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Aceptar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Btn_Aceptar.Location = New System.Drawing.Point(248, 128)
        Me.Btn_Aceptar.Name = "Btn_Aceptar"
        Me.Btn_Aceptar.Size = New System.Drawing.Size(80, 24)
        Me.Btn_Aceptar.TabIndex = 2
        Me.Btn_Aceptar.Text = "&Aceptar"
        '
        'Btn_Cancelar
        '
        Me.Btn_Cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Cancelar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Btn_Cancelar.Location = New System.Drawing.Point(360, 128)
        Me.Btn_Cancelar.Name = "Btn_Cancelar"
        Me.Btn_Cancelar.Size = New System.Drawing.Size(80, 24)
        Me.Btn_Cancelar.TabIndex = 3
        Me.Btn_Cancelar.Text = "&Cancelar"
        '
        'frm_cargarCerr
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(448, 157)
        Me.Controls.Add(Me.Btn_Cancelar)
        Me.Controls.Add(Me.Btn_Aceptar)
        Me.Controls.Add(Me.WinLabel1)
        Me.Controls.Add(Me.cmb_cerramientos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(456, 360)
        Me.Name = "frm_cargarCerr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cerramientos almacenados"
        Me.Controls.SetChildIndex(Me.cmb_cerramientos, 0)
        Me.Controls.SetChildIndex(Me.WinLabel1, 0)
        Me.Controls.SetChildIndex(Me.Btn_Aceptar, 0)
        Me.Controls.SetChildIndex(Me.Btn_Cancelar, 0)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
