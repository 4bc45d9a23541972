Partial Class Control_locais_ventas_portas_HS3
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Lkl_Eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Engadir As System.Windows.Forms.LinkLabel
    Friend WithEvents Pnl_controis As System.Windows.Forms.Panel
    Friend WithEvents Lkl_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_engadir_locais_existentes As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_04 As System.Windows.Forms.LinkLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_locais_ventas_portas_HS3))
        Me.Pnl_controis = New System.Windows.Forms.Panel
        Me.Lkl_Eliminar = New System.Windows.Forms.LinkLabel
        Me.Lkl_Engadir = New System.Windows.Forms.LinkLabel
        Me.Panel_01 = New System.Windows.Forms.Panel
        Me.Lkl_04 = New System.Windows.Forms.LinkLabel
        Me.Lkl_engadir_locais_existentes = New System.Windows.Forms.LinkLabel
        Me.Lkl_03 = New System.Windows.Forms.LinkLabel
        Me.Lkl_02 = New System.Windows.Forms.LinkLabel
        Me.Lkl_01 = New System.Windows.Forms.LinkLabel
        Me.Panel_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pnl_controis
        '
        Me.Pnl_controis.AutoScroll = True
        Me.Pnl_controis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_controis.Location = New System.Drawing.Point(0, 80)
        Me.Pnl_controis.Name = "Pnl_controis"
        Me.Pnl_controis.Size = New System.Drawing.Size(788, 306)
        Me.Pnl_controis.TabIndex = 2
        '
        'Lkl_Eliminar
        '
        Me.Lkl_Eliminar.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_Eliminar.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Image = CType(resources.GetObject("Lkl_Eliminar.Image"), System.Drawing.Image)
        Me.Lkl_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Eliminar.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Location = New System.Drawing.Point(674, 392)
        Me.Lkl_Eliminar.Name = "Lkl_Eliminar"
        Me.Lkl_Eliminar.Size = New System.Drawing.Size(102, 16)
        Me.Lkl_Eliminar.TabIndex = 82
        Me.Lkl_Eliminar.TabStop = True
        Me.Lkl_Eliminar.Text = "Eliminar local"
        Me.Lkl_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_Engadir
        '
        Me.Lkl_Engadir.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_Engadir.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Image = CType(resources.GetObject("Lkl_Engadir.Image"), System.Drawing.Image)
        Me.Lkl_Engadir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Engadir.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Location = New System.Drawing.Point(470, 392)
        Me.Lkl_Engadir.Name = "Lkl_Engadir"
        Me.Lkl_Engadir.Size = New System.Drawing.Size(130, 16)
        Me.Lkl_Engadir.TabIndex = 81
        Me.Lkl_Engadir.TabStop = True
        Me.Lkl_Engadir.Text = "Añadir local nuevo"
        Me.Lkl_Engadir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.White
        Me.Panel_01.Controls.Add(Me.Lkl_04)
        Me.Panel_01.Controls.Add(Me.Lkl_engadir_locais_existentes)
        Me.Panel_01.Controls.Add(Me.Lkl_03)
        Me.Panel_01.Controls.Add(Me.Lkl_02)
        Me.Panel_01.Controls.Add(Me.Lkl_01)
        Me.Panel_01.Controls.Add(Me.Lkl_Engadir)
        Me.Panel_01.Controls.Add(Me.Pnl_controis)
        Me.Panel_01.Controls.Add(Me.Lkl_Eliminar)
        Me.Panel_01.Location = New System.Drawing.Point(0, 0)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(788, 414)
        Me.Panel_01.TabIndex = 99
        '
        'Lkl_04
        '
        Me.Lkl_04.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_04.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_04.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_04.LinkColor = System.Drawing.Color.Black
        Me.Lkl_04.Location = New System.Drawing.Point(566, 4)
        Me.Lkl_04.Name = "Lkl_04"
        Me.Lkl_04.Size = New System.Drawing.Size(176, 70)
        Me.Lkl_04.TabIndex = 104
        Me.Lkl_04.Text = "Superficie total practicable de las ventanas y puertas exteriores de proyecto. (m²)"
        Me.Lkl_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_engadir_locais_existentes
        '
        Me.Lkl_engadir_locais_existentes.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_engadir_locais_existentes.ForeColor = System.Drawing.Color.Black
        Me.Lkl_engadir_locais_existentes.Image = CType(resources.GetObject("Lkl_engadir_locais_existentes.Image"), System.Drawing.Image)
        Me.Lkl_engadir_locais_existentes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_engadir_locais_existentes.LinkColor = System.Drawing.Color.Black
        Me.Lkl_engadir_locais_existentes.Location = New System.Drawing.Point(4, 392)
        Me.Lkl_engadir_locais_existentes.Name = "Lkl_engadir_locais_existentes"
        Me.Lkl_engadir_locais_existentes.Size = New System.Drawing.Size(166, 16)
        Me.Lkl_engadir_locais_existentes.TabIndex = 103
        Me.Lkl_engadir_locais_existentes.TabStop = True
        Me.Lkl_engadir_locais_existentes.Text = "Añadir locales existentes"
        Me.Lkl_engadir_locais_existentes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_03
        '
        Me.Lkl_03.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_03.LinkArea = New System.Windows.Forms.LinkArea(0, 95)
        Me.Lkl_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_03.Location = New System.Drawing.Point(390, 4)
        Me.Lkl_03.Name = "Lkl_03"
        Me.Lkl_03.Size = New System.Drawing.Size(177, 70)
        Me.Lkl_03.TabIndex = 102
        Me.Lkl_03.TabStop = True
        Me.Lkl_03.Text = "Superficie mínima total practicable de las ventanas y puertas exteriores (según HS3 4.4.1) (m²)"
        Me.Lkl_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_02
        '
        Me.Lkl_02.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_02.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_02.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_02.Location = New System.Drawing.Point(260, 4)
        Me.Lkl_02.Name = "Lkl_02"
        Me.Lkl_02.Size = New System.Drawing.Size(131, 70)
        Me.Lkl_02.TabIndex = 101
        Me.Lkl_02.Text = "Superficie ÚTIL del local (m²)"
        Me.Lkl_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_01
        '
        Me.Lkl_01.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_01.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_01.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_01.Location = New System.Drawing.Point(0, 4)
        Me.Lkl_01.Name = "Lkl_01"
        Me.Lkl_01.Size = New System.Drawing.Size(261, 70)
        Me.Lkl_01.TabIndex = 100
        Me.Lkl_01.Text = "Nombre local"
        Me.Lkl_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_locais_ventas_portas_HS3
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel_01)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_locais_ventas_portas_HS3"
        Me.Size = New System.Drawing.Size(794, 416)
        Me.Panel_01.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
