<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_engadir_axentes_proxecto
    Inherits formulario_resx.form_resx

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

    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Btn_aceptar As System.Windows.Forms.Button
    Friend WithEvents Btn_cancelar As System.Windows.Forms.Button
    Friend WithEvents Control_agentes_importar1 As Agentes.Control_agentes_importar
    Friend WithEvents Lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_engadir_axentes_proxecto))
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Btn_cancelar = New System.Windows.Forms.Button
        Me.Btn_aceptar = New System.Windows.Forms.Button
        Me.Control_agentes_importar1 = New Agentes.Control_agentes_importar
        Me.Lbl_titulo = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_cancelar)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_aceptar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(548, 532)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(258, 36)
        Me.WinRoundPanel1.TabIndex = 355
        '
        'Btn_cancelar
        '
        Me.Btn_cancelar.BackColor = System.Drawing.Color.White
        Me.Btn_cancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Btn_cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_cancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_cancelar.Location = New System.Drawing.Point(132, 6)
        Me.Btn_cancelar.Name = "Btn_cancelar"
        Me.Btn_cancelar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_cancelar.TabIndex = 43
        Me.Btn_cancelar.Text = "Cancelar"
        '
        'Btn_aceptar
        '
        Me.Btn_aceptar.BackColor = System.Drawing.Color.White
        Me.Btn_aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_aceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_aceptar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_aceptar.Name = "Btn_aceptar"
        Me.Btn_aceptar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_aceptar.TabIndex = 42
        Me.Btn_aceptar.Text = "Agregar agentes"
        '
        'Control_agentes_importar1
        '
        Me.Control_agentes_importar1.BackColor = System.Drawing.Color.White
        Me.Control_agentes_importar1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_agentes_importar1.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Control_agentes_importar1.Location = New System.Drawing.Point(12, 41)
        Me.Control_agentes_importar1.Modificado = False
        Me.Control_agentes_importar1.Name = "Control_agentes_importar1"
        Me.Control_agentes_importar1.Size = New System.Drawing.Size(792, 476)
        Me.Control_agentes_importar1.TabIndex = 356
        '
        'Lbl_titulo
        '
        Me.Lbl_titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_titulo.Location = New System.Drawing.Point(16, 6)
        Me.Lbl_titulo.Name = "Lbl_titulo"
        Me.Lbl_titulo.Size = New System.Drawing.Size(788, 26)
        Me.Lbl_titulo.TabIndex = 357
        Me.Lbl_titulo.Text = "Agentes del proyecto"
        Me.Lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(15, 532)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(402, 36)
        Me.Label1.TabIndex = 358
        Me.Label1.Text = "Nota: Seleccione los agentes que desee agregar"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form_engadir_axentes_proxecto
        '
        Me.AcceptButton = Me.Btn_aceptar
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Btn_cancelar
        Me.ClientSize = New System.Drawing.Size(818, 578)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Lbl_titulo)
        Me.Controls.Add(Me.Control_agentes_importar1)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(833, 632)
        Me.Name = "Form_engadir_axentes_proxecto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importar agentes del proyecto"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
