<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_locais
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
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Lkl_Eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Engadir As System.Windows.Forms.LinkLabel
    Friend WithEvents pnl_elementos As System.Windows.Forms.Panel
    Friend WithEvents Lbl_01 As System.Windows.Forms.Label
    Friend WithEvents Lkl_copiar As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_03 As System.Windows.Forms.Label
    Friend WithEvents Lbl_02 As System.Windows.Forms.Label

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_locais))
        Me.Lbl_01 = New System.Windows.Forms.Label
        Me.pnl_elementos = New System.Windows.Forms.Panel
        Me.Lkl_Eliminar = New System.Windows.Forms.LinkLabel
        Me.Lkl_Engadir = New System.Windows.Forms.LinkLabel
        Me.Panel_01 = New System.Windows.Forms.Panel
        Me.Lkl_copiar = New System.Windows.Forms.LinkLabel
        Me.Lbl_03 = New System.Windows.Forms.Label
        Me.Lbl_02 = New System.Windows.Forms.Label
        Me.Panel_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_01
        '
        Me.Lbl_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_01.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_01.Name = "Lbl_01"
        Me.Lbl_01.Size = New System.Drawing.Size(185, 30)
        Me.Lbl_01.TabIndex = 0
        Me.Lbl_01.Text = "Locales"
        Me.Lbl_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_elementos
        '
        Me.pnl_elementos.AutoScroll = True
        Me.pnl_elementos.Location = New System.Drawing.Point(0, 62)
        Me.pnl_elementos.Name = "pnl_elementos"
        Me.pnl_elementos.Size = New System.Drawing.Size(220, 130)
        Me.pnl_elementos.TabIndex = 2
        '
        'Lkl_Eliminar
        '
        Me.Lkl_Eliminar.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Eliminar.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_Eliminar.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Image = CType(resources.GetObject("Lkl_Eliminar.Image"), System.Drawing.Image)
        Me.Lkl_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Eliminar.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Location = New System.Drawing.Point(74, 198)
        Me.Lkl_Eliminar.Name = "Lkl_Eliminar"
        Me.Lkl_Eliminar.Size = New System.Drawing.Size(74, 16)
        Me.Lkl_Eliminar.TabIndex = 82
        Me.Lkl_Eliminar.TabStop = True
        Me.Lkl_Eliminar.Text = "Eliminar"
        Me.Lkl_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_Engadir
        '
        Me.Lkl_Engadir.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Engadir.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_Engadir.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Image = CType(resources.GetObject("Lkl_Engadir.Image"), System.Drawing.Image)
        Me.Lkl_Engadir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Engadir.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Location = New System.Drawing.Point(4, 198)
        Me.Lkl_Engadir.Name = "Lkl_Engadir"
        Me.Lkl_Engadir.Size = New System.Drawing.Size(66, 16)
        Me.Lkl_Engadir.TabIndex = 81
        Me.Lkl_Engadir.TabStop = True
        Me.Lkl_Engadir.Text = "Añadir "
        Me.Lkl_Engadir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.White
        Me.Panel_01.Controls.Add(Me.Lkl_copiar)
        Me.Panel_01.Controls.Add(Me.Lkl_Engadir)
        Me.Panel_01.Controls.Add(Me.Lkl_Eliminar)
        Me.Panel_01.Controls.Add(Me.Lbl_03)
        Me.Panel_01.Controls.Add(Me.Lbl_02)
        Me.Panel_01.Controls.Add(Me.Lbl_01)
        Me.Panel_01.Controls.Add(Me.pnl_elementos)
        Me.Panel_01.Location = New System.Drawing.Point(0, 0)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(230, 220)
        Me.Panel_01.TabIndex = 99
        '
        'Lkl_copiar
        '
        Me.Lkl_copiar.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_copiar.Enabled = False
        Me.Lkl_copiar.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_copiar.ForeColor = System.Drawing.Color.Black
        Me.Lkl_copiar.Image = CType(resources.GetObject("Lkl_copiar.Image"), System.Drawing.Image)
        Me.Lkl_copiar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_copiar.LinkColor = System.Drawing.Color.Black
        Me.Lkl_copiar.Location = New System.Drawing.Point(156, 198)
        Me.Lkl_copiar.Name = "Lkl_copiar"
        Me.Lkl_copiar.Size = New System.Drawing.Size(64, 16)
        Me.Lkl_copiar.TabIndex = 106
        Me.Lkl_copiar.TabStop = True
        Me.Lkl_copiar.Text = "Copiar"
        Me.Lkl_copiar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_03
        '
        Me.Lbl_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_03.ForeColor = System.Drawing.Color.Black
        Me.Lbl_03.Location = New System.Drawing.Point(102, 28)
        Me.Lbl_03.Name = "Lbl_03"
        Me.Lbl_03.Size = New System.Drawing.Size(83, 30)
        Me.Lbl_03.TabIndex = 84
        Me.Lbl_03.Text = "Superficie"
        Me.Lbl_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_02
        '
        Me.Lbl_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_02.ForeColor = System.Drawing.Color.Black
        Me.Lbl_02.Location = New System.Drawing.Point(0, 28)
        Me.Lbl_02.Name = "Lbl_02"
        Me.Lbl_02.Size = New System.Drawing.Size(103, 30)
        Me.Lbl_02.TabIndex = 83
        Me.Lbl_02.Text = "Local"
        Me.Lbl_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_locais
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel_01)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_locais"
        Me.Size = New System.Drawing.Size(230, 220)
        Me.Panel_01.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
