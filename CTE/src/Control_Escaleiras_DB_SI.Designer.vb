Partial Class Control_escaleiras_DB_SI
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

    Friend WithEvents lbl_nome_escaleira As System.Windows.Forms.Label
    Friend WithEvents Lbl_altura_de_evacuacion As System.Windows.Forms.Label
    Friend WithEvents Lbl_Tipo_de_escaleira As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_Tipo_de_evacuacion As System.Windows.Forms.Label
    Friend WithEvents LinkLabel_Eliminar_escaleira As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Engadir_escaleira As System.Windows.Forms.LinkLabel
    Friend WithEvents pnl_datos_escaleiras As System.Windows.Forms.Panel
    Friend WithEvents Control_informacion_01 As controles.Control_informacion
    Friend WithEvents Control_informacion_02 As controles.Control_informacion
    Friend WithEvents Control_informacion_03 As controles.Control_informacion
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lkl_usos_previstos As System.Windows.Forms.LinkLabel

#Region "Windows Form Designer generated code "
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. No lo modifique
    'con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_escaleiras_DB_SI))
        Me.lbl_nome_escaleira = New System.Windows.Forms.Label
        Me.pnl_datos_escaleiras = New System.Windows.Forms.Panel
        Me.LinkLabel_Eliminar_escaleira = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_Engadir_escaleira = New System.Windows.Forms.LinkLabel
        Me.Lbl_altura_de_evacuacion = New System.Windows.Forms.Label
        Me.Lbl_Tipo_de_evacuacion = New System.Windows.Forms.Label
        Me.lkl_usos_previstos = New System.Windows.Forms.LinkLabel
        Me.Control_informacion_01 = New controles.Control_informacion
        Me.Control_informacion_02 = New controles.Control_informacion
        Me.Control_informacion_03 = New controles.Control_informacion
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lbl_nome_escaleira
        '
        Me.lbl_nome_escaleira.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_nome_escaleira.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nome_escaleira.ForeColor = System.Drawing.Color.Black
        Me.lbl_nome_escaleira.Location = New System.Drawing.Point(5, 5)
        Me.lbl_nome_escaleira.Name = "lbl_nome_escaleira"
        Me.lbl_nome_escaleira.Size = New System.Drawing.Size(121, 67)
        Me.lbl_nome_escaleira.TabIndex = 0
        Me.lbl_nome_escaleira.Text = "Nombre Escalera"
        Me.lbl_nome_escaleira.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnl_datos_escaleiras
        '
        Me.pnl_datos_escaleiras.AutoScroll = True
        Me.pnl_datos_escaleiras.Location = New System.Drawing.Point(5, 80)
        Me.pnl_datos_escaleiras.Name = "pnl_datos_escaleiras"
        Me.pnl_datos_escaleiras.Size = New System.Drawing.Size(779, 236)
        Me.pnl_datos_escaleiras.TabIndex = 2
        '
        'LinkLabel_Eliminar_escaleira
        '
        Me.LinkLabel_Eliminar_escaleira.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel_Eliminar_escaleira.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel_Eliminar_escaleira.Image = CType(resources.GetObject("LinkLabel_Eliminar_escaleira.Image"), System.Drawing.Image)
        Me.LinkLabel_Eliminar_escaleira.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Eliminar_escaleira.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel_Eliminar_escaleira.Location = New System.Drawing.Point(654, 322)
        Me.LinkLabel_Eliminar_escaleira.Name = "LinkLabel_Eliminar_escaleira"
        Me.LinkLabel_Eliminar_escaleira.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel_Eliminar_escaleira.TabIndex = 82
        Me.LinkLabel_Eliminar_escaleira.TabStop = True
        Me.LinkLabel_Eliminar_escaleira.Text = "Eliminar"
        Me.LinkLabel_Eliminar_escaleira.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel_Engadir_escaleira
        '
        Me.LinkLabel_Engadir_escaleira.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel_Engadir_escaleira.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel_Engadir_escaleira.Image = CType(resources.GetObject("LinkLabel_Engadir_escaleira.Image"), System.Drawing.Image)
        Me.LinkLabel_Engadir_escaleira.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Engadir_escaleira.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel_Engadir_escaleira.Location = New System.Drawing.Point(558, 322)
        Me.LinkLabel_Engadir_escaleira.Name = "LinkLabel_Engadir_escaleira"
        Me.LinkLabel_Engadir_escaleira.Size = New System.Drawing.Size(72, 16)
        Me.LinkLabel_Engadir_escaleira.TabIndex = 81
        Me.LinkLabel_Engadir_escaleira.TabStop = True
        Me.LinkLabel_Engadir_escaleira.Text = "Añadir "
        Me.LinkLabel_Engadir_escaleira.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_altura_de_evacuacion
        '
        Me.Lbl_altura_de_evacuacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_altura_de_evacuacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_altura_de_evacuacion.ForeColor = System.Drawing.Color.Black
        Me.Lbl_altura_de_evacuacion.Location = New System.Drawing.Point(365, 5)
        Me.Lbl_altura_de_evacuacion.Name = "Lbl_altura_de_evacuacion"
        Me.Lbl_altura_de_evacuacion.Size = New System.Drawing.Size(121, 67)
        Me.Lbl_altura_de_evacuacion.TabIndex = 83
        Me.Lbl_altura_de_evacuacion.Text = "Altura de evacuación"
        Me.Lbl_altura_de_evacuacion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_Tipo_de_evacuacion
        '
        Me.Lbl_Tipo_de_evacuacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Tipo_de_evacuacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_de_evacuacion.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tipo_de_evacuacion.Location = New System.Drawing.Point(245, 5)
        Me.Lbl_Tipo_de_evacuacion.Name = "Lbl_Tipo_de_evacuacion"
        Me.Lbl_Tipo_de_evacuacion.Size = New System.Drawing.Size(121, 67)
        Me.Lbl_Tipo_de_evacuacion.TabIndex = 85
        Me.Lbl_Tipo_de_evacuacion.Text = "Tipo de evacuación"
        Me.Lbl_Tipo_de_evacuacion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lkl_usos_previstos
        '
        Me.lkl_usos_previstos.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lkl_usos_previstos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lkl_usos_previstos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkl_usos_previstos.ForeColor = System.Drawing.Color.Black
        Me.lkl_usos_previstos.LinkArea = New System.Windows.Forms.LinkArea(0, 14)
        Me.lkl_usos_previstos.LinkColor = System.Drawing.Color.Black
        Me.lkl_usos_previstos.Location = New System.Drawing.Point(125, 5)
        Me.lkl_usos_previstos.Name = "lkl_usos_previstos"
        Me.lkl_usos_previstos.Size = New System.Drawing.Size(121, 67)
        Me.lkl_usos_previstos.TabIndex = 84
        Me.lkl_usos_previstos.TabStop = True
        Me.lkl_usos_previstos.Text = "Usos previstos"
        Me.lkl_usos_previstos.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Control_informacion_01
        '
        Me.Control_informacion_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_01.Location = New System.Drawing.Point(168, 42)
        Me.Control_informacion_01.Name = "Control_informacion_01"
        Me.Control_informacion_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_01.TabIndex = 105
        '
        'Control_informacion_02
        '
        Me.Control_informacion_02.BackColor = System.Drawing.Color.White
        Me.Control_informacion_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_02.Location = New System.Drawing.Point(530, 42)
        Me.Control_informacion_02.Name = "Control_informacion_02"
        Me.Control_informacion_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_02.TabIndex = 106
        '
        'Control_informacion_03
        '
        Me.Control_informacion_03.BackColor = System.Drawing.Color.White
        Me.Control_informacion_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_03.Location = New System.Drawing.Point(652, 42)
        Me.Control_informacion_03.Name = "Control_informacion_03"
        Me.Control_informacion_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_03.TabIndex = 107
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(485, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 67)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "Protección mínima según DB - SI"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(605, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 67)
        Me.Label2.TabIndex = 109
        Me.Label2.Text = "Protección según proyecto"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Control_escaleiras_DB_SI
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Control_informacion_03)
        Me.Controls.Add(Me.Control_informacion_02)
        Me.Controls.Add(Me.Control_informacion_01)
        Me.Controls.Add(Me.Lbl_altura_de_evacuacion)
        Me.Controls.Add(Me.Lbl_Tipo_de_evacuacion)
        Me.Controls.Add(Me.LinkLabel_Eliminar_escaleira)
        Me.Controls.Add(Me.LinkLabel_Engadir_escaleira)
        Me.Controls.Add(Me.lbl_nome_escaleira)
        Me.Controls.Add(Me.pnl_datos_escaleiras)
        Me.Controls.Add(Me.lkl_usos_previstos)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_escaleiras_DB_SI"
        Me.Size = New System.Drawing.Size(792, 345)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
