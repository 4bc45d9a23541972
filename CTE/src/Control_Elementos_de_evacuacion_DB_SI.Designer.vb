<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_Elementos_de_evacuacion_DB_SI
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_nome_elemento_de_evacuacion As System.Windows.Forms.Label
    Friend WithEvents Pnl_datos_elementos_de_evacuacion As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel_Eliminar_Elemento_de_evacuacion As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Engadir_elemento_de_evacuacion As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_Anchura_elemento_de_evacuacion As System.Windows.Forms.Label
    Friend WithEvents Lbl_Cumple_elemento_de_evacuacion As System.Windows.Forms.Label
    Friend WithEvents Lbl_anchura_proxecto_elemento_de_evacuacion As System.Windows.Forms.Label
    Friend WithEvents Pnl_Nome_de_evacuacion As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_Tipo_elemento_de_evacuacion As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_Pregunta_elemento_de_evacuacion As System.Windows.Forms.LinkLabel
    Friend WithEvents TransPanel As controles.TransPanel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_Elementos_de_evacuacion_DB_SI))
        Me.lbl_nome_elemento_de_evacuacion = New System.Windows.Forms.Label
        Me.Lbl_Tipo_elemento_de_evacuacion = New System.Windows.Forms.LinkLabel
        Me.Pnl_datos_elementos_de_evacuacion = New System.Windows.Forms.Panel
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Engadir_elemento_de_evacuacion = New System.Windows.Forms.LinkLabel
        Me.Lbl_Anchura_elemento_de_evacuacion = New System.Windows.Forms.Label
        Me.Lbl_Pregunta_elemento_de_evacuacion = New System.Windows.Forms.LinkLabel
        Me.Lbl_Cumple_elemento_de_evacuacion = New System.Windows.Forms.Label
        Me.Lbl_anchura_proxecto_elemento_de_evacuacion = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Pnl_Nome_de_evacuacion = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TransPanel = New controles.TransPanel(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Pnl_Nome_de_evacuacion.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TransPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_nome_elemento_de_evacuacion
        '
        Me.lbl_nome_elemento_de_evacuacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nome_elemento_de_evacuacion.ForeColor = System.Drawing.Color.Black
        Me.lbl_nome_elemento_de_evacuacion.Location = New System.Drawing.Point(0, 0)
        Me.lbl_nome_elemento_de_evacuacion.Name = "lbl_nome_elemento_de_evacuacion"
        Me.lbl_nome_elemento_de_evacuacion.Size = New System.Drawing.Size(153, 50)
        Me.lbl_nome_elemento_de_evacuacion.TabIndex = 0
        Me.lbl_nome_elemento_de_evacuacion.Text = "Nombre del elemento de evacuación"
        Me.lbl_nome_elemento_de_evacuacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Tipo_elemento_de_evacuacion
        '
        Me.Lbl_Tipo_elemento_de_evacuacion.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lbl_Tipo_elemento_de_evacuacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_Tipo_elemento_de_evacuacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_elemento_de_evacuacion.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tipo_elemento_de_evacuacion.LinkColor = System.Drawing.Color.Black
        Me.Lbl_Tipo_elemento_de_evacuacion.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Tipo_elemento_de_evacuacion.Name = "Lbl_Tipo_elemento_de_evacuacion"
        Me.Lbl_Tipo_elemento_de_evacuacion.Size = New System.Drawing.Size(183, 50)
        Me.Lbl_Tipo_elemento_de_evacuacion.TabIndex = 1
        Me.Lbl_Tipo_elemento_de_evacuacion.TabStop = True
        Me.Lbl_Tipo_elemento_de_evacuacion.Text = "Tipo de elemento de evacuación"
        Me.Lbl_Tipo_elemento_de_evacuacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_datos_elementos_de_evacuacion
        '
        Me.Pnl_datos_elementos_de_evacuacion.AutoScroll = True
        Me.Pnl_datos_elementos_de_evacuacion.Location = New System.Drawing.Point(0, 56)
        Me.Pnl_datos_elementos_de_evacuacion.Name = "Pnl_datos_elementos_de_evacuacion"
        Me.Pnl_datos_elementos_de_evacuacion.Size = New System.Drawing.Size(793, 328)
        Me.Pnl_datos_elementos_de_evacuacion.TabIndex = 2
        '
        'LinkLabel_Eliminar_Elemento_de_evacuacion
        '
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion.Image = CType(resources.GetObject("LinkLabel_Eliminar_Elemento_de_evacuacion.Image"), System.Drawing.Image)
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion.Location = New System.Drawing.Point(680, 392)
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion.Name = "LinkLabel_Eliminar_Elemento_de_evacuacion"
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion.TabIndex = 82
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion.TabStop = True
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion.Text = "Eliminar"
        Me.LinkLabel_Eliminar_Elemento_de_evacuacion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel_Engadir_elemento_de_evacuacion
        '
        Me.LinkLabel_Engadir_elemento_de_evacuacion.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel_Engadir_elemento_de_evacuacion.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel_Engadir_elemento_de_evacuacion.Image = CType(resources.GetObject("LinkLabel_Engadir_elemento_de_evacuacion.Image"), System.Drawing.Image)
        Me.LinkLabel_Engadir_elemento_de_evacuacion.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Engadir_elemento_de_evacuacion.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel_Engadir_elemento_de_evacuacion.Location = New System.Drawing.Point(584, 392)
        Me.LinkLabel_Engadir_elemento_de_evacuacion.Name = "LinkLabel_Engadir_elemento_de_evacuacion"
        Me.LinkLabel_Engadir_elemento_de_evacuacion.Size = New System.Drawing.Size(72, 16)
        Me.LinkLabel_Engadir_elemento_de_evacuacion.TabIndex = 81
        Me.LinkLabel_Engadir_elemento_de_evacuacion.TabStop = True
        Me.LinkLabel_Engadir_elemento_de_evacuacion.Text = "Añadir "
        Me.LinkLabel_Engadir_elemento_de_evacuacion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_Anchura_elemento_de_evacuacion
        '
        Me.Lbl_Anchura_elemento_de_evacuacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Anchura_elemento_de_evacuacion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Anchura_elemento_de_evacuacion.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Anchura_elemento_de_evacuacion.Location = New System.Drawing.Point(455, 0)
        Me.Lbl_Anchura_elemento_de_evacuacion.Name = "Lbl_Anchura_elemento_de_evacuacion"
        Me.Lbl_Anchura_elemento_de_evacuacion.Size = New System.Drawing.Size(122, 50)
        Me.Lbl_Anchura_elemento_de_evacuacion.TabIndex = 84
        Me.Lbl_Anchura_elemento_de_evacuacion.Text = "Anchura ""mínima"" según fórmula de dimensionado (m)"
        Me.Lbl_Anchura_elemento_de_evacuacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Pregunta_elemento_de_evacuacion
        '
        Me.Lbl_Pregunta_elemento_de_evacuacion.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lbl_Pregunta_elemento_de_evacuacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pregunta_elemento_de_evacuacion.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Pregunta_elemento_de_evacuacion.LinkColor = System.Drawing.Color.Black
        Me.Lbl_Pregunta_elemento_de_evacuacion.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Pregunta_elemento_de_evacuacion.Name = "Lbl_Pregunta_elemento_de_evacuacion"
        Me.Lbl_Pregunta_elemento_de_evacuacion.Size = New System.Drawing.Size(120, 50)
        Me.Lbl_Pregunta_elemento_de_evacuacion.TabIndex = 83
        Me.Lbl_Pregunta_elemento_de_evacuacion.TabStop = True
        Me.Lbl_Pregunta_elemento_de_evacuacion.Text = "Preguntas"
        Me.Lbl_Pregunta_elemento_de_evacuacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Cumple_elemento_de_evacuacion
        '
        Me.Lbl_Cumple_elemento_de_evacuacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Cumple_elemento_de_evacuacion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cumple_elemento_de_evacuacion.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Cumple_elemento_de_evacuacion.Location = New System.Drawing.Point(576, 0)
        Me.Lbl_Cumple_elemento_de_evacuacion.Name = "Lbl_Cumple_elemento_de_evacuacion"
        Me.Lbl_Cumple_elemento_de_evacuacion.Size = New System.Drawing.Size(102, 50)
        Me.Lbl_Cumple_elemento_de_evacuacion.TabIndex = 85
        Me.Lbl_Cumple_elemento_de_evacuacion.Text = "¿Se cumplen el resto de criterios de dimensionado?"
        Me.Lbl_Cumple_elemento_de_evacuacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_anchura_proxecto_elemento_de_evacuacion
        '
        Me.Lbl_anchura_proxecto_elemento_de_evacuacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_anchura_proxecto_elemento_de_evacuacion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_anchura_proxecto_elemento_de_evacuacion.ForeColor = System.Drawing.Color.Black
        Me.Lbl_anchura_proxecto_elemento_de_evacuacion.Location = New System.Drawing.Point(677, 0)
        Me.Lbl_anchura_proxecto_elemento_de_evacuacion.Name = "Lbl_anchura_proxecto_elemento_de_evacuacion"
        Me.Lbl_anchura_proxecto_elemento_de_evacuacion.Size = New System.Drawing.Size(82, 50)
        Me.Lbl_anchura_proxecto_elemento_de_evacuacion.TabIndex = 345
        Me.Lbl_anchura_proxecto_elemento_de_evacuacion.Text = "¿Anchura de proyecto?(m)"
        Me.Lbl_anchura_proxecto_elemento_de_evacuacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Lbl_Tipo_elemento_de_evacuacion)
        Me.Panel1.Location = New System.Drawing.Point(152, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(183, 50)
        Me.Panel1.TabIndex = 346
        '
        'Pnl_Nome_de_evacuacion
        '
        Me.Pnl_Nome_de_evacuacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_Nome_de_evacuacion.Controls.Add(Me.lbl_nome_elemento_de_evacuacion)
        Me.Pnl_Nome_de_evacuacion.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Nome_de_evacuacion.Name = "Pnl_Nome_de_evacuacion"
        Me.Pnl_Nome_de_evacuacion.Size = New System.Drawing.Size(153, 50)
        Me.Pnl_Nome_de_evacuacion.TabIndex = 347
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Lbl_Pregunta_elemento_de_evacuacion)
        Me.Panel2.Location = New System.Drawing.Point(334, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(122, 50)
        Me.Panel2.TabIndex = 348
        '
        'TransPanel
        '
        Me.TransPanel.Alto_fijo = 422
        Me.TransPanel.Ancho_fijo = 792
        Me.TransPanel.BackColor = System.Drawing.Color.White
        Me.TransPanel.Controls.Add(Me.Pnl_Nome_de_evacuacion)
        Me.TransPanel.Controls.Add(Me.Panel1)
        Me.TransPanel.Controls.Add(Me.Panel2)
        Me.TransPanel.Controls.Add(Me.Lbl_Anchura_elemento_de_evacuacion)
        Me.TransPanel.Controls.Add(Me.Lbl_Cumple_elemento_de_evacuacion)
        Me.TransPanel.Controls.Add(Me.Lbl_anchura_proxecto_elemento_de_evacuacion)
        Me.TransPanel.Controls.Add(Me.Pnl_datos_elementos_de_evacuacion)
        Me.TransPanel.Controls.Add(Me.LinkLabel_Eliminar_Elemento_de_evacuacion)
        Me.TransPanel.Controls.Add(Me.LinkLabel_Engadir_elemento_de_evacuacion)
        Me.TransPanel.DATO10 = Nothing
        Me.TransPanel.DATO11 = Nothing
        Me.TransPanel.DATO11a = Nothing
        Me.TransPanel.DATO12 = CType(Nothing, controles.control_combo_flat)
        Me.TransPanel.DATO3 = Nothing
        Me.TransPanel.DATO8 = CType(Nothing, controles.control_combo_flat)
        Me.TransPanel.DATO9 = Nothing
        Me.TransPanel.Location = New System.Drawing.Point(0, 0)
        Me.TransPanel.Name = "TransPanel"
        Me.TransPanel.Size = New System.Drawing.Size(794, 422)
        Me.TransPanel.TabIndex = 349
        '
        'Control_Elementos_de_evacuacion_DB_SI
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TransPanel)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_Elementos_de_evacuacion_DB_SI"
        Me.Size = New System.Drawing.Size(795, 416)
        Me.Panel1.ResumeLayout(False)
        Me.Pnl_Nome_de_evacuacion.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TransPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
