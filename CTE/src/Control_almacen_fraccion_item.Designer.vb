<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_almacen_fraccion_item
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Txt_F_SU_01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_F_Gf_01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_F_Mf_01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_F_Tf_01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_F_01 As System.Windows.Forms.TextBox
    Friend WithEvents Ckb_F_01 As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_F_Cf_01 As System.Windows.Forms.TextBox
    Friend WithEvents Control_advertencia As controles.control_advertencia
    Friend WithEvents Pnl As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Txt_F_SU_01 = New System.Windows.Forms.TextBox
        Me.Txt_F_Gf_01 = New System.Windows.Forms.TextBox
        Me.Txt_F_Mf_01 = New System.Windows.Forms.TextBox
        Me.Txt_F_Tf_01 = New System.Windows.Forms.TextBox
        Me.Txt_F_01 = New System.Windows.Forms.TextBox
        Me.Ckb_F_01 = New System.Windows.Forms.CheckBox
        Me.Txt_F_Cf_01 = New System.Windows.Forms.TextBox
        Me.Control_advertencia = New controles.control_advertencia
        Me.Pnl = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'Txt_F_SU_01
        '
        Me.Txt_F_SU_01.AutoSize = False
        Me.Txt_F_SU_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_F_SU_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_F_SU_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_SU_01.Location = New System.Drawing.Point(492, 2)
        Me.Txt_F_SU_01.Name = "Txt_F_SU_01"
        Me.Txt_F_SU_01.ReadOnly = True
        Me.Txt_F_SU_01.Size = New System.Drawing.Size(88, 18)
        Me.Txt_F_SU_01.TabIndex = 180
        Me.Txt_F_SU_01.Text = ""
        Me.Txt_F_SU_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_F_Gf_01
        '
        Me.Txt_F_Gf_01.AutoSize = False
        Me.Txt_F_Gf_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_F_Gf_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_F_Gf_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Gf_01.Location = New System.Drawing.Point(398, 2)
        Me.Txt_F_Gf_01.Name = "Txt_F_Gf_01"
        Me.Txt_F_Gf_01.ReadOnly = True
        Me.Txt_F_Gf_01.Size = New System.Drawing.Size(92, 18)
        Me.Txt_F_Gf_01.TabIndex = 179
        Me.Txt_F_Gf_01.Text = "1.55"
        Me.Txt_F_Gf_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_F_Mf_01
        '
        Me.Txt_F_Mf_01.AutoSize = False
        Me.Txt_F_Mf_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_F_Mf_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_F_Mf_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Mf_01.Location = New System.Drawing.Point(326, 2)
        Me.Txt_F_Mf_01.Name = "Txt_F_Mf_01"
        Me.Txt_F_Mf_01.ReadOnly = True
        Me.Txt_F_Mf_01.Size = New System.Drawing.Size(70, 18)
        Me.Txt_F_Mf_01.TabIndex = 178
        Me.Txt_F_Mf_01.Text = "1"
        Me.Txt_F_Mf_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_F_Tf_01
        '
        Me.Txt_F_Tf_01.AutoSize = False
        Me.Txt_F_Tf_01.BackColor = System.Drawing.Color.White
        Me.Txt_F_Tf_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_F_Tf_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Tf_01.Location = New System.Drawing.Point(168, 2)
        Me.Txt_F_Tf_01.Name = "Txt_F_Tf_01"
        Me.Txt_F_Tf_01.Size = New System.Drawing.Size(86, 18)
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
        Me.Txt_F_01.Location = New System.Drawing.Point(64, 2)
        Me.Txt_F_01.Name = "Txt_F_01"
        Me.Txt_F_01.ReadOnly = True
        Me.Txt_F_01.Size = New System.Drawing.Size(102, 18)
        Me.Txt_F_01.TabIndex = 176
        Me.Txt_F_01.Text = "Materia orgánica"
        Me.Txt_F_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ckb_F_01
        '
        Me.Ckb_F_01.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Ckb_F_01.Location = New System.Drawing.Point(2, 2)
        Me.Ckb_F_01.Name = "Ckb_F_01"
        Me.Ckb_F_01.Size = New System.Drawing.Size(60, 18)
        Me.Ckb_F_01.TabIndex = 175
        Me.Ckb_F_01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_F_Cf_01
        '
        Me.Txt_F_Cf_01.AutoSize = False
        Me.Txt_F_Cf_01.BackColor = System.Drawing.Color.White
        Me.Txt_F_Cf_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_F_Cf_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_F_Cf_01.Location = New System.Drawing.Point(256, 2)
        Me.Txt_F_Cf_01.Name = "Txt_F_Cf_01"
        Me.Txt_F_Cf_01.Size = New System.Drawing.Size(68, 18)
        Me.Txt_F_Cf_01.TabIndex = 183
        Me.Txt_F_Cf_01.Text = ""
        Me.Txt_F_Cf_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Control_advertencia
        '
        Me.Control_advertencia.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia.Location = New System.Drawing.Point(584, 0)
        Me.Control_advertencia.mensaxe = "ADVERTENCIA: ""Ha seleccionado dos tipos de recogida para la misma fracción, puer" & _
            "ta a puerta y centralizada. Vea la siguiente página""."
        Me.Control_advertencia.Name = "Control_advertencia"
        Me.Control_advertencia.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia.TabIndex = 220
        Me.Control_advertencia.Visible = False
        '
        'Pnl
        '
        Me.Pnl.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl.Location = New System.Drawing.Point(584, 0)
        Me.Pnl.Name = "Pnl"
        Me.Pnl.Size = New System.Drawing.Size(24, 22)
        Me.Pnl.TabIndex = 221
        '
        'Control_almacen_fraccion_item
        '
        Me.Controls.Add(Me.Control_advertencia)
        Me.Controls.Add(Me.Txt_F_Cf_01)
        Me.Controls.Add(Me.Txt_F_SU_01)
        Me.Controls.Add(Me.Txt_F_Gf_01)
        Me.Controls.Add(Me.Txt_F_Mf_01)
        Me.Controls.Add(Me.Txt_F_Tf_01)
        Me.Controls.Add(Me.Txt_F_01)
        Me.Controls.Add(Me.Ckb_F_01)
        Me.Controls.Add(Me.Pnl)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_almacen_fraccion_item"
        Me.Size = New System.Drawing.Size(608, 22)
        Me.ResumeLayout(False)

    End Sub

End Class
