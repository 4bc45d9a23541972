Partial Class Control_cond_extraccion_hib_HS3_datos
      Inherits System.Windows.Forms.UserControl

    'Control reemplaza a Dispose para limpiar la lista de componentes.
      Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                  If Not (components Is Nothing) Then
                        components.Dispose()
                  End If
            End If
            MyBase.Dispose(disposing)
      End Sub
      Friend WithEvents Control_advertencia As controles.control_advertencia

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
      Friend WithEvents Txt_01 As System.Windows.Forms.TextBox
      <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
            Me.Txt_01 = New System.Windows.Forms.TextBox
            Me.Control_advertencia = New controles.control_advertencia
            Me.SuspendLayout()
            '
            'Txt_01
            '
            Me.Txt_01.AcceptsReturn = True
            Me.Txt_01.AutoSize = False
            Me.Txt_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Txt_01.Location = New System.Drawing.Point(1, 1)
            Me.Txt_01.Name = "Txt_01"
            Me.Txt_01.Size = New System.Drawing.Size(280, 20)
            Me.Txt_01.TabIndex = 1
            Me.Txt_01.Text = ""
            '
            'Control_advertencia
            '
            Me.Control_advertencia.BackColor = System.Drawing.Color.White
            Me.Control_advertencia.CorDeFondo = System.Drawing.Color.White
            Me.Control_advertencia.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_advertencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Control_advertencia.Location = New System.Drawing.Point(285, -1)
            Me.Control_advertencia.mensaxe = "ADVERTENCIA: ""La sección de cada ramal tiene que ser, como mínimo, igual a la mit" & _
    "ad de la del conducto colectivo al que vierte""."
            Me.Control_advertencia.Name = "Control_advertencia"
            Me.Control_advertencia.Size = New System.Drawing.Size(24, 22)
            Me.Control_advertencia.TabIndex = 2
            Me.Control_advertencia.Visible = False
            '
            'Control_cond_extraccion_hib_HS3_datos
            '
            Me.Controls.Add(Me.Control_advertencia)
            Me.Controls.Add(Me.Txt_01)
            Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Name = "Control_cond_extraccion_hib_HS3_datos"
            Me.Size = New System.Drawing.Size(310, 22)
            Me.ResumeLayout(False)

    End Sub

End Class
