<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrl_Xestion_Residuo_elemento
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lb_t As Textbox_num
    Friend WithEvents lb_volumen As Textbox_num
    Friend WithEvents ck_Residuo As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Control_combo_flat1 As controles.control_combo_flat
    Friend WithEvents Control_combo_flat2 As controles.control_combo_flat
    Friend WithEvents Control_combo_flat3 As controles.control_combo_flat
    Friend WithEvents Control_combo_flat4 As controles.control_combo_flat
    Friend WithEvents Control_combo_flat5 As controles.control_combo_flat
    Friend WithEvents Control_combo_flat6 As controles.control_combo_flat
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ck_Residuo = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Control_combo_flat1 = New controles.control_combo_flat()
        Me.Control_combo_flat2 = New controles.control_combo_flat()
        Me.Control_combo_flat3 = New controles.control_combo_flat()
        Me.Control_combo_flat4 = New controles.control_combo_flat()
        Me.Control_combo_flat5 = New controles.control_combo_flat()
        Me.Control_combo_flat6 = New controles.control_combo_flat()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ck_Residuo
        '
        Me.ck_Residuo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ck_Residuo.Location = New System.Drawing.Point(2, 2)
        Me.ck_Residuo.Name = "ck_Residuo"
        Me.ck_Residuo.Size = New System.Drawing.Size(16, 24)
        Me.ck_Residuo.TabIndex = 14
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(118, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(76, 22)
        Me.TextBox1.TabIndex = 20
        Me.TextBox1.Text = ""
        '
        'Control_combo_flat1
        '
        Me.Control_combo_flat1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_combo_flat1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_combo_flat1.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_combo_flat1.Location = New System.Drawing.Point(18, 2)
        Me.Control_combo_flat1.Name = "Control_combo_flat1"
        Me.Control_combo_flat1.Size = New System.Drawing.Size(100, 24)
        Me.Control_combo_flat1.TabIndex = 21
        '
        'Control_combo_flat2
        '
        Me.Control_combo_flat2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_combo_flat2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_combo_flat2.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_combo_flat2.Location = New System.Drawing.Point(194, 2)
        Me.Control_combo_flat2.Name = "Control_combo_flat2"
        Me.Control_combo_flat2.Size = New System.Drawing.Size(100, 24)
        Me.Control_combo_flat2.TabIndex = 22
        '
        'Control_combo_flat3
        '
        Me.Control_combo_flat3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_combo_flat3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_combo_flat3.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_combo_flat3.Location = New System.Drawing.Point(296, 2)
        Me.Control_combo_flat3.Name = "Control_combo_flat3"
        Me.Control_combo_flat3.Size = New System.Drawing.Size(100, 24)
        Me.Control_combo_flat3.TabIndex = 23
        '
        'Control_combo_flat4
        '
        Me.Control_combo_flat4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_combo_flat4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_combo_flat4.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_combo_flat4.Location = New System.Drawing.Point(396, 2)
        Me.Control_combo_flat4.Name = "Control_combo_flat4"
        Me.Control_combo_flat4.Size = New System.Drawing.Size(100, 24)
        Me.Control_combo_flat4.TabIndex = 24
        '
        'Control_combo_flat5
        '
        Me.Control_combo_flat5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_combo_flat5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_combo_flat5.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_combo_flat5.Location = New System.Drawing.Point(498, 2)
        Me.Control_combo_flat5.Name = "Control_combo_flat5"
        Me.Control_combo_flat5.Size = New System.Drawing.Size(100, 24)
        Me.Control_combo_flat5.TabIndex = 25
        '
        'Control_combo_flat6
        '
        Me.Control_combo_flat6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_combo_flat6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_combo_flat6.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_combo_flat6.Location = New System.Drawing.Point(598, 2)
        Me.Control_combo_flat6.Name = "Control_combo_flat6"
        Me.Control_combo_flat6.Size = New System.Drawing.Size(100, 24)
        Me.Control_combo_flat6.TabIndex = 26
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Control_combo_flat1)
        Me.Panel1.Controls.Add(Me.ck_Residuo)
        Me.Panel1.Controls.Add(Me.Control_combo_flat2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Control_combo_flat3)
        Me.Panel1.Controls.Add(Me.Control_combo_flat4)
        Me.Panel1.Controls.Add(Me.Control_combo_flat5)
        Me.Panel1.Controls.Add(Me.Control_combo_flat6)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(700, 28)
        Me.Panel1.TabIndex = 27
        '
        'ctrl_Xestion_Residuo_elemento
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ctrl_Xestion_Residuo_elemento"
        Me.Size = New System.Drawing.Size(700, 28)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
