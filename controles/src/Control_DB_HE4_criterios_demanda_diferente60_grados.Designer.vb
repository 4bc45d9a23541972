<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_DB_HE4_criterios_demanda_diferente60_grados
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

    Friend WithEvents Label363 As System.Windows.Forms.Label
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents Label339 As System.Windows.Forms.Label
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label

    Friend WithEvents LinkLabel_Eliminar_Criterio_demanda As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Engadir_Criterio_demanda As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel_criterio_demanda As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LinkLabel_Eliminar_Criterio_demanda = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Engadir_Criterio_demanda = New System.Windows.Forms.LinkLabel
        Me.Panel_criterio_demanda = New System.Windows.Forms.Panel
        Me.Label363 = New System.Windows.Forms.Label
        Me.Label343 = New System.Windows.Forms.Label
        Me.Label339 = New System.Windows.Forms.Label
        Me.Label329 = New System.Windows.Forms.Label
        Me.Label308 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LinkLabel_Eliminar_Criterio_demanda
        '
        Me.LinkLabel_Eliminar_Criterio_demanda.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel_Eliminar_Criterio_demanda.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Eliminar_Criterio_demanda.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel_Eliminar_Criterio_demanda.Location = New System.Drawing.Point(664, 242)
        Me.LinkLabel_Eliminar_Criterio_demanda.Name = "LinkLabel_Eliminar_Criterio_demanda"
        Me.LinkLabel_Eliminar_Criterio_demanda.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel_Eliminar_Criterio_demanda.TabIndex = 84
        Me.LinkLabel_Eliminar_Criterio_demanda.TabStop = True
        Me.LinkLabel_Eliminar_Criterio_demanda.Text = "Eliminar"
        Me.LinkLabel_Eliminar_Criterio_demanda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel_Engadir_Criterio_demanda
        '
        Me.LinkLabel_Engadir_Criterio_demanda.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel_Engadir_Criterio_demanda.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Engadir_Criterio_demanda.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel_Engadir_Criterio_demanda.Location = New System.Drawing.Point(560, 242)
        Me.LinkLabel_Engadir_Criterio_demanda.Name = "LinkLabel_Engadir_Criterio_demanda"
        Me.LinkLabel_Engadir_Criterio_demanda.Size = New System.Drawing.Size(72, 16)
        Me.LinkLabel_Engadir_Criterio_demanda.TabIndex = 83
        Me.LinkLabel_Engadir_Criterio_demanda.TabStop = True
        Me.LinkLabel_Engadir_Criterio_demanda.Text = "Añadir "
        Me.LinkLabel_Engadir_Criterio_demanda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_criterio_demanda
        '
        Me.Panel_criterio_demanda.AutoScroll = True
        Me.Panel_criterio_demanda.Location = New System.Drawing.Point(0, 78)
        Me.Panel_criterio_demanda.Name = "Panel_criterio_demanda"
        Me.Panel_criterio_demanda.Size = New System.Drawing.Size(796, 160)
        Me.Panel_criterio_demanda.TabIndex = 85
        '
        'Label363
        '
        Me.Label363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label363.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.Location = New System.Drawing.Point(636, 2)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(148, 72)
        Me.Label363.TabIndex = 142
        Me.Label363.Text = "Demanda de agua a la temperatura de referencia"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label343
        '
        Me.Label343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label343.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.Location = New System.Drawing.Point(560, 2)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(72, 72)
        Me.Label343.TabIndex = 141
        Me.Label343.Text = "Litros de ACS/día a 60 ºC"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label339
        '
        Me.Label339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label339.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(324, 2)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(66, 72)
        Me.Label339.TabIndex = 140
        Me.Label339.Text = "Nº de unidades de medida"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label329
        '
        Me.Label329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label329.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(248, 2)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(72, 72)
        Me.Label329.TabIndex = 139
        Me.Label329.Text = "Unidad de medida"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label308
        '
        Me.Label308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label308.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(0, 2)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(244, 72)
        Me.Label308.TabIndex = 138
        Me.Label308.Text = "Criterio de demanda"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(394, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 72)
        Me.Label1.TabIndex = 143
        Me.Label1.Text = "Temperatura media del agua fría en Enero"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(476, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 72)
        Me.Label2.TabIndex = 144
        Me.Label2.Text = "Temperatura de referencia del agua demandada"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Control_DB_HE4_criterios_demanda_diferente60_grados
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel_criterio_demanda)
        Me.Controls.Add(Me.LinkLabel_Eliminar_Criterio_demanda)
        Me.Controls.Add(Me.LinkLabel_Engadir_Criterio_demanda)
        Me.Controls.Add(Me.Label308)
        Me.Controls.Add(Me.Label363)
        Me.Controls.Add(Me.Label339)
        Me.Controls.Add(Me.Label329)
        Me.Controls.Add(Me.Label343)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_DB_HE4_criterios_demanda_diferente60_grados"
        Me.Size = New System.Drawing.Size(798, 268)
        Me.ResumeLayout(False)

    End Sub

End Class
