<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_espazo_reserva_fraccion_item
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Txt_F_Gf_01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_F_Tf_01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_F_01 As System.Windows.Forms.TextBox
    Friend WithEvents Ckb_F_01 As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_F_Cf_01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_F_Ff_01 As System.Windows.Forms.TextBox
    Friend WithEvents Control_advertencia As controles.control_advertencia
    Friend WithEvents Pnl As System.Windows.Forms.Panel
    Friend WithEvents Txt_F_Mf_01 As System.Windows.Forms.TextBox

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Txt_F_Ff_01 = New System.Windows.Forms.TextBox
        Me.Txt_F_Gf_01 = New System.Windows.Forms.TextBox
        Me.Txt_F_Tf_01 = New System.Windows.Forms.TextBox
        Me.Txt_F_01 = New System.Windows.Forms.TextBox
        Me.Ckb_F_01 = New System.Windows.Forms.CheckBox
        Me.Txt_F_Cf_01 = New System.Windows.Forms.TextBox
        Me.Control_advertencia = New controles.control_advertencia
        Me.Pnl = New System.Windows.Forms.Panel
        Me.Txt_F_Mf_01 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Txt_F_Ff_01
        '
        Me.Txt_F_Ff_01.AutoSize = False
        Me.Txt_F_Ff_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_F_Ff_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_F_Ff_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Ff_01.Location = New System.Drawing.Point(420, 2)
        Me.Txt_F_Ff_01.Name = "Txt_F_Ff_01"
        Me.Txt_F_Ff_01.ReadOnly = True
        Me.Txt_F_Ff_01.Size = New System.Drawing.Size(78, 18)
        Me.Txt_F_Ff_01.TabIndex = 180
        Me.Txt_F_Ff_01.Text = ""
        Me.Txt_F_Ff_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_F_Gf_01
        '
        Me.Txt_F_Gf_01.AutoSize = False
        Me.Txt_F_Gf_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_F_Gf_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_F_Gf_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Gf_01.Location = New System.Drawing.Point(340, 2)
        Me.Txt_F_Gf_01.Name = "Txt_F_Gf_01"
        Me.Txt_F_Gf_01.ReadOnly = True
        Me.Txt_F_Gf_01.Size = New System.Drawing.Size(78, 18)
        Me.Txt_F_Gf_01.TabIndex = 179
        Me.Txt_F_Gf_01.Text = "1.55"
        Me.Txt_F_Gf_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_F_Tf_01
        '
        Me.Txt_F_Tf_01.AutoSize = False
        Me.Txt_F_Tf_01.BackColor = System.Drawing.Color.White
        Me.Txt_F_Tf_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_F_Tf_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Tf_01.Location = New System.Drawing.Point(180, 2)
        Me.Txt_F_Tf_01.Name = "Txt_F_Tf_01"
        Me.Txt_F_Tf_01.Size = New System.Drawing.Size(78, 18)
        Me.Txt_F_Tf_01.TabIndex = 177
        Me.Txt_F_Tf_01.Text = "7"
        Me.Txt_F_Tf_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_F_01
        '
        Me.Txt_F_01.AutoSize = False
        Me.Txt_F_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_F_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_F_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_01.Location = New System.Drawing.Point(68, 2)
        Me.Txt_F_01.Name = "Txt_F_01"
        Me.Txt_F_01.ReadOnly = True
        Me.Txt_F_01.Size = New System.Drawing.Size(110, 18)
        Me.Txt_F_01.TabIndex = 176
        Me.Txt_F_01.Text = "Materia orgánica"
        Me.Txt_F_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ckb_F_01
        '
        Me.Ckb_F_01.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ckb_F_01.Location = New System.Drawing.Point(2, 2)
        Me.Ckb_F_01.Name = "Ckb_F_01"
        Me.Ckb_F_01.Size = New System.Drawing.Size(64, 18)
        Me.Ckb_F_01.TabIndex = 175
        Me.Ckb_F_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_F_Cf_01
        '
        Me.Txt_F_Cf_01.AutoSize = False
        Me.Txt_F_Cf_01.BackColor = System.Drawing.Color.White
        Me.Txt_F_Cf_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_F_Cf_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Cf_01.Location = New System.Drawing.Point(260, 2)
        Me.Txt_F_Cf_01.Name = "Txt_F_Cf_01"
        Me.Txt_F_Cf_01.Size = New System.Drawing.Size(78, 18)
        Me.Txt_F_Cf_01.TabIndex = 183
        Me.Txt_F_Cf_01.Text = "0,0036"
        Me.Txt_F_Cf_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Control_advertencia
        '
        Me.Control_advertencia.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia.Location = New System.Drawing.Point(582, 0)
        Me.Control_advertencia.mensaxe = "ADVERTENCIA: ""Ha seleccionado dos tipos de recogida para la misma fracción, puert" & _
            "a puerta y centralizada. Vea la página anterior""."
        Me.Control_advertencia.Name = "Control_advertencia"
        Me.Control_advertencia.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia.TabIndex = 221
        Me.Control_advertencia.Visible = False
        '
        'Pnl
        '
        Me.Pnl.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl.Location = New System.Drawing.Point(582, 0)
        Me.Pnl.Name = "Pnl"
        Me.Pnl.Size = New System.Drawing.Size(24, 22)
        Me.Pnl.TabIndex = 222
        '
        'Txt_F_Mf_01
        '
        Me.Txt_F_Mf_01.AutoSize = False
        Me.Txt_F_Mf_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_F_Mf_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_F_Mf_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Mf_01.Location = New System.Drawing.Point(500, 2)
        Me.Txt_F_Mf_01.Name = "Txt_F_Mf_01"
        Me.Txt_F_Mf_01.ReadOnly = True
        Me.Txt_F_Mf_01.Size = New System.Drawing.Size(78, 18)
        Me.Txt_F_Mf_01.TabIndex = 223
        Me.Txt_F_Mf_01.Text = ""
        Me.Txt_F_Mf_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Control_espazo_reserva_fraccion_item
        '
        Me.Controls.Add(Me.Txt_F_Mf_01)
        Me.Controls.Add(Me.Control_advertencia)
        Me.Controls.Add(Me.Txt_F_Cf_01)
        Me.Controls.Add(Me.Txt_F_Ff_01)
        Me.Controls.Add(Me.Txt_F_Gf_01)
        Me.Controls.Add(Me.Txt_F_Tf_01)
        Me.Controls.Add(Me.Txt_F_01)
        Me.Controls.Add(Me.Ckb_F_01)
        Me.Controls.Add(Me.Pnl)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_espazo_reserva_fraccion_item"
        Me.Size = New System.Drawing.Size(606, 22)
        Me.ResumeLayout(False)

    End Sub

End Class
