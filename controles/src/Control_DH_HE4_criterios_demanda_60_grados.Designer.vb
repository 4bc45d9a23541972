Partial Class Control_DH_HE4_criterios_demanda_60_grados
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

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

    Friend WithEvents Label363 As System.Windows.Forms.Label
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents Label339 As System.Windows.Forms.Label
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel_Eliminar_Criterio_demanda As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Engadir_Criterio_demanda As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel_criterio_demanda As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_DH_HE4_criterios_demanda_60_grados))
        Me.LinkLabel_Eliminar_Criterio_demanda = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Engadir_Criterio_demanda = New System.Windows.Forms.LinkLabel
        Me.Panel_criterio_demanda = New System.Windows.Forms.Panel
        Me.Label363 = New System.Windows.Forms.Label
        Me.Label343 = New System.Windows.Forms.Label
        Me.Label339 = New System.Windows.Forms.Label
        Me.Label329 = New System.Windows.Forms.Label
        Me.Label308 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LinkLabel_Eliminar_Criterio_demanda
        '
        Me.LinkLabel_Eliminar_Criterio_demanda.ForeColor = System.Drawing.Color.Black
        CType(Me.LinkLabel_Eliminar_Criterio_demanda, System.Windows.Forms.Label).Image = CType(resources.GetObject("LinkLabel_Eliminar_Criterio_demanda.Image"), System.Drawing.Image)
        CType(Me.LinkLabel_Eliminar_Criterio_demanda, System.Windows.Forms.Label).ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Eliminar_Criterio_demanda.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel_Eliminar_Criterio_demanda.Location = New System.Drawing.Point(664, 238)
        Me.LinkLabel_Eliminar_Criterio_demanda.Name = "LinkLabel_Eliminar_Criterio_demanda"
        Me.LinkLabel_Eliminar_Criterio_demanda.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel_Eliminar_Criterio_demanda.TabIndex = 84
        CType(Me.LinkLabel_Eliminar_Criterio_demanda, System.Windows.Forms.Label).TabStop = True
        Me.LinkLabel_Eliminar_Criterio_demanda.Text = "Eliminar"
        CType(Me.LinkLabel_Eliminar_Criterio_demanda, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel_Engadir_Criterio_demanda
        '
        Me.LinkLabel_Engadir_Criterio_demanda.ForeColor = System.Drawing.Color.Black
        CType(Me.LinkLabel_Engadir_Criterio_demanda, System.Windows.Forms.Label).Image = CType(resources.GetObject("LinkLabel_Engadir_Criterio_demanda.Image"), System.Drawing.Image)
        CType(Me.LinkLabel_Engadir_Criterio_demanda, System.Windows.Forms.Label).ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Engadir_Criterio_demanda.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel_Engadir_Criterio_demanda.Location = New System.Drawing.Point(560, 238)
        Me.LinkLabel_Engadir_Criterio_demanda.Name = "LinkLabel_Engadir_Criterio_demanda"
        Me.LinkLabel_Engadir_Criterio_demanda.Size = New System.Drawing.Size(72, 16)
        Me.LinkLabel_Engadir_Criterio_demanda.TabIndex = 83
        CType(Me.LinkLabel_Engadir_Criterio_demanda, System.Windows.Forms.Label).TabStop = True
        Me.LinkLabel_Engadir_Criterio_demanda.Text = "Añadir "
        CType(Me.LinkLabel_Engadir_Criterio_demanda, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_criterio_demanda
        '
        Me.Panel_criterio_demanda.AutoScroll = True
        Me.Panel_criterio_demanda.Location = New System.Drawing.Point(0, 66)
        Me.Panel_criterio_demanda.Name = "Panel_criterio_demanda"
        Me.Panel_criterio_demanda.Size = New System.Drawing.Size(774, 166)
        Me.Panel_criterio_demanda.TabIndex = 85
        '
        'Label363
        '
        Me.Label363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label363.Location = New System.Drawing.Point(600, 8)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(174, 52)
        Me.Label363.TabIndex = 142
        Me.Label363.Text = "Demanda de agua a la temperatura de referencia"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label343
        '
        Me.Label343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label343.Location = New System.Drawing.Point(502, 8)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(96, 52)
        Me.Label343.TabIndex = 141
        Me.Label343.Text = "Litros de ACS/día a 60 ºC"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label339
        '
        Me.Label339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label339.Location = New System.Drawing.Point(366, 8)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(134, 52)
        Me.Label339.TabIndex = 140
        Me.Label339.Text = "Nº de unidades de medida"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label329
        '
        Me.Label329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label329.Location = New System.Drawing.Point(268, 8)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(96, 52)
        Me.Label329.TabIndex = 139
        Me.Label329.Text = "Unidad de medida"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label308
        '
        Me.Label308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label308.Location = New System.Drawing.Point(0, 8)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(266, 52)
        Me.Label308.TabIndex = 138
        Me.Label308.Text = "Criterio de demanda"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Control_DH_HE4_criterios_demanda_60_grados
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel_criterio_demanda)
        Me.Controls.Add(Me.LinkLabel_Eliminar_Criterio_demanda)
        Me.Controls.Add(Me.LinkLabel_Engadir_Criterio_demanda)
        Me.Controls.Add(Me.Label308)
        Me.Controls.Add(Me.Label363)
        Me.Controls.Add(Me.Label339)
        Me.Controls.Add(Me.Label329)
        Me.Controls.Add(Me.Label343)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_DH_HE4_criterios_demanda_60_grados"
        Me.Size = New System.Drawing.Size(798, 256)
        Me.ResumeLayout(False)

    End Sub

End Class
