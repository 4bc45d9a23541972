Partial Public Class Control_fachadas
    Inherits System.Windows.Forms.UserControl

    'NOTA: o seguinte procedemento é necesario para o Diseñador de Windows Forms
    'Pódese modificar empregando o Diseñador de Windows Forms.  
    'O código de modificación co editor de código pode causar erros no Diseñador.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_fachadas))
        Me.Lbl_nmuros = New System.Windows.Forms.Label
        Me.pnl_datos = New System.Windows.Forms.Panel
        Me.Lkl_Eliminar = New System.Windows.Forms.LinkLabel
        Me.Lkl_Engadir = New System.Windows.Forms.LinkLabel
        Me.Ccf_tipo_terreo = New controles.control_combo_flat
        Me.Lkl_tipo_terreo = New System.Windows.Forms.LinkLabel
        Me.Panel_01 = New System.Windows.Forms.Panel
        Me.TransPanel_01 = New controles.TransPanel(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Control_advertencia_altura_do_edificio = New controles.control_advertencia
        Me.Lkl_2_3_1 = New System.Windows.Forms.LinkLabel
        Me.Txt_grao_impermeabilidade_CTE = New System.Windows.Forms.TextBox
        Me.Ccf_zona_pluviometrica_promedios = New controles.control_combo_flat
        Me.Lkl_zona_pluviometrica = New System.Windows.Forms.LinkLabel
        Me.Txt_grado_de_exposicion_ao_vento = New System.Windows.Forms.TextBox
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.Ccf_altura_edificio = New controles.control_combo_flat
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Txt_entorno_edificio = New System.Windows.Forms.TextBox
        Me.Ccf_zona_eolica = New controles.control_combo_flat
        Me.Lkl_zona_eolica = New System.Windows.Forms.LinkLabel
        Me.Lkl_clase_entorno = New System.Windows.Forms.LinkLabel
        Me.Lkl_03 = New System.Windows.Forms.LinkLabel
        Me.Ccf_grao_impermeabilidade = New controles.control_combo_flat
        Me.Lkl_grao_impermeabilidade = New System.Windows.Forms.LinkLabel
        Me.Control_advertencia_grao_impermeabilidade = New controles.control_advertencia
        Me.Lkl_J2 = New System.Windows.Forms.LinkLabel
        Me.Lkl_J1 = New System.Windows.Forms.LinkLabel
        Me.Lkl_H1 = New System.Windows.Forms.LinkLabel
        Me.Control_advertencia_H = New controles.control_advertencia
        Me.Control_advertencia_J = New controles.control_advertencia
        Me.Ckb_J1 = New System.Windows.Forms.CheckBox
        Me.Ckb_J2 = New System.Windows.Forms.CheckBox
        Me.Ckb_H1 = New System.Windows.Forms.CheckBox
        Me.Lkl_J = New System.Windows.Forms.LinkLabel
        Me.Lkl_H = New System.Windows.Forms.LinkLabel
        Me.Lkl_C2 = New System.Windows.Forms.LinkLabel
        Me.Lkl_C1 = New System.Windows.Forms.LinkLabel
        Me.Lkl_R2 = New System.Windows.Forms.LinkLabel
        Me.Lkl_R1 = New System.Windows.Forms.LinkLabel
        Me.Control_advertencia_R = New controles.control_advertencia
        Me.Control_advertencia_N = New controles.control_advertencia
        Me.Control_advertencia_C = New controles.control_advertencia
        Me.Txt_condicions_solo_CTE = New System.Windows.Forms.TextBox
        Me.Lkl_condicions_muro = New System.Windows.Forms.LinkLabel
        Me.Control_advertencia_B = New controles.control_advertencia
        Me.Ckb_C1 = New System.Windows.Forms.CheckBox
        Me.Ckb_C2 = New System.Windows.Forms.CheckBox
        Me.Ckb_R1 = New System.Windows.Forms.CheckBox
        Me.Ckb_R2 = New System.Windows.Forms.CheckBox
        Me.Lkl_B = New System.Windows.Forms.LinkLabel
        Me.Lkl_N = New System.Windows.Forms.LinkLabel
        Me.Lkl_C = New System.Windows.Forms.LinkLabel
        Me.Lkl_R = New System.Windows.Forms.LinkLabel
        Me.Ccf_revestimento_exterior = New controles.control_combo_flat
        Me.Lkl_02 = New System.Windows.Forms.LinkLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Control_interrogacion_01 = New controles.Control_interrogacion
        Me.Lkl_2_3_2 = New System.Windows.Forms.LinkLabel
        Me.Control_advertencia_condicions_esixidas = New controles.control_advertencia
        Me.Lkl_N2 = New System.Windows.Forms.LinkLabel
        Me.Lkl_N1 = New System.Windows.Forms.LinkLabel
        Me.Ckb_N1 = New System.Windows.Forms.CheckBox
        Me.Ckb_N2 = New System.Windows.Forms.CheckBox
        Me.LkL_B3 = New System.Windows.Forms.LinkLabel
        Me.Ckb_B3 = New System.Windows.Forms.CheckBox
        Me.LkL_B2 = New System.Windows.Forms.LinkLabel
        Me.LkL_B1 = New System.Windows.Forms.LinkLabel
        Me.Ckb_B1 = New System.Windows.Forms.CheckBox
        Me.Ckb_B2 = New System.Windows.Forms.CheckBox
        Me.Lkl_R3 = New System.Windows.Forms.LinkLabel
        Me.Ckb_R3 = New System.Windows.Forms.CheckBox
        Me.Ccf_E_dunha_folla = New controles.control_combo_flat
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.TransPanel_02 = New controles.TransPanel(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_01.SuspendLayout()
        Me.TransPanel_01.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TransPanel_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_nmuros
        '
        Me.Lbl_nmuros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_nmuros.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_nmuros.ForeColor = System.Drawing.Color.Black
        Me.Lbl_nmuros.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_nmuros.Name = "Lbl_nmuros"
        Me.Lbl_nmuros.Size = New System.Drawing.Size(320, 27)
        Me.Lbl_nmuros.TabIndex = 0
        Me.Lbl_nmuros.Text = "Fachadas"
        Me.Lbl_nmuros.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_datos
        '
        Me.pnl_datos.AutoScroll = True
        Me.pnl_datos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_datos.Location = New System.Drawing.Point(-1, -1)
        Me.pnl_datos.Name = "pnl_datos"
        Me.pnl_datos.Size = New System.Drawing.Size(320, 361)
        Me.pnl_datos.TabIndex = 2
        '
        'Lkl_Eliminar
        '
        Me.Lkl_Eliminar.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Eliminar.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Image = CType(resources.GetObject("Lkl_Eliminar.Image"), System.Drawing.Image)
        Me.Lkl_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Eliminar.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Location = New System.Drawing.Point(232, 368)
        Me.Lkl_Eliminar.Name = "Lkl_Eliminar"
        Me.Lkl_Eliminar.Size = New System.Drawing.Size(80, 16)
        Me.Lkl_Eliminar.TabIndex = 82
        Me.Lkl_Eliminar.TabStop = True
        Me.Lkl_Eliminar.Text = "Eliminar"
        Me.Lkl_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_Engadir
        '
        Me.Lkl_Engadir.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_Engadir.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Image = CType(resources.GetObject("Lkl_Engadir.Image"), System.Drawing.Image)
        Me.Lkl_Engadir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Engadir.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Location = New System.Drawing.Point(136, 368)
        Me.Lkl_Engadir.Name = "Lkl_Engadir"
        Me.Lkl_Engadir.Size = New System.Drawing.Size(72, 16)
        Me.Lkl_Engadir.TabIndex = 81
        Me.Lkl_Engadir.TabStop = True
        Me.Lkl_Engadir.Text = "Añadir "
        Me.Lkl_Engadir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ccf_tipo_terreo
        '
        Me.Ccf_tipo_terreo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_tipo_terreo.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_tipo_terreo.DropDownWidth = 144
        Me.Ccf_tipo_terreo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_tipo_terreo.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.Ccf_tipo_terreo.Items.AddRange(New Object() {"Borde del mar o de un lago con una zona despejada de agua en la dirección del viento de una extensión mínima de 5 km", "Terreno rural llano sin obstáculos ni arbolado de importancia", "Zona rural accidentada o llana con algunos obstáculos aislados tales como árbole" & _
                    "s o construcciones pequeñas", "Zona urbana, industrial o forestal", "Centros de negocio de grandes ciudades, con profusión de edificios en altura"})
        Me.Ccf_tipo_terreo.Location = New System.Drawing.Point(283, 18)
        Me.Ccf_tipo_terreo.Name = "Ccf_tipo_terreo"
        Me.Ccf_tipo_terreo.Size = New System.Drawing.Size(144, 21)
        Me.Ccf_tipo_terreo.TabIndex = 88
        '
        'Lkl_tipo_terreo
        '
        Me.Lkl_tipo_terreo.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_tipo_terreo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_tipo_terreo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_tipo_terreo.LinkArea = New System.Windows.Forms.LinkArea(0, 16)
        Me.Lkl_tipo_terreo.LinkColor = System.Drawing.Color.Black
        Me.Lkl_tipo_terreo.Location = New System.Drawing.Point(4, 20)
        Me.Lkl_tipo_terreo.Name = "Lkl_tipo_terreo"
        Me.Lkl_tipo_terreo.Size = New System.Drawing.Size(280, 18)
        Me.Lkl_tipo_terreo.TabIndex = 87
        Me.Lkl_tipo_terreo.TabStop = True
        Me.Lkl_tipo_terreo.Text = "Tipo de terreno:"
        Me.Lkl_tipo_terreo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.White
        Me.Panel_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_01.Controls.Add(Me.Lkl_Engadir)
        Me.Panel_01.Controls.Add(Me.pnl_datos)
        Me.Panel_01.Controls.Add(Me.Lkl_Eliminar)
        Me.Panel_01.Location = New System.Drawing.Point(0, 32)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(320, 392)
        Me.Panel_01.TabIndex = 99
        '
        'TransPanel_01
        '
        Me.TransPanel_01.Alto_fijo = 180
        Me.TransPanel_01.Ancho_fijo = 454
        Me.TransPanel_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel_01.Controls.Add(Me.GroupBox2)
        Me.TransPanel_01.DATO10 = Nothing
        Me.TransPanel_01.DATO11 = Nothing
        Me.TransPanel_01.DATO11a = Nothing
        Me.TransPanel_01.DATO12 = Nothing
        Me.TransPanel_01.DATO3 = Nothing
        Me.TransPanel_01.DATO8 = Nothing
        Me.TransPanel_01.DATO9 = Nothing
        Me.TransPanel_01.Location = New System.Drawing.Point(340, 0)
        Me.TransPanel_01.Name = "TransPanel_01"
        Me.TransPanel_01.Size = New System.Drawing.Size(454, 180)
        Me.TransPanel_01.TabIndex = 100
        Me.TransPanel_01.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Control_advertencia_altura_do_edificio)
        Me.GroupBox2.Controls.Add(Me.Lkl_2_3_1)
        Me.GroupBox2.Controls.Add(Me.Txt_grao_impermeabilidade_CTE)
        Me.GroupBox2.Controls.Add(Me.Ccf_zona_pluviometrica_promedios)
        Me.GroupBox2.Controls.Add(Me.Lkl_zona_pluviometrica)
        Me.GroupBox2.Controls.Add(Me.Txt_grado_de_exposicion_ao_vento)
        Me.GroupBox2.Controls.Add(Me.LinkLabel3)
        Me.GroupBox2.Controls.Add(Me.Ccf_altura_edificio)
        Me.GroupBox2.Controls.Add(Me.LinkLabel2)
        Me.GroupBox2.Controls.Add(Me.Txt_entorno_edificio)
        Me.GroupBox2.Controls.Add(Me.Ccf_tipo_terreo)
        Me.GroupBox2.Controls.Add(Me.Lkl_tipo_terreo)
        Me.GroupBox2.Controls.Add(Me.Ccf_zona_eolica)
        Me.GroupBox2.Controls.Add(Me.Lkl_zona_eolica)
        Me.GroupBox2.Controls.Add(Me.Lkl_clase_entorno)
        Me.GroupBox2.Controls.Add(Me.Lkl_03)
        Me.GroupBox2.Controls.Add(Me.Ccf_grao_impermeabilidade)
        Me.GroupBox2.Controls.Add(Me.Lkl_grao_impermeabilidade)
        Me.GroupBox2.Controls.Add(Me.Control_advertencia_grao_impermeabilidade)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, -2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(454, 182)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Control_advertencia_altura_do_edificio
        '
        Me.Control_advertencia_altura_do_edificio.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_altura_do_edificio.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_altura_do_edificio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_altura_do_edificio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_altura_do_edificio.Location = New System.Drawing.Point(428, 76)
        Me.Control_advertencia_altura_do_edificio.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_altura_do_edificio.Name = "Control_advertencia_altura_do_edificio"
        Me.Control_advertencia_altura_do_edificio.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_altura_do_edificio.TabIndex = 155
        Me.Control_advertencia_altura_do_edificio.Visible = False
        '
        'Lkl_2_3_1
        '
        Me.Lkl_2_3_1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_2_3_1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_2_3_1.Location = New System.Drawing.Point(8, -2)
        Me.Lkl_2_3_1.Name = "Lkl_2_3_1"
        Me.Lkl_2_3_1.Size = New System.Drawing.Size(230, 19)
        Me.Lkl_2_3_1.TabIndex = 154
        Me.Lkl_2_3_1.TabStop = True
        Me.Lkl_2_3_1.Text = "2.3.1 Grado de impermeabilidad"
        Me.Lkl_2_3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_grao_impermeabilidade_CTE
        '
        Me.Txt_grao_impermeabilidade_CTE.AutoSize = False
        Me.Txt_grao_impermeabilidade_CTE.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_grao_impermeabilidade_CTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_grao_impermeabilidade_CTE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_grao_impermeabilidade_CTE.Location = New System.Drawing.Point(284, 138)
        Me.Txt_grao_impermeabilidade_CTE.Name = "Txt_grao_impermeabilidade_CTE"
        Me.Txt_grao_impermeabilidade_CTE.ReadOnly = True
        Me.Txt_grao_impermeabilidade_CTE.Size = New System.Drawing.Size(142, 18)
        Me.Txt_grao_impermeabilidade_CTE.TabIndex = 153
        Me.Txt_grao_impermeabilidade_CTE.Text = ""
        Me.Txt_grao_impermeabilidade_CTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ccf_zona_pluviometrica_promedios
        '
        Me.Ccf_zona_pluviometrica_promedios.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_zona_pluviometrica_promedios.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_zona_pluviometrica_promedios.DropDownWidth = 144
        Me.Ccf_zona_pluviometrica_promedios.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_zona_pluviometrica_promedios.ItemHeight = 13
        Me.Ccf_zona_pluviometrica_promedios.Items.AddRange(New Object() {"Zona I cuando p > 2000 mm", "Zona II cuando 1000 mm < p <= 2000 mm", "Zona III cuando 500 mm < p <= 1000 mm", "Zona IV cuando 300 mm < p <= 500 mm", "Zona V cuando p < 300 mm"})
        Me.Ccf_zona_pluviometrica_promedios.Location = New System.Drawing.Point(283, 118)
        Me.Ccf_zona_pluviometrica_promedios.Name = "Ccf_zona_pluviometrica_promedios"
        Me.Ccf_zona_pluviometrica_promedios.Size = New System.Drawing.Size(144, 21)
        Me.Ccf_zona_pluviometrica_promedios.TabIndex = 152
        '
        'Lkl_zona_pluviometrica
        '
        Me.Lkl_zona_pluviometrica.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_zona_pluviometrica.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_zona_pluviometrica.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_zona_pluviometrica.LinkArea = New System.Windows.Forms.LinkArea(0, 27)
        Me.Lkl_zona_pluviometrica.LinkColor = System.Drawing.Color.Black
        Me.Lkl_zona_pluviometrica.Location = New System.Drawing.Point(4, 120)
        Me.Lkl_zona_pluviometrica.Name = "Lkl_zona_pluviometrica"
        Me.Lkl_zona_pluviometrica.Size = New System.Drawing.Size(280, 18)
        Me.Lkl_zona_pluviometrica.TabIndex = 151
        Me.Lkl_zona_pluviometrica.TabStop = True
        Me.Lkl_zona_pluviometrica.Text = "Índice pluviométrico anual:"
        Me.Lkl_zona_pluviometrica.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_grado_de_exposicion_ao_vento
        '
        Me.Txt_grado_de_exposicion_ao_vento.AutoSize = False
        Me.Txt_grado_de_exposicion_ao_vento.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_grado_de_exposicion_ao_vento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_grado_de_exposicion_ao_vento.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_grado_de_exposicion_ao_vento.Location = New System.Drawing.Point(284, 98)
        Me.Txt_grado_de_exposicion_ao_vento.Name = "Txt_grado_de_exposicion_ao_vento"
        Me.Txt_grado_de_exposicion_ao_vento.ReadOnly = True
        Me.Txt_grado_de_exposicion_ao_vento.Size = New System.Drawing.Size(142, 18)
        Me.Txt_grado_de_exposicion_ao_vento.TabIndex = 149
        Me.Txt_grado_de_exposicion_ao_vento.Text = ""
        Me.Txt_grado_de_exposicion_ao_vento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LinkLabel3
        '
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel3.Location = New System.Drawing.Point(4, 100)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(280, 18)
        Me.LinkLabel3.TabIndex = 150
        Me.LinkLabel3.Text = "Grado de exposición al viento:"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_altura_edificio
        '
        Me.Ccf_altura_edificio.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_altura_edificio.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_altura_edificio.DropDownWidth = 144
        Me.Ccf_altura_edificio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_altura_edificio.ItemHeight = 13
        Me.Ccf_altura_edificio.Items.AddRange(New Object() {"<=15", "16-40", "41-100", ">100"})
        Me.Ccf_altura_edificio.Location = New System.Drawing.Point(283, 78)
        Me.Ccf_altura_edificio.Name = "Ccf_altura_edificio"
        Me.Ccf_altura_edificio.Size = New System.Drawing.Size(144, 21)
        Me.Ccf_altura_edificio.TabIndex = 148
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(4, 80)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(280, 18)
        Me.LinkLabel2.TabIndex = 147
        Me.LinkLabel2.Text = "Altura del edificio:"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_entorno_edificio
        '
        Me.Txt_entorno_edificio.AutoSize = False
        Me.Txt_entorno_edificio.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_entorno_edificio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_entorno_edificio.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_entorno_edificio.Location = New System.Drawing.Point(285, 40)
        Me.Txt_entorno_edificio.Name = "Txt_entorno_edificio"
        Me.Txt_entorno_edificio.ReadOnly = True
        Me.Txt_entorno_edificio.Size = New System.Drawing.Size(142, 18)
        Me.Txt_entorno_edificio.TabIndex = 104
        Me.Txt_entorno_edificio.Text = ""
        Me.Txt_entorno_edificio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ccf_zona_eolica
        '
        Me.Ccf_zona_eolica.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_zona_eolica.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_zona_eolica.DropDownWidth = 144
        Me.Ccf_zona_eolica.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_zona_eolica.ItemHeight = 13
        Me.Ccf_zona_eolica.Items.AddRange(New Object() {"Zona A cuando V = 26 m/s", "Zona B cuando V = 27 m/s", "Zona C cuando V = 29 m/s"})
        Me.Ccf_zona_eolica.Location = New System.Drawing.Point(283, 58)
        Me.Ccf_zona_eolica.Name = "Ccf_zona_eolica"
        Me.Ccf_zona_eolica.Size = New System.Drawing.Size(144, 21)
        Me.Ccf_zona_eolica.TabIndex = 146
        '
        'Lkl_zona_eolica
        '
        Me.Lkl_zona_eolica.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_zona_eolica.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_zona_eolica.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_zona_eolica.LinkArea = New System.Windows.Forms.LinkArea(0, 40)
        Me.Lkl_zona_eolica.LinkColor = System.Drawing.Color.Black
        Me.Lkl_zona_eolica.Location = New System.Drawing.Point(4, 60)
        Me.Lkl_zona_eolica.Name = "Lkl_zona_eolica"
        Me.Lkl_zona_eolica.Size = New System.Drawing.Size(280, 18)
        Me.Lkl_zona_eolica.TabIndex = 112
        Me.Lkl_zona_eolica.TabStop = True
        Me.Lkl_zona_eolica.Text = "Valor básico de la velocidad del viento:"
        Me.Lkl_zona_eolica.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_clase_entorno
        '
        Me.Lkl_clase_entorno.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_clase_entorno.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_clase_entorno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_clase_entorno.LinkArea = New System.Windows.Forms.LinkArea(0, 31)
        Me.Lkl_clase_entorno.LinkColor = System.Drawing.Color.Black
        Me.Lkl_clase_entorno.Location = New System.Drawing.Point(4, 40)
        Me.Lkl_clase_entorno.Name = "Lkl_clase_entorno"
        Me.Lkl_clase_entorno.Size = New System.Drawing.Size(280, 18)
        Me.Lkl_clase_entorno.TabIndex = 108
        Me.Lkl_clase_entorno.TabStop = True
        Me.Lkl_clase_entorno.Text = "Clase del entorno del edificio:"
        Me.Lkl_clase_entorno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_03
        '
        Me.Lkl_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_03.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_03.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_03.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_03.Location = New System.Drawing.Point(4, 140)
        Me.Lkl_03.Name = "Lkl_03"
        Me.Lkl_03.Size = New System.Drawing.Size(280, 18)
        Me.Lkl_03.TabIndex = 103
        Me.Lkl_03.Text = "Grado de impermeabilidad mínimo (Según tabla 2.5): "
        Me.Lkl_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_grao_impermeabilidade
        '
        Me.Ccf_grao_impermeabilidade.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_grao_impermeabilidade.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_grao_impermeabilidade.DropDownWidth = 145
        Me.Ccf_grao_impermeabilidade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_grao_impermeabilidade.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.Ccf_grao_impermeabilidade.Location = New System.Drawing.Point(283, 158)
        Me.Ccf_grao_impermeabilidade.Name = "Ccf_grao_impermeabilidade"
        Me.Ccf_grao_impermeabilidade.Size = New System.Drawing.Size(145, 21)
        Me.Ccf_grao_impermeabilidade.TabIndex = 111
        '
        'Lkl_grao_impermeabilidade
        '
        Me.Lkl_grao_impermeabilidade.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_grao_impermeabilidade.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_grao_impermeabilidade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_grao_impermeabilidade.LinkArea = New System.Windows.Forms.LinkArea(0, 53)
        Me.Lkl_grao_impermeabilidade.LinkColor = System.Drawing.Color.Black
        Me.Lkl_grao_impermeabilidade.Location = New System.Drawing.Point(4, 160)
        Me.Lkl_grao_impermeabilidade.Name = "Lkl_grao_impermeabilidade"
        Me.Lkl_grao_impermeabilidade.Size = New System.Drawing.Size(282, 18)
        Me.Lkl_grao_impermeabilidade.TabIndex = 110
        Me.Lkl_grao_impermeabilidade.TabStop = True
        Me.Lkl_grao_impermeabilidade.Text = "Grado de impermeabilidad de los muros en el proyecto:"
        Me.Lkl_grao_impermeabilidade.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_grao_impermeabilidade
        '
        Me.Control_advertencia_grao_impermeabilidade.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_grao_impermeabilidade.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_grao_impermeabilidade.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_grao_impermeabilidade.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_grao_impermeabilidade.Location = New System.Drawing.Point(428, 156)
        Me.Control_advertencia_grao_impermeabilidade.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_grao_impermeabilidade.Name = "Control_advertencia_grao_impermeabilidade"
        Me.Control_advertencia_grao_impermeabilidade.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_grao_impermeabilidade.TabIndex = 139
        Me.Control_advertencia_grao_impermeabilidade.Visible = False
        '
        'Lkl_J2
        '
        Me.Lkl_J2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_J2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_J2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_J2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_J2.LinkColor = System.Drawing.Color.Black
        Me.Lkl_J2.Location = New System.Drawing.Point(348, 188)
        Me.Lkl_J2.Name = "Lkl_J2"
        Me.Lkl_J2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_J2.Size = New System.Drawing.Size(20, 18)
        Me.Lkl_J2.TabIndex = 169
        Me.Lkl_J2.Text = "J2"
        Me.Lkl_J2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_J1
        '
        Me.Lkl_J1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_J1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_J1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_J1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_J1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_J1.Location = New System.Drawing.Point(306, 188)
        Me.Lkl_J1.Name = "Lkl_J1"
        Me.Lkl_J1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_J1.Size = New System.Drawing.Size(20, 18)
        Me.Lkl_J1.TabIndex = 168
        Me.Lkl_J1.Text = "J1"
        Me.Lkl_J1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_H1
        '
        Me.Lkl_H1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_H1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_H1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_H1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_H1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_H1.Location = New System.Drawing.Point(306, 160)
        Me.Lkl_H1.Name = "Lkl_H1"
        Me.Lkl_H1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_H1.Size = New System.Drawing.Size(20, 18)
        Me.Lkl_H1.TabIndex = 165
        Me.Lkl_H1.Text = "H1"
        Me.Lkl_H1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_H
        '
        Me.Control_advertencia_H.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_H.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_H.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_H.Location = New System.Drawing.Point(426, 154)
        Me.Control_advertencia_H.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_H.Name = "Control_advertencia_H"
        Me.Control_advertencia_H.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_H.TabIndex = 163
        Me.Control_advertencia_H.Visible = False
        '
        'Control_advertencia_J
        '
        Me.Control_advertencia_J.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_J.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_J.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_J.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_J.Location = New System.Drawing.Point(426, 184)
        Me.Control_advertencia_J.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_J.Name = "Control_advertencia_J"
        Me.Control_advertencia_J.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_J.TabIndex = 154
        Me.Control_advertencia_J.Visible = False
        '
        'Ckb_J1
        '
        Me.Ckb_J1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_J1.Location = New System.Drawing.Point(290, 188)
        Me.Ckb_J1.Name = "Ckb_J1"
        Me.Ckb_J1.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_J1.TabIndex = 162
        Me.Ckb_J1.Text = "I2"
        '
        'Ckb_J2
        '
        Me.Ckb_J2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_J2.Location = New System.Drawing.Point(332, 188)
        Me.Ckb_J2.Name = "Ckb_J2"
        Me.Ckb_J2.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_J2.TabIndex = 161
        Me.Ckb_J2.Text = "I3"
        '
        'Ckb_H1
        '
        Me.Ckb_H1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_H1.Location = New System.Drawing.Point(290, 160)
        Me.Ckb_H1.Name = "Ckb_H1"
        Me.Ckb_H1.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_H1.TabIndex = 159
        '
        'Lkl_J
        '
        Me.Lkl_J.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_J.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_J.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_J.LinkArea = New System.Windows.Forms.LinkArea(0, 90)
        Me.Lkl_J.LinkColor = System.Drawing.Color.Black
        Me.Lkl_J.Location = New System.Drawing.Point(4, 184)
        Me.Lkl_J.Name = "Lkl_J"
        Me.Lkl_J.Size = New System.Drawing.Size(284, 28)
        Me.Lkl_J.TabIndex = 156
        Me.Lkl_J.TabStop = True
        Me.Lkl_J.Text = "Resistencia a la filtración de las juntas entre las piezas que componen la hoja p" & _
            "rincipal:"
        Me.Lkl_J.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_H
        '
        Me.Lkl_H.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_H.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_H.LinkArea = New System.Windows.Forms.LinkArea(0, 61)
        Me.Lkl_H.LinkColor = System.Drawing.Color.Black
        Me.Lkl_H.Location = New System.Drawing.Point(4, 154)
        Me.Lkl_H.Name = "Lkl_H"
        Me.Lkl_H.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_H.Size = New System.Drawing.Size(284, 28)
        Me.Lkl_H.TabIndex = 155
        Me.Lkl_H.TabStop = True
        Me.Lkl_H.Text = "Higroscopicidad del material componente de la hoja principal:"
        Me.Lkl_H.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_C2
        '
        Me.Lkl_C2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_C2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_C2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_C2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_C2.LinkColor = System.Drawing.Color.Black
        Me.Lkl_C2.Location = New System.Drawing.Point(348, 134)
        Me.Lkl_C2.Name = "Lkl_C2"
        Me.Lkl_C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_C2.Size = New System.Drawing.Size(20, 18)
        Me.Lkl_C2.TabIndex = 149
        Me.Lkl_C2.Text = "C2"
        Me.Lkl_C2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_C1
        '
        Me.Lkl_C1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_C1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_C1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_C1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_C1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_C1.Location = New System.Drawing.Point(306, 134)
        Me.Lkl_C1.Name = "Lkl_C1"
        Me.Lkl_C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_C1.Size = New System.Drawing.Size(20, 18)
        Me.Lkl_C1.TabIndex = 148
        Me.Lkl_C1.Text = "C1"
        Me.Lkl_C1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_R2
        '
        Me.Lkl_R2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_R2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_R2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_R2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_R2.LinkColor = System.Drawing.Color.Black
        Me.Lkl_R2.Location = New System.Drawing.Point(348, 84)
        Me.Lkl_R2.Name = "Lkl_R2"
        Me.Lkl_R2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_R2.Size = New System.Drawing.Size(20, 18)
        Me.Lkl_R2.TabIndex = 142
        Me.Lkl_R2.Text = "R2"
        Me.Lkl_R2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_R1
        '
        Me.Lkl_R1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_R1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_R1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_R1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_R1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_R1.Location = New System.Drawing.Point(306, 84)
        Me.Lkl_R1.Name = "Lkl_R1"
        Me.Lkl_R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_R1.Size = New System.Drawing.Size(20, 18)
        Me.Lkl_R1.TabIndex = 141
        Me.Lkl_R1.Text = "R1"
        Me.Lkl_R1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_R
        '
        Me.Control_advertencia_R.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_R.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_R.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_R.Location = New System.Drawing.Point(426, 82)
        Me.Control_advertencia_R.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_R.Name = "Control_advertencia_R"
        Me.Control_advertencia_R.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_R.TabIndex = 138
        Me.Control_advertencia_R.Visible = False
        '
        'Control_advertencia_N
        '
        Me.Control_advertencia_N.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_N.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_N.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_N.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_N.Location = New System.Drawing.Point(426, 214)
        Me.Control_advertencia_N.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_N.Name = "Control_advertencia_N"
        Me.Control_advertencia_N.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_N.TabIndex = 137
        Me.Control_advertencia_N.Visible = False
        '
        'Control_advertencia_C
        '
        Me.Control_advertencia_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_C.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_C.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_C.Location = New System.Drawing.Point(426, 130)
        Me.Control_advertencia_C.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_C.Name = "Control_advertencia_C"
        Me.Control_advertencia_C.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_C.TabIndex = 136
        Me.Control_advertencia_C.Visible = False
        '
        'Txt_condicions_solo_CTE
        '
        Me.Txt_condicions_solo_CTE.AutoSize = False
        Me.Txt_condicions_solo_CTE.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_condicions_solo_CTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_condicions_solo_CTE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_condicions_solo_CTE.Location = New System.Drawing.Point(284, 62)
        Me.Txt_condicions_solo_CTE.Name = "Txt_condicions_solo_CTE"
        Me.Txt_condicions_solo_CTE.ReadOnly = True
        Me.Txt_condicions_solo_CTE.Size = New System.Drawing.Size(142, 18)
        Me.Txt_condicions_solo_CTE.TabIndex = 135
        Me.Txt_condicions_solo_CTE.Text = ""
        Me.Txt_condicions_solo_CTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_condicions_muro
        '
        Me.Lkl_condicions_muro.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_condicions_muro.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_condicions_muro.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_condicions_muro.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_condicions_muro.LinkColor = System.Drawing.Color.Black
        Me.Lkl_condicions_muro.Location = New System.Drawing.Point(4, 62)
        Me.Lkl_condicions_muro.Name = "Lkl_condicions_muro"
        Me.Lkl_condicions_muro.Size = New System.Drawing.Size(280, 18)
        Me.Lkl_condicions_muro.TabIndex = 134
        Me.Lkl_condicions_muro.Text = "Condiciones exigidas (Según tabla 2.2):"
        Me.Lkl_condicions_muro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_B
        '
        Me.Control_advertencia_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_B.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_B.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_B.Location = New System.Drawing.Point(426, 106)
        Me.Control_advertencia_B.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_B.Name = "Control_advertencia_B"
        Me.Control_advertencia_B.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_B.TabIndex = 105
        Me.Control_advertencia_B.Visible = False
        '
        'Ckb_C1
        '
        Me.Ckb_C1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_C1.Location = New System.Drawing.Point(290, 134)
        Me.Ckb_C1.Name = "Ckb_C1"
        Me.Ckb_C1.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_C1.TabIndex = 130
        Me.Ckb_C1.Text = "D2"
        '
        'Ckb_C2
        '
        Me.Ckb_C2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_C2.Location = New System.Drawing.Point(332, 134)
        Me.Ckb_C2.Name = "Ckb_C2"
        Me.Ckb_C2.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_C2.TabIndex = 129
        Me.Ckb_C2.Text = "D3"
        '
        'Ckb_R1
        '
        Me.Ckb_R1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_R1.Location = New System.Drawing.Point(290, 84)
        Me.Ckb_R1.Name = "Ckb_R1"
        Me.Ckb_R1.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_R1.TabIndex = 124
        '
        'Ckb_R2
        '
        Me.Ckb_R2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_R2.Location = New System.Drawing.Point(332, 84)
        Me.Ckb_R2.Name = "Ckb_R2"
        Me.Ckb_R2.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_R2.TabIndex = 123
        '
        'Lkl_B
        '
        Me.Lkl_B.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_B.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_B.LinkArea = New System.Windows.Forms.LinkArea(0, 72)
        Me.Lkl_B.LinkColor = System.Drawing.Color.Black
        Me.Lkl_B.Location = New System.Drawing.Point(4, 104)
        Me.Lkl_B.Name = "Lkl_B"
        Me.Lkl_B.Size = New System.Drawing.Size(284, 28)
        Me.Lkl_B.TabIndex = 118
        Me.Lkl_B.TabStop = True
        Me.Lkl_B.Text = "Resistencia a la filtración de la barrera contra la penetración de agua:"
        Me.Lkl_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_N
        '
        Me.Lkl_N.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_N.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_N.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_N.LinkArea = New System.Windows.Forms.LinkArea(0, 98)
        Me.Lkl_N.LinkColor = System.Drawing.Color.Black
        Me.Lkl_N.Location = New System.Drawing.Point(4, 214)
        Me.Lkl_N.Name = "Lkl_N"
        Me.Lkl_N.Size = New System.Drawing.Size(284, 28)
        Me.Lkl_N.TabIndex = 116
        Me.Lkl_N.TabStop = True
        Me.Lkl_N.Text = "Resistencia a la filtración del revestimiento intermedio en la cara interior de l" & _
            "a hoja principal:"
        Me.Lkl_N.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_C
        '
        Me.Lkl_C.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_C.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_C.LinkArea = New System.Windows.Forms.LinkArea(0, 33)
        Me.Lkl_C.LinkColor = System.Drawing.Color.Black
        Me.Lkl_C.Location = New System.Drawing.Point(4, 134)
        Me.Lkl_C.Name = "Lkl_C"
        Me.Lkl_C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_C.Size = New System.Drawing.Size(284, 18)
        Me.Lkl_C.TabIndex = 114
        Me.Lkl_C.TabStop = True
        Me.Lkl_C.Text = "Composición de la hoja principal:"
        Me.Lkl_C.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_R
        '
        Me.Lkl_R.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_R.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_R.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_R.LinkArea = New System.Windows.Forms.LinkArea(0, 55)
        Me.Lkl_R.LinkColor = System.Drawing.Color.Black
        Me.Lkl_R.Location = New System.Drawing.Point(4, 84)
        Me.Lkl_R.Name = "Lkl_R"
        Me.Lkl_R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_R.Size = New System.Drawing.Size(284, 18)
        Me.Lkl_R.TabIndex = 106
        Me.Lkl_R.TabStop = True
        Me.Lkl_R.Text = "Resistencia a la filtración del revestimiento exterior:"
        Me.Lkl_R.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_revestimento_exterior
        '
        Me.Ccf_revestimento_exterior.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_revestimento_exterior.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_revestimento_exterior.DropDownWidth = 145
        Me.Ccf_revestimento_exterior.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_revestimento_exterior.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_revestimento_exterior.Location = New System.Drawing.Point(283, 16)
        Me.Ccf_revestimento_exterior.Name = "Ccf_revestimento_exterior"
        Me.Ccf_revestimento_exterior.Size = New System.Drawing.Size(145, 21)
        Me.Ccf_revestimento_exterior.TabIndex = 102
        '
        'Lkl_02
        '
        Me.Lkl_02.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_02.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_02.Location = New System.Drawing.Point(4, 20)
        Me.Lkl_02.Name = "Lkl_02"
        Me.Lkl_02.Size = New System.Drawing.Size(278, 18)
        Me.Lkl_02.TabIndex = 101
        Me.Lkl_02.Text = "¿Existe revestimiento exterior?"
        Me.Lkl_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Control_interrogacion_01)
        Me.GroupBox1.Controls.Add(Me.Lkl_2_3_2)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_condicions_esixidas)
        Me.GroupBox1.Controls.Add(Me.Lkl_N2)
        Me.GroupBox1.Controls.Add(Me.Lkl_N1)
        Me.GroupBox1.Controls.Add(Me.Ckb_N1)
        Me.GroupBox1.Controls.Add(Me.Ckb_N2)
        Me.GroupBox1.Controls.Add(Me.LkL_B3)
        Me.GroupBox1.Controls.Add(Me.Ckb_B3)
        Me.GroupBox1.Controls.Add(Me.LkL_B2)
        Me.GroupBox1.Controls.Add(Me.LkL_B1)
        Me.GroupBox1.Controls.Add(Me.Ckb_B1)
        Me.GroupBox1.Controls.Add(Me.Ckb_B2)
        Me.GroupBox1.Controls.Add(Me.Lkl_R3)
        Me.GroupBox1.Controls.Add(Me.Ckb_R3)
        Me.GroupBox1.Controls.Add(Me.Ccf_E_dunha_folla)
        Me.GroupBox1.Controls.Add(Me.LinkLabel7)
        Me.GroupBox1.Controls.Add(Me.Lkl_J2)
        Me.GroupBox1.Controls.Add(Me.Lkl_J1)
        Me.GroupBox1.Controls.Add(Me.Lkl_H1)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_H)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_J)
        Me.GroupBox1.Controls.Add(Me.Ckb_J1)
        Me.GroupBox1.Controls.Add(Me.Ckb_J2)
        Me.GroupBox1.Controls.Add(Me.Ckb_H1)
        Me.GroupBox1.Controls.Add(Me.Lkl_C2)
        Me.GroupBox1.Controls.Add(Me.Lkl_C1)
        Me.GroupBox1.Controls.Add(Me.Lkl_R2)
        Me.GroupBox1.Controls.Add(Me.Lkl_R1)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_R)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_N)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_C)
        Me.GroupBox1.Controls.Add(Me.Txt_condicions_solo_CTE)
        Me.GroupBox1.Controls.Add(Me.Lkl_condicions_muro)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_B)
        Me.GroupBox1.Controls.Add(Me.Ckb_C1)
        Me.GroupBox1.Controls.Add(Me.Ckb_C2)
        Me.GroupBox1.Controls.Add(Me.Ckb_R1)
        Me.GroupBox1.Controls.Add(Me.Ckb_R2)
        Me.GroupBox1.Controls.Add(Me.Lkl_B)
        Me.GroupBox1.Controls.Add(Me.Lkl_N)
        Me.GroupBox1.Controls.Add(Me.Lkl_C)
        Me.GroupBox1.Controls.Add(Me.Lkl_R)
        Me.GroupBox1.Controls.Add(Me.Ccf_revestimento_exterior)
        Me.GroupBox1.Controls.Add(Me.Lkl_02)
        Me.GroupBox1.Controls.Add(Me.Lkl_J)
        Me.GroupBox1.Controls.Add(Me.Lkl_H)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, -2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(454, 244)
        Me.GroupBox1.TabIndex = 170
        Me.GroupBox1.TabStop = False
        '
        'Control_interrogacion_01
        '
        Me.Control_interrogacion_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_01.Location = New System.Drawing.Point(426, 144)
        Me.Control_interrogacion_01.mensaxe = "En cada bloque el número de la denominación de la condición indica el nivel de pre" & _
            "stación de tal forma que un número mayor corresponde a una prestación mejor, por" & _
            " lo que cualquier condición puede sustituir en la tabla a las que tengan el núme" & _
            "ro de denominación más pequeño de su mismo bloque."
        Me.Control_interrogacion_01.Name = "Control_interrogacion_01"
        Me.Control_interrogacion_01.Size = New System.Drawing.Size(25, 26)
        Me.Control_interrogacion_01.TabIndex = 186
        '
        'Lkl_2_3_2
        '
        Me.Lkl_2_3_2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_2_3_2.LinkColor = System.Drawing.Color.Black
        Me.Lkl_2_3_2.Location = New System.Drawing.Point(8, -2)
        Me.Lkl_2_3_2.Name = "Lkl_2_3_2"
        Me.Lkl_2_3_2.Size = New System.Drawing.Size(336, 19)
        Me.Lkl_2_3_2.TabIndex = 185
        Me.Lkl_2_3_2.TabStop = True
        Me.Lkl_2_3_2.Text = "2.3.2 Condiciones de las soluciones constructivas"
        Me.Lkl_2_3_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_condicions_esixidas
        '
        Me.Control_advertencia_condicions_esixidas.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_condicions_esixidas.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_condicions_esixidas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_condicions_esixidas.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_condicions_esixidas.Location = New System.Drawing.Point(426, 58)
        Me.Control_advertencia_condicions_esixidas.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_condicions_esixidas.Name = "Control_advertencia_condicions_esixidas"
        Me.Control_advertencia_condicions_esixidas.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_condicions_esixidas.TabIndex = 184
        Me.Control_advertencia_condicions_esixidas.Visible = False
        '
        'Lkl_N2
        '
        Me.Lkl_N2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_N2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_N2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_N2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_N2.LinkColor = System.Drawing.Color.Black
        Me.Lkl_N2.Location = New System.Drawing.Point(348, 218)
        Me.Lkl_N2.Name = "Lkl_N2"
        Me.Lkl_N2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_N2.Size = New System.Drawing.Size(20, 18)
        Me.Lkl_N2.TabIndex = 183
        Me.Lkl_N2.Text = "N2"
        Me.Lkl_N2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_N1
        '
        Me.Lkl_N1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_N1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_N1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_N1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_N1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_N1.Location = New System.Drawing.Point(306, 218)
        Me.Lkl_N1.Name = "Lkl_N1"
        Me.Lkl_N1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_N1.Size = New System.Drawing.Size(20, 18)
        Me.Lkl_N1.TabIndex = 182
        Me.Lkl_N1.Text = "N1"
        Me.Lkl_N1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_N1
        '
        Me.Ckb_N1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_N1.Location = New System.Drawing.Point(290, 218)
        Me.Ckb_N1.Name = "Ckb_N1"
        Me.Ckb_N1.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_N1.TabIndex = 181
        Me.Ckb_N1.Text = "I2"
        '
        'Ckb_N2
        '
        Me.Ckb_N2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_N2.Location = New System.Drawing.Point(332, 218)
        Me.Ckb_N2.Name = "Ckb_N2"
        Me.Ckb_N2.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_N2.TabIndex = 180
        Me.Ckb_N2.Text = "I3"
        '
        'LkL_B3
        '
        Me.LkL_B3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LkL_B3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LkL_B3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkL_B3.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LkL_B3.LinkColor = System.Drawing.Color.Black
        Me.LkL_B3.Location = New System.Drawing.Point(390, 110)
        Me.LkL_B3.Name = "LkL_B3"
        Me.LkL_B3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LkL_B3.Size = New System.Drawing.Size(20, 18)
        Me.LkL_B3.TabIndex = 179
        Me.LkL_B3.Text = "B3"
        Me.LkL_B3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_B3
        '
        Me.Ckb_B3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_B3.Location = New System.Drawing.Point(374, 110)
        Me.Ckb_B3.Name = "Ckb_B3"
        Me.Ckb_B3.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_B3.TabIndex = 178
        '
        'LkL_B2
        '
        Me.LkL_B2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LkL_B2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LkL_B2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkL_B2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LkL_B2.LinkColor = System.Drawing.Color.Black
        Me.LkL_B2.Location = New System.Drawing.Point(348, 110)
        Me.LkL_B2.Name = "LkL_B2"
        Me.LkL_B2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LkL_B2.Size = New System.Drawing.Size(20, 18)
        Me.LkL_B2.TabIndex = 177
        Me.LkL_B2.Text = "B2"
        Me.LkL_B2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LkL_B1
        '
        Me.LkL_B1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LkL_B1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LkL_B1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkL_B1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LkL_B1.LinkColor = System.Drawing.Color.Black
        Me.LkL_B1.Location = New System.Drawing.Point(306, 110)
        Me.LkL_B1.Name = "LkL_B1"
        Me.LkL_B1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LkL_B1.Size = New System.Drawing.Size(20, 18)
        Me.LkL_B1.TabIndex = 176
        Me.LkL_B1.Text = "B1"
        Me.LkL_B1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_B1
        '
        Me.Ckb_B1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_B1.Location = New System.Drawing.Point(290, 110)
        Me.Ckb_B1.Name = "Ckb_B1"
        Me.Ckb_B1.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_B1.TabIndex = 175
        '
        'Ckb_B2
        '
        Me.Ckb_B2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_B2.Location = New System.Drawing.Point(332, 110)
        Me.Ckb_B2.Name = "Ckb_B2"
        Me.Ckb_B2.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_B2.TabIndex = 174
        '
        'Lkl_R3
        '
        Me.Lkl_R3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_R3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_R3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_R3.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_R3.LinkColor = System.Drawing.Color.Black
        Me.Lkl_R3.Location = New System.Drawing.Point(390, 84)
        Me.Lkl_R3.Name = "Lkl_R3"
        Me.Lkl_R3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_R3.Size = New System.Drawing.Size(20, 18)
        Me.Lkl_R3.TabIndex = 173
        Me.Lkl_R3.Text = "R3"
        Me.Lkl_R3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_R3
        '
        Me.Ckb_R3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_R3.Location = New System.Drawing.Point(374, 84)
        Me.Ckb_R3.Name = "Ckb_R3"
        Me.Ckb_R3.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_R3.TabIndex = 172
        '
        'Ccf_E_dunha_folla
        '
        Me.Ccf_E_dunha_folla.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_E_dunha_folla.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_E_dunha_folla.DropDownWidth = 145
        Me.Ccf_E_dunha_folla.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_E_dunha_folla.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_E_dunha_folla.Location = New System.Drawing.Point(283, 40)
        Me.Ccf_E_dunha_folla.Name = "Ccf_E_dunha_folla"
        Me.Ccf_E_dunha_folla.Size = New System.Drawing.Size(145, 21)
        Me.Ccf_E_dunha_folla.TabIndex = 171
        '
        'LinkLabel7
        '
        Me.LinkLabel7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel7.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel7.Location = New System.Drawing.Point(4, 40)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(280, 18)
        Me.LinkLabel7.TabIndex = 170
        Me.LinkLabel7.Text = "¿La fachada es de una sola hoja?"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransPanel_02
        '
        Me.TransPanel_02.Alto_fijo = 262
        Me.TransPanel_02.Ancho_fijo = 454
        Me.TransPanel_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel_02.Controls.Add(Me.GroupBox1)
        Me.TransPanel_02.DATO10 = Nothing
        Me.TransPanel_02.DATO11 = Nothing
        Me.TransPanel_02.DATO11a = Nothing
        Me.TransPanel_02.DATO12 = Nothing
        Me.TransPanel_02.DATO3 = Nothing
        Me.TransPanel_02.DATO8 = Nothing
        Me.TransPanel_02.DATO9 = Nothing
        Me.TransPanel_02.Location = New System.Drawing.Point(340, 182)
        Me.TransPanel_02.Name = "TransPanel_02"
        Me.TransPanel_02.Size = New System.Drawing.Size(454, 242)
        Me.TransPanel_02.TabIndex = 101
        Me.TransPanel_02.Visible = False
        '
        'Control_fachadas
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TransPanel_02)
        Me.Controls.Add(Me.Panel_01)
        Me.Controls.Add(Me.TransPanel_01)
        Me.Controls.Add(Me.Lbl_nmuros)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_fachadas"
        Me.Size = New System.Drawing.Size(794, 424)
        Me.Panel_01.ResumeLayout(False)
        Me.TransPanel_01.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TransPanel_02.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
