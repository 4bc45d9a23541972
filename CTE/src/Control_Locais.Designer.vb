Partial Class Control_Locais
    Inherits System.Windows.Forms.UserControl

    'UserControl1 reemplaza a Dispose para limpiar la lista de componentes.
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

    Friend WithEvents pnl_datos_portas_de_evacuacion As System.Windows.Forms.Panel
    Friend WithEvents Control_advertencia_1 As controles.control_advertencia
    Friend WithEvents TransPanel_02 As controles.TransPanel
    Friend WithEvents Lbl_nome_zona_de_risco_especial As System.Windows.Forms.Label
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Lkl_Eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Engadir As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_05 As System.Windows.Forms.LinkLabel
    Friend WithEvents ccf_05 As controles.control_combo_flat
    Friend WithEvents ccf_04 As controles.control_combo_flat
    Friend WithEvents Lkl_04 As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_03 As System.Windows.Forms.TextBox
    Friend WithEvents Lkl_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents ccf_02 As controles.control_combo_flat
    Friend WithEvents Lkl_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents ccf_01 As controles.control_combo_flat
    Friend WithEvents Lkl_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Control_advertencia_2 As controles.control_advertencia
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_Locais))
        Me.Lbl_nome_zona_de_risco_especial = New System.Windows.Forms.Label
        Me.pnl_datos_portas_de_evacuacion = New System.Windows.Forms.Panel
        Me.Lkl_Eliminar = New System.Windows.Forms.LinkLabel
        Me.Lkl_Engadir = New System.Windows.Forms.LinkLabel
        Me.Lkl_05 = New System.Windows.Forms.LinkLabel
        Me.ccf_05 = New controles.control_combo_flat
        Me.ccf_04 = New controles.control_combo_flat
        Me.Lkl_04 = New System.Windows.Forms.LinkLabel
        Me.Control_advertencia_1 = New controles.control_advertencia
        Me.Panel_01 = New System.Windows.Forms.Panel
        Me.TransPanel_02 = New controles.TransPanel(Me.components)
        Me.Control_advertencia_2 = New controles.control_advertencia
        Me.Txt_03 = New System.Windows.Forms.TextBox
        Me.Lkl_03 = New System.Windows.Forms.LinkLabel
        Me.ccf_02 = New controles.control_combo_flat
        Me.Lkl_02 = New System.Windows.Forms.LinkLabel
        Me.ccf_01 = New controles.control_combo_flat
        Me.Lkl_01 = New System.Windows.Forms.LinkLabel
        Me.Panel_01.SuspendLayout()
        Me.TransPanel_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_nome_zona_de_risco_especial
        '
        Me.Lbl_nome_zona_de_risco_especial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_nome_zona_de_risco_especial.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_nome_zona_de_risco_especial.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_nome_zona_de_risco_especial.ForeColor = System.Drawing.Color.Black
        Me.Lbl_nome_zona_de_risco_especial.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_nome_zona_de_risco_especial.Name = "Lbl_nome_zona_de_risco_especial"
        Me.Lbl_nome_zona_de_risco_especial.Size = New System.Drawing.Size(351, 27)
        Me.Lbl_nome_zona_de_risco_especial.TabIndex = 0
        Me.Lbl_nome_zona_de_risco_especial.Text = "Locales y Zonas de riesgo especial"
        Me.Lbl_nome_zona_de_risco_especial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_datos_portas_de_evacuacion
        '
        Me.pnl_datos_portas_de_evacuacion.AutoScroll = True
        Me.pnl_datos_portas_de_evacuacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_datos_portas_de_evacuacion.Location = New System.Drawing.Point(0, 35)
        Me.pnl_datos_portas_de_evacuacion.Name = "pnl_datos_portas_de_evacuacion"
        Me.pnl_datos_portas_de_evacuacion.Size = New System.Drawing.Size(350, 277)
        Me.pnl_datos_portas_de_evacuacion.TabIndex = 2
        '
        'Lkl_Eliminar
        '
        Me.Lkl_Eliminar.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Image = CType(resources.GetObject("Lkl_Eliminar.Image"), System.Drawing.Image)
        Me.Lkl_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Eliminar.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Location = New System.Drawing.Point(256, 320)
        Me.Lkl_Eliminar.Name = "Lkl_Eliminar"
        Me.Lkl_Eliminar.Size = New System.Drawing.Size(80, 16)
        Me.Lkl_Eliminar.TabIndex = 82
        Me.Lkl_Eliminar.TabStop = True
        Me.Lkl_Eliminar.Text = "Eliminar"
        Me.Lkl_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_Engadir
        '
        Me.Lkl_Engadir.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Image = CType(resources.GetObject("Lkl_Engadir.Image"), System.Drawing.Image)
        Me.Lkl_Engadir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Engadir.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Location = New System.Drawing.Point(160, 320)
        Me.Lkl_Engadir.Name = "Lkl_Engadir"
        Me.Lkl_Engadir.Size = New System.Drawing.Size(72, 16)
        Me.Lkl_Engadir.TabIndex = 81
        Me.Lkl_Engadir.TabStop = True
        Me.Lkl_Engadir.Text = "Añadir "
        Me.Lkl_Engadir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_05
        '
        Me.Lkl_05.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_05.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_05.LinkArea = New System.Windows.Forms.LinkArea(0, 62)
        Me.Lkl_05.LinkColor = System.Drawing.Color.Black
        Me.Lkl_05.Location = New System.Drawing.Point(5, 233)
        Me.Lkl_05.Name = "Lkl_05"
        Me.Lkl_05.Size = New System.Drawing.Size(341, 31)
        Me.Lkl_05.TabIndex = 85
        Me.Lkl_05.TabStop = True
        Me.Lkl_05.Text = "¿Se cumplen las condiciones de los locales de riesgo especial?"
        '
        'ccf_05
        '
        Me.ccf_05.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ccf_05.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_05.Items.AddRange(New Object() {"Si", "No"})
        Me.ccf_05.Location = New System.Drawing.Point(5, 267)
        Me.ccf_05.Name = "ccf_05"
        Me.ccf_05.Size = New System.Drawing.Size(313, 24)
        Me.ccf_05.TabIndex = 86
        '
        'ccf_04
        '
        Me.ccf_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ccf_04.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_04.DropDownWidth = 300
        Me.ccf_04.Items.AddRange(New Object() {"Si", "No"})
        Me.ccf_04.Location = New System.Drawing.Point(5, 199)
        Me.ccf_04.Name = "ccf_04"
        Me.ccf_04.Size = New System.Drawing.Size(313, 24)
        Me.ccf_04.TabIndex = 88
        '
        'Lkl_04
        '
        Me.Lkl_04.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_04.LinkArea = New System.Windows.Forms.LinkArea(0, 62)
        Me.Lkl_04.LinkColor = System.Drawing.Color.Black
        Me.Lkl_04.Location = New System.Drawing.Point(5, 164)
        Me.Lkl_04.Name = "Lkl_04"
        Me.Lkl_04.Size = New System.Drawing.Size(313, 35)
        Me.Lkl_04.TabIndex = 87
        Me.Lkl_04.TabStop = True
        Me.Lkl_04.Text = "Resistencia al fuego suficiente de los elementos estructurales:"
        '
        'Control_advertencia_1
        '
        Me.Control_advertencia_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_1.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_1.Location = New System.Drawing.Point(322, 199)
        Me.Control_advertencia_1.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de la" & _
            "s zonas de riesgo especial ""."
        Me.Control_advertencia_1.Name = "Control_advertencia_1"
        Me.Control_advertencia_1.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_1.TabIndex = 98
        Me.Control_advertencia_1.Visible = False
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.White
        Me.Panel_01.Controls.Add(Me.Lkl_Engadir)
        Me.Panel_01.Controls.Add(Me.Lbl_nome_zona_de_risco_especial)
        Me.Panel_01.Controls.Add(Me.pnl_datos_portas_de_evacuacion)
        Me.Panel_01.Controls.Add(Me.Lkl_Eliminar)
        Me.Panel_01.Location = New System.Drawing.Point(0, 0)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(351, 352)
        Me.Panel_01.TabIndex = 99
        '
        'TransPanel_02
        '
        Me.TransPanel_02.Alto_fijo = 307
        Me.TransPanel_02.Ancho_fijo = 350
        Me.TransPanel_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel_02.Controls.Add(Me.Control_advertencia_2)
        Me.TransPanel_02.Controls.Add(Me.Txt_03)
        Me.TransPanel_02.Controls.Add(Me.Lkl_03)
        Me.TransPanel_02.Controls.Add(Me.ccf_02)
        Me.TransPanel_02.Controls.Add(Me.Lkl_02)
        Me.TransPanel_02.Controls.Add(Me.ccf_01)
        Me.TransPanel_02.Controls.Add(Me.Lkl_01)
        Me.TransPanel_02.Controls.Add(Me.Lkl_05)
        Me.TransPanel_02.Controls.Add(Me.ccf_05)
        Me.TransPanel_02.Controls.Add(Me.ccf_04)
        Me.TransPanel_02.Controls.Add(Me.Lkl_04)
        Me.TransPanel_02.Controls.Add(Me.Control_advertencia_1)
        Me.TransPanel_02.DATO10 = Nothing
        Me.TransPanel_02.DATO11 = Nothing
        Me.TransPanel_02.DATO11a = Nothing
        Me.TransPanel_02.DATO12 = Nothing
        Me.TransPanel_02.DATO3 = Nothing
        Me.TransPanel_02.DATO8 = Nothing
        Me.TransPanel_02.DATO9 = Nothing
        Me.TransPanel_02.Location = New System.Drawing.Point(440, 0)
        Me.TransPanel_02.Name = "TransPanel_02"
        Me.TransPanel_02.Size = New System.Drawing.Size(351, 307)
        Me.TransPanel_02.TabIndex = 100
        Me.TransPanel_02.Visible = False
        '
        'Control_advertencia_2
        '
        Me.Control_advertencia_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_2.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_2.Location = New System.Drawing.Point(322, 267)
        Me.Control_advertencia_2.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de la" & _
            "s zonas de riesgo especial ""."
        Me.Control_advertencia_2.Name = "Control_advertencia_2"
        Me.Control_advertencia_2.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_2.TabIndex = 105
        Me.Control_advertencia_2.Visible = False
        '
        'Txt_03
        '
        Me.Txt_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_03.Location = New System.Drawing.Point(5, 130)
        Me.Txt_03.Name = "Txt_03"
        Me.Txt_03.ReadOnly = True
        Me.Txt_03.Size = New System.Drawing.Size(313, 23)
        Me.Txt_03.TabIndex = 104
        Me.Txt_03.Text = ""
        Me.Txt_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_03
        '
        Me.Lkl_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_03.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_03.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_03.Location = New System.Drawing.Point(5, 110)
        Me.Lkl_03.Name = "Lkl_03"
        Me.Lkl_03.Size = New System.Drawing.Size(313, 20)
        Me.Lkl_03.TabIndex = 103
        Me.Lkl_03.Text = "Clasificación según tabla 3.2 del DB-SI:"
        '
        'ccf_02
        '
        Me.ccf_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ccf_02.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_02.DropDownWidth = 300
        Me.ccf_02.Items.AddRange(New Object() {"Si", "No"})
        Me.ccf_02.Location = New System.Drawing.Point(5, 78)
        Me.ccf_02.Name = "ccf_02"
        Me.ccf_02.Size = New System.Drawing.Size(313, 24)
        Me.ccf_02.TabIndex = 102
        '
        'Lkl_02
        '
        Me.Lkl_02.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_02.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_02.Location = New System.Drawing.Point(5, 60)
        Me.Lkl_02.Name = "Lkl_02"
        Me.Lkl_02.Size = New System.Drawing.Size(313, 20)
        Me.Lkl_02.TabIndex = 101
        Me.Lkl_02.Text = "Tamaño del local:"
        '
        'ccf_01
        '
        Me.ccf_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ccf_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_01.DropDownWidth = 500
        Me.ccf_01.ItemHeight = 16
        Me.ccf_01.Items.AddRange(New Object() {"Talleres de mantenimiento, almacenes de elementos combustibles (p. e.: mobiliario," & _
                    " lencería, limpieza, etc.) archivos de documentos, depósitos de libros, etc.", "Almacén de residuos", "Aparcamiento de vehículos de hasta 100 m2", "Cocinas según potencia instalada P", "Lavanderías. Vestuarios de personal. Camerinos", "Salas de calderas con potencia útil nominal P", "Salas de máquinas de instalaciones de climatización (según RITE)", "Salas de maquinaria frigorífica: refrigerante amoniaco", "Salas de maquinaria frigorífica refrigerante halogenado", "Almacén de combustible sólido para calefacción", "Local de contadores de electricidad y de cuadros generales de distribución", "Centro de transformación aparatos con aislamiento dieléctrico seco o líquido con p" & _
                    "unto de inflamación mayor que 300ºC", "Centro de transformación aparatos con aislamiento dieléctrico con punto de" & _
                    "inflamación que no exceda de 300ºC y potencia total", "Centro de transformación aparatos con aislamiento dieléctrico con punto de inflama" & _
                    "ción que no exceda de 300ºC y potencia en cada transformador", "Sala de maquinaria de ascensores", "Trasteros", "Administrativo. (imprenta, reprografía y locales anejos, tales como almacenes de" & _
                    " papel o de publicaciones, encuadernado, etc)", "Residencial público. (Roperos y locales para la custodia de equipajes)", "Comercial. En recintos no situados por debajo de la planta de salida del edificio" & _
                    " con instalación automática de extinción", "Comercial. En recintos no situados por debajo de la planta de salida del edificio" & _
                    " sin instalación automática de extinción", "Comercial. En recintos situados por debajo de la planta de salida del edificio con" & _
                    " instalación automática de extinción", "Comercial. En recintos situados por debajo de la planta de salida del edificio sin" & _
                    " instalación automática de extinción", "Pública concurrencia (Taller o almacén de decorados, de vestuario, etc)", "Sala de grupo electrógeno"})
        Me.ccf_01.Location = New System.Drawing.Point(5, 28)
        Me.ccf_01.MaxDropDownItems = 12
        Me.ccf_01.Name = "ccf_01"
        Me.ccf_01.Size = New System.Drawing.Size(313, 24)
        Me.ccf_01.TabIndex = 100
        '
        'Lkl_01
        '
        Me.Lkl_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_01.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_01.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_01.Location = New System.Drawing.Point(5, 10)
        Me.Lkl_01.Name = "Lkl_01"
        Me.Lkl_01.Size = New System.Drawing.Size(313, 20)
        Me.Lkl_01.TabIndex = 99
        Me.Lkl_01.Text = "Uso:"
        '
        'Control_Locais
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel_01)
        Me.Controls.Add(Me.TransPanel_02)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_Locais"
        Me.Size = New System.Drawing.Size(791, 352)
        Me.Panel_01.ResumeLayout(False)
        Me.TransPanel_02.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
