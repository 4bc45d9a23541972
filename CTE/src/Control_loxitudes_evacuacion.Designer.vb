<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_loxitudes_evacuacion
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

    Friend WithEvents Pnl_datos_recintos As System.Windows.Forms.Panel
    Friend WithEvents Lbl_03 As System.Windows.Forms.Label
    Friend WithEvents Lbl_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_06 As System.Windows.Forms.Label
    Friend WithEvents Lbl_05 As System.Windows.Forms.Label
    Friend WithEvents Lbl_04 As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Lbl_02 = New System.Windows.Forms.Label
        Lbl_03 = New System.Windows.Forms.Label
        Lbl_06 = New System.Windows.Forms.Label
        Lbl_05 = New System.Windows.Forms.Label
        Lbl_04 = New System.Windows.Forms.Label
        Pnl_datos_recintos = New System.Windows.Forms.Panel
        Lbl_01 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        SuspendLayout()
        '
        'Lbl_02
        '
        Lbl_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Lbl_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_02.Location = New System.Drawing.Point(195, 0)
        Lbl_02.Name = "Lbl_02"
        Lbl_02.Size = New System.Drawing.Size(143, 80)
        Lbl_02.TabIndex = 0
        Lbl_02.Text = "Tipos de uso"
        Lbl_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_03
        '
        Lbl_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Lbl_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_03.Location = New System.Drawing.Point(337, 0)
        Lbl_03.Name = "Lbl_03"
        Lbl_03.Size = New System.Drawing.Size(103, 80)
        Lbl_03.TabIndex = 2
        Lbl_03.Text = "Longitud máxima según DB-SI hasta salida de planta (m)"
        Lbl_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_06
        '
        Lbl_06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Lbl_06.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_06.Location = New System.Drawing.Point(643, 0)
        Lbl_06.Name = "Lbl_06"
        Lbl_06.Size = New System.Drawing.Size(102, 80)
        Lbl_06.TabIndex = 5
        Lbl_06.Text = "Longitud máxima a un punto en que existan al menos dos recorridos alternativos (m" & _
            ")"
        Lbl_06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_05
        '
        Lbl_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Lbl_05.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_05.Location = New System.Drawing.Point(541, 0)
        Lbl_05.Name = "Lbl_05"
        Lbl_05.Size = New System.Drawing.Size(103, 80)
        Lbl_05.TabIndex = 4
        Lbl_05.Text = "Longitud máxima según DB-SI a un punto en que existan al menos dos recorridos alt" & _
            "ernativos (m)"
        Lbl_05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_04
        '
        Lbl_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Lbl_04.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_04.Location = New System.Drawing.Point(439, 0)
        Lbl_04.Name = "Lbl_04"
        Lbl_04.Size = New System.Drawing.Size(103, 80)
        Lbl_04.TabIndex = 3
        Lbl_04.Text = "Longitud máxima hasta salida de planta en el proyecto (m)"
        Lbl_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_datos_recintos
        '
        Pnl_datos_recintos.AutoScroll = True
        Pnl_datos_recintos.Location = New System.Drawing.Point(-1, 88)
        Pnl_datos_recintos.Name = "Pnl_datos_recintos"
        Pnl_datos_recintos.Size = New System.Drawing.Size(793, 324)
        Pnl_datos_recintos.TabIndex = 6
        '
        'Lbl_01
        '
        Lbl_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Lbl_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_01.Location = New System.Drawing.Point(0, 0)
        Lbl_01.Name = "Lbl_01"
        Lbl_01.Size = New System.Drawing.Size(146, 80)
        Lbl_01.TabIndex = 87
        Lbl_01.Text = "Nombre recinto"
        Lbl_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(145, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(51, 80)
        Label1.TabIndex = 88
        Label1.Text = "Número de salidas"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_loxitudes_evacuacion
        '
        Controls.Add(Label1)
        Controls.Add(Lbl_06)
        Controls.Add(Lbl_05)
        Controls.Add(Lbl_04)
        Controls.Add(Lbl_03)
        Controls.Add(Lbl_02)
        Controls.Add(Lbl_01)
        Controls.Add(Pnl_datos_recintos)
        Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Name = "Control_loxitudes_evacuacion"
        Size = New System.Drawing.Size(794, 422)
        ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_01 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
