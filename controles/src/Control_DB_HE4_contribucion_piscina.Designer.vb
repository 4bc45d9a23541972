Partial Class Control_DB_HE4_contribucion_piscina
    Inherits System.Windows.Forms.UserControl

#Region " Código generado por el Diseñador de Windows Forms "

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents Label464 As System.Windows.Forms.Label
    Friend WithEvents tb_contribucion_minima_piscina As controles.Textbox_num
    Friend WithEvents tb_contribucion_proyecto_piscina As controles.Textbox_num
    Friend WithEvents tb_zona_climatica_piscina As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label329 = New System.Windows.Forms.Label
        Me.Label343 = New System.Windows.Forms.Label
        Me.Label464 = New System.Windows.Forms.Label
        Me.tb_contribucion_minima_piscina = New controles.Textbox_num
        Me.tb_contribucion_proyecto_piscina = New controles.Textbox_num
        Me.tb_zona_climatica_piscina = New System.Windows.Forms.TextBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label329)
        Me.Panel1.Controls.Add(Me.Label343)
        Me.Panel1.Controls.Add(Me.Label464)
        Me.Panel1.Controls.Add(Me.tb_contribucion_minima_piscina)
        Me.Panel1.Controls.Add(Me.tb_contribucion_proyecto_piscina)
        Me.Panel1.Controls.Add(Me.tb_zona_climatica_piscina)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(714, 68)
        Me.Panel1.TabIndex = 157
        '
        'Label329
        '
        Me.Label329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label329.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(472, -2)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(242, 31)
        Me.Label329.TabIndex = 167
        Me.Label329.Text = "Contribución solar del proyecto en %"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label343
        '
        Me.Label343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label343.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.Location = New System.Drawing.Point(162, -2)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(308, 31)
        Me.Label343.TabIndex = 166
        Me.Label343.Text = "Contribución solar mínima según la sección HE 4 en %"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label464
        '
        Me.Label464.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label464.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label464.Location = New System.Drawing.Point(-2, -2)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(160, 31)
        Me.Label464.TabIndex = 165
        Me.Label464.Text = "Zona climática"
        Me.Label464.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tb_contribucion_minima_piscina
        '
        Me.tb_contribucion_minima_piscina.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_contribucion_minima_piscina.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_contribucion_minima_piscina.Location = New System.Drawing.Point(264, 40)
        Me.tb_contribucion_minima_piscina.Name = "tb_contribucion_minima_piscina"
        Me.tb_contribucion_minima_piscina.ReadOnly = True
        Me.tb_contribucion_minima_piscina.Size = New System.Drawing.Size(106, 21)
        Me.tb_contribucion_minima_piscina.TabIndex = 168
        Me.tb_contribucion_minima_piscina.Text = "0"
        Me.tb_contribucion_minima_piscina.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb_contribucion_proyecto_piscina
        '
        Me.tb_contribucion_proyecto_piscina.BackColor = System.Drawing.Color.White
        Me.tb_contribucion_proyecto_piscina.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_contribucion_proyecto_piscina.Location = New System.Drawing.Point(544, 40)
        Me.tb_contribucion_proyecto_piscina.Name = "tb_contribucion_proyecto_piscina"
        Me.tb_contribucion_proyecto_piscina.Size = New System.Drawing.Size(106, 21)
        Me.tb_contribucion_proyecto_piscina.TabIndex = 169
        Me.tb_contribucion_proyecto_piscina.Text = "0"
        Me.tb_contribucion_proyecto_piscina.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb_zona_climatica_piscina
        '
        Me.tb_zona_climatica_piscina.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_zona_climatica_piscina.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_zona_climatica_piscina.Location = New System.Drawing.Point(40, 40)
        Me.tb_zona_climatica_piscina.Name = "tb_zona_climatica_piscina"
        Me.tb_zona_climatica_piscina.ReadOnly = True
        Me.tb_zona_climatica_piscina.Size = New System.Drawing.Size(66, 21)
        Me.tb_zona_climatica_piscina.TabIndex = 164
        Me.tb_zona_climatica_piscina.Text = ""
        Me.tb_zona_climatica_piscina.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Control_DB_HE4_contribucion_piscina
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_DB_HE4_contribucion_piscina"
        Me.Size = New System.Drawing.Size(714, 70)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
