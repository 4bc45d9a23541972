<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_densidades_de_ocupacion_SI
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
    Friend WithEvents Lbl_Tipo_de_Uso As System.Windows.Forms.Label

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Friend WithEvents Lbl_Zona As System.Windows.Forms.Label
    Friend WithEvents Lbl_Numero_Personas As System.Windows.Forms.Label
    Friend WithEvents Lbl_Superficie As System.Windows.Forms.Label

    Friend WithEvents Txt_Total_Sector As System.Windows.Forms.TextBox

    Friend WithEvents Pnl_datos_densidades As System.Windows.Forms.Panel

    Friend WithEvents LinkLabel_Eliminar_Densidade As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Engadir_Densidade As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_Total_persoas_obra As System.Windows.Forms.Label
    Friend WithEvents Lbl_m2_persona As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_densidades_de_ocupacion_SI))
        Me.Lbl_Tipo_de_Uso = New System.Windows.Forms.Label()
        Me.Lbl_Zona = New System.Windows.Forms.Label()
        Me.Lbl_Numero_Personas = New System.Windows.Forms.Label()
        Me.Lbl_m2_persona = New System.Windows.Forms.Label()
        Me.Lbl_Superficie = New System.Windows.Forms.Label()
        Me.Pnl_datos_densidades = New System.Windows.Forms.Panel()
        Me.LinkLabel_Eliminar_Densidade = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel_Engadir_Densidade = New System.Windows.Forms.LinkLabel()
        Me.Lbl_Total_persoas_obra = New System.Windows.Forms.Label()
        Me.Txt_Total_Sector = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Lbl_Tipo_de_Uso
        '
        Me.Lbl_Tipo_de_Uso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Tipo_de_Uso.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Tipo_de_Uso.Name = "Lbl_Tipo_de_Uso"
        Me.Lbl_Tipo_de_Uso.Size = New System.Drawing.Size(175, 40)
        Me.Lbl_Tipo_de_Uso.TabIndex = 0
        Me.Lbl_Tipo_de_Uso.Text = "Uso previsto"
        Me.Lbl_Tipo_de_Uso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Zona
        '
        Me.Lbl_Zona.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Zona.Location = New System.Drawing.Point(174, 0)
        Me.Lbl_Zona.Name = "Lbl_Zona"
        Me.Lbl_Zona.Size = New System.Drawing.Size(275, 40)
        Me.Lbl_Zona.TabIndex = 2
        Me.Lbl_Zona.Text = "Zona, tipo de actividad"
        Me.Lbl_Zona.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Numero_Personas
        '
        Me.Lbl_Numero_Personas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Numero_Personas.Location = New System.Drawing.Point(595, 0)
        Me.Lbl_Numero_Personas.Name = "Lbl_Numero_Personas"
        Me.Lbl_Numero_Personas.Size = New System.Drawing.Size(100, 40)
        Me.Lbl_Numero_Personas.TabIndex = 5
        Me.Lbl_Numero_Personas.Text = "Número de personas"
        Me.Lbl_Numero_Personas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_m2_persona
        '
        Me.Lbl_m2_persona.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_m2_persona.Location = New System.Drawing.Point(521, 0)
        Me.Lbl_m2_persona.Name = "Lbl_m2_persona"
        Me.Lbl_m2_persona.Size = New System.Drawing.Size(75, 40)
        Me.Lbl_m2_persona.TabIndex = 4
        Me.Lbl_m2_persona.Text = "(m² / persona)"
        Me.Lbl_m2_persona.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Superficie
        '
        Me.Lbl_Superficie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Superficie.Location = New System.Drawing.Point(447, 0)
        Me.Lbl_Superficie.Name = "Lbl_Superficie"
        Me.Lbl_Superficie.Size = New System.Drawing.Size(75, 40)
        Me.Lbl_Superficie.TabIndex = 3
        Me.Lbl_Superficie.Text = "Superficie"
        Me.Lbl_Superficie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_datos_densidades
        '
        Me.Pnl_datos_densidades.AutoScroll = True
        Me.Pnl_datos_densidades.Location = New System.Drawing.Point(-1, 41)
        Me.Pnl_datos_densidades.Name = "Pnl_datos_densidades"
        Me.Pnl_datos_densidades.Size = New System.Drawing.Size(753, 230)
        Me.Pnl_datos_densidades.TabIndex = 6
        '
        'LinkLabel_Eliminar_Densidade
        '
        Me.LinkLabel_Eliminar_Densidade.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel_Eliminar_Densidade.Image = CType(resources.GetObject("LinkLabel_Eliminar_Densidade.Image"), System.Drawing.Image)
        Me.LinkLabel_Eliminar_Densidade.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Eliminar_Densidade.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel_Eliminar_Densidade.Location = New System.Drawing.Point(656, 312)
        Me.LinkLabel_Eliminar_Densidade.Name = "LinkLabel_Eliminar_Densidade"
        Me.LinkLabel_Eliminar_Densidade.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel_Eliminar_Densidade.TabIndex = 84
        Me.LinkLabel_Eliminar_Densidade.TabStop = True
        Me.LinkLabel_Eliminar_Densidade.Text = "Eliminar Uso"
        Me.LinkLabel_Eliminar_Densidade.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel_Engadir_Densidade
        '
        Me.LinkLabel_Engadir_Densidade.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel_Engadir_Densidade.Image = CType(resources.GetObject("LinkLabel_Engadir_Densidade.Image"), System.Drawing.Image)
        Me.LinkLabel_Engadir_Densidade.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Engadir_Densidade.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel_Engadir_Densidade.Location = New System.Drawing.Point(520, 312)
        Me.LinkLabel_Engadir_Densidade.Name = "LinkLabel_Engadir_Densidade"
        Me.LinkLabel_Engadir_Densidade.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel_Engadir_Densidade.TabIndex = 83
        Me.LinkLabel_Engadir_Densidade.TabStop = True
        Me.LinkLabel_Engadir_Densidade.Text = "Añadir Uso"
        Me.LinkLabel_Engadir_Densidade.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_Total_persoas_obra
        '
        Me.Lbl_Total_persoas_obra.Location = New System.Drawing.Point(472, 280)
        Me.Lbl_Total_persoas_obra.Name = "Lbl_Total_persoas_obra"
        Me.Lbl_Total_persoas_obra.Size = New System.Drawing.Size(128, 24)
        Me.Lbl_Total_persoas_obra.TabIndex = 85
        Me.Lbl_Total_persoas_obra.Text = "Total Vivienda: "
        Me.Lbl_Total_persoas_obra.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_Total_Sector
        '
        Me.Txt_Total_Sector.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_Total_Sector.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Total_Sector.Location = New System.Drawing.Point(616, 280)
        Me.Txt_Total_Sector.Name = "Txt_Total_Sector"
        Me.Txt_Total_Sector.ReadOnly = True
        Me.Txt_Total_Sector.TabIndex = 86
        Me.Txt_Total_Sector.Text = ""
        '
        'Control_densidades_de_ocupacion_SI
        '
        Me.Controls.Add(Me.Txt_Total_Sector)
        Me.Controls.Add(Me.Lbl_Total_persoas_obra)
        Me.Controls.Add(Me.LinkLabel_Eliminar_Densidade)
        Me.Controls.Add(Me.LinkLabel_Engadir_Densidade)
        Me.Controls.Add(Me.Pnl_datos_densidades)
        Me.Controls.Add(Me.Lbl_Numero_Personas)
        Me.Controls.Add(Me.Lbl_m2_persona)
        Me.Controls.Add(Me.Lbl_Superficie)
        Me.Controls.Add(Me.Lbl_Zona)
        Me.Controls.Add(Me.Lbl_Tipo_de_Uso)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_densidades_de_ocupacion_SI"
        Me.Size = New System.Drawing.Size(776, 330)
        Me.ResumeLayout(False)

    End Sub

End Class
