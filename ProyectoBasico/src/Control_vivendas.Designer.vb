Partial Class Control_vivendas
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Lkl_Eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Engadir As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnl_elementos As System.Windows.Forms.Panel
    Friend WithEvents Control_informacion_sectores As controles.Control_informacion
    Friend WithEvents Lbl_01 As System.Windows.Forms.Label
    Friend WithEvents Lkl_copiar As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_vivendas))
        Me.Lbl_01 = New System.Windows.Forms.Label
        Me.pnl_elementos = New System.Windows.Forms.Panel
        Me.Lkl_Eliminar = New System.Windows.Forms.LinkLabel
        Me.Lkl_Engadir = New System.Windows.Forms.LinkLabel
        Me.Panel_01 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Lkl_copiar = New System.Windows.Forms.LinkLabel
        Me.Control_informacion_sectores = New controles.Control_informacion
        Me.Panel_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_01
        '
        Me.Lbl_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_01.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_01.Name = "Lbl_01"
        Me.Lbl_01.Size = New System.Drawing.Size(466, 30)
        Me.Lbl_01.TabIndex = 0
        Me.Lbl_01.Text = "Viviendas"
        Me.Lbl_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_elementos
        '
        Me.pnl_elementos.AutoScroll = True
        Me.pnl_elementos.Location = New System.Drawing.Point(0, 62)
        Me.pnl_elementos.Name = "pnl_elementos"
        Me.pnl_elementos.Size = New System.Drawing.Size(515, 130)
        Me.pnl_elementos.TabIndex = 2
        '
        'Lkl_Eliminar
        '
        Me.Lkl_Eliminar.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Eliminar.Enabled = False
        Me.Lkl_Eliminar.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Image = CType(resources.GetObject("Lkl_Eliminar.Image"), System.Drawing.Image)
        Me.Lkl_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Eliminar.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Location = New System.Drawing.Point(96, 198)
        Me.Lkl_Eliminar.Name = "Lkl_Eliminar"
        Me.Lkl_Eliminar.Size = New System.Drawing.Size(80, 16)
        Me.Lkl_Eliminar.TabIndex = 82
        Me.Lkl_Eliminar.TabStop = True
        Me.Lkl_Eliminar.Text = "Eliminar"
        Me.Lkl_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_Engadir
        '
        Me.Lkl_Engadir.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Engadir.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Image = CType(resources.GetObject("Lkl_Engadir.Image"), System.Drawing.Image)
        Me.Lkl_Engadir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Engadir.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Location = New System.Drawing.Point(8, 198)
        Me.Lkl_Engadir.Name = "Lkl_Engadir"
        Me.Lkl_Engadir.Size = New System.Drawing.Size(72, 16)
        Me.Lkl_Engadir.TabIndex = 81
        Me.Lkl_Engadir.TabStop = True
        Me.Lkl_Engadir.Text = "Añadir "
        Me.Lkl_Engadir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.White
        Me.Panel_01.Controls.Add(Me.Label4)
        Me.Panel_01.Controls.Add(Me.Label3)
        Me.Panel_01.Controls.Add(Me.Label2)
        Me.Panel_01.Controls.Add(Me.Label1)
        Me.Panel_01.Controls.Add(Me.Lkl_copiar)
        Me.Panel_01.Controls.Add(Me.Control_informacion_sectores)
        Me.Panel_01.Controls.Add(Me.Lkl_Engadir)
        Me.Panel_01.Controls.Add(Me.Lbl_01)
        Me.Panel_01.Controls.Add(Me.pnl_elementos)
        Me.Panel_01.Controls.Add(Me.Lkl_Eliminar)
        Me.Panel_01.Location = New System.Drawing.Point(0, 0)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(520, 220)
        Me.Panel_01.TabIndex = 99
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(368, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 30)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "Superficie total construida"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(270, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 30)
        Me.Label3.TabIndex = 107
        Me.Label3.Text = "Superficie total computable"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(172, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 30)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Superficie total útil"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(0, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 30)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Vivienda"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_copiar
        '
        Me.Lkl_copiar.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_copiar.Enabled = False
        Me.Lkl_copiar.ForeColor = System.Drawing.Color.Black
        Me.Lkl_copiar.Image = CType(resources.GetObject("Lkl_copiar.Image"), System.Drawing.Image)
        Me.Lkl_copiar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_copiar.LinkColor = System.Drawing.Color.Black
        Me.Lkl_copiar.Location = New System.Drawing.Point(390, 198)
        Me.Lkl_copiar.Name = "Lkl_copiar"
        Me.Lkl_copiar.Size = New System.Drawing.Size(72, 16)
        Me.Lkl_copiar.TabIndex = 106
        Me.Lkl_copiar.TabStop = True
        Me.Lkl_copiar.Text = "Copiar"
        Me.Lkl_copiar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Control_informacion_sectores
        '
        Me.Control_informacion_sectores.BackColor = System.Drawing.Color.White
        Me.Control_informacion_sectores.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_sectores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_sectores.Location = New System.Drawing.Point(336, 2)
        Me.Control_informacion_sectores.Name = "Control_informacion_sectores"
        Me.Control_informacion_sectores.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_sectores.TabIndex = 105
        '
        'Control_vivendas
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel_01)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_vivendas"
        Me.Size = New System.Drawing.Size(520, 220)
        Me.Panel_01.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
