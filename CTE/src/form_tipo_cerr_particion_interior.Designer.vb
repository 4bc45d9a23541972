<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_tipo_cerr_particion_interior
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form_tipo_cerr_particion_interior))
        Me.lb_titulo_particiones_interiores = New System.Windows.Forms.Label
        Me.radio_particiones_interiores_no_habi_bajo_cubierta = New controles.control_radio_flat
        Me.radio_particiones_interiores_no_habi_adyacente = New controles.control_radio_flat
        Me.TransPanel_paticion_interior = New controles.TransPanel(Me.components)
        Me.Groupb_particion_interior = New controles.Groupb
        Me.ccf_estanqueidad_particiones_interiores = New controles.control_combo_flat
        Me.Label1 = New System.Windows.Forms.Label
        Me.radio_tipo_3 = New controles.control_radio_flat
        Me.radio_tipo_2 = New controles.control_radio_flat
        Me.radio_tipo_1 = New controles.control_radio_flat
        Me.link_resistencia_particion_interior = New System.Windows.Forms.LinkLabel
        Me.tb_transmitancia_paticiones_interiores = New controles.Textbox_num
        Me.Label9 = New System.Windows.Forms.Label
        Me.tb_area_interior_particion_interior = New controles.Textbox_num
        Me.Label8 = New System.Windows.Forms.Label
        Me.tb_area_exterior_particion_interior = New controles.Textbox_num
        Me.tb_resistencia_particion_interior = New controles.Textbox_num
        Me.Label7 = New System.Windows.Forms.Label
        Me.Pict_Imaxe_tipo_particion_interior = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.radio_particiones_interiores_otros_espacios_no_hab = New controles.control_radio_flat
        Me.radio_particiones_interiores_camara_sanitaria = New controles.control_radio_flat
        Me.Groupb1 = New controles.Groupb
        Me.TransPanel_camara_sanitaria = New controles.TransPanel(Me.components)
        Me.Groupb2 = New controles.Groupb
        Me.Groupb3 = New controles.Groupb
        Me.ck_condiciones_2 = New System.Windows.Forms.CheckBox
        Me.ck_condiciones_1 = New System.Windows.Forms.CheckBox
        Me.link_solera_enterrada = New System.Windows.Forms.LinkLabel
        Me.tb_transmitancia_caso2 = New controles.Textbox_num
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb_profundidad_caso2 = New controles.Textbox_num
        Me.Label4 = New System.Windows.Forms.Label
        Me.tb_area_caso2 = New controles.Textbox_num
        Me.Label5 = New System.Windows.Forms.Label
        Me.tb_perimetro_caso2 = New controles.Textbox_num
        Me.Label6 = New System.Windows.Forms.Label
        Me.tb_resistencia_caso2 = New controles.Textbox_num
        Me.Label10 = New System.Windows.Forms.Label
        Me.Pict_Imaxe_camaras_sanitarias = New System.Windows.Forms.PictureBox
        Me.TransPanel_otros_espacios_no_hab = New controles.TransPanel(Me.components)
        Me.Groupb4 = New controles.Groupb
        Me.Control_TabControlColor1 = New controles.control_TabControlColor(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Control_combo_flat1 = New controles.control_combo_flat
        Me.Label11 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Textbox_num1 = New controles.Textbox_num
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Textbox_num3 = New controles.Textbox_num
        Me.Textbox_num4 = New controles.Textbox_num
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Textbox_num2 = New controles.Textbox_num
        Me.TransPanel_paticion_interior.SuspendLayout()
        Me.Groupb_particion_interior.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.TransPanel_camara_sanitaria.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.TransPanel_otros_espacios_no_hab.SuspendLayout()
        Me.Groupb4.SuspendLayout()
        Me.Control_TabControlColor1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lb_titulo_particiones_interiores
        '
        Me.lb_titulo_particiones_interiores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_particiones_interiores.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_particiones_interiores.Location = New System.Drawing.Point(8, 8)
        Me.lb_titulo_particiones_interiores.Name = "lb_titulo_particiones_interiores"
        Me.lb_titulo_particiones_interiores.Size = New System.Drawing.Size(800, 32)
        Me.lb_titulo_particiones_interiores.TabIndex = 6
        Me.lb_titulo_particiones_interiores.Text = "Particiones interiores en contacto con espacios no habitables"
        Me.lb_titulo_particiones_interiores.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'radio_particiones_interiores_no_habi_bajo_cubierta
        '
        Me.radio_particiones_interiores_no_habi_bajo_cubierta.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_particiones_interiores_no_habi_bajo_cubierta.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_particiones_interiores_no_habi_bajo_cubierta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_particiones_interiores_no_habi_bajo_cubierta.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_particiones_interiores_no_habi_bajo_cubierta.Location = New System.Drawing.Point(12, 44)
        Me.radio_particiones_interiores_no_habi_bajo_cubierta.Name = "radio_particiones_interiores_no_habi_bajo_cubierta"
        Me.radio_particiones_interiores_no_habi_bajo_cubierta.Size = New System.Drawing.Size(632, 20)
        Me.radio_particiones_interiores_no_habi_bajo_cubierta.TabIndex = 5
        Me.radio_particiones_interiores_no_habi_bajo_cubierta.Text = "Espacio habitable de espacio no acondicionado bajo cubierta inclinada"
        '
        'radio_particiones_interiores_no_habi_adyacente
        '
        Me.radio_particiones_interiores_no_habi_adyacente.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_particiones_interiores_no_habi_adyacente.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_particiones_interiores_no_habi_adyacente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_particiones_interiores_no_habi_adyacente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_particiones_interiores_no_habi_adyacente.Location = New System.Drawing.Point(12, 20)
        Me.radio_particiones_interiores_no_habi_adyacente.Name = "radio_particiones_interiores_no_habi_adyacente"
        Me.radio_particiones_interiores_no_habi_adyacente.Size = New System.Drawing.Size(632, 20)
        Me.radio_particiones_interiores_no_habi_adyacente.TabIndex = 4
        Me.radio_particiones_interiores_no_habi_adyacente.Text = "Espacio habitable de espacio adyacente no habitable (trasteros, despensas,garajes" & _
            " adyacentes ...)"
        '
        'TransPanel_paticion_interior
        '
        Me.TransPanel_paticion_interior.Alto_fijo = 404
        Me.TransPanel_paticion_interior.Ancho_fijo = 772
        Me.TransPanel_paticion_interior.BackColor = System.Drawing.Color.White
        Me.TransPanel_paticion_interior.Controls.Add(Me.Groupb_particion_interior)
        Me.TransPanel_paticion_interior.DATO10 = Nothing
        Me.TransPanel_paticion_interior.DATO11 = Nothing
        Me.TransPanel_paticion_interior.DATO11a = Nothing
        Me.TransPanel_paticion_interior.DATO12 = Nothing
        Me.TransPanel_paticion_interior.DATO3 = Nothing
        Me.TransPanel_paticion_interior.DATO8 = Nothing
        Me.TransPanel_paticion_interior.DATO9 = Nothing
        Me.TransPanel_paticion_interior.Location = New System.Drawing.Point(24, 160)
        Me.TransPanel_paticion_interior.Name = "TransPanel_paticion_interior"
        Me.TransPanel_paticion_interior.Size = New System.Drawing.Size(772, 404)
        Me.TransPanel_paticion_interior.TabIndex = 7
        '
        'Groupb_particion_interior
        '
        Me.Groupb_particion_interior.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_particion_interior.Controls.Add(Me.ccf_estanqueidad_particiones_interiores)
        Me.Groupb_particion_interior.Controls.Add(Me.Label1)
        Me.Groupb_particion_interior.Controls.Add(Me.radio_tipo_3)
        Me.Groupb_particion_interior.Controls.Add(Me.radio_tipo_2)
        Me.Groupb_particion_interior.Controls.Add(Me.radio_tipo_1)
        Me.Groupb_particion_interior.Controls.Add(Me.link_resistencia_particion_interior)
        Me.Groupb_particion_interior.Controls.Add(Me.tb_transmitancia_paticiones_interiores)
        Me.Groupb_particion_interior.Controls.Add(Me.Label9)
        Me.Groupb_particion_interior.Controls.Add(Me.tb_area_interior_particion_interior)
        Me.Groupb_particion_interior.Controls.Add(Me.Label8)
        Me.Groupb_particion_interior.Controls.Add(Me.tb_area_exterior_particion_interior)
        Me.Groupb_particion_interior.Controls.Add(Me.tb_resistencia_particion_interior)
        Me.Groupb_particion_interior.Controls.Add(Me.Label7)
        Me.Groupb_particion_interior.Controls.Add(Me.Pict_Imaxe_tipo_particion_interior)
        Me.Groupb_particion_interior.Controls.Add(Me.Label2)
        Me.Groupb_particion_interior.ForeColor = System.Drawing.Color.Black
        Me.Groupb_particion_interior.Location = New System.Drawing.Point(8, 4)
        Me.Groupb_particion_interior.Name = "Groupb_particion_interior"
        Me.Groupb_particion_interior.Size = New System.Drawing.Size(756, 400)
        Me.Groupb_particion_interior.TabIndex = 6
        Me.Groupb_particion_interior.TabStop = False
        Me.Groupb_particion_interior.Text = Nothing
        '
        'ccf_estanqueidad_particiones_interiores
        '
        Me.ccf_estanqueidad_particiones_interiores.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_estanqueidad_particiones_interiores.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_estanqueidad_particiones_interiores.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccf_estanqueidad_particiones_interiores.Items.AddRange(New Object() {"Ni puertas, ni ventanas, ni aberturas de ventilación", "Todos los componentes sellados, sin aberturas de ventilación", "Todos los componentes bien sellados, pequeñas aberturas de ventilación", "Poco estanco, a causa de juntas abiertas o presencia de aberturas de ventilación permanentes", "Poco estanco, con numerosas juntas abiertas o aberturas de ventilación permanentes grandes o numerosas"})
        Me.ccf_estanqueidad_particiones_interiores.Location = New System.Drawing.Point(268, 320)
        Me.ccf_estanqueidad_particiones_interiores.Name = "ccf_estanqueidad_particiones_interiores"
        Me.ccf_estanqueidad_particiones_interiores.Size = New System.Drawing.Size(440, 21)
        Me.ccf_estanqueidad_particiones_interiores.TabIndex = 31
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(24, 280)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(560, 20)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Área del cerramiento entre el espacio no habitable y el exterior (Aue)"
        '
        'radio_tipo_3
        '
        Me.radio_tipo_3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_tipo_3.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_tipo_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_tipo_3.ForeColor = System.Drawing.Color.Black
        Me.radio_tipo_3.Location = New System.Drawing.Point(492, 16)
        Me.radio_tipo_3.Name = "radio_tipo_3"
        Me.radio_tipo_3.Size = New System.Drawing.Size(240, 30)
        Me.radio_tipo_3.TabIndex = 28
        Me.radio_tipo_3.Text = "Espacio habitable en contacto con espacios no habitables (caso 3)"
        '
        'radio_tipo_2
        '
        Me.radio_tipo_2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_tipo_2.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_tipo_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_tipo_2.ForeColor = System.Drawing.Color.Black
        Me.radio_tipo_2.Location = New System.Drawing.Point(256, 16)
        Me.radio_tipo_2.Name = "radio_tipo_2"
        Me.radio_tipo_2.Size = New System.Drawing.Size(232, 30)
        Me.radio_tipo_2.TabIndex = 27
        Me.radio_tipo_2.Text = "Espacio habitable en contacto con espacios no habitables (caso 2)"
        '
        'radio_tipo_1
        '
        Me.radio_tipo_1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_tipo_1.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_tipo_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_tipo_1.ForeColor = System.Drawing.Color.Black
        Me.radio_tipo_1.Location = New System.Drawing.Point(12, 16)
        Me.radio_tipo_1.Name = "radio_tipo_1"
        Me.radio_tipo_1.Size = New System.Drawing.Size(252, 30)
        Me.radio_tipo_1.TabIndex = 26
        Me.radio_tipo_1.Text = "Espacio habitable en contacto con espacios no habitables (caso 1)"
        '
        'link_resistencia_particion_interior
        '
        Me.link_resistencia_particion_interior.Location = New System.Drawing.Point(432, 208)
        Me.link_resistencia_particion_interior.Name = "link_resistencia_particion_interior"
        Me.link_resistencia_particion_interior.Size = New System.Drawing.Size(80, 16)
        Me.link_resistencia_particion_interior.TabIndex = 25
        Me.link_resistencia_particion_interior.TabStop = True
        Me.link_resistencia_particion_interior.Text = "Calcular"
        '
        'tb_transmitancia_paticiones_interiores
        '
        Me.tb_transmitancia_paticiones_interiores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_transmitancia_paticiones_interiores.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_transmitancia_paticiones_interiores.Location = New System.Drawing.Point(644, 368)
        Me.tb_transmitancia_paticiones_interiores.Name = "tb_transmitancia_paticiones_interiores"
        Me.tb_transmitancia_paticiones_interiores.ReadOnly = True
        Me.tb_transmitancia_paticiones_interiores.Size = New System.Drawing.Size(64, 23)
        Me.tb_transmitancia_paticiones_interiores.TabIndex = 24
        Me.tb_transmitancia_paticiones_interiores.Text = "0"
        Me.tb_transmitancia_paticiones_interiores.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(404, 372)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(264, 24)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Transmitancia térmica U  (W/m²K)"
        '
        'tb_area_interior_particion_interior
        '
        Me.tb_area_interior_particion_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_area_interior_particion_interior.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_area_interior_particion_interior.Location = New System.Drawing.Point(644, 240)
        Me.tb_area_interior_particion_interior.Name = "tb_area_interior_particion_interior"
        Me.tb_area_interior_particion_interior.Size = New System.Drawing.Size(64, 23)
        Me.tb_area_interior_particion_interior.TabIndex = 22
        Me.tb_area_interior_particion_interior.Text = "0"
        Me.tb_area_interior_particion_interior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(24, 240)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(560, 20)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Área de la partición interior entre el espacio habitable y el espacio no habitabl" & _
            "e (Aiu)"
        '
        'tb_area_exterior_particion_interior
        '
        Me.tb_area_exterior_particion_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_area_exterior_particion_interior.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_area_exterior_particion_interior.Location = New System.Drawing.Point(644, 276)
        Me.tb_area_exterior_particion_interior.Name = "tb_area_exterior_particion_interior"
        Me.tb_area_exterior_particion_interior.Size = New System.Drawing.Size(64, 23)
        Me.tb_area_exterior_particion_interior.TabIndex = 18
        Me.tb_area_exterior_particion_interior.Text = "0"
        Me.tb_area_exterior_particion_interior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb_resistencia_particion_interior
        '
        Me.tb_resistencia_particion_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_resistencia_particion_interior.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_resistencia_particion_interior.Location = New System.Drawing.Point(644, 204)
        Me.tb_resistencia_particion_interior.Name = "tb_resistencia_particion_interior"
        Me.tb_resistencia_particion_interior.ReadOnly = True
        Me.tb_resistencia_particion_interior.Size = New System.Drawing.Size(64, 23)
        Me.tb_resistencia_particion_interior.TabIndex = 16
        Me.tb_resistencia_particion_interior.Text = "0"
        Me.tb_resistencia_particion_interior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(24, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(380, 24)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Transmitancia térmica de la partición interior Up U  (W/m²K)"
        '
        'Pict_Imaxe_tipo_particion_interior
        '
        Me.Pict_Imaxe_tipo_particion_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pict_Imaxe_tipo_particion_interior.Location = New System.Drawing.Point(20, 52)
        Me.Pict_Imaxe_tipo_particion_interior.Name = "Pict_Imaxe_tipo_particion_interior"
        Me.Pict_Imaxe_tipo_particion_interior.Size = New System.Drawing.Size(688, 140)
        Me.Pict_Imaxe_tipo_particion_interior.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_Imaxe_tipo_particion_interior.TabIndex = 0
        Me.Pict_Imaxe_tipo_particion_interior.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(24, 312)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(252, 48)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Nivel de estanqueidad. Renovación de aire entre espacios no habitables y el exter" & _
            "ior"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btnAceptar)
        Me.WinRoundPanel1.Controls.Add(Me.btnCancelar)
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(548, 568)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.Size = New System.Drawing.Size(248, 40)
        Me.WinRoundPanel1.TabIndex = 49
        '
        'btnAceptar
        '
        Me.btnAceptar.BackColor = System.Drawing.Color.White
        Me.btnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAceptar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Location = New System.Drawing.Point(8, 8)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(112, 24)
        Me.btnAceptar.TabIndex = 41
        Me.btnAceptar.Text = "Aceptar"
        '
        'btnCancelar
        '
        Me.btnCancelar.BackColor = System.Drawing.Color.White
        Me.btnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Location = New System.Drawing.Point(128, 8)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(112, 24)
        Me.btnCancelar.TabIndex = 43
        Me.btnCancelar.Text = "Cancelar"
        '
        'radio_particiones_interiores_otros_espacios_no_hab
        '
        Me.radio_particiones_interiores_otros_espacios_no_hab.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_particiones_interiores_otros_espacios_no_hab.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_particiones_interiores_otros_espacios_no_hab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_particiones_interiores_otros_espacios_no_hab.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_particiones_interiores_otros_espacios_no_hab.Location = New System.Drawing.Point(12, 92)
        Me.radio_particiones_interiores_otros_espacios_no_hab.Name = "radio_particiones_interiores_otros_espacios_no_hab"
        Me.radio_particiones_interiores_otros_espacios_no_hab.Size = New System.Drawing.Size(632, 20)
        Me.radio_particiones_interiores_otros_espacios_no_hab.TabIndex = 51
        Me.radio_particiones_interiores_otros_espacios_no_hab.Text = "Espacio habitable de otros espacios no habitables"
        Me.radio_particiones_interiores_otros_espacios_no_hab.Visible = False
        '
        'radio_particiones_interiores_camara_sanitaria
        '
        Me.radio_particiones_interiores_camara_sanitaria.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_particiones_interiores_camara_sanitaria.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_particiones_interiores_camara_sanitaria.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_particiones_interiores_camara_sanitaria.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_particiones_interiores_camara_sanitaria.Location = New System.Drawing.Point(12, 68)
        Me.radio_particiones_interiores_camara_sanitaria.Name = "radio_particiones_interiores_camara_sanitaria"
        Me.radio_particiones_interiores_camara_sanitaria.Size = New System.Drawing.Size(632, 20)
        Me.radio_particiones_interiores_camara_sanitaria.TabIndex = 50
        Me.radio_particiones_interiores_camara_sanitaria.Text = "Espacio habitable de cámara sanitaria"
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.radio_particiones_interiores_otros_espacios_no_hab)
        Me.Groupb1.Controls.Add(Me.radio_particiones_interiores_camara_sanitaria)
        Me.Groupb1.Controls.Add(Me.radio_particiones_interiores_no_habi_bajo_cubierta)
        Me.Groupb1.Controls.Add(Me.radio_particiones_interiores_no_habi_adyacente)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb1.Location = New System.Drawing.Point(32, 44)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(756, 116)
        Me.Groupb1.TabIndex = 52
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = "¿Que separa la partición interior?"
        '
        'TransPanel_camara_sanitaria
        '
        Me.TransPanel_camara_sanitaria.Alto_fijo = 404
        Me.TransPanel_camara_sanitaria.Ancho_fijo = 772
        Me.TransPanel_camara_sanitaria.BackColor = System.Drawing.Color.White
        Me.TransPanel_camara_sanitaria.Controls.Add(Me.Groupb2)
        Me.TransPanel_camara_sanitaria.DATO10 = Nothing
        Me.TransPanel_camara_sanitaria.DATO11 = Nothing
        Me.TransPanel_camara_sanitaria.DATO11a = Nothing
        Me.TransPanel_camara_sanitaria.DATO12 = Nothing
        Me.TransPanel_camara_sanitaria.DATO3 = Nothing
        Me.TransPanel_camara_sanitaria.DATO8 = Nothing
        Me.TransPanel_camara_sanitaria.DATO9 = Nothing
        Me.TransPanel_camara_sanitaria.Location = New System.Drawing.Point(24, 160)
        Me.TransPanel_camara_sanitaria.Name = "TransPanel_camara_sanitaria"
        Me.TransPanel_camara_sanitaria.Size = New System.Drawing.Size(772, 404)
        Me.TransPanel_camara_sanitaria.TabIndex = 53
        '
        'Groupb2
        '
        Me.Groupb2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb2.Controls.Add(Me.Groupb3)
        Me.Groupb2.Controls.Add(Me.link_solera_enterrada)
        Me.Groupb2.Controls.Add(Me.tb_transmitancia_caso2)
        Me.Groupb2.Controls.Add(Me.Label3)
        Me.Groupb2.Controls.Add(Me.tb_profundidad_caso2)
        Me.Groupb2.Controls.Add(Me.Label4)
        Me.Groupb2.Controls.Add(Me.tb_area_caso2)
        Me.Groupb2.Controls.Add(Me.Label5)
        Me.Groupb2.Controls.Add(Me.tb_perimetro_caso2)
        Me.Groupb2.Controls.Add(Me.Label6)
        Me.Groupb2.Controls.Add(Me.tb_resistencia_caso2)
        Me.Groupb2.Controls.Add(Me.Label10)
        Me.Groupb2.Controls.Add(Me.Pict_Imaxe_camaras_sanitarias)
        Me.Groupb2.ForeColor = System.Drawing.Color.Black
        Me.Groupb2.Location = New System.Drawing.Point(8, 8)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(756, 388)
        Me.Groupb2.TabIndex = 6
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = Nothing
        '
        'Groupb3
        '
        Me.Groupb3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb3.Controls.Add(Me.ck_condiciones_2)
        Me.Groupb3.Controls.Add(Me.ck_condiciones_1)
        Me.Groupb3.Location = New System.Drawing.Point(16, 20)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(728, 72)
        Me.Groupb3.TabIndex = 28
        Me.Groupb3.TabStop = False
        Me.Groupb3.Text = "Seleccione las condiciones que cumple la cámara de aire ventilada "
        '
        'ck_condiciones_2
        '
        Me.ck_condiciones_2.Location = New System.Drawing.Point(24, 44)
        Me.ck_condiciones_2.Name = "ck_condiciones_2"
        Me.ck_condiciones_2.Size = New System.Drawing.Size(532, 24)
        Me.ck_condiciones_2.TabIndex = 1
        Me.ck_condiciones_2.Text = "Tiene una profundidad z respecto al nivel del terreno inferior o igual a 0,5 m"
        '
        'ck_condiciones_1
        '
        Me.ck_condiciones_1.Location = New System.Drawing.Point(24, 20)
        Me.ck_condiciones_1.Name = "ck_condiciones_1"
        Me.ck_condiciones_1.Size = New System.Drawing.Size(532, 24)
        Me.ck_condiciones_1.TabIndex = 0
        Me.ck_condiciones_1.Text = "Tiene una altura h inferior o igual a 1 m"
        '
        'link_solera_enterrada
        '
        Me.link_solera_enterrada.Location = New System.Drawing.Point(488, 208)
        Me.link_solera_enterrada.Name = "link_solera_enterrada"
        Me.link_solera_enterrada.Size = New System.Drawing.Size(80, 16)
        Me.link_solera_enterrada.TabIndex = 25
        Me.link_solera_enterrada.TabStop = True
        Me.link_solera_enterrada.Text = "Calcular"
        '
        'tb_transmitancia_caso2
        '
        Me.tb_transmitancia_caso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_transmitancia_caso2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_transmitancia_caso2.Location = New System.Drawing.Point(664, 324)
        Me.tb_transmitancia_caso2.Name = "tb_transmitancia_caso2"
        Me.tb_transmitancia_caso2.ReadOnly = True
        Me.tb_transmitancia_caso2.Size = New System.Drawing.Size(64, 23)
        Me.tb_transmitancia_caso2.TabIndex = 24
        Me.tb_transmitancia_caso2.Text = "0"
        Me.tb_transmitancia_caso2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(424, 332)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(264, 24)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Transmitancia térmica U  (W/m²K)"
        '
        'tb_profundidad_caso2
        '
        Me.tb_profundidad_caso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_profundidad_caso2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_profundidad_caso2.Location = New System.Drawing.Point(592, 152)
        Me.tb_profundidad_caso2.Name = "tb_profundidad_caso2"
        Me.tb_profundidad_caso2.Size = New System.Drawing.Size(64, 23)
        Me.tb_profundidad_caso2.TabIndex = 22
        Me.tb_profundidad_caso2.Text = "0"
        Me.tb_profundidad_caso2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(424, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(192, 24)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Profundidad de la solera (m)"
        '
        'tb_area_caso2
        '
        Me.tb_area_caso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_area_caso2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_area_caso2.Location = New System.Drawing.Point(592, 272)
        Me.tb_area_caso2.Name = "tb_area_caso2"
        Me.tb_area_caso2.Size = New System.Drawing.Size(64, 23)
        Me.tb_area_caso2.TabIndex = 20
        Me.tb_area_caso2.Text = "0"
        Me.tb_area_caso2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(424, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 32)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Área de la solera (m²)"
        '
        'tb_perimetro_caso2
        '
        Me.tb_perimetro_caso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_perimetro_caso2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_perimetro_caso2.Location = New System.Drawing.Point(592, 232)
        Me.tb_perimetro_caso2.Name = "tb_perimetro_caso2"
        Me.tb_perimetro_caso2.Size = New System.Drawing.Size(64, 23)
        Me.tb_perimetro_caso2.TabIndex = 18
        Me.tb_perimetro_caso2.Text = "0"
        Me.tb_perimetro_caso2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(424, 232)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(192, 40)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Longitud del perímetro de la solera (m)"
        '
        'tb_resistencia_caso2
        '
        Me.tb_resistencia_caso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_resistencia_caso2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_resistencia_caso2.Location = New System.Drawing.Point(592, 192)
        Me.tb_resistencia_caso2.Name = "tb_resistencia_caso2"
        Me.tb_resistencia_caso2.ReadOnly = True
        Me.tb_resistencia_caso2.Size = New System.Drawing.Size(64, 23)
        Me.tb_resistencia_caso2.TabIndex = 16
        Me.tb_resistencia_caso2.Text = "0"
        Me.tb_resistencia_caso2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(424, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 40)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Resistencia térmica Rf (m² K/W)"
        '
        'Pict_Imaxe_camaras_sanitarias
        '
        Me.Pict_Imaxe_camaras_sanitarias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pict_Imaxe_camaras_sanitarias.Location = New System.Drawing.Point(16, 104)
        Me.Pict_Imaxe_camaras_sanitarias.Name = "Pict_Imaxe_camaras_sanitarias"
        Me.Pict_Imaxe_camaras_sanitarias.Size = New System.Drawing.Size(360, 252)
        Me.Pict_Imaxe_camaras_sanitarias.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_Imaxe_camaras_sanitarias.TabIndex = 0
        Me.Pict_Imaxe_camaras_sanitarias.TabStop = False
        '
        'TransPanel_otros_espacios_no_hab
        '
        Me.TransPanel_otros_espacios_no_hab.Alto_fijo = 404
        Me.TransPanel_otros_espacios_no_hab.Ancho_fijo = 772
        Me.TransPanel_otros_espacios_no_hab.BackColor = System.Drawing.Color.White
        Me.TransPanel_otros_espacios_no_hab.Controls.Add(Me.Groupb4)
        Me.TransPanel_otros_espacios_no_hab.DATO10 = Nothing
        Me.TransPanel_otros_espacios_no_hab.DATO11 = Nothing
        Me.TransPanel_otros_espacios_no_hab.DATO11a = Nothing
        Me.TransPanel_otros_espacios_no_hab.DATO12 = Nothing
        Me.TransPanel_otros_espacios_no_hab.DATO3 = Nothing
        Me.TransPanel_otros_espacios_no_hab.DATO8 = Nothing
        Me.TransPanel_otros_espacios_no_hab.DATO9 = Nothing
        Me.TransPanel_otros_espacios_no_hab.Location = New System.Drawing.Point(24, 160)
        Me.TransPanel_otros_espacios_no_hab.Name = "TransPanel_otros_espacios_no_hab"
        Me.TransPanel_otros_espacios_no_hab.Size = New System.Drawing.Size(772, 404)
        Me.TransPanel_otros_espacios_no_hab.TabIndex = 54
        Me.TransPanel_otros_espacios_no_hab.Visible = False
        '
        'Groupb4
        '
        Me.Groupb4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb4.Controls.Add(Me.Control_TabControlColor1)
        Me.Groupb4.Controls.Add(Me.Control_combo_flat1)
        Me.Groupb4.Controls.Add(Me.Label11)
        Me.Groupb4.Controls.Add(Me.LinkLabel1)
        Me.Groupb4.Controls.Add(Me.Textbox_num1)
        Me.Groupb4.Controls.Add(Me.Label12)
        Me.Groupb4.Controls.Add(Me.Label13)
        Me.Groupb4.Controls.Add(Me.Textbox_num3)
        Me.Groupb4.Controls.Add(Me.Textbox_num4)
        Me.Groupb4.Controls.Add(Me.Label14)
        Me.Groupb4.Controls.Add(Me.Label15)
        Me.Groupb4.Controls.Add(Me.Textbox_num2)
        Me.Groupb4.ForeColor = System.Drawing.Color.Black
        Me.Groupb4.Location = New System.Drawing.Point(8, 4)
        Me.Groupb4.Name = "Groupb4"
        Me.Groupb4.Size = New System.Drawing.Size(756, 400)
        Me.Groupb4.TabIndex = 6
        Me.Groupb4.TabStop = False
        Me.Groupb4.Text = Nothing
        '
        'Control_TabControlColor1
        '
        Me.Control_TabControlColor1.BorderColor = System.Drawing.Color.White
        Me.Control_TabControlColor1.Controls.Add(Me.TabPage4)
        Me.Control_TabControlColor1.Controls.Add(Me.TabPage5)
        Me.Control_TabControlColor1.Controls.Add(Me.TabPage6)
        Me.Control_TabControlColor1.Controls.Add(Me.TabPage7)
        Me.Control_TabControlColor1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.Control_TabControlColor1.Location = New System.Drawing.Point(16, 120)
        Me.Control_TabControlColor1.Name = "Control_TabControlColor1"
        Me.Control_TabControlColor1.SelectedIndex = 0
        Me.Control_TabControlColor1.Size = New System.Drawing.Size(712, 96)
        Me.Control_TabControlColor1.TabColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_TabControlColor1.TabIndex = 35
        Me.Control_TabControlColor1.Text = "Control_TabControlColor1"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(704, 67)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "Cerramiento 1"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(704, 70)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "Cerramiento 2"
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(704, 70)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "Cerramiento 3"
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(704, 70)
        Me.TabPage7.TabIndex = 3
        Me.TabPage7.Text = "Cerramiento 4"
        '
        'Control_combo_flat1
        '
        Me.Control_combo_flat1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_combo_flat1.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_combo_flat1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_combo_flat1.Items.AddRange(New Object() {"Ni puertas, ni ventanas, ni aberturas de ventilación", "Todos los componentes sellados, sin aberturas de ventilación", "Todos los componentes bien sellados, pequeñas aberturas de ventilación", "Poco estanco, a causa de juntas abiertas o presencia de aberturas de ventilación permanentes", "Poco estanco, con numerosas juntas abiertas o aberturas de ventilación permanent" & _
                "es grandes o numerosas"})
        Me.Control_combo_flat1.Location = New System.Drawing.Point(268, 320)
        Me.Control_combo_flat1.Name = "Control_combo_flat1"
        Me.Control_combo_flat1.Size = New System.Drawing.Size(440, 21)
        Me.Control_combo_flat1.TabIndex = 31
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(24, 280)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(560, 20)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "Área del cerramiento entre el espacio no habitable y el exterior (Aue)"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(432, 32)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel1.TabIndex = 25
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Calcular"
        '
        'Textbox_num1
        '
        Me.Textbox_num1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num1.Location = New System.Drawing.Point(644, 368)
        Me.Textbox_num1.Name = "Textbox_num1"
        Me.Textbox_num1.ReadOnly = True
        Me.Textbox_num1.Size = New System.Drawing.Size(64, 23)
        Me.Textbox_num1.TabIndex = 24
        Me.Textbox_num1.Text = "0"
        Me.Textbox_num1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(404, 372)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(264, 24)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Transmitancia térmica U  (W/m²K)"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(24, 240)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(560, 20)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "Área de la partición interior entre el espacio habitable y el espacio no habitabl" & _
            "e (Aiu)"
        '
        'Textbox_num3
        '
        Me.Textbox_num3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num3.Location = New System.Drawing.Point(644, 276)
        Me.Textbox_num3.Name = "Textbox_num3"
        Me.Textbox_num3.Size = New System.Drawing.Size(64, 23)
        Me.Textbox_num3.TabIndex = 18
        Me.Textbox_num3.Text = "0"
        Me.Textbox_num3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num4
        '
        Me.Textbox_num4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num4.Location = New System.Drawing.Point(644, 24)
        Me.Textbox_num4.Name = "Textbox_num4"
        Me.Textbox_num4.ReadOnly = True
        Me.Textbox_num4.Size = New System.Drawing.Size(64, 23)
        Me.Textbox_num4.TabIndex = 16
        Me.Textbox_num4.Text = "0"
        Me.Textbox_num4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(24, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(380, 24)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Transmitancia térmica de la partición interior Up U  (W/m²K)"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(24, 312)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(252, 48)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Nivel de estanqueidad. Renovación de aire entre espacios no habitables y el exter" & _
            "ior"
        '
        'Textbox_num2
        '
        Me.Textbox_num2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num2.Location = New System.Drawing.Point(640, 232)
        Me.Textbox_num2.Name = "Textbox_num2"
        Me.Textbox_num2.Size = New System.Drawing.Size(64, 23)
        Me.Textbox_num2.TabIndex = 22
        Me.Textbox_num2.Text = "0"
        Me.Textbox_num2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'form_tipo_cerr_particion_interior
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(840, 613)
        Me.Controls.Add(Me.Groupb1)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.lb_titulo_particiones_interiores)
        Me.Controls.Add(Me.TransPanel_camara_sanitaria)
        Me.Controls.Add(Me.TransPanel_otros_espacios_no_hab)
        Me.Controls.Add(Me.TransPanel_paticion_interior)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form_tipo_cerr_particion_interior"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "form_tipo_cerr_particion_interior"
        Me.Controls.SetChildIndex(Me.TransPanel_paticion_interior, 0)
        Me.Controls.SetChildIndex(Me.TransPanel_otros_espacios_no_hab, 0)
        Me.Controls.SetChildIndex(Me.TransPanel_camara_sanitaria, 0)
        Me.Controls.SetChildIndex(Me.lb_titulo_particiones_interiores, 0)
        Me.Controls.SetChildIndex(Me.WinRoundPanel1, 0)
        Me.Controls.SetChildIndex(Me.Groupb1, 0)
        Me.TransPanel_paticion_interior.ResumeLayout(False)
        Me.Groupb_particion_interior.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.TransPanel_camara_sanitaria.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.Groupb3.ResumeLayout(False)
        Me.TransPanel_otros_espacios_no_hab.ResumeLayout(False)
        Me.Groupb4.ResumeLayout(False)
        Me.Control_TabControlColor1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lb_titulo_particiones_interiores As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TransPanel_paticion_interior As controles.TransPanel
    Friend WithEvents Groupb_particion_interior As controles.Groupb
    Friend WithEvents radio_tipo_2 As controles.control_radio_flat
    Friend WithEvents radio_tipo_1 As controles.control_radio_flat
    Friend WithEvents radio_tipo_3 As controles.control_radio_flat
    Friend WithEvents Pict_Imaxe_tipo_particion_interior As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents link_resistencia_particion_interior As System.Windows.Forms.LinkLabel
    Friend WithEvents tb_resistencia_particion_interior As controles.Textbox_num
    Friend WithEvents ccf_estanqueidad_particiones_interiores As controles.control_combo_flat
    Friend WithEvents tb_transmitancia_paticiones_interiores As controles.Textbox_num
    Friend WithEvents tb_area_interior_particion_interior As controles.Textbox_num
    Friend WithEvents tb_area_exterior_particion_interior As controles.Textbox_num
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents radio_particiones_interiores_no_habi_bajo_cubierta As controles.control_radio_flat
    Friend WithEvents radio_particiones_interiores_no_habi_adyacente As controles.control_radio_flat
    Friend WithEvents radio_particiones_interiores_otros_espacios_no_hab As controles.control_radio_flat
    Friend WithEvents radio_particiones_interiores_camara_sanitaria As controles.control_radio_flat
    Friend WithEvents Groupb2 As controles.Groupb
    Friend WithEvents link_solera_enterrada As System.Windows.Forms.LinkLabel
    Friend WithEvents tb_transmitancia_caso2 As controles.Textbox_num
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb_profundidad_caso2 As controles.Textbox_num
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tb_area_caso2 As controles.Textbox_num
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tb_perimetro_caso2 As controles.Textbox_num
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tb_resistencia_caso2 As controles.Textbox_num
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Pict_Imaxe_camaras_sanitarias As System.Windows.Forms.PictureBox
    Friend WithEvents Groupb3 As controles.Groupb
    Friend WithEvents ck_condiciones_1 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_condiciones_2 As System.Windows.Forms.CheckBox
    Friend WithEvents TransPanel_camara_sanitaria As controles.TransPanel
    Friend WithEvents TransPanel_otros_espacios_no_hab As controles.TransPanel
    Friend WithEvents Groupb4 As controles.Groupb
    Friend WithEvents Control_combo_flat1 As controles.control_combo_flat
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Textbox_num1 As controles.Textbox_num
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Textbox_num3 As controles.Textbox_num
    Friend WithEvents Textbox_num4 As controles.Textbox_num
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Control_TabControlColor1 As controles.control_TabControlColor
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Textbox_num2 As controles.Textbox_num
End Class
