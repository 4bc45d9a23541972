<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_crear_recintos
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

    Friend WithEvents Lbl_Zona As System.Windows.Forms.Label
    Friend WithEvents Lbl_Numero_Personas As System.Windows.Forms.Label
    Friend WithEvents Lbl_m2_persona As System.Windows.Forms.Label
    Friend WithEvents Lbl_Superficie As System.Windows.Forms.Label
    Friend WithEvents Lbl_Total_recintos As System.Windows.Forms.Label
    Friend WithEvents Pnl_datos_recintos As System.Windows.Forms.Panel
    Friend WithEvents Lkl_eliminar_recinto As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_engadir_recinto As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_Total_recinto As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_nome_recinto As System.Windows.Forms.Label
    Friend WithEvents lkl_usos_previstos As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_ocu_in As System.Windows.Forms.Label

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_crear_recintos))
        Me.Lbl_Zona = New System.Windows.Forms.Label
        Me.Lbl_Numero_Personas = New System.Windows.Forms.Label
        Me.Lbl_m2_persona = New System.Windows.Forms.Label
        Me.Lbl_Superficie = New System.Windows.Forms.Label
        Me.Pnl_datos_recintos = New System.Windows.Forms.Panel
        Me.Lkl_eliminar_recinto = New System.Windows.Forms.LinkLabel
        Me.Lkl_engadir_recinto = New System.Windows.Forms.LinkLabel
        Me.Lbl_Total_recintos = New System.Windows.Forms.Label
        Me.Txt_Total_recinto = New System.Windows.Forms.TextBox
        Me.Lbl_nome_recinto = New System.Windows.Forms.Label
        Me.lkl_usos_previstos = New System.Windows.Forms.LinkLabel
        Me.Lbl_ocu_in = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Lbl_Zona
        '
        Me.Lbl_Zona.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Zona.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Zona.Location = New System.Drawing.Point(324, 0)
        Me.Lbl_Zona.Name = "Lbl_Zona"
        Me.Lbl_Zona.Size = New System.Drawing.Size(204, 56)
        Me.Lbl_Zona.TabIndex = 2
        Me.Lbl_Zona.Text = "Zona, tipo de actividad"
        Me.Lbl_Zona.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Numero_Personas
        '
        Me.Lbl_Numero_Personas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Numero_Personas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Numero_Personas.Location = New System.Drawing.Point(671, 0)
        Me.Lbl_Numero_Personas.Name = "Lbl_Numero_Personas"
        Me.Lbl_Numero_Personas.Size = New System.Drawing.Size(70, 56)
        Me.Lbl_Numero_Personas.TabIndex = 5
        Me.Lbl_Numero_Personas.Text = "Número de personas"
        Me.Lbl_Numero_Personas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_m2_persona
        '
        Me.Lbl_m2_persona.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_m2_persona.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_m2_persona.Location = New System.Drawing.Point(599, 0)
        Me.Lbl_m2_persona.Name = "Lbl_m2_persona"
        Me.Lbl_m2_persona.Size = New System.Drawing.Size(73, 56)
        Me.Lbl_m2_persona.TabIndex = 4
        Me.Lbl_m2_persona.Text = "Ocupación"
        Me.Lbl_m2_persona.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_Superficie
        '
        Me.Lbl_Superficie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Superficie.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Superficie.Location = New System.Drawing.Point(527, 0)
        Me.Lbl_Superficie.Name = "Lbl_Superficie"
        Me.Lbl_Superficie.Size = New System.Drawing.Size(73, 56)
        Me.Lbl_Superficie.TabIndex = 3
        Me.Lbl_Superficie.Text = "Superficie"
        Me.Lbl_Superficie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_datos_recintos
        '
        Me.Pnl_datos_recintos.AutoScroll = True
        Me.Pnl_datos_recintos.Location = New System.Drawing.Point(-1, 62)
        Me.Pnl_datos_recintos.Name = "Pnl_datos_recintos"
        Me.Pnl_datos_recintos.Size = New System.Drawing.Size(791, 296)
        Me.Pnl_datos_recintos.TabIndex = 6
        '
        'Lkl_eliminar_recinto
        '
        Me.Lkl_eliminar_recinto.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_eliminar_recinto.ForeColor = System.Drawing.Color.Black
        Me.Lkl_eliminar_recinto.Image = CType(resources.GetObject("Lkl_eliminar_recinto.Image"), System.Drawing.Image)
        Me.Lkl_eliminar_recinto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_eliminar_recinto.LinkColor = System.Drawing.Color.Black
        Me.Lkl_eliminar_recinto.Location = New System.Drawing.Point(672, 398)
        Me.Lkl_eliminar_recinto.Name = "Lkl_eliminar_recinto"
        Me.Lkl_eliminar_recinto.Size = New System.Drawing.Size(72, 16)
        Me.Lkl_eliminar_recinto.TabIndex = 84
        Me.Lkl_eliminar_recinto.TabStop = True
        Me.Lkl_eliminar_recinto.Text = "Eliminar"
        Me.Lkl_eliminar_recinto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_engadir_recinto
        '
        Me.Lkl_engadir_recinto.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_engadir_recinto.ForeColor = System.Drawing.Color.Black
        Me.Lkl_engadir_recinto.Image = CType(resources.GetObject("Lkl_engadir_recinto.Image"), System.Drawing.Image)
        Me.Lkl_engadir_recinto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_engadir_recinto.LinkColor = System.Drawing.Color.Black
        Me.Lkl_engadir_recinto.Location = New System.Drawing.Point(544, 398)
        Me.Lkl_engadir_recinto.Name = "Lkl_engadir_recinto"
        Me.Lkl_engadir_recinto.Size = New System.Drawing.Size(72, 16)
        Me.Lkl_engadir_recinto.TabIndex = 83
        Me.Lkl_engadir_recinto.TabStop = True
        Me.Lkl_engadir_recinto.Text = "Añadir"
        Me.Lkl_engadir_recinto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_Total_recintos
        '
        Me.Lbl_Total_recintos.Location = New System.Drawing.Point(304, 366)
        Me.Lbl_Total_recintos.Name = "Lbl_Total_recintos"
        Me.Lbl_Total_recintos.Size = New System.Drawing.Size(336, 24)
        Me.Lbl_Total_recintos.TabIndex = 85
        Me.Lbl_Total_recintos.Text = "Número total de personas que evacúa los recintos: "
        Me.Lbl_Total_recintos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_Total_recinto
        '
        Me.Txt_Total_recinto.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_Total_recinto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Total_recinto.Location = New System.Drawing.Point(648, 366)
        Me.Txt_Total_recinto.Name = "Txt_Total_recinto"
        Me.Txt_Total_recinto.ReadOnly = True
        Me.Txt_Total_recinto.TabIndex = 86
        Me.Txt_Total_recinto.Text = ""
        Me.Txt_Total_recinto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_nome_recinto
        '
        Me.Lbl_nome_recinto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_nome_recinto.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_nome_recinto.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_nome_recinto.Name = "Lbl_nome_recinto"
        Me.Lbl_nome_recinto.Size = New System.Drawing.Size(153, 56)
        Me.Lbl_nome_recinto.TabIndex = 87
        Me.Lbl_nome_recinto.Text = "Nombre recinto"
        Me.Lbl_nome_recinto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lkl_usos_previstos
        '
        Me.lkl_usos_previstos.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lkl_usos_previstos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lkl_usos_previstos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkl_usos_previstos.ForeColor = System.Drawing.Color.Black
        Me.lkl_usos_previstos.LinkArea = New System.Windows.Forms.LinkArea(0, 14)
        Me.lkl_usos_previstos.LinkColor = System.Drawing.Color.Black
        Me.lkl_usos_previstos.Location = New System.Drawing.Point(152, 0)
        Me.lkl_usos_previstos.Name = "lkl_usos_previstos"
        Me.lkl_usos_previstos.Size = New System.Drawing.Size(173, 56)
        Me.lkl_usos_previstos.TabIndex = 90
        Me.lkl_usos_previstos.TabStop = True
        Me.lkl_usos_previstos.Text = "Usos previstos"
        Me.lkl_usos_previstos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_ocu_in
        '
        Me.Lbl_ocu_in.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ocu_in.Location = New System.Drawing.Point(601, 16)
        Me.Lbl_ocu_in.Name = "Lbl_ocu_in"
        Me.Lbl_ocu_in.Size = New System.Drawing.Size(70, 36)
        Me.Lbl_ocu_in.TabIndex = 91
        Me.Lbl_ocu_in.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_crear_recintos
        '
        Me.Controls.Add(Me.Lbl_ocu_in)
        Me.Controls.Add(Me.Lbl_Numero_Personas)
        Me.Controls.Add(Me.Lbl_m2_persona)
        Me.Controls.Add(Me.Lbl_Superficie)
        Me.Controls.Add(Me.Lbl_Zona)
        Me.Controls.Add(Me.lkl_usos_previstos)
        Me.Controls.Add(Me.Pnl_datos_recintos)
        Me.Controls.Add(Me.Lbl_nome_recinto)
        Me.Controls.Add(Me.Txt_Total_recinto)
        Me.Controls.Add(Me.Lbl_Total_recintos)
        Me.Controls.Add(Me.Lkl_eliminar_recinto)
        Me.Controls.Add(Me.Lkl_engadir_recinto)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_crear_recintos"
        Me.Size = New System.Drawing.Size(792, 418)
        Me.ResumeLayout(False)

    End Sub

End Class
