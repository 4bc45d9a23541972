Partial Class form_tipo_cerr
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(form_tipo_cerr))
        Me.radio_menos_medio_metro = New controles.control_radio_flat
        Me.radio_mas_medio_metro = New controles.control_radio_flat
        Me.lb_titulo_suelos_contacto_terreno = New System.Windows.Forms.Label
        Me.TransPanel1 = New controles.TransPanel(Me.components)
        Me.Groupb1 = New controles.Groupb
        Me.link_resistencia_caso1 = New System.Windows.Forms.LinkLabel
        Me.ccf_ancho_aislante = New controles.control_combo_flat
        Me.tb_transmitancia_caso1 = New controles.Textbox_num
        Me.Label10 = New System.Windows.Forms.Label
        Me.tb_area_caso1 = New controles.Textbox_num
        Me.Label4 = New System.Windows.Forms.Label
        Me.tb_perimetro_caso1 = New controles.Textbox_num
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb_resistencia_caso1 = New controles.Textbox_num
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Pict_Imaxe_Peche_caso1 = New System.Windows.Forms.PictureBox
        Me.radio_caso1_vertical = New controles.control_radio_flat
        Me.radio_caso1_horizontal = New controles.control_radio_flat
        Me.TransPanel2 = New controles.TransPanel(Me.components)
        Me.Groupb2 = New controles.Groupb
        Me.link_editar_solera_enterrada = New System.Windows.Forms.LinkLabel
        Me.link_solera_enterrada = New System.Windows.Forms.LinkLabel
        Me.tb_transmitancia_caso2 = New controles.Textbox_num
        Me.Label9 = New System.Windows.Forms.Label
        Me.tb_profundidad_caso2 = New controles.Textbox_num
        Me.Label8 = New System.Windows.Forms.Label
        Me.tb_area_caso2 = New controles.Textbox_num
        Me.Label5 = New System.Windows.Forms.Label
        Me.tb_perimetro_caso2 = New controles.Textbox_num
        Me.Label6 = New System.Windows.Forms.Label
        Me.tb_resistencia_caso2 = New controles.Textbox_num
        Me.Label7 = New System.Windows.Forms.Label
        Me.Pict_Imaxe_Peche_caso2 = New System.Windows.Forms.PictureBox
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.TransPanel_suelos_cto_terreno = New controles.TransPanel(Me.components)
        Me.TransPanel_suelos_cto_espacio_no_hab = New controles.TransPanel(Me.components)
        Me.Groupb5 = New controles.Groupb
        Me.radio_camara_sanitaria_si = New controles.control_radio_flat
        Me.radio_camara_sanitaria_no = New controles.control_radio_flat
        Me.Groupb_particion_interior = New controles.Groupb
        Me.link_editar_resistencia_particion_interior = New System.Windows.Forms.LinkLabel
        Me.ccf_estanqueidad_particiones_interiores = New controles.control_combo_flat
        Me.Label13 = New System.Windows.Forms.Label
        Me.radio_tipo_3 = New controles.control_radio_flat
        Me.radio_tipo_2 = New controles.control_radio_flat
        Me.radio_tipo_1 = New controles.control_radio_flat
        Me.link_resistencia_particion_interior = New System.Windows.Forms.LinkLabel
        Me.tb_transmitancia_paticiones_interiores = New controles.Textbox_num
        Me.Label14 = New System.Windows.Forms.Label
        Me.tb_area_interior_particion_interior = New controles.Textbox_num
        Me.Label15 = New System.Windows.Forms.Label
        Me.tb_area_exterior_particion_interior = New controles.Textbox_num
        Me.tb_transmitancia_peche_particion_interior = New controles.Textbox_num
        Me.Label16 = New System.Windows.Forms.Label
        Me.Pict_Imaxe_tipo_particion_interior = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Groupb_camara_sanitaria = New controles.Groupb
        Me.Groupb4 = New controles.Groupb
        Me.ck_condiciones_2 = New System.Windows.Forms.CheckBox
        Me.ck_condiciones_1 = New System.Windows.Forms.CheckBox
        Me.TPanel_camara_sanit_1si_2no = New controles.TransPanel(Me.components)
        Me.Groupb8 = New controles.Groupb
        Me.link_editar_resistencia_camara_san_E131 = New System.Windows.Forms.LinkLabel
        Me.ccf_estanqueidad_camara_san_E131 = New controles.control_combo_flat
        Me.Label25 = New System.Windows.Forms.Label
        Me.radio_camara_san_caso3 = New controles.control_radio_flat
        Me.radio_camara_san_caso2 = New controles.control_radio_flat
        Me.radio_camara_san_caso1 = New controles.control_radio_flat
        Me.link_resistencia_camara_san_E131 = New System.Windows.Forms.LinkLabel
        Me.tb_area_interior_camara_san_E131 = New controles.Textbox_num
        Me.Label26 = New System.Windows.Forms.Label
        Me.tb_area_exterior_camara_san_E131 = New controles.Textbox_num
        Me.tb_transmitancia_peche_camara_san_E131 = New controles.Textbox_num
        Me.Label27 = New System.Windows.Forms.Label
        Me.PictureBox_camara_sanitaria_casos = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.tb_transmitancia_camara_san_E131 = New controles.Textbox_num
        Me.Label29 = New System.Windows.Forms.Label
        Me.TPanel_camara_sanit_1si_2si = New controles.TransPanel(Me.components)
        Me.Groupb7 = New controles.Groupb
        Me.Pict_Imaxe_camaras_sanitarias = New System.Windows.Forms.PictureBox
        Me.tb_profundidad_camara_sanitaria = New controles.Textbox_num
        Me.Label19 = New System.Windows.Forms.Label
        Me.tb_area_camara_sanitaria = New controles.Textbox_num
        Me.Label20 = New System.Windows.Forms.Label
        Me.tb_lonxitude_perimetro_camara_sanitaria = New controles.Textbox_num
        Me.Label21 = New System.Windows.Forms.Label
        Me.tb_resistencia_camara_sanitaria = New controles.Textbox_num
        Me.Link_editar_peche_camara_sanitaria = New System.Windows.Forms.LinkLabel
        Me.Label22 = New System.Windows.Forms.Label
        Me.Link_calcular_peche_camara_sanitaria = New System.Windows.Forms.LinkLabel
        Me.tb_transmitancia_camara_sanitaria = New controles.Textbox_num
        Me.Label18 = New System.Windows.Forms.Label
        Me.TPanel_camara_sanit_1no_2si = New controles.TransPanel(Me.components)
        Me.Groupb6 = New controles.Groupb
        Me.link_calcular_peche_camara_san_E11 = New System.Windows.Forms.LinkLabel
        Me.tb_transmitancia_peche_camara_san_E11 = New controles.Textbox_num
        Me.Label23 = New System.Windows.Forms.Label
        Me.tb_nome_peche_camara_san_E11 = New System.Windows.Forms.TextBox
        Me.link_editar_peche_camara_san_E11 = New System.Windows.Forms.LinkLabel
        Me.Label24 = New System.Windows.Forms.Label
        Me.TransPanel_suelos_cto_aire_exterior = New controles.TransPanel(Me.components)
        Me.Groupb3 = New controles.Groupb
        Me.link_calcular_peche_contacto_aire = New System.Windows.Forms.LinkLabel
        Me.tb_transmitancia_peche_contacto_aire = New controles.Textbox_num
        Me.Label12 = New System.Windows.Forms.Label
        Me.tb_nome_peche_contacto_aire = New System.Windows.Forms.TextBox
        Me.link_editar_peche_contacto_aire = New System.Windows.Forms.LinkLabel
        Me.Label11 = New System.Windows.Forms.Label
        Me.radio_suelo_apoyado_terreno = New controles.control_radio_flat
        Me.radio_suelo_cto_espacio_nohabitables = New controles.control_radio_flat
        Me.radio_suelos_aire_exterior = New controles.control_radio_flat
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TransPanel1.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.TransPanel2.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.TransPanel_suelos_cto_terreno.SuspendLayout()
        Me.TransPanel_suelos_cto_espacio_no_hab.SuspendLayout()
        Me.Groupb5.SuspendLayout()
        Me.Groupb_particion_interior.SuspendLayout()
        Me.Groupb_camara_sanitaria.SuspendLayout()
        Me.Groupb4.SuspendLayout()
        Me.TPanel_camara_sanit_1si_2no.SuspendLayout()
        Me.Groupb8.SuspendLayout()
        Me.TPanel_camara_sanit_1si_2si.SuspendLayout()
        Me.Groupb7.SuspendLayout()
        Me.TPanel_camara_sanit_1no_2si.SuspendLayout()
        Me.Groupb6.SuspendLayout()
        Me.TransPanel_suelos_cto_aire_exterior.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.SuspendLayout()
        '
        'radio_menos_medio_metro
        '
        Me.radio_menos_medio_metro.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_menos_medio_metro.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_menos_medio_metro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_menos_medio_metro.Location = New System.Drawing.Point(16, 6)
        Me.radio_menos_medio_metro.Name = "radio_menos_medio_metro"
        Me.radio_menos_medio_metro.Size = New System.Drawing.Size(632, 17)
        Me.radio_menos_medio_metro.TabIndex = 1
        Me.radio_menos_medio_metro.Text = "Soleras o losas apoyadas sobre el nivel del terreno o como máximo 0,50 m por deb" & _
            "ajo de éste"
        '
        'radio_mas_medio_metro
        '
        Me.radio_mas_medio_metro.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_mas_medio_metro.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_mas_medio_metro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_mas_medio_metro.Location = New System.Drawing.Point(16, 26)
        Me.radio_mas_medio_metro.Name = "radio_mas_medio_metro"
        Me.radio_mas_medio_metro.Size = New System.Drawing.Size(632, 17)
        Me.radio_mas_medio_metro.TabIndex = 2
        Me.radio_mas_medio_metro.Text = "Soleras o losas a una profundidad superior a 0,5 m respecto al nivel del terreno"
        '
        'lb_titulo_suelos_contacto_terreno
        '
        Me.lb_titulo_suelos_contacto_terreno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_suelos_contacto_terreno.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_suelos_contacto_terreno.Location = New System.Drawing.Point(16, 4)
        Me.lb_titulo_suelos_contacto_terreno.Name = "lb_titulo_suelos_contacto_terreno"
        Me.lb_titulo_suelos_contacto_terreno.Size = New System.Drawing.Size(744, 32)
        Me.lb_titulo_suelos_contacto_terreno.TabIndex = 3
        Me.lb_titulo_suelos_contacto_terreno.Text = "       Suelos "
        Me.lb_titulo_suelos_contacto_terreno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransPanel1
        '
        Me.TransPanel1.Alto_fijo = 360
        Me.TransPanel1.Ancho_fijo = 688
        Me.TransPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel1.Controls.Add(Me.Groupb1)
        Me.TransPanel1.DATO10 = Nothing
        Me.TransPanel1.DATO11 = Nothing
        Me.TransPanel1.DATO11a = Nothing
        Me.TransPanel1.DATO12 = Nothing
        Me.TransPanel1.DATO3 = Nothing
        Me.TransPanel1.DATO8 = Nothing
        Me.TransPanel1.DATO9 = Nothing
        Me.TransPanel1.Location = New System.Drawing.Point(16, 48)
        Me.TransPanel1.Name = "TransPanel1"
        Me.TransPanel1.Size = New System.Drawing.Size(688, 354)
        Me.TransPanel1.TabIndex = 4
        '
        'Groupb1
        '
        Me.Groupb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.link_resistencia_caso1)
        Me.Groupb1.Controls.Add(Me.ccf_ancho_aislante)
        Me.Groupb1.Controls.Add(Me.tb_transmitancia_caso1)
        Me.Groupb1.Controls.Add(Me.Label10)
        Me.Groupb1.Controls.Add(Me.tb_area_caso1)
        Me.Groupb1.Controls.Add(Me.Label4)
        Me.Groupb1.Controls.Add(Me.tb_perimetro_caso1)
        Me.Groupb1.Controls.Add(Me.Label3)
        Me.Groupb1.Controls.Add(Me.tb_resistencia_caso1)
        Me.Groupb1.Controls.Add(Me.Label2)
        Me.Groupb1.Controls.Add(Me.Label1)
        Me.Groupb1.Controls.Add(Me.Pict_Imaxe_Peche_caso1)
        Me.Groupb1.Controls.Add(Me.radio_caso1_vertical)
        Me.Groupb1.Controls.Add(Me.radio_caso1_horizontal)
        Me.Groupb1.ForeColor = System.Drawing.Color.Black
        Me.Groupb1.Location = New System.Drawing.Point(8, 8)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(664, 344)
        Me.Groupb1.TabIndex = 5
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = "Soleras con aislamiento perimetral"
        '
        'link_resistencia_caso1
        '
        Me.link_resistencia_caso1.Location = New System.Drawing.Point(492, 124)
        Me.link_resistencia_caso1.Name = "link_resistencia_caso1"
        Me.link_resistencia_caso1.Size = New System.Drawing.Size(100, 16)
        Me.link_resistencia_caso1.TabIndex = 29
        Me.link_resistencia_caso1.TabStop = True
        Me.link_resistencia_caso1.Text = "Calcular"
        '
        'ccf_ancho_aislante
        '
        Me.ccf_ancho_aislante.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_ancho_aislante.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_ancho_aislante.Items.AddRange(New Object() {"= 0", "=0,5", "=1,0", ">=1,5"})
        Me.ccf_ancho_aislante.Location = New System.Drawing.Point(592, 72)
        Me.ccf_ancho_aislante.Name = "ccf_ancho_aislante"
        Me.ccf_ancho_aislante.Size = New System.Drawing.Size(68, 24)
        Me.ccf_ancho_aislante.TabIndex = 28
        Me.ccf_ancho_aislante.Text = "0"
        '
        'tb_transmitancia_caso1
        '
        Me.tb_transmitancia_caso1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_transmitancia_caso1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_transmitancia_caso1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_transmitancia_caso1.Location = New System.Drawing.Point(592, 312)
        Me.tb_transmitancia_caso1.Name = "tb_transmitancia_caso1"
        Me.tb_transmitancia_caso1.ReadOnly = True
        Me.tb_transmitancia_caso1.Size = New System.Drawing.Size(64, 23)
        Me.tb_transmitancia_caso1.TabIndex = 26
        Me.tb_transmitancia_caso1.Text = "0"
        Me.tb_transmitancia_caso1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(352, 316)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(264, 24)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Transmitancia térmica U  (W/m²K)"
        '
        'tb_area_caso1
        '
        Me.tb_area_caso1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_area_caso1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_area_caso1.Location = New System.Drawing.Point(592, 212)
        Me.tb_area_caso1.Name = "tb_area_caso1"
        Me.tb_area_caso1.Size = New System.Drawing.Size(64, 23)
        Me.tb_area_caso1.TabIndex = 12
        Me.tb_area_caso1.Text = "0"
        Me.tb_area_caso1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(408, 216)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(192, 32)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Área de la solera (m²)"
        '
        'tb_perimetro_caso1
        '
        Me.tb_perimetro_caso1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_perimetro_caso1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_perimetro_caso1.Location = New System.Drawing.Point(592, 164)
        Me.tb_perimetro_caso1.Name = "tb_perimetro_caso1"
        Me.tb_perimetro_caso1.Size = New System.Drawing.Size(64, 23)
        Me.tb_perimetro_caso1.TabIndex = 10
        Me.tb_perimetro_caso1.Text = "0"
        Me.tb_perimetro_caso1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(408, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(192, 40)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Longitud del perímetro de la solera (m)"
        '
        'tb_resistencia_caso1
        '
        Me.tb_resistencia_caso1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_resistencia_caso1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_resistencia_caso1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_resistencia_caso1.Location = New System.Drawing.Point(592, 116)
        Me.tb_resistencia_caso1.Name = "tb_resistencia_caso1"
        Me.tb_resistencia_caso1.ReadOnly = True
        Me.tb_resistencia_caso1.Size = New System.Drawing.Size(64, 23)
        Me.tb_resistencia_caso1.TabIndex = 8
        Me.tb_resistencia_caso1.Text = "0"
        Me.tb_resistencia_caso1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(408, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(192, 40)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Resistencia térmica del aislante Ra (m² K/W)"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(408, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 40)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Ancho de la banda de aislamiento perimétrico D (m)"
        '
        'Pict_Imaxe_Peche_caso1
        '
        Me.Pict_Imaxe_Peche_caso1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pict_Imaxe_Peche_caso1.Location = New System.Drawing.Point(16, 72)
        Me.Pict_Imaxe_Peche_caso1.Name = "Pict_Imaxe_Peche_caso1"
        Me.Pict_Imaxe_Peche_caso1.Size = New System.Drawing.Size(384, 240)
        Me.Pict_Imaxe_Peche_caso1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_Imaxe_Peche_caso1.TabIndex = 0
        Me.Pict_Imaxe_Peche_caso1.TabStop = False
        '
        'radio_caso1_vertical
        '
        Me.radio_caso1_vertical.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_caso1_vertical.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_caso1_vertical.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_caso1_vertical.ForeColor = System.Drawing.Color.Black
        Me.radio_caso1_vertical.Location = New System.Drawing.Point(16, 48)
        Me.radio_caso1_vertical.Name = "radio_caso1_vertical"
        Me.radio_caso1_vertical.Size = New System.Drawing.Size(368, 17)
        Me.radio_caso1_vertical.TabIndex = 4
        Me.radio_caso1_vertical.Text = "Aislamiento vertical"
        '
        'radio_caso1_horizontal
        '
        Me.radio_caso1_horizontal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_caso1_horizontal.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_caso1_horizontal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_caso1_horizontal.ForeColor = System.Drawing.Color.Black
        Me.radio_caso1_horizontal.Location = New System.Drawing.Point(16, 24)
        Me.radio_caso1_horizontal.Name = "radio_caso1_horizontal"
        Me.radio_caso1_horizontal.Size = New System.Drawing.Size(368, 17)
        Me.radio_caso1_horizontal.TabIndex = 3
        Me.radio_caso1_horizontal.Text = "Aislamiento horizontal"
        '
        'TransPanel2
        '
        Me.TransPanel2.Alto_fijo = 360
        Me.TransPanel2.Ancho_fijo = 688
        Me.TransPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel2.Controls.Add(Me.Groupb2)
        Me.TransPanel2.DATO10 = Nothing
        Me.TransPanel2.DATO11 = Nothing
        Me.TransPanel2.DATO11a = Nothing
        Me.TransPanel2.DATO12 = Nothing
        Me.TransPanel2.DATO3 = Nothing
        Me.TransPanel2.DATO8 = Nothing
        Me.TransPanel2.DATO9 = Nothing
        Me.TransPanel2.Location = New System.Drawing.Point(14, 48)
        Me.TransPanel2.Name = "TransPanel2"
        Me.TransPanel2.Size = New System.Drawing.Size(688, 354)
        Me.TransPanel2.TabIndex = 5
        '
        'Groupb2
        '
        Me.Groupb2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb2.Controls.Add(Me.link_editar_solera_enterrada)
        Me.Groupb2.Controls.Add(Me.link_solera_enterrada)
        Me.Groupb2.Controls.Add(Me.tb_transmitancia_caso2)
        Me.Groupb2.Controls.Add(Me.Label9)
        Me.Groupb2.Controls.Add(Me.tb_profundidad_caso2)
        Me.Groupb2.Controls.Add(Me.Label8)
        Me.Groupb2.Controls.Add(Me.tb_area_caso2)
        Me.Groupb2.Controls.Add(Me.Label5)
        Me.Groupb2.Controls.Add(Me.tb_perimetro_caso2)
        Me.Groupb2.Controls.Add(Me.Label6)
        Me.Groupb2.Controls.Add(Me.tb_resistencia_caso2)
        Me.Groupb2.Controls.Add(Me.Label7)
        Me.Groupb2.Controls.Add(Me.Pict_Imaxe_Peche_caso2)
        Me.Groupb2.ForeColor = System.Drawing.Color.Black
        Me.Groupb2.Location = New System.Drawing.Point(8, 8)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(672, 344)
        Me.Groupb2.TabIndex = 6
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = "Solera enterrada"
        '
        'link_editar_solera_enterrada
        '
        Me.link_editar_solera_enterrada.Location = New System.Drawing.Point(424, 148)
        Me.link_editar_solera_enterrada.Name = "link_editar_solera_enterrada"
        Me.link_editar_solera_enterrada.Size = New System.Drawing.Size(192, 16)
        Me.link_editar_solera_enterrada.TabIndex = 26
        Me.link_editar_solera_enterrada.TabStop = True
        Me.link_editar_solera_enterrada.Text = "Editar cerramiento escogido"
        Me.link_editar_solera_enterrada.Visible = False
        '
        'link_solera_enterrada
        '
        Me.link_solera_enterrada.Location = New System.Drawing.Point(424, 130)
        Me.link_solera_enterrada.Name = "link_solera_enterrada"
        Me.link_solera_enterrada.Size = New System.Drawing.Size(80, 16)
        Me.link_solera_enterrada.TabIndex = 25
        Me.link_solera_enterrada.TabStop = True
        Me.link_solera_enterrada.Text = "Calcular"
        '
        'tb_transmitancia_caso2
        '
        Me.tb_transmitancia_caso2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_transmitancia_caso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_transmitancia_caso2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_transmitancia_caso2.Location = New System.Drawing.Point(592, 280)
        Me.tb_transmitancia_caso2.Name = "tb_transmitancia_caso2"
        Me.tb_transmitancia_caso2.ReadOnly = True
        Me.tb_transmitancia_caso2.Size = New System.Drawing.Size(64, 23)
        Me.tb_transmitancia_caso2.TabIndex = 24
        Me.tb_transmitancia_caso2.Text = "0"
        Me.tb_transmitancia_caso2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(352, 288)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(264, 24)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Transmitancia térmica U  (W/m²K)"
        '
        'tb_profundidad_caso2
        '
        Me.tb_profundidad_caso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_profundidad_caso2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_profundidad_caso2.Location = New System.Drawing.Point(592, 56)
        Me.tb_profundidad_caso2.Name = "tb_profundidad_caso2"
        Me.tb_profundidad_caso2.Size = New System.Drawing.Size(64, 23)
        Me.tb_profundidad_caso2.TabIndex = 22
        Me.tb_profundidad_caso2.Text = "0"
        Me.tb_profundidad_caso2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(424, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(192, 24)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Profundidad de la solera (m)"
        '
        'tb_area_caso2
        '
        Me.tb_area_caso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_area_caso2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_area_caso2.Location = New System.Drawing.Point(592, 224)
        Me.tb_area_caso2.Name = "tb_area_caso2"
        Me.tb_area_caso2.Size = New System.Drawing.Size(64, 23)
        Me.tb_area_caso2.TabIndex = 20
        Me.tb_area_caso2.Text = "0"
        Me.tb_area_caso2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(424, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 24)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Área de la solera (m²)"
        '
        'tb_perimetro_caso2
        '
        Me.tb_perimetro_caso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_perimetro_caso2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_perimetro_caso2.Location = New System.Drawing.Point(592, 184)
        Me.tb_perimetro_caso2.Name = "tb_perimetro_caso2"
        Me.tb_perimetro_caso2.Size = New System.Drawing.Size(64, 23)
        Me.tb_perimetro_caso2.TabIndex = 18
        Me.tb_perimetro_caso2.Text = "0"
        Me.tb_perimetro_caso2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(424, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(192, 32)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Longitud del perímetro de la solera (m)"
        '
        'tb_resistencia_caso2
        '
        Me.tb_resistencia_caso2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_resistencia_caso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_resistencia_caso2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_resistencia_caso2.Location = New System.Drawing.Point(592, 104)
        Me.tb_resistencia_caso2.Name = "tb_resistencia_caso2"
        Me.tb_resistencia_caso2.ReadOnly = True
        Me.tb_resistencia_caso2.Size = New System.Drawing.Size(64, 23)
        Me.tb_resistencia_caso2.TabIndex = 16
        Me.tb_resistencia_caso2.Text = "0"
        Me.tb_resistencia_caso2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(424, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 40)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Resistencia térmica del cerramiento Rf (m² K/W)"
        '
        'Pict_Imaxe_Peche_caso2
        '
        Me.Pict_Imaxe_Peche_caso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pict_Imaxe_Peche_caso2.Location = New System.Drawing.Point(16, 40)
        Me.Pict_Imaxe_Peche_caso2.Name = "Pict_Imaxe_Peche_caso2"
        Me.Pict_Imaxe_Peche_caso2.Size = New System.Drawing.Size(384, 216)
        Me.Pict_Imaxe_Peche_caso2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_Imaxe_Peche_caso2.TabIndex = 0
        Me.Pict_Imaxe_Peche_caso2.TabStop = False
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btnAceptar)
        Me.WinRoundPanel1.Controls.Add(Me.btnCancelar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(504, 594)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(244, 40)
        Me.WinRoundPanel1.TabIndex = 48
        '
        'btnAceptar
        '
        Me.btnAceptar.BackColor = System.Drawing.Color.White
        Me.btnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAceptar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Location = New System.Drawing.Point(6, 8)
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
        Me.btnCancelar.Location = New System.Drawing.Point(126, 8)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(112, 24)
        Me.btnCancelar.TabIndex = 43
        Me.btnCancelar.Text = "Cancelar"
        '
        'TransPanel_suelos_cto_terreno
        '
        Me.TransPanel_suelos_cto_terreno.Alto_fijo = 408
        Me.TransPanel_suelos_cto_terreno.Ancho_fijo = 722
        Me.TransPanel_suelos_cto_terreno.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel_suelos_cto_terreno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel_suelos_cto_terreno.Controls.Add(Me.radio_menos_medio_metro)
        Me.TransPanel_suelos_cto_terreno.Controls.Add(Me.radio_mas_medio_metro)
        Me.TransPanel_suelos_cto_terreno.Controls.Add(Me.TransPanel2)
        Me.TransPanel_suelos_cto_terreno.Controls.Add(Me.TransPanel1)
        Me.TransPanel_suelos_cto_terreno.DATO10 = Nothing
        Me.TransPanel_suelos_cto_terreno.DATO11 = Nothing
        Me.TransPanel_suelos_cto_terreno.DATO11a = Nothing
        Me.TransPanel_suelos_cto_terreno.DATO12 = Nothing
        Me.TransPanel_suelos_cto_terreno.DATO3 = Nothing
        Me.TransPanel_suelos_cto_terreno.DATO8 = Nothing
        Me.TransPanel_suelos_cto_terreno.DATO9 = Nothing
        Me.TransPanel_suelos_cto_terreno.Location = New System.Drawing.Point(26, 98)
        Me.TransPanel_suelos_cto_terreno.Name = "TransPanel_suelos_cto_terreno"
        Me.TransPanel_suelos_cto_terreno.Size = New System.Drawing.Size(722, 408)
        Me.TransPanel_suelos_cto_terreno.TabIndex = 49
        Me.TransPanel_suelos_cto_terreno.Visible = False
        '
        'TransPanel_suelos_cto_espacio_no_hab
        '
        Me.TransPanel_suelos_cto_espacio_no_hab.Alto_fijo = 492
        Me.TransPanel_suelos_cto_espacio_no_hab.Ancho_fijo = 722
        Me.TransPanel_suelos_cto_espacio_no_hab.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel_suelos_cto_espacio_no_hab.Controls.Add(Me.Groupb5)
        Me.TransPanel_suelos_cto_espacio_no_hab.Controls.Add(Me.Groupb_particion_interior)
        Me.TransPanel_suelos_cto_espacio_no_hab.Controls.Add(Me.Groupb_camara_sanitaria)
        Me.TransPanel_suelos_cto_espacio_no_hab.DATO10 = Nothing
        Me.TransPanel_suelos_cto_espacio_no_hab.DATO11 = Nothing
        Me.TransPanel_suelos_cto_espacio_no_hab.DATO11a = Nothing
        Me.TransPanel_suelos_cto_espacio_no_hab.DATO12 = Nothing
        Me.TransPanel_suelos_cto_espacio_no_hab.DATO3 = Nothing
        Me.TransPanel_suelos_cto_espacio_no_hab.DATO8 = Nothing
        Me.TransPanel_suelos_cto_espacio_no_hab.DATO9 = Nothing
        Me.TransPanel_suelos_cto_espacio_no_hab.Location = New System.Drawing.Point(26, 96)
        Me.TransPanel_suelos_cto_espacio_no_hab.Name = "TransPanel_suelos_cto_espacio_no_hab"
        Me.TransPanel_suelos_cto_espacio_no_hab.Size = New System.Drawing.Size(720, 492)
        Me.TransPanel_suelos_cto_espacio_no_hab.TabIndex = 50
        Me.TransPanel_suelos_cto_espacio_no_hab.Visible = False
        '
        'Groupb5
        '
        Me.Groupb5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb5.Controls.Add(Me.radio_camara_sanitaria_si)
        Me.Groupb5.Controls.Add(Me.radio_camara_sanitaria_no)
        Me.Groupb5.Location = New System.Drawing.Point(8, 6)
        Me.Groupb5.Name = "Groupb5"
        Me.Groupb5.Size = New System.Drawing.Size(706, 54)
        Me.Groupb5.TabIndex = 29
        Me.Groupb5.TabStop = False
        Me.Groupb5.Text = "¿Es cámara sanitaria ?"
        '
        'radio_camara_sanitaria_si
        '
        Me.radio_camara_sanitaria_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_camara_sanitaria_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_camara_sanitaria_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_camara_sanitaria_si.Location = New System.Drawing.Point(40, 18)
        Me.radio_camara_sanitaria_si.Name = "radio_camara_sanitaria_si"
        Me.radio_camara_sanitaria_si.Size = New System.Drawing.Size(312, 17)
        Me.radio_camara_sanitaria_si.TabIndex = 3
        Me.radio_camara_sanitaria_si.Text = "Si"
        '
        'radio_camara_sanitaria_no
        '
        Me.radio_camara_sanitaria_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_camara_sanitaria_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_camara_sanitaria_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_camara_sanitaria_no.Location = New System.Drawing.Point(40, 34)
        Me.radio_camara_sanitaria_no.Name = "radio_camara_sanitaria_no"
        Me.radio_camara_sanitaria_no.Size = New System.Drawing.Size(312, 17)
        Me.radio_camara_sanitaria_no.TabIndex = 4
        Me.radio_camara_sanitaria_no.Text = "No"
        '
        'Groupb_particion_interior
        '
        Me.Groupb_particion_interior.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_particion_interior.Controls.Add(Me.link_editar_resistencia_particion_interior)
        Me.Groupb_particion_interior.Controls.Add(Me.ccf_estanqueidad_particiones_interiores)
        Me.Groupb_particion_interior.Controls.Add(Me.Label13)
        Me.Groupb_particion_interior.Controls.Add(Me.radio_tipo_3)
        Me.Groupb_particion_interior.Controls.Add(Me.radio_tipo_2)
        Me.Groupb_particion_interior.Controls.Add(Me.radio_tipo_1)
        Me.Groupb_particion_interior.Controls.Add(Me.link_resistencia_particion_interior)
        Me.Groupb_particion_interior.Controls.Add(Me.tb_transmitancia_paticiones_interiores)
        Me.Groupb_particion_interior.Controls.Add(Me.Label14)
        Me.Groupb_particion_interior.Controls.Add(Me.tb_area_interior_particion_interior)
        Me.Groupb_particion_interior.Controls.Add(Me.Label15)
        Me.Groupb_particion_interior.Controls.Add(Me.tb_area_exterior_particion_interior)
        Me.Groupb_particion_interior.Controls.Add(Me.tb_transmitancia_peche_particion_interior)
        Me.Groupb_particion_interior.Controls.Add(Me.Label16)
        Me.Groupb_particion_interior.Controls.Add(Me.Pict_Imaxe_tipo_particion_interior)
        Me.Groupb_particion_interior.Controls.Add(Me.Label17)
        Me.Groupb_particion_interior.ForeColor = System.Drawing.Color.Black
        Me.Groupb_particion_interior.Location = New System.Drawing.Point(8, 54)
        Me.Groupb_particion_interior.Name = "Groupb_particion_interior"
        Me.Groupb_particion_interior.Size = New System.Drawing.Size(706, 364)
        Me.Groupb_particion_interior.TabIndex = 9
        Me.Groupb_particion_interior.TabStop = False
        Me.Groupb_particion_interior.Text = Nothing
        '
        'link_editar_resistencia_particion_interior
        '
        Me.link_editar_resistencia_particion_interior.Location = New System.Drawing.Point(432, 220)
        Me.link_editar_resistencia_particion_interior.Name = "link_editar_resistencia_particion_interior"
        Me.link_editar_resistencia_particion_interior.Size = New System.Drawing.Size(178, 16)
        Me.link_editar_resistencia_particion_interior.TabIndex = 33
        Me.link_editar_resistencia_particion_interior.TabStop = True
        Me.link_editar_resistencia_particion_interior.Text = "Editar cierre seleccionado"
        Me.link_editar_resistencia_particion_interior.Visible = False
        '
        'ccf_estanqueidad_particiones_interiores
        '
        Me.ccf_estanqueidad_particiones_interiores.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_estanqueidad_particiones_interiores.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_estanqueidad_particiones_interiores.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccf_estanqueidad_particiones_interiores.Items.AddRange(New Object() {"Ni puertas, ni ventanas, ni aberturas de ventilación", "Todos los componentes sellados, sin aberturas de ventilación", "Todos los componentes bien sellados, pequeñas aberturas de ventilación", "Poco estanco, a causa de juntas abiertas o presencia de aberturas de ventilación p" & _
                    "ermanentes", "Poco estanco, con numerosas juntas abiertas o aberturas de ventilación permanent" & _
                    "es grandes o numerosas"})
        Me.ccf_estanqueidad_particiones_interiores.Location = New System.Drawing.Point(260, 294)
        Me.ccf_estanqueidad_particiones_interiores.Name = "ccf_estanqueidad_particiones_interiores"
        Me.ccf_estanqueidad_particiones_interiores.Size = New System.Drawing.Size(422, 21)
        Me.ccf_estanqueidad_particiones_interiores.TabIndex = 31
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(24, 264)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(560, 20)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Área del cerramiento entre el espacio no habitable y el exterior (Aue)"
        '
        'radio_tipo_3
        '
        Me.radio_tipo_3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_tipo_3.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_tipo_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_tipo_3.ForeColor = System.Drawing.Color.Black
        Me.radio_tipo_3.Location = New System.Drawing.Point(470, 16)
        Me.radio_tipo_3.Name = "radio_tipo_3"
        Me.radio_tipo_3.Size = New System.Drawing.Size(226, 30)
        Me.radio_tipo_3.TabIndex = 28
        Me.radio_tipo_3.Text = "Espacio habitable en contacto con espacios no habitables (caso 3)"
        '
        'radio_tipo_2
        '
        Me.radio_tipo_2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_tipo_2.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_tipo_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_tipo_2.ForeColor = System.Drawing.Color.Black
        Me.radio_tipo_2.Location = New System.Drawing.Point(236, 16)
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
        Me.link_resistencia_particion_interior.Location = New System.Drawing.Point(432, 202)
        Me.link_resistencia_particion_interior.Name = "link_resistencia_particion_interior"
        Me.link_resistencia_particion_interior.Size = New System.Drawing.Size(80, 16)
        Me.link_resistencia_particion_interior.TabIndex = 25
        Me.link_resistencia_particion_interior.TabStop = True
        Me.link_resistencia_particion_interior.Text = "Calcular"
        '
        'tb_transmitancia_paticiones_interiores
        '
        Me.tb_transmitancia_paticiones_interiores.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_transmitancia_paticiones_interiores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_transmitancia_paticiones_interiores.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_transmitancia_paticiones_interiores.Location = New System.Drawing.Point(618, 328)
        Me.tb_transmitancia_paticiones_interiores.Name = "tb_transmitancia_paticiones_interiores"
        Me.tb_transmitancia_paticiones_interiores.ReadOnly = True
        Me.tb_transmitancia_paticiones_interiores.Size = New System.Drawing.Size(64, 23)
        Me.tb_transmitancia_paticiones_interiores.TabIndex = 24
        Me.tb_transmitancia_paticiones_interiores.Text = "0"
        Me.tb_transmitancia_paticiones_interiores.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(364, 332)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(264, 24)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Transmitancia térmica U  (W/m²K)"
        '
        'tb_area_interior_particion_interior
        '
        Me.tb_area_interior_particion_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_area_interior_particion_interior.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_area_interior_particion_interior.Location = New System.Drawing.Point(616, 232)
        Me.tb_area_interior_particion_interior.Name = "tb_area_interior_particion_interior"
        Me.tb_area_interior_particion_interior.Size = New System.Drawing.Size(64, 23)
        Me.tb_area_interior_particion_interior.TabIndex = 22
        Me.tb_area_interior_particion_interior.Text = "0"
        Me.tb_area_interior_particion_interior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(24, 232)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(560, 20)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "Área de la partición interior entre el espacio habitable y el espacio no habitabl" & _
            "e (Aiu)"
        '
        'tb_area_exterior_particion_interior
        '
        Me.tb_area_exterior_particion_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_area_exterior_particion_interior.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_area_exterior_particion_interior.Location = New System.Drawing.Point(616, 260)
        Me.tb_area_exterior_particion_interior.Name = "tb_area_exterior_particion_interior"
        Me.tb_area_exterior_particion_interior.Size = New System.Drawing.Size(64, 23)
        Me.tb_area_exterior_particion_interior.TabIndex = 18
        Me.tb_area_exterior_particion_interior.Text = "0"
        Me.tb_area_exterior_particion_interior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb_transmitancia_peche_particion_interior
        '
        Me.tb_transmitancia_peche_particion_interior.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_transmitancia_peche_particion_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_transmitancia_peche_particion_interior.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_transmitancia_peche_particion_interior.Location = New System.Drawing.Point(616, 198)
        Me.tb_transmitancia_peche_particion_interior.Name = "tb_transmitancia_peche_particion_interior"
        Me.tb_transmitancia_peche_particion_interior.ReadOnly = True
        Me.tb_transmitancia_peche_particion_interior.Size = New System.Drawing.Size(64, 23)
        Me.tb_transmitancia_peche_particion_interior.TabIndex = 16
        Me.tb_transmitancia_peche_particion_interior.Text = "0"
        Me.tb_transmitancia_peche_particion_interior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(24, 202)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(380, 24)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Transmitancia térmica de la partición interior Up U  (W/m²K)"
        '
        'Pict_Imaxe_tipo_particion_interior
        '
        Me.Pict_Imaxe_tipo_particion_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pict_Imaxe_tipo_particion_interior.Location = New System.Drawing.Point(8, 52)
        Me.Pict_Imaxe_tipo_particion_interior.Name = "Pict_Imaxe_tipo_particion_interior"
        Me.Pict_Imaxe_tipo_particion_interior.Size = New System.Drawing.Size(688, 140)
        Me.Pict_Imaxe_tipo_particion_interior.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_Imaxe_tipo_particion_interior.TabIndex = 0
        Me.Pict_Imaxe_tipo_particion_interior.TabStop = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(24, 286)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(252, 48)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Nivel de estanqueidad. Renovación de aire entre espacios no habitables y el exter" & _
            "ior"
        '
        'Groupb_camara_sanitaria
        '
        Me.Groupb_camara_sanitaria.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_camara_sanitaria.Controls.Add(Me.Groupb4)
        Me.Groupb_camara_sanitaria.Controls.Add(Me.TPanel_camara_sanit_1si_2no)
        Me.Groupb_camara_sanitaria.Controls.Add(Me.TPanel_camara_sanit_1si_2si)
        Me.Groupb_camara_sanitaria.Controls.Add(Me.TPanel_camara_sanit_1no_2si)
        Me.Groupb_camara_sanitaria.ForeColor = System.Drawing.Color.Black
        Me.Groupb_camara_sanitaria.Location = New System.Drawing.Point(8, 54)
        Me.Groupb_camara_sanitaria.Name = "Groupb_camara_sanitaria"
        Me.Groupb_camara_sanitaria.Size = New System.Drawing.Size(704, 436)
        Me.Groupb_camara_sanitaria.TabIndex = 10
        Me.Groupb_camara_sanitaria.TabStop = False
        Me.Groupb_camara_sanitaria.Text = Nothing
        '
        'Groupb4
        '
        Me.Groupb4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb4.Controls.Add(Me.ck_condiciones_2)
        Me.Groupb4.Controls.Add(Me.ck_condiciones_1)
        Me.Groupb4.Location = New System.Drawing.Point(16, 12)
        Me.Groupb4.Name = "Groupb4"
        Me.Groupb4.Size = New System.Drawing.Size(682, 72)
        Me.Groupb4.TabIndex = 28
        Me.Groupb4.TabStop = False
        Me.Groupb4.Text = "Seleccione las condiciones que cumple la cámara de aire ventilada "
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
        'TPanel_camara_sanit_1si_2no
        '
        Me.TPanel_camara_sanit_1si_2no.Alto_fijo = 346
        Me.TPanel_camara_sanit_1si_2no.Ancho_fijo = 682
        Me.TPanel_camara_sanit_1si_2no.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_camara_sanit_1si_2no.Controls.Add(Me.Groupb8)
        Me.TPanel_camara_sanit_1si_2no.DATO10 = Nothing
        Me.TPanel_camara_sanit_1si_2no.DATO11 = Nothing
        Me.TPanel_camara_sanit_1si_2no.DATO11a = Nothing
        Me.TPanel_camara_sanit_1si_2no.DATO12 = Nothing
        Me.TPanel_camara_sanit_1si_2no.DATO3 = Nothing
        Me.TPanel_camara_sanit_1si_2no.DATO8 = Nothing
        Me.TPanel_camara_sanit_1si_2no.DATO9 = Nothing
        Me.TPanel_camara_sanit_1si_2no.Location = New System.Drawing.Point(16, 88)
        Me.TPanel_camara_sanit_1si_2no.Name = "TPanel_camara_sanit_1si_2no"
        Me.TPanel_camara_sanit_1si_2no.Size = New System.Drawing.Size(682, 346)
        Me.TPanel_camara_sanit_1si_2no.TabIndex = 54
        Me.TPanel_camara_sanit_1si_2no.Visible = False
        '
        'Groupb8
        '
        Me.Groupb8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb8.Controls.Add(Me.link_editar_resistencia_camara_san_E131)
        Me.Groupb8.Controls.Add(Me.ccf_estanqueidad_camara_san_E131)
        Me.Groupb8.Controls.Add(Me.Label25)
        Me.Groupb8.Controls.Add(Me.radio_camara_san_caso3)
        Me.Groupb8.Controls.Add(Me.radio_camara_san_caso2)
        Me.Groupb8.Controls.Add(Me.radio_camara_san_caso1)
        Me.Groupb8.Controls.Add(Me.link_resistencia_camara_san_E131)
        Me.Groupb8.Controls.Add(Me.tb_area_interior_camara_san_E131)
        Me.Groupb8.Controls.Add(Me.Label26)
        Me.Groupb8.Controls.Add(Me.tb_area_exterior_camara_san_E131)
        Me.Groupb8.Controls.Add(Me.tb_transmitancia_peche_camara_san_E131)
        Me.Groupb8.Controls.Add(Me.Label27)
        Me.Groupb8.Controls.Add(Me.PictureBox_camara_sanitaria_casos)
        Me.Groupb8.Controls.Add(Me.Label28)
        Me.Groupb8.Controls.Add(Me.tb_transmitancia_camara_san_E131)
        Me.Groupb8.Controls.Add(Me.Label29)
        Me.Groupb8.Location = New System.Drawing.Point(0, -8)
        Me.Groupb8.Name = "Groupb8"
        Me.Groupb8.Size = New System.Drawing.Size(682, 352)
        Me.Groupb8.TabIndex = 33
        Me.Groupb8.TabStop = False
        Me.Groupb8.Text = Nothing
        '
        'link_editar_resistencia_camara_san_E131
        '
        Me.link_editar_resistencia_camara_san_E131.Location = New System.Drawing.Point(419, 216)
        Me.link_editar_resistencia_camara_san_E131.Name = "link_editar_resistencia_camara_san_E131"
        Me.link_editar_resistencia_camara_san_E131.Size = New System.Drawing.Size(178, 16)
        Me.link_editar_resistencia_camara_san_E131.TabIndex = 47
        Me.link_editar_resistencia_camara_san_E131.TabStop = True
        Me.link_editar_resistencia_camara_san_E131.Text = "Editar cierre seleccionado"
        Me.link_editar_resistencia_camara_san_E131.Visible = False
        '
        'ccf_estanqueidad_camara_san_E131
        '
        Me.ccf_estanqueidad_camara_san_E131.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_estanqueidad_camara_san_E131.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_estanqueidad_camara_san_E131.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccf_estanqueidad_camara_san_E131.Items.AddRange(New Object() {"Ni puertas, ni ventanas, ni aberturas de ventilación", "Todos los componentes sellados, sin aberturas de ventilación", "Todos los componentes bien sellados, pequeñas aberturas de ventilación", "Poco estanco, a causa de juntas abiertas o presencia de aberturas de ventilación p" & _
                    "ermanentes", "Poco estanco, con numerosas juntas abiertas o aberturas de ventilación permanent" & _
                    "es grandes o numerosas"})
        Me.ccf_estanqueidad_camara_san_E131.Location = New System.Drawing.Point(247, 288)
        Me.ccf_estanqueidad_camara_san_E131.Name = "ccf_estanqueidad_camara_san_E131"
        Me.ccf_estanqueidad_camara_san_E131.Size = New System.Drawing.Size(422, 21)
        Me.ccf_estanqueidad_camara_san_E131.TabIndex = 45
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(11, 264)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(560, 20)
        Me.Label25.TabIndex = 44
        Me.Label25.Text = "Área del cerramiento entre el espacio no habitable y el exterior (Aue)"
        '
        'radio_camara_san_caso3
        '
        Me.radio_camara_san_caso3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_camara_san_caso3.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_camara_san_caso3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_camara_san_caso3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_camara_san_caso3.ForeColor = System.Drawing.Color.Black
        Me.radio_camara_san_caso3.Location = New System.Drawing.Point(440, 16)
        Me.radio_camara_san_caso3.Name = "radio_camara_san_caso3"
        Me.radio_camara_san_caso3.Size = New System.Drawing.Size(226, 34)
        Me.radio_camara_san_caso3.TabIndex = 43
        Me.radio_camara_san_caso3.Text = "Espacio habitable en contacto con espacios no habitables (caso 3)"
        '
        'radio_camara_san_caso2
        '
        Me.radio_camara_san_caso2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_camara_san_caso2.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_camara_san_caso2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_camara_san_caso2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_camara_san_caso2.ForeColor = System.Drawing.Color.Black
        Me.radio_camara_san_caso2.Location = New System.Drawing.Point(223, 16)
        Me.radio_camara_san_caso2.Name = "radio_camara_san_caso2"
        Me.radio_camara_san_caso2.Size = New System.Drawing.Size(232, 34)
        Me.radio_camara_san_caso2.TabIndex = 42
        Me.radio_camara_san_caso2.Text = "Espacio habitable en contacto con espacios no habitables (caso 2)"
        '
        'radio_camara_san_caso1
        '
        Me.radio_camara_san_caso1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_camara_san_caso1.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_camara_san_caso1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_camara_san_caso1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_camara_san_caso1.ForeColor = System.Drawing.Color.Black
        Me.radio_camara_san_caso1.Location = New System.Drawing.Point(8, 16)
        Me.radio_camara_san_caso1.Name = "radio_camara_san_caso1"
        Me.radio_camara_san_caso1.Size = New System.Drawing.Size(217, 34)
        Me.radio_camara_san_caso1.TabIndex = 41
        Me.radio_camara_san_caso1.Text = "Espacio habitable en contacto con espacios no habitables (caso 1)"
        '
        'link_resistencia_camara_san_E131
        '
        Me.link_resistencia_camara_san_E131.Location = New System.Drawing.Point(419, 200)
        Me.link_resistencia_camara_san_E131.Name = "link_resistencia_camara_san_E131"
        Me.link_resistencia_camara_san_E131.Size = New System.Drawing.Size(80, 16)
        Me.link_resistencia_camara_san_E131.TabIndex = 40
        Me.link_resistencia_camara_san_E131.TabStop = True
        Me.link_resistencia_camara_san_E131.Text = "Calcular"
        '
        'tb_area_interior_camara_san_E131
        '
        Me.tb_area_interior_camara_san_E131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_area_interior_camara_san_E131.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_area_interior_camara_san_E131.Location = New System.Drawing.Point(603, 228)
        Me.tb_area_interior_camara_san_E131.Name = "tb_area_interior_camara_san_E131"
        Me.tb_area_interior_camara_san_E131.Size = New System.Drawing.Size(64, 23)
        Me.tb_area_interior_camara_san_E131.TabIndex = 39
        Me.tb_area_interior_camara_san_E131.Text = "0"
        Me.tb_area_interior_camara_san_E131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(11, 232)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(560, 20)
        Me.Label26.TabIndex = 38
        Me.Label26.Text = "Área de la partición interior entre el espacio habitable y el espacio no habitabl" & _
            "e (Aiu)"
        '
        'tb_area_exterior_camara_san_E131
        '
        Me.tb_area_exterior_camara_san_E131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_area_exterior_camara_san_E131.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_area_exterior_camara_san_E131.Location = New System.Drawing.Point(603, 260)
        Me.tb_area_exterior_camara_san_E131.Name = "tb_area_exterior_camara_san_E131"
        Me.tb_area_exterior_camara_san_E131.Size = New System.Drawing.Size(64, 23)
        Me.tb_area_exterior_camara_san_E131.TabIndex = 37
        Me.tb_area_exterior_camara_san_E131.Text = "0"
        Me.tb_area_exterior_camara_san_E131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb_transmitancia_peche_camara_san_E131
        '
        Me.tb_transmitancia_peche_camara_san_E131.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_transmitancia_peche_camara_san_E131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_transmitancia_peche_camara_san_E131.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_transmitancia_peche_camara_san_E131.Location = New System.Drawing.Point(603, 192)
        Me.tb_transmitancia_peche_camara_san_E131.Name = "tb_transmitancia_peche_camara_san_E131"
        Me.tb_transmitancia_peche_camara_san_E131.ReadOnly = True
        Me.tb_transmitancia_peche_camara_san_E131.Size = New System.Drawing.Size(64, 23)
        Me.tb_transmitancia_peche_camara_san_E131.TabIndex = 36
        Me.tb_transmitancia_peche_camara_san_E131.Text = "0"
        Me.tb_transmitancia_peche_camara_san_E131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(11, 200)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(380, 24)
        Me.Label27.TabIndex = 35
        Me.Label27.Text = "Transmitancia térmica de la partición interior Up U  (W/m²K)"
        '
        'PictureBox_camara_sanitaria_casos
        '
        Me.PictureBox_camara_sanitaria_casos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_camara_sanitaria_casos.Location = New System.Drawing.Point(32, 54)
        Me.PictureBox_camara_sanitaria_casos.Name = "PictureBox_camara_sanitaria_casos"
        Me.PictureBox_camara_sanitaria_casos.Size = New System.Drawing.Size(584, 134)
        Me.PictureBox_camara_sanitaria_casos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_camara_sanitaria_casos.TabIndex = 34
        Me.PictureBox_camara_sanitaria_casos.TabStop = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(11, 280)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(252, 48)
        Me.Label28.TabIndex = 46
        Me.Label28.Text = "Nivel de estanqueidad. Renovación de aire entre espacios no habitables y el exter" & _
            "ior"
        '
        'tb_transmitancia_camara_san_E131
        '
        Me.tb_transmitancia_camara_san_E131.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_transmitancia_camara_san_E131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_transmitancia_camara_san_E131.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_transmitancia_camara_san_E131.Location = New System.Drawing.Point(600, 320)
        Me.tb_transmitancia_camara_san_E131.Name = "tb_transmitancia_camara_san_E131"
        Me.tb_transmitancia_camara_san_E131.ReadOnly = True
        Me.tb_transmitancia_camara_san_E131.Size = New System.Drawing.Size(64, 23)
        Me.tb_transmitancia_camara_san_E131.TabIndex = 24
        Me.tb_transmitancia_camara_san_E131.Text = "0"
        Me.tb_transmitancia_camara_san_E131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(368, 320)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(244, 24)
        Me.Label29.TabIndex = 23
        Me.Label29.Text = "Transmitancia térmica U  (W/m²K)"
        '
        'TPanel_camara_sanit_1si_2si
        '
        Me.TPanel_camara_sanit_1si_2si.Alto_fijo = 280
        Me.TPanel_camara_sanit_1si_2si.Ancho_fijo = 678
        Me.TPanel_camara_sanit_1si_2si.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_camara_sanit_1si_2si.Controls.Add(Me.Groupb7)
        Me.TPanel_camara_sanit_1si_2si.DATO10 = Nothing
        Me.TPanel_camara_sanit_1si_2si.DATO11 = Nothing
        Me.TPanel_camara_sanit_1si_2si.DATO11a = Nothing
        Me.TPanel_camara_sanit_1si_2si.DATO12 = Nothing
        Me.TPanel_camara_sanit_1si_2si.DATO3 = Nothing
        Me.TPanel_camara_sanit_1si_2si.DATO8 = Nothing
        Me.TPanel_camara_sanit_1si_2si.DATO9 = Nothing
        Me.TPanel_camara_sanit_1si_2si.Location = New System.Drawing.Point(18, 90)
        Me.TPanel_camara_sanit_1si_2si.Name = "TPanel_camara_sanit_1si_2si"
        Me.TPanel_camara_sanit_1si_2si.Size = New System.Drawing.Size(678, 280)
        Me.TPanel_camara_sanit_1si_2si.TabIndex = 53
        Me.TPanel_camara_sanit_1si_2si.Visible = False
        '
        'Groupb7
        '
        Me.Groupb7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb7.Controls.Add(Me.Pict_Imaxe_camaras_sanitarias)
        Me.Groupb7.Controls.Add(Me.tb_profundidad_camara_sanitaria)
        Me.Groupb7.Controls.Add(Me.Label19)
        Me.Groupb7.Controls.Add(Me.tb_area_camara_sanitaria)
        Me.Groupb7.Controls.Add(Me.Label20)
        Me.Groupb7.Controls.Add(Me.tb_lonxitude_perimetro_camara_sanitaria)
        Me.Groupb7.Controls.Add(Me.Label21)
        Me.Groupb7.Controls.Add(Me.tb_resistencia_camara_sanitaria)
        Me.Groupb7.Controls.Add(Me.Link_editar_peche_camara_sanitaria)
        Me.Groupb7.Controls.Add(Me.Label22)
        Me.Groupb7.Controls.Add(Me.Link_calcular_peche_camara_sanitaria)
        Me.Groupb7.Controls.Add(Me.tb_transmitancia_camara_sanitaria)
        Me.Groupb7.Controls.Add(Me.Label18)
        Me.Groupb7.Location = New System.Drawing.Point(0, -8)
        Me.Groupb7.Name = "Groupb7"
        Me.Groupb7.Size = New System.Drawing.Size(678, 278)
        Me.Groupb7.TabIndex = 33
        Me.Groupb7.TabStop = False
        Me.Groupb7.Text = Nothing
        '
        'Pict_Imaxe_camaras_sanitarias
        '
        Me.Pict_Imaxe_camaras_sanitarias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pict_Imaxe_camaras_sanitarias.Location = New System.Drawing.Point(4, 14)
        Me.Pict_Imaxe_camaras_sanitarias.Name = "Pict_Imaxe_camaras_sanitarias"
        Me.Pict_Imaxe_camaras_sanitarias.Size = New System.Drawing.Size(354, 244)
        Me.Pict_Imaxe_camaras_sanitarias.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_Imaxe_camaras_sanitarias.TabIndex = 0
        Me.Pict_Imaxe_camaras_sanitarias.TabStop = False
        '
        'tb_profundidad_camara_sanitaria
        '
        Me.tb_profundidad_camara_sanitaria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_profundidad_camara_sanitaria.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_profundidad_camara_sanitaria.Location = New System.Drawing.Point(598, 48)
        Me.tb_profundidad_camara_sanitaria.Name = "tb_profundidad_camara_sanitaria"
        Me.tb_profundidad_camara_sanitaria.Size = New System.Drawing.Size(64, 23)
        Me.tb_profundidad_camara_sanitaria.TabIndex = 22
        Me.tb_profundidad_camara_sanitaria.Text = "0"
        Me.tb_profundidad_camara_sanitaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tb_profundidad_camara_sanitaria.Visible = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(366, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(238, 22)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "Profundidad de la solera (m)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Visible = False
        '
        'tb_area_camara_sanitaria
        '
        Me.tb_area_camara_sanitaria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_area_camara_sanitaria.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_area_camara_sanitaria.Location = New System.Drawing.Point(598, 204)
        Me.tb_area_camara_sanitaria.Name = "tb_area_camara_sanitaria"
        Me.tb_area_camara_sanitaria.Size = New System.Drawing.Size(64, 23)
        Me.tb_area_camara_sanitaria.TabIndex = 20
        Me.tb_area_camara_sanitaria.Text = "0"
        Me.tb_area_camara_sanitaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(366, 208)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(226, 18)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "Área de la solera (m²)"
        '
        'tb_lonxitude_perimetro_camara_sanitaria
        '
        Me.tb_lonxitude_perimetro_camara_sanitaria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_lonxitude_perimetro_camara_sanitaria.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_lonxitude_perimetro_camara_sanitaria.Location = New System.Drawing.Point(598, 138)
        Me.tb_lonxitude_perimetro_camara_sanitaria.Name = "tb_lonxitude_perimetro_camara_sanitaria"
        Me.tb_lonxitude_perimetro_camara_sanitaria.Size = New System.Drawing.Size(64, 23)
        Me.tb_lonxitude_perimetro_camara_sanitaria.TabIndex = 18
        Me.tb_lonxitude_perimetro_camara_sanitaria.Text = "0"
        Me.tb_lonxitude_perimetro_camara_sanitaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(366, 144)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(240, 24)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "Longitud del perímetro de la solera (m)"
        '
        'tb_resistencia_camara_sanitaria
        '
        Me.tb_resistencia_camara_sanitaria.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_resistencia_camara_sanitaria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_resistencia_camara_sanitaria.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_resistencia_camara_sanitaria.Location = New System.Drawing.Point(598, 88)
        Me.tb_resistencia_camara_sanitaria.Name = "tb_resistencia_camara_sanitaria"
        Me.tb_resistencia_camara_sanitaria.ReadOnly = True
        Me.tb_resistencia_camara_sanitaria.Size = New System.Drawing.Size(64, 23)
        Me.tb_resistencia_camara_sanitaria.TabIndex = 16
        Me.tb_resistencia_camara_sanitaria.Text = "0"
        Me.tb_resistencia_camara_sanitaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Link_editar_peche_camara_sanitaria
        '
        Me.Link_editar_peche_camara_sanitaria.Location = New System.Drawing.Point(374, 120)
        Me.Link_editar_peche_camara_sanitaria.Name = "Link_editar_peche_camara_sanitaria"
        Me.Link_editar_peche_camara_sanitaria.Size = New System.Drawing.Size(176, 16)
        Me.Link_editar_peche_camara_sanitaria.TabIndex = 29
        Me.Link_editar_peche_camara_sanitaria.TabStop = True
        Me.Link_editar_peche_camara_sanitaria.Text = "Editar peche seleccionado"
        Me.Link_editar_peche_camara_sanitaria.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Link_editar_peche_camara_sanitaria.Visible = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(366, 88)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(238, 18)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "Resistencia térmica Rf (m² K/W)"
        '
        'Link_calcular_peche_camara_sanitaria
        '
        Me.Link_calcular_peche_camara_sanitaria.Location = New System.Drawing.Point(470, 104)
        Me.Link_calcular_peche_camara_sanitaria.Name = "Link_calcular_peche_camara_sanitaria"
        Me.Link_calcular_peche_camara_sanitaria.Size = New System.Drawing.Size(82, 16)
        Me.Link_calcular_peche_camara_sanitaria.TabIndex = 25
        Me.Link_calcular_peche_camara_sanitaria.TabStop = True
        Me.Link_calcular_peche_camara_sanitaria.Text = "Calcular"
        Me.Link_calcular_peche_camara_sanitaria.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tb_transmitancia_camara_sanitaria
        '
        Me.tb_transmitancia_camara_sanitaria.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_transmitancia_camara_sanitaria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_transmitancia_camara_sanitaria.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_transmitancia_camara_sanitaria.Location = New System.Drawing.Point(598, 236)
        Me.tb_transmitancia_camara_sanitaria.Name = "tb_transmitancia_camara_sanitaria"
        Me.tb_transmitancia_camara_sanitaria.ReadOnly = True
        Me.tb_transmitancia_camara_sanitaria.Size = New System.Drawing.Size(64, 23)
        Me.tb_transmitancia_camara_sanitaria.TabIndex = 24
        Me.tb_transmitancia_camara_sanitaria.Text = "0"
        Me.tb_transmitancia_camara_sanitaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(366, 240)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(244, 24)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "Transmitancia térmica U  (W/m²K)"
        '
        'TPanel_camara_sanit_1no_2si
        '
        Me.TPanel_camara_sanit_1no_2si.Alto_fijo = 240
        Me.TPanel_camara_sanit_1no_2si.Ancho_fijo = 680
        Me.TPanel_camara_sanit_1no_2si.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_camara_sanit_1no_2si.Controls.Add(Me.Groupb6)
        Me.TPanel_camara_sanit_1no_2si.DATO10 = Nothing
        Me.TPanel_camara_sanit_1no_2si.DATO11 = Nothing
        Me.TPanel_camara_sanit_1no_2si.DATO11a = Nothing
        Me.TPanel_camara_sanit_1no_2si.DATO12 = Nothing
        Me.TPanel_camara_sanit_1no_2si.DATO3 = Nothing
        Me.TPanel_camara_sanit_1no_2si.DATO8 = Nothing
        Me.TPanel_camara_sanit_1no_2si.DATO9 = Nothing
        Me.TPanel_camara_sanit_1no_2si.Location = New System.Drawing.Point(18, 90)
        Me.TPanel_camara_sanit_1no_2si.Name = "TPanel_camara_sanit_1no_2si"
        Me.TPanel_camara_sanit_1no_2si.Size = New System.Drawing.Size(680, 240)
        Me.TPanel_camara_sanit_1no_2si.TabIndex = 52
        Me.TPanel_camara_sanit_1no_2si.Visible = False
        '
        'Groupb6
        '
        Me.Groupb6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb6.Controls.Add(Me.link_calcular_peche_camara_san_E11)
        Me.Groupb6.Controls.Add(Me.tb_transmitancia_peche_camara_san_E11)
        Me.Groupb6.Controls.Add(Me.Label23)
        Me.Groupb6.Controls.Add(Me.tb_nome_peche_camara_san_E11)
        Me.Groupb6.Controls.Add(Me.link_editar_peche_camara_san_E11)
        Me.Groupb6.Controls.Add(Me.Label24)
        Me.Groupb6.Location = New System.Drawing.Point(0, -8)
        Me.Groupb6.Name = "Groupb6"
        Me.Groupb6.Size = New System.Drawing.Size(680, 240)
        Me.Groupb6.TabIndex = 33
        Me.Groupb6.TabStop = False
        Me.Groupb6.Text = Nothing
        '
        'link_calcular_peche_camara_san_E11
        '
        Me.link_calcular_peche_camara_san_E11.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.link_calcular_peche_camara_san_E11.Location = New System.Drawing.Point(40, 64)
        Me.link_calcular_peche_camara_san_E11.Name = "link_calcular_peche_camara_san_E11"
        Me.link_calcular_peche_camara_san_E11.Size = New System.Drawing.Size(192, 18)
        Me.link_calcular_peche_camara_san_E11.TabIndex = 29
        Me.link_calcular_peche_camara_san_E11.TabStop = True
        Me.link_calcular_peche_camara_san_E11.Text = "Calcular"
        Me.link_calcular_peche_camara_san_E11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_transmitancia_peche_camara_san_E11
        '
        Me.tb_transmitancia_peche_camara_san_E11.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_transmitancia_peche_camara_san_E11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_transmitancia_peche_camara_san_E11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_transmitancia_peche_camara_san_E11.Location = New System.Drawing.Point(424, 40)
        Me.tb_transmitancia_peche_camara_san_E11.Name = "tb_transmitancia_peche_camara_san_E11"
        Me.tb_transmitancia_peche_camara_san_E11.ReadOnly = True
        Me.tb_transmitancia_peche_camara_san_E11.Size = New System.Drawing.Size(174, 23)
        Me.tb_transmitancia_peche_camara_san_E11.TabIndex = 28
        Me.tb_transmitancia_peche_camara_san_E11.Text = "0"
        Me.tb_transmitancia_peche_camara_san_E11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(24, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(370, 20)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "Transmitancia térmica del cerramiento Us (W/m² K):"
        '
        'tb_nome_peche_camara_san_E11
        '
        Me.tb_nome_peche_camara_san_E11.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_nome_peche_camara_san_E11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_nome_peche_camara_san_E11.Location = New System.Drawing.Point(384, 120)
        Me.tb_nome_peche_camara_san_E11.Multiline = True
        Me.tb_nome_peche_camara_san_E11.Name = "tb_nome_peche_camara_san_E11"
        Me.tb_nome_peche_camara_san_E11.Size = New System.Drawing.Size(222, 48)
        Me.tb_nome_peche_camara_san_E11.TabIndex = 32
        Me.tb_nome_peche_camara_san_E11.Text = ""
        Me.tb_nome_peche_camara_san_E11.Visible = False
        '
        'link_editar_peche_camara_san_E11
        '
        Me.link_editar_peche_camara_san_E11.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.link_editar_peche_camara_san_E11.Location = New System.Drawing.Point(40, 88)
        Me.link_editar_peche_camara_san_E11.Name = "link_editar_peche_camara_san_E11"
        Me.link_editar_peche_camara_san_E11.Size = New System.Drawing.Size(192, 18)
        Me.link_editar_peche_camara_san_E11.TabIndex = 30
        Me.link_editar_peche_camara_san_E11.TabStop = True
        Me.link_editar_peche_camara_san_E11.Text = "Editar cerramiento escogido"
        Me.link_editar_peche_camara_san_E11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.link_editar_peche_camara_san_E11.Visible = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(24, 136)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(370, 20)
        Me.Label24.TabIndex = 31
        Me.Label24.Text = "Nombre del cerramiento seleccionado:"
        Me.Label24.Visible = False
        '
        'TransPanel_suelos_cto_aire_exterior
        '
        Me.TransPanel_suelos_cto_aire_exterior.Alto_fijo = 408
        Me.TransPanel_suelos_cto_aire_exterior.Ancho_fijo = 722
        Me.TransPanel_suelos_cto_aire_exterior.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel_suelos_cto_aire_exterior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel_suelos_cto_aire_exterior.Controls.Add(Me.Groupb3)
        Me.TransPanel_suelos_cto_aire_exterior.DATO10 = Nothing
        Me.TransPanel_suelos_cto_aire_exterior.DATO11 = Nothing
        Me.TransPanel_suelos_cto_aire_exterior.DATO11a = Nothing
        Me.TransPanel_suelos_cto_aire_exterior.DATO12 = Nothing
        Me.TransPanel_suelos_cto_aire_exterior.DATO3 = Nothing
        Me.TransPanel_suelos_cto_aire_exterior.DATO8 = Nothing
        Me.TransPanel_suelos_cto_aire_exterior.DATO9 = Nothing
        Me.TransPanel_suelos_cto_aire_exterior.Location = New System.Drawing.Point(32, 138)
        Me.TransPanel_suelos_cto_aire_exterior.Name = "TransPanel_suelos_cto_aire_exterior"
        Me.TransPanel_suelos_cto_aire_exterior.Size = New System.Drawing.Size(662, 290)
        Me.TransPanel_suelos_cto_aire_exterior.TabIndex = 51
        Me.TransPanel_suelos_cto_aire_exterior.Visible = False
        '
        'Groupb3
        '
        Me.Groupb3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb3.Controls.Add(Me.link_calcular_peche_contacto_aire)
        Me.Groupb3.Controls.Add(Me.tb_transmitancia_peche_contacto_aire)
        Me.Groupb3.Controls.Add(Me.Label12)
        Me.Groupb3.Controls.Add(Me.tb_nome_peche_contacto_aire)
        Me.Groupb3.Controls.Add(Me.link_editar_peche_contacto_aire)
        Me.Groupb3.Controls.Add(Me.Label11)
        Me.Groupb3.Location = New System.Drawing.Point(6, 28)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(706, 240)
        Me.Groupb3.TabIndex = 33
        Me.Groupb3.TabStop = False
        Me.Groupb3.Text = "Datos del cerramiento"
        '
        'link_calcular_peche_contacto_aire
        '
        Me.link_calcular_peche_contacto_aire.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.link_calcular_peche_contacto_aire.Location = New System.Drawing.Point(48, 112)
        Me.link_calcular_peche_contacto_aire.Name = "link_calcular_peche_contacto_aire"
        Me.link_calcular_peche_contacto_aire.Size = New System.Drawing.Size(192, 18)
        Me.link_calcular_peche_contacto_aire.TabIndex = 29
        Me.link_calcular_peche_contacto_aire.TabStop = True
        Me.link_calcular_peche_contacto_aire.Text = "Calcular"
        Me.link_calcular_peche_contacto_aire.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_transmitancia_peche_contacto_aire
        '
        Me.tb_transmitancia_peche_contacto_aire.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_transmitancia_peche_contacto_aire.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_transmitancia_peche_contacto_aire.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_transmitancia_peche_contacto_aire.Location = New System.Drawing.Point(432, 88)
        Me.tb_transmitancia_peche_contacto_aire.Name = "tb_transmitancia_peche_contacto_aire"
        Me.tb_transmitancia_peche_contacto_aire.ReadOnly = True
        Me.tb_transmitancia_peche_contacto_aire.Size = New System.Drawing.Size(176, 23)
        Me.tb_transmitancia_peche_contacto_aire.TabIndex = 28
        Me.tb_transmitancia_peche_contacto_aire.Text = "0"
        Me.tb_transmitancia_peche_contacto_aire.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(32, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(370, 20)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Transmitancia térmica del cerramiento Us (W/m² K):"
        '
        'tb_nome_peche_contacto_aire
        '
        Me.tb_nome_peche_contacto_aire.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_nome_peche_contacto_aire.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_nome_peche_contacto_aire.Location = New System.Drawing.Point(424, 184)
        Me.tb_nome_peche_contacto_aire.Multiline = True
        Me.tb_nome_peche_contacto_aire.Name = "tb_nome_peche_contacto_aire"
        Me.tb_nome_peche_contacto_aire.Size = New System.Drawing.Size(222, 48)
        Me.tb_nome_peche_contacto_aire.TabIndex = 32
        Me.tb_nome_peche_contacto_aire.Text = ""
        Me.tb_nome_peche_contacto_aire.Visible = False
        '
        'link_editar_peche_contacto_aire
        '
        Me.link_editar_peche_contacto_aire.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.link_editar_peche_contacto_aire.Location = New System.Drawing.Point(48, 136)
        Me.link_editar_peche_contacto_aire.Name = "link_editar_peche_contacto_aire"
        Me.link_editar_peche_contacto_aire.Size = New System.Drawing.Size(192, 18)
        Me.link_editar_peche_contacto_aire.TabIndex = 30
        Me.link_editar_peche_contacto_aire.TabStop = True
        Me.link_editar_peche_contacto_aire.Text = "Editar cerramiento escogido"
        Me.link_editar_peche_contacto_aire.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.link_editar_peche_contacto_aire.Visible = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(24, 184)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(370, 20)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "Nombre del cerramiento seleccionado:"
        Me.Label11.Visible = False
        '
        'radio_suelo_apoyado_terreno
        '
        Me.radio_suelo_apoyado_terreno.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_suelo_apoyado_terreno.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_suelo_apoyado_terreno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_suelo_apoyado_terreno.Location = New System.Drawing.Point(28, 38)
        Me.radio_suelo_apoyado_terreno.Name = "radio_suelo_apoyado_terreno"
        Me.radio_suelo_apoyado_terreno.Size = New System.Drawing.Size(446, 17)
        Me.radio_suelo_apoyado_terreno.TabIndex = 52
        Me.radio_suelo_apoyado_terreno.Text = "Suelos apoyados sobre el terreno"
        '
        'radio_suelo_cto_espacio_nohabitables
        '
        Me.radio_suelo_cto_espacio_nohabitables.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_suelo_cto_espacio_nohabitables.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_suelo_cto_espacio_nohabitables.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_suelo_cto_espacio_nohabitables.Location = New System.Drawing.Point(28, 58)
        Me.radio_suelo_cto_espacio_nohabitables.Name = "radio_suelo_cto_espacio_nohabitables"
        Me.radio_suelo_cto_espacio_nohabitables.Size = New System.Drawing.Size(446, 17)
        Me.radio_suelo_cto_espacio_nohabitables.TabIndex = 53
        Me.radio_suelo_cto_espacio_nohabitables.Text = "Suelos en contacto con espacios no habitables"
        '
        'radio_suelos_aire_exterior
        '
        Me.radio_suelos_aire_exterior.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_suelos_aire_exterior.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_suelos_aire_exterior.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_suelos_aire_exterior.Location = New System.Drawing.Point(28, 78)
        Me.radio_suelos_aire_exterior.Name = "radio_suelos_aire_exterior"
        Me.radio_suelos_aire_exterior.Size = New System.Drawing.Size(446, 17)
        Me.radio_suelos_aire_exterior.TabIndex = 54
        Me.radio_suelos_aire_exterior.Text = "Suelos en contacto con el aire exterior"
        '
        'form_tipo_cerr
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(768, 645)
        Me.Controls.Add(Me.radio_suelos_aire_exterior)
        Me.Controls.Add(Me.radio_suelo_cto_espacio_nohabitables)
        Me.Controls.Add(Me.radio_suelo_apoyado_terreno)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.lb_titulo_suelos_contacto_terreno)
        Me.Controls.Add(Me.TransPanel_suelos_cto_espacio_no_hab)
        Me.Controls.Add(Me.TransPanel_suelos_cto_aire_exterior)
        Me.Controls.Add(Me.TransPanel_suelos_cto_terreno)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form_tipo_cerr"
        Me.Text = "Suelos en contacto con el terreno"
        Me.TransPanel1.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.TransPanel2.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.TransPanel_suelos_cto_terreno.ResumeLayout(False)
        Me.TransPanel_suelos_cto_espacio_no_hab.ResumeLayout(False)
        Me.Groupb5.ResumeLayout(False)
        Me.Groupb_particion_interior.ResumeLayout(False)
        Me.Groupb_camara_sanitaria.ResumeLayout(False)
        Me.Groupb4.ResumeLayout(False)
        Me.TPanel_camara_sanit_1si_2no.ResumeLayout(False)
        Me.Groupb8.ResumeLayout(False)
        Me.TPanel_camara_sanit_1si_2si.ResumeLayout(False)
        Me.Groupb7.ResumeLayout(False)
        Me.TPanel_camara_sanit_1no_2si.ResumeLayout(False)
        Me.Groupb6.ResumeLayout(False)
        Me.TransPanel_suelos_cto_aire_exterior.ResumeLayout(False)
        Me.Groupb3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
