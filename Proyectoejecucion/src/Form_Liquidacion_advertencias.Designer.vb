<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Liquidacion_advertencias
    Inherits formulario_resx.form_resx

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

    Public WithEvents lb_advertencia_planos As System.Windows.Forms.Label
    Public WithEvents lb_advertencia_memoria As System.Windows.Forms.Label
    Friend WithEvents lb_advertencia_titulo_planos As System.Windows.Forms.Label
    Friend WithEvents lb_advertencia_titulo_memoria As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Liquidacion_advertencias))
    Me.lb_advertencia_planos = New System.Windows.Forms.Label
    Me.lb_advertencia_memoria = New System.Windows.Forms.Label
    Me.lb_advertencia_titulo_planos = New System.Windows.Forms.Label
    Me.lb_advertencia_titulo_memoria = New System.Windows.Forms.Label
    Me.Label1 = New System.Windows.Forms.Label
    Me.SuspendLayout()
    '
    'lb_advertencia_planos
    '
    Me.lb_advertencia_planos.Location = New System.Drawing.Point(432, 136)
    Me.lb_advertencia_planos.Name = "lb_advertencia_planos"
    Me.lb_advertencia_planos.Size = New System.Drawing.Size(328, 216)
    Me.lb_advertencia_planos.TabIndex = 17
    '
    'lb_advertencia_memoria
    '
    Me.lb_advertencia_memoria.Location = New System.Drawing.Point(64, 136)
    Me.lb_advertencia_memoria.Name = "lb_advertencia_memoria"
    Me.lb_advertencia_memoria.Size = New System.Drawing.Size(328, 216)
    Me.lb_advertencia_memoria.TabIndex = 16
    Me.lb_advertencia_memoria.Text = "Por quintuplicado, diligenciado si corresponde por el Colegio de Aparejadores o A" & _
    "rquitectos Técnicos, según orden de 28 de Enero de 1.972 del Ministerio de la Vi" & _
    "vienda (B.O.E. 10 de febrero de 1.972). vbcrlfActas y Certificados indicados en " & _
    "los artículos nº 5 y 6 de la Ley 38/99 de Ordenación de la Edificación. vbcrlfOt" & _
    "ros certificados necesarios (ver anexo normativa vigente)."
    '
    'lb_advertencia_titulo_planos
    '
    Me.lb_advertencia_titulo_planos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lb_advertencia_titulo_planos.Location = New System.Drawing.Point(424, 88)
    Me.lb_advertencia_titulo_planos.Name = "lb_advertencia_titulo_planos"
    Me.lb_advertencia_titulo_planos.Size = New System.Drawing.Size(344, 24)
    Me.lb_advertencia_titulo_planos.TabIndex = 15
    Me.lb_advertencia_titulo_planos.Text = "PLANOS"
    Me.lb_advertencia_titulo_planos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lb_advertencia_titulo_memoria
    '
    Me.lb_advertencia_titulo_memoria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lb_advertencia_titulo_memoria.Location = New System.Drawing.Point(56, 88)
    Me.lb_advertencia_titulo_memoria.Name = "lb_advertencia_titulo_memoria"
    Me.lb_advertencia_titulo_memoria.Size = New System.Drawing.Size(344, 24)
    Me.lb_advertencia_titulo_memoria.TabIndex = 14
    Me.lb_advertencia_titulo_memoria.Text = "MEMORIA"
    Me.lb_advertencia_titulo_memoria.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label1
    '
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.Black
    Me.Label1.Location = New System.Drawing.Point(296, 8)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(248, 40)
    Me.Label1.TabIndex = 13
    Me.Label1.Text = "Advertencias"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Form_Liquidacion_advertencias
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(833, 632)
    Me.Controls.Add(Me.lb_advertencia_planos)
    Me.Controls.Add(Me.lb_advertencia_memoria)
    Me.Controls.Add(Me.lb_advertencia_titulo_planos)
    Me.Controls.Add(Me.lb_advertencia_titulo_memoria)
    Me.Controls.Add(Me.Label1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Location = New System.Drawing.Point(100, 186)
    Me.Name = "Form_Liquidacion_advertencias"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    Me.ResumeLayout(False)

  End Sub

End Class
