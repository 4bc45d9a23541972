Partial Class checks
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ck_g As System.Windows.Forms.CheckBox
    Friend WithEvents ck_h As System.Windows.Forms.CheckBox
    Friend WithEvents ck_i As System.Windows.Forms.CheckBox
    Friend WithEvents ck_j As System.Windows.Forms.CheckBox
    Friend WithEvents ck_k As System.Windows.Forms.CheckBox

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ck_g = New System.Windows.Forms.CheckBox()
        Me.ck_h = New System.Windows.Forms.CheckBox()
        Me.ck_i = New System.Windows.Forms.CheckBox()
        Me.ck_j = New System.Windows.Forms.CheckBox()
        Me.ck_k = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ck_g
        '
        Me.ck_g.Location = New System.Drawing.Point(8, 0)
        Me.ck_g.Name = "ck_g"
        Me.ck_g.Size = New System.Drawing.Size(16, 24)
        Me.ck_g.TabIndex = 0
        Me.ck_g.Tag = "G"
        '
        'ck_h
        '
        Me.ck_h.Location = New System.Drawing.Point(40, 0)
        Me.ck_h.Name = "ck_h"
        Me.ck_h.Size = New System.Drawing.Size(16, 24)
        Me.ck_h.TabIndex = 1
        Me.ck_h.Tag = "H"
        '
        'ck_i
        '
        Me.ck_i.Location = New System.Drawing.Point(72, 0)
        Me.ck_i.Name = "ck_i"
        Me.ck_i.Size = New System.Drawing.Size(16, 24)
        Me.ck_i.TabIndex = 2
        Me.ck_i.Tag = "I"
        '
        'ck_j
        '
        Me.ck_j.Location = New System.Drawing.Point(104, 0)
        Me.ck_j.Name = "ck_j"
        Me.ck_j.Size = New System.Drawing.Size(16, 24)
        Me.ck_j.TabIndex = 3
        Me.ck_j.Tag = "J"
        '
        'ck_k
        '
        Me.ck_k.Location = New System.Drawing.Point(136, 0)
        Me.ck_k.Name = "ck_k"
        Me.ck_k.Size = New System.Drawing.Size(16, 24)
        Me.ck_k.TabIndex = 4
        Me.ck_k.Tag = "K"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ck_h)
        Me.Panel1.Controls.Add(Me.ck_k)
        Me.Panel1.Controls.Add(Me.ck_i)
        Me.Panel1.Controls.Add(Me.ck_g)
        Me.Panel1.Controls.Add(Me.ck_j)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(160, 24)
        Me.Panel1.TabIndex = 5
        '
        'checks
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel1)
        Me.Name = "checks"
        Me.Size = New System.Drawing.Size(168, 24)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
