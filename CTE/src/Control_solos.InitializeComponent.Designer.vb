Partial Class Control_solos
    Inherits System.Windows.Forms.UserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Es posible modificarlo usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_solos))
        Me.Lbl_nmuros = New System.Windows.Forms.Label
        Me.pnl_datos = New System.Windows.Forms.Panel
        Me.Lkl_Eliminar = New System.Windows.Forms.LinkLabel
        Me.Lkl_Engadir = New System.Windows.Forms.LinkLabel
        Me.Ccf_presencia_auga = New controles.control_combo_flat
        Me.Lkl_presencia_auga = New System.Windows.Forms.LinkLabel
        Me.Panel_01 = New System.Windows.Forms.Panel
        Me.TransPanel_01 = New controles.TransPanel(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Lkl_2_2_1 = New System.Windows.Forms.LinkLabel
        Me.Ccf_grado_impermeabilidade = New controles.control_combo_flat
        Me.Control_advertencia_grao_impermeabilidade = New controles.control_advertencia
        Me.Lkl_grao_impermeabilidade = New System.Windows.Forms.LinkLabel
        Me.Ccf_coef_permeabilidade = New controles.control_combo_flat
        Me.Lkl_coef_permeabilidad = New System.Windows.Forms.LinkLabel
        Me.Txt_grao_impermeabilidade_CTE = New System.Windows.Forms.TextBox
        Me.Lkl_03 = New System.Windows.Forms.LinkLabel
        Me.Lkl_S3 = New System.Windows.Forms.LinkLabel
        Me.Lkl_S2 = New System.Windows.Forms.LinkLabel
        Me.Lkl_S1 = New System.Windows.Forms.LinkLabel
        Me.Lkl_P2 = New System.Windows.Forms.LinkLabel
        Me.Lkl_P1 = New System.Windows.Forms.LinkLabel
        Me.Control_advertencia_P = New controles.control_advertencia
        Me.Control_advertencia_S = New controles.control_advertencia
        Me.Ckb_S2 = New System.Windows.Forms.CheckBox
        Me.Ckb_S3 = New System.Windows.Forms.CheckBox
        Me.Ckb_S1 = New System.Windows.Forms.CheckBox
        Me.Ckb_P2 = New System.Windows.Forms.CheckBox
        Me.Ckb_P1 = New System.Windows.Forms.CheckBox
        Me.Lkl_S = New System.Windows.Forms.LinkLabel
        Me.Lkl_P = New System.Windows.Forms.LinkLabel
        Me.Ccf_tipo_de_intervencion = New controles.control_combo_flat
        Me.Lkl_V1 = New System.Windows.Forms.LinkLabel
        Me.Lkl_D4 = New System.Windows.Forms.LinkLabel
        Me.Lkl_D3 = New System.Windows.Forms.LinkLabel
        Me.Lkl_D2 = New System.Windows.Forms.LinkLabel
        Me.Lkl_D1 = New System.Windows.Forms.LinkLabel
        Me.Lkl_I2 = New System.Windows.Forms.LinkLabel
        Me.Lkl_I1 = New System.Windows.Forms.LinkLabel
        Me.Lkl_C3 = New System.Windows.Forms.LinkLabel
        Me.Lkl_C2 = New System.Windows.Forms.LinkLabel
        Me.Lkl_C1 = New System.Windows.Forms.LinkLabel
        Me.Control_advertencia_C = New controles.control_advertencia
        Me.Control_advertencia_V = New controles.control_advertencia
        Me.Control_advertencia_D = New controles.control_advertencia
        Me.Txt_condicions_solo_CTE = New System.Windows.Forms.TextBox
        Me.Lkl_condicions_muro = New System.Windows.Forms.LinkLabel
        Me.Control_advertencia_I = New controles.control_advertencia
        Me.Ckb_V1 = New System.Windows.Forms.CheckBox
        Me.Ckb_D4 = New System.Windows.Forms.CheckBox
        Me.Ckb_D2 = New System.Windows.Forms.CheckBox
        Me.Ckb_D3 = New System.Windows.Forms.CheckBox
        Me.Ckb_D1 = New System.Windows.Forms.CheckBox
        Me.Ckb_I2 = New System.Windows.Forms.CheckBox
        Me.Ckb_I1 = New System.Windows.Forms.CheckBox
        Me.Ckb_C2 = New System.Windows.Forms.CheckBox
        Me.Ckb_C3 = New System.Windows.Forms.CheckBox
        Me.Ckb_C1 = New System.Windows.Forms.CheckBox
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.Lkl_I = New System.Windows.Forms.LinkLabel
        Me.Lkl_V = New System.Windows.Forms.LinkLabel
        Me.Lkl_D = New System.Windows.Forms.LinkLabel
        Me.Ccf_tipo_solo = New controles.control_combo_flat
        Me.Lkl_tipo_solo = New System.Windows.Forms.LinkLabel
        Me.Lkl_C = New System.Windows.Forms.LinkLabel
        Me.Ccf_tipo_muro = New controles.control_combo_flat
        Me.Lkl_tipo_muro = New System.Windows.Forms.LinkLabel
        Me.Ccf_e_in_situ = New controles.control_combo_flat
        Me.Lkl_01 = New System.Windows.Forms.LinkLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Control_advertencia_condicions = New controles.control_advertencia
        Me.Lkl_2_2_2 = New System.Windows.Forms.LinkLabel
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
        Me.Lbl_nmuros.Text = "Suelos"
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
        'Ccf_presencia_auga
        '
        Me.Ccf_presencia_auga.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_presencia_auga.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_presencia_auga.DropDownWidth = 144
        Me.Ccf_presencia_auga.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_presencia_auga.Items.AddRange(New Object() {"Alta", "Media", "Baja"})
        Me.Ccf_presencia_auga.Location = New System.Drawing.Point(284, 26)
        Me.Ccf_presencia_auga.Name = "Ccf_presencia_auga"
        Me.Ccf_presencia_auga.Size = New System.Drawing.Size(144, 22)
        Me.Ccf_presencia_auga.TabIndex = 88
        '
        'Lkl_presencia_auga
        '
        Me.Lkl_presencia_auga.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_presencia_auga.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_presencia_auga.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_presencia_auga.LinkArea = New System.Windows.Forms.LinkArea(0, 62)
        Me.Lkl_presencia_auga.LinkColor = System.Drawing.Color.Black
        Me.Lkl_presencia_auga.Location = New System.Drawing.Point(4, 26)
        Me.Lkl_presencia_auga.Name = "Lkl_presencia_auga"
        Me.Lkl_presencia_auga.Size = New System.Drawing.Size(278, 22)
        Me.Lkl_presencia_auga.TabIndex = 87
        Me.Lkl_presencia_auga.TabStop = True
        Me.Lkl_presencia_auga.Text = "Presencia del agua:"
        Me.Lkl_presencia_auga.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.TransPanel_01.Alto_fijo = 124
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
        Me.TransPanel_01.Size = New System.Drawing.Size(454, 124)
        Me.TransPanel_01.TabIndex = 100
        Me.TransPanel_01.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Lkl_2_2_1)
        Me.GroupBox2.Controls.Add(Me.Ccf_presencia_auga)
        Me.GroupBox2.Controls.Add(Me.Lkl_presencia_auga)
        Me.GroupBox2.Controls.Add(Me.Ccf_grado_impermeabilidade)
        Me.GroupBox2.Controls.Add(Me.Control_advertencia_grao_impermeabilidade)
        Me.GroupBox2.Controls.Add(Me.Lkl_grao_impermeabilidade)
        Me.GroupBox2.Controls.Add(Me.Ccf_coef_permeabilidade)
        Me.GroupBox2.Controls.Add(Me.Lkl_coef_permeabilidad)
        Me.GroupBox2.Controls.Add(Me.Txt_grao_impermeabilidade_CTE)
        Me.GroupBox2.Controls.Add(Me.Lkl_03)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(454, 124)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Lkl_2_2_1
        '
        Me.Lkl_2_2_1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_2_2_1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_2_2_1.Location = New System.Drawing.Point(8, -2)
        Me.Lkl_2_2_1.Name = "Lkl_2_2_1"
        Me.Lkl_2_2_1.Size = New System.Drawing.Size(230, 19)
        Me.Lkl_2_2_1.TabIndex = 156
        Me.Lkl_2_2_1.TabStop = True
        Me.Lkl_2_2_1.Text = "2.2.1 Grado de impermeabilidad"
        Me.Lkl_2_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_grado_impermeabilidade
        '
        Me.Ccf_grado_impermeabilidade.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_grado_impermeabilidade.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_grado_impermeabilidade.DropDownWidth = 144
        Me.Ccf_grado_impermeabilidade.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_grado_impermeabilidade.ItemHeight = 14
        Me.Ccf_grado_impermeabilidade.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.Ccf_grado_impermeabilidade.Location = New System.Drawing.Point(284, 98)
        Me.Ccf_grado_impermeabilidade.Name = "Ccf_grado_impermeabilidade"
        Me.Ccf_grado_impermeabilidade.Size = New System.Drawing.Size(144, 22)
        Me.Ccf_grado_impermeabilidade.TabIndex = 146
        '
        'Control_advertencia_grao_impermeabilidade
        '
        Me.Control_advertencia_grao_impermeabilidade.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_grao_impermeabilidade.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_grao_impermeabilidade.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_grao_impermeabilidade.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_grao_impermeabilidade.Location = New System.Drawing.Point(428, 98)
        Me.Control_advertencia_grao_impermeabilidade.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_grao_impermeabilidade.Name = "Control_advertencia_grao_impermeabilidade"
        Me.Control_advertencia_grao_impermeabilidade.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_grao_impermeabilidade.TabIndex = 139
        Me.Control_advertencia_grao_impermeabilidade.Visible = False
        '
        'Lkl_grao_impermeabilidade
        '
        Me.Lkl_grao_impermeabilidade.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_grao_impermeabilidade.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_grao_impermeabilidade.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_grao_impermeabilidade.LinkArea = New System.Windows.Forms.LinkArea(0, 38)
        Me.Lkl_grao_impermeabilidade.LinkColor = System.Drawing.Color.Black
        Me.Lkl_grao_impermeabilidade.Location = New System.Drawing.Point(4, 98)
        Me.Lkl_grao_impermeabilidade.Name = "Lkl_grao_impermeabilidade"
        Me.Lkl_grao_impermeabilidade.Size = New System.Drawing.Size(278, 22)
        Me.Lkl_grao_impermeabilidade.TabIndex = 112
        Me.Lkl_grao_impermeabilidade.TabStop = True
        Me.Lkl_grao_impermeabilidade.Text = "Grado de impermeabilidad del proyecto:"
        Me.Lkl_grao_impermeabilidade.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_coef_permeabilidade
        '
        Me.Ccf_coef_permeabilidade.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_coef_permeabilidade.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_coef_permeabilidade.DropDownWidth = 144
        Me.Ccf_coef_permeabilidade.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_coef_permeabilidade.ItemHeight = 14
        Me.Ccf_coef_permeabilidade.Items.AddRange(New Object() {"Ks>=10e-2 cm/s", "10e-5<Ks<10e-2 cm/s", "Ks<=10e-5 cm/s"})
        Me.Ccf_coef_permeabilidade.Location = New System.Drawing.Point(284, 50)
        Me.Ccf_coef_permeabilidade.Name = "Ccf_coef_permeabilidade"
        Me.Ccf_coef_permeabilidade.Size = New System.Drawing.Size(144, 22)
        Me.Ccf_coef_permeabilidade.TabIndex = 109
        '
        'Lkl_coef_permeabilidad
        '
        Me.Lkl_coef_permeabilidad.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_coef_permeabilidad.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_coef_permeabilidad.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_coef_permeabilidad.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_coef_permeabilidad.LinkColor = System.Drawing.Color.Black
        Me.Lkl_coef_permeabilidad.Location = New System.Drawing.Point(4, 50)
        Me.Lkl_coef_permeabilidad.Name = "Lkl_coef_permeabilidad"
        Me.Lkl_coef_permeabilidad.Size = New System.Drawing.Size(284, 22)
        Me.Lkl_coef_permeabilidad.TabIndex = 108
        Me.Lkl_coef_permeabilidad.Text = "Coeficiente de permeabilidad del terreno (cm/s):"
        Me.Lkl_coef_permeabilidad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_grao_impermeabilidade_CTE
        '
        Me.Txt_grao_impermeabilidade_CTE.AutoSize = False
        Me.Txt_grao_impermeabilidade_CTE.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_grao_impermeabilidade_CTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_grao_impermeabilidade_CTE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_grao_impermeabilidade_CTE.Location = New System.Drawing.Point(284, 74)
        Me.Txt_grao_impermeabilidade_CTE.Name = "Txt_grao_impermeabilidade_CTE"
        Me.Txt_grao_impermeabilidade_CTE.ReadOnly = True
        Me.Txt_grao_impermeabilidade_CTE.Size = New System.Drawing.Size(142, 22)
        Me.Txt_grao_impermeabilidade_CTE.TabIndex = 104
        Me.Txt_grao_impermeabilidade_CTE.Text = ""
        Me.Txt_grao_impermeabilidade_CTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_03
        '
        Me.Lkl_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_03.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_03.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_03.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_03.Location = New System.Drawing.Point(4, 74)
        Me.Lkl_03.Name = "Lkl_03"
        Me.Lkl_03.Size = New System.Drawing.Size(280, 22)
        Me.Lkl_03.TabIndex = 103
        Me.Lkl_03.Text = "Grado de impermeabilidad mínimo (Según tabla 2.1): "
        Me.Lkl_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_S3
        '
        Me.Lkl_S3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_S3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_S3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_S3.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_S3.LinkColor = System.Drawing.Color.Black
        Me.Lkl_S3.Location = New System.Drawing.Point(318, 244)
        Me.Lkl_S3.Name = "Lkl_S3"
        Me.Lkl_S3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_S3.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_S3.TabIndex = 169
        Me.Lkl_S3.Text = "S3"
        Me.Lkl_S3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_S2
        '
        Me.Lkl_S2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_S2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_S2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_S2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_S2.LinkColor = System.Drawing.Color.Black
        Me.Lkl_S2.Location = New System.Drawing.Point(276, 244)
        Me.Lkl_S2.Name = "Lkl_S2"
        Me.Lkl_S2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_S2.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_S2.TabIndex = 168
        Me.Lkl_S2.Text = "S2"
        Me.Lkl_S2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_S1
        '
        Me.Lkl_S1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_S1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_S1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_S1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_S1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_S1.Location = New System.Drawing.Point(234, 244)
        Me.Lkl_S1.Name = "Lkl_S1"
        Me.Lkl_S1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_S1.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_S1.TabIndex = 167
        Me.Lkl_S1.Text = "S1"
        Me.Lkl_S1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_P2
        '
        Me.Lkl_P2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_P2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_P2.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P2.Location = New System.Drawing.Point(276, 220)
        Me.Lkl_P2.Name = "Lkl_P2"
        Me.Lkl_P2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_P2.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_P2.TabIndex = 165
        Me.Lkl_P2.Text = "P2"
        Me.Lkl_P2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_P1
        '
        Me.Lkl_P1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_P1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_P1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P1.Location = New System.Drawing.Point(234, 220)
        Me.Lkl_P1.Name = "Lkl_P1"
        Me.Lkl_P1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_P1.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_P1.TabIndex = 164
        Me.Lkl_P1.Text = "P1"
        Me.Lkl_P1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_P
        '
        Me.Control_advertencia_P.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P.Location = New System.Drawing.Point(426, 220)
        Me.Control_advertencia_P.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_P.Name = "Control_advertencia_P"
        Me.Control_advertencia_P.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P.TabIndex = 163
        Me.Control_advertencia_P.Visible = False
        '
        'Control_advertencia_S
        '
        Me.Control_advertencia_S.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_S.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_S.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_S.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_S.Location = New System.Drawing.Point(426, 244)
        Me.Control_advertencia_S.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_S.Name = "Control_advertencia_S"
        Me.Control_advertencia_S.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_S.TabIndex = 154
        Me.Control_advertencia_S.Visible = False
        '
        'Ckb_S2
        '
        Me.Ckb_S2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_S2.Location = New System.Drawing.Point(260, 244)
        Me.Ckb_S2.Name = "Ckb_S2"
        Me.Ckb_S2.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_S2.TabIndex = 162
        Me.Ckb_S2.Text = "I2"
        '
        'Ckb_S3
        '
        Me.Ckb_S3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_S3.Location = New System.Drawing.Point(302, 244)
        Me.Ckb_S3.Name = "Ckb_S3"
        Me.Ckb_S3.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_S3.TabIndex = 161
        Me.Ckb_S3.Text = "I3"
        '
        'Ckb_S1
        '
        Me.Ckb_S1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_S1.Location = New System.Drawing.Point(218, 244)
        Me.Ckb_S1.Name = "Ckb_S1"
        Me.Ckb_S1.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_S1.TabIndex = 160
        Me.Ckb_S1.Text = "I1"
        '
        'Ckb_P2
        '
        Me.Ckb_P2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P2.Location = New System.Drawing.Point(260, 220)
        Me.Ckb_P2.Name = "Ckb_P2"
        Me.Ckb_P2.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_P2.TabIndex = 159
        '
        'Ckb_P1
        '
        Me.Ckb_P1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P1.Location = New System.Drawing.Point(218, 220)
        Me.Ckb_P1.Name = "Ckb_P1"
        Me.Ckb_P1.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_P1.TabIndex = 157
        '
        'Lkl_S
        '
        Me.Lkl_S.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_S.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_S.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_S.LinkArea = New System.Windows.Forms.LinkArea(0, 18)
        Me.Lkl_S.LinkColor = System.Drawing.Color.Black
        Me.Lkl_S.Location = New System.Drawing.Point(4, 244)
        Me.Lkl_S.Name = "Lkl_S"
        Me.Lkl_S.Size = New System.Drawing.Size(212, 22)
        Me.Lkl_S.TabIndex = 156
        Me.Lkl_S.TabStop = True
        Me.Lkl_S.Text = "Sellado de juntas:"
        Me.Lkl_S.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_P
        '
        Me.Lkl_P.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_P.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P.LinkArea = New System.Windows.Forms.LinkArea(0, 24)
        Me.Lkl_P.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P.Location = New System.Drawing.Point(4, 220)
        Me.Lkl_P.Name = "Lkl_P"
        Me.Lkl_P.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_P.Size = New System.Drawing.Size(212, 22)
        Me.Lkl_P.TabIndex = 155
        Me.Lkl_P.TabStop = True
        Me.Lkl_P.Text = "Tratamiento Perimétrico:"
        Me.Lkl_P.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_tipo_de_intervencion
        '
        Me.Ccf_tipo_de_intervencion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_tipo_de_intervencion.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_tipo_de_intervencion.DropDownWidth = 210
        Me.Ccf_tipo_de_intervencion.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_tipo_de_intervencion.Items.AddRange(New Object() {"Sub-base", "Inyecciones", "Sin intervención"})
        Me.Ccf_tipo_de_intervencion.Location = New System.Drawing.Point(214, 98)
        Me.Ccf_tipo_de_intervencion.Name = "Ccf_tipo_de_intervencion"
        Me.Ccf_tipo_de_intervencion.Size = New System.Drawing.Size(210, 22)
        Me.Ccf_tipo_de_intervencion.TabIndex = 153
        '
        'Lkl_V1
        '
        Me.Lkl_V1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_V1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_V1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_V1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_V1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_V1.Location = New System.Drawing.Point(234, 268)
        Me.Lkl_V1.Name = "Lkl_V1"
        Me.Lkl_V1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_V1.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_V1.TabIndex = 152
        Me.Lkl_V1.Text = "V1"
        Me.Lkl_V1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_D4
        '
        Me.Lkl_D4.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_D4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_D4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_D4.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_D4.LinkColor = System.Drawing.Color.Black
        Me.Lkl_D4.Location = New System.Drawing.Point(360, 196)
        Me.Lkl_D4.Name = "Lkl_D4"
        Me.Lkl_D4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_D4.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_D4.TabIndex = 150
        Me.Lkl_D4.Text = "D4"
        Me.Lkl_D4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_D3
        '
        Me.Lkl_D3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_D3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_D3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_D3.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_D3.LinkColor = System.Drawing.Color.Black
        Me.Lkl_D3.Location = New System.Drawing.Point(318, 196)
        Me.Lkl_D3.Name = "Lkl_D3"
        Me.Lkl_D3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_D3.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_D3.TabIndex = 149
        Me.Lkl_D3.Text = "D3"
        Me.Lkl_D3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_D2
        '
        Me.Lkl_D2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_D2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_D2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_D2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_D2.LinkColor = System.Drawing.Color.Black
        Me.Lkl_D2.Location = New System.Drawing.Point(276, 196)
        Me.Lkl_D2.Name = "Lkl_D2"
        Me.Lkl_D2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_D2.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_D2.TabIndex = 148
        Me.Lkl_D2.Text = "D2"
        Me.Lkl_D2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_D1
        '
        Me.Lkl_D1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_D1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_D1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_D1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_D1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_D1.Location = New System.Drawing.Point(234, 196)
        Me.Lkl_D1.Name = "Lkl_D1"
        Me.Lkl_D1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_D1.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_D1.TabIndex = 147
        Me.Lkl_D1.Text = "D1"
        Me.Lkl_D1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_I2
        '
        Me.Lkl_I2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_I2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_I2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_I2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_I2.LinkColor = System.Drawing.Color.Black
        Me.Lkl_I2.Location = New System.Drawing.Point(276, 172)
        Me.Lkl_I2.Name = "Lkl_I2"
        Me.Lkl_I2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_I2.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_I2.TabIndex = 144
        Me.Lkl_I2.Text = "I2"
        Me.Lkl_I2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_I1
        '
        Me.Lkl_I1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_I1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_I1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_I1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_I1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_I1.Location = New System.Drawing.Point(234, 172)
        Me.Lkl_I1.Name = "Lkl_I1"
        Me.Lkl_I1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_I1.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_I1.TabIndex = 143
        Me.Lkl_I1.Text = "I1"
        Me.Lkl_I1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_C3
        '
        Me.Lkl_C3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_C3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_C3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_C3.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_C3.LinkColor = System.Drawing.Color.Black
        Me.Lkl_C3.Location = New System.Drawing.Point(318, 148)
        Me.Lkl_C3.Name = "Lkl_C3"
        Me.Lkl_C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_C3.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_C3.TabIndex = 142
        Me.Lkl_C3.Text = "C3"
        Me.Lkl_C3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_C2
        '
        Me.Lkl_C2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_C2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_C2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_C2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_C2.LinkColor = System.Drawing.Color.Black
        Me.Lkl_C2.Location = New System.Drawing.Point(276, 148)
        Me.Lkl_C2.Name = "Lkl_C2"
        Me.Lkl_C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_C2.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_C2.TabIndex = 141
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
        Me.Lkl_C1.Location = New System.Drawing.Point(234, 148)
        Me.Lkl_C1.Name = "Lkl_C1"
        Me.Lkl_C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_C1.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_C1.TabIndex = 140
        Me.Lkl_C1.Text = "C1"
        Me.Lkl_C1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_C
        '
        Me.Control_advertencia_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_C.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_C.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_C.Location = New System.Drawing.Point(426, 148)
        Me.Control_advertencia_C.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_C.Name = "Control_advertencia_C"
        Me.Control_advertencia_C.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_C.TabIndex = 138
        Me.Control_advertencia_C.Visible = False
        '
        'Control_advertencia_V
        '
        Me.Control_advertencia_V.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_V.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_V.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_V.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_V.Location = New System.Drawing.Point(426, 268)
        Me.Control_advertencia_V.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_V.Name = "Control_advertencia_V"
        Me.Control_advertencia_V.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_V.TabIndex = 137
        Me.Control_advertencia_V.Visible = False
        '
        'Control_advertencia_D
        '
        Me.Control_advertencia_D.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_D.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_D.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_D.Location = New System.Drawing.Point(426, 196)
        Me.Control_advertencia_D.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_D.Name = "Control_advertencia_D"
        Me.Control_advertencia_D.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_D.TabIndex = 136
        Me.Control_advertencia_D.Visible = False
        '
        'Txt_condicions_solo_CTE
        '
        Me.Txt_condicions_solo_CTE.AutoSize = False
        Me.Txt_condicions_solo_CTE.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_condicions_solo_CTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_condicions_solo_CTE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_condicions_solo_CTE.Location = New System.Drawing.Point(216, 122)
        Me.Txt_condicions_solo_CTE.Name = "Txt_condicions_solo_CTE"
        Me.Txt_condicions_solo_CTE.ReadOnly = True
        Me.Txt_condicions_solo_CTE.Size = New System.Drawing.Size(208, 22)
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
        Me.Lkl_condicions_muro.Location = New System.Drawing.Point(4, 122)
        Me.Lkl_condicions_muro.Name = "Lkl_condicions_muro"
        Me.Lkl_condicions_muro.Size = New System.Drawing.Size(212, 22)
        Me.Lkl_condicions_muro.TabIndex = 134
        Me.Lkl_condicions_muro.Text = "Condiciones exigidas (Según tabla 2.2):"
        Me.Lkl_condicions_muro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_I
        '
        Me.Control_advertencia_I.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_I.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_I.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_I.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_I.Location = New System.Drawing.Point(426, 172)
        Me.Control_advertencia_I.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_I.Name = "Control_advertencia_I"
        Me.Control_advertencia_I.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_I.TabIndex = 105
        Me.Control_advertencia_I.Visible = False
        '
        'Ckb_V1
        '
        Me.Ckb_V1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_V1.Location = New System.Drawing.Point(218, 268)
        Me.Ckb_V1.Name = "Ckb_V1"
        Me.Ckb_V1.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_V1.TabIndex = 133
        Me.Ckb_V1.Text = "V1"
        '
        'Ckb_D4
        '
        Me.Ckb_D4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_D4.Location = New System.Drawing.Point(344, 196)
        Me.Ckb_D4.Name = "Ckb_D4"
        Me.Ckb_D4.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_D4.TabIndex = 131
        Me.Ckb_D4.Text = "D4"
        '
        'Ckb_D2
        '
        Me.Ckb_D2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_D2.Location = New System.Drawing.Point(260, 196)
        Me.Ckb_D2.Name = "Ckb_D2"
        Me.Ckb_D2.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_D2.TabIndex = 130
        Me.Ckb_D2.Text = "D2"
        '
        'Ckb_D3
        '
        Me.Ckb_D3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_D3.Location = New System.Drawing.Point(302, 196)
        Me.Ckb_D3.Name = "Ckb_D3"
        Me.Ckb_D3.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_D3.TabIndex = 129
        Me.Ckb_D3.Text = "D3"
        '
        'Ckb_D1
        '
        Me.Ckb_D1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_D1.Location = New System.Drawing.Point(218, 196)
        Me.Ckb_D1.Name = "Ckb_D1"
        Me.Ckb_D1.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_D1.TabIndex = 128
        Me.Ckb_D1.Text = "D1"
        '
        'Ckb_I2
        '
        Me.Ckb_I2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_I2.Location = New System.Drawing.Point(260, 172)
        Me.Ckb_I2.Name = "Ckb_I2"
        Me.Ckb_I2.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_I2.TabIndex = 127
        Me.Ckb_I2.Text = "I2"
        '
        'Ckb_I1
        '
        Me.Ckb_I1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_I1.Location = New System.Drawing.Point(218, 172)
        Me.Ckb_I1.Name = "Ckb_I1"
        Me.Ckb_I1.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_I1.TabIndex = 125
        Me.Ckb_I1.Text = "I1"
        '
        'Ckb_C2
        '
        Me.Ckb_C2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_C2.Location = New System.Drawing.Point(260, 148)
        Me.Ckb_C2.Name = "Ckb_C2"
        Me.Ckb_C2.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_C2.TabIndex = 124
        '
        'Ckb_C3
        '
        Me.Ckb_C3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_C3.Location = New System.Drawing.Point(302, 148)
        Me.Ckb_C3.Name = "Ckb_C3"
        Me.Ckb_C3.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_C3.TabIndex = 123
        '
        'Ckb_C1
        '
        Me.Ckb_C1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_C1.Location = New System.Drawing.Point(218, 148)
        Me.Ckb_C1.Name = "Ckb_C1"
        Me.Ckb_C1.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_C1.TabIndex = 122
        '
        'LinkLabel8
        '
        Me.LinkLabel8.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel8.Location = New System.Drawing.Point(4, 98)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(212, 22)
        Me.LinkLabel8.TabIndex = 120
        Me.LinkLabel8.Text = "Tipo de intervención en el terreno:"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_I
        '
        Me.Lkl_I.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_I.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_I.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_I.LinkArea = New System.Windows.Forms.LinkArea(0, 19)
        Me.Lkl_I.LinkColor = System.Drawing.Color.Black
        Me.Lkl_I.Location = New System.Drawing.Point(4, 172)
        Me.Lkl_I.Name = "Lkl_I"
        Me.Lkl_I.Size = New System.Drawing.Size(212, 22)
        Me.Lkl_I.TabIndex = 118
        Me.Lkl_I.TabStop = True
        Me.Lkl_I.Text = "Impermeabilización:"
        Me.Lkl_I.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_V
        '
        Me.Lkl_V.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_V.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_V.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_V.LinkArea = New System.Windows.Forms.LinkArea(0, 25)
        Me.Lkl_V.LinkColor = System.Drawing.Color.Black
        Me.Lkl_V.Location = New System.Drawing.Point(4, 268)
        Me.Lkl_V.Name = "Lkl_V"
        Me.Lkl_V.Size = New System.Drawing.Size(212, 22)
        Me.Lkl_V.TabIndex = 116
        Me.Lkl_V.TabStop = True
        Me.Lkl_V.Text = "Ventilación de la cámara:"
        Me.Lkl_V.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_D
        '
        Me.Lkl_D.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_D.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_D.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.Lkl_D.LinkColor = System.Drawing.Color.Black
        Me.Lkl_D.Location = New System.Drawing.Point(4, 196)
        Me.Lkl_D.Name = "Lkl_D"
        Me.Lkl_D.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_D.Size = New System.Drawing.Size(212, 22)
        Me.Lkl_D.TabIndex = 114
        Me.Lkl_D.TabStop = True
        Me.Lkl_D.Text = "Drenaje y evacuación:"
        Me.Lkl_D.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_tipo_solo
        '
        Me.Ccf_tipo_solo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_tipo_solo.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_tipo_solo.DropDownWidth = 210
        Me.Ccf_tipo_solo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_tipo_solo.Items.AddRange(New Object() {"Suelo elevado", "Solera", "Placa"})
        Me.Ccf_tipo_solo.Location = New System.Drawing.Point(214, 50)
        Me.Ccf_tipo_solo.Name = "Ccf_tipo_solo"
        Me.Ccf_tipo_solo.Size = New System.Drawing.Size(210, 22)
        Me.Ccf_tipo_solo.TabIndex = 111
        '
        'Lkl_tipo_solo
        '
        Me.Lkl_tipo_solo.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_tipo_solo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_tipo_solo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_tipo_solo.LinkArea = New System.Windows.Forms.LinkArea(0, 14)
        Me.Lkl_tipo_solo.LinkColor = System.Drawing.Color.Black
        Me.Lkl_tipo_solo.Location = New System.Drawing.Point(4, 50)
        Me.Lkl_tipo_solo.Name = "Lkl_tipo_solo"
        Me.Lkl_tipo_solo.Size = New System.Drawing.Size(212, 22)
        Me.Lkl_tipo_solo.TabIndex = 110
        Me.Lkl_tipo_solo.TabStop = True
        Me.Lkl_tipo_solo.Text = "Tipo de suelo:"
        Me.Lkl_tipo_solo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_C
        '
        Me.Lkl_C.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_C.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_C.LinkArea = New System.Windows.Forms.LinkArea(0, 22)
        Me.Lkl_C.LinkColor = System.Drawing.Color.Black
        Me.Lkl_C.Location = New System.Drawing.Point(4, 148)
        Me.Lkl_C.Name = "Lkl_C"
        Me.Lkl_C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_C.Size = New System.Drawing.Size(212, 22)
        Me.Lkl_C.TabIndex = 106
        Me.Lkl_C.TabStop = True
        Me.Lkl_C.Text = "Constitución del muro:"
        Me.Lkl_C.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_tipo_muro
        '
        Me.Ccf_tipo_muro.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_tipo_muro.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_tipo_muro.DropDownWidth = 210
        Me.Ccf_tipo_muro.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_tipo_muro.Items.AddRange(New Object() {"Muro de gravedad", "Muro flexorresistente", "Muro pantalla"})
        Me.Ccf_tipo_muro.Location = New System.Drawing.Point(214, 26)
        Me.Ccf_tipo_muro.Name = "Ccf_tipo_muro"
        Me.Ccf_tipo_muro.Size = New System.Drawing.Size(210, 22)
        Me.Ccf_tipo_muro.TabIndex = 102
        '
        'Lkl_tipo_muro
        '
        Me.Lkl_tipo_muro.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_tipo_muro.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_tipo_muro.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_tipo_muro.LinkArea = New System.Windows.Forms.LinkArea(0, 13)
        Me.Lkl_tipo_muro.LinkColor = System.Drawing.Color.Black
        Me.Lkl_tipo_muro.Location = New System.Drawing.Point(4, 26)
        Me.Lkl_tipo_muro.Name = "Lkl_tipo_muro"
        Me.Lkl_tipo_muro.Size = New System.Drawing.Size(212, 22)
        Me.Lkl_tipo_muro.TabIndex = 101
        Me.Lkl_tipo_muro.TabStop = True
        Me.Lkl_tipo_muro.Text = "Tipo de muro:"
        Me.Lkl_tipo_muro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_e_in_situ
        '
        Me.Ccf_e_in_situ.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_e_in_situ.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_e_in_situ.DropDownWidth = 210
        Me.Ccf_e_in_situ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_e_in_situ.ItemHeight = 14
        Me.Ccf_e_in_situ.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_e_in_situ.Location = New System.Drawing.Point(214, 74)
        Me.Ccf_e_in_situ.Name = "Ccf_e_in_situ"
        Me.Ccf_e_in_situ.Size = New System.Drawing.Size(210, 22)
        Me.Ccf_e_in_situ.TabIndex = 100
        '
        'Lkl_01
        '
        Me.Lkl_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_01.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_01.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_01.Location = New System.Drawing.Point(4, 74)
        Me.Lkl_01.Name = "Lkl_01"
        Me.Lkl_01.Size = New System.Drawing.Size(212, 22)
        Me.Lkl_01.TabIndex = 99
        Me.Lkl_01.Text = "¿El suelo se construye in-situ?"
        Me.Lkl_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_condicions)
        Me.GroupBox1.Controls.Add(Me.Lkl_2_2_2)
        Me.GroupBox1.Controls.Add(Me.Lkl_S3)
        Me.GroupBox1.Controls.Add(Me.Lkl_S2)
        Me.GroupBox1.Controls.Add(Me.Lkl_S1)
        Me.GroupBox1.Controls.Add(Me.Lkl_P2)
        Me.GroupBox1.Controls.Add(Me.Lkl_P1)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_P)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_S)
        Me.GroupBox1.Controls.Add(Me.Ckb_S2)
        Me.GroupBox1.Controls.Add(Me.Ckb_S3)
        Me.GroupBox1.Controls.Add(Me.Ckb_S1)
        Me.GroupBox1.Controls.Add(Me.Ckb_P2)
        Me.GroupBox1.Controls.Add(Me.Ckb_P1)
        Me.GroupBox1.Controls.Add(Me.Ccf_tipo_de_intervencion)
        Me.GroupBox1.Controls.Add(Me.Lkl_V1)
        Me.GroupBox1.Controls.Add(Me.Lkl_D4)
        Me.GroupBox1.Controls.Add(Me.Lkl_D3)
        Me.GroupBox1.Controls.Add(Me.Lkl_D2)
        Me.GroupBox1.Controls.Add(Me.Lkl_D1)
        Me.GroupBox1.Controls.Add(Me.Lkl_I2)
        Me.GroupBox1.Controls.Add(Me.Lkl_I1)
        Me.GroupBox1.Controls.Add(Me.Lkl_C3)
        Me.GroupBox1.Controls.Add(Me.Lkl_C2)
        Me.GroupBox1.Controls.Add(Me.Lkl_C1)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_C)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_V)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_D)
        Me.GroupBox1.Controls.Add(Me.Txt_condicions_solo_CTE)
        Me.GroupBox1.Controls.Add(Me.Lkl_condicions_muro)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_I)
        Me.GroupBox1.Controls.Add(Me.Ckb_V1)
        Me.GroupBox1.Controls.Add(Me.Ckb_D4)
        Me.GroupBox1.Controls.Add(Me.Ckb_D2)
        Me.GroupBox1.Controls.Add(Me.Ckb_D3)
        Me.GroupBox1.Controls.Add(Me.Ckb_D1)
        Me.GroupBox1.Controls.Add(Me.Ckb_I2)
        Me.GroupBox1.Controls.Add(Me.Ckb_I1)
        Me.GroupBox1.Controls.Add(Me.Ckb_C2)
        Me.GroupBox1.Controls.Add(Me.Ckb_C3)
        Me.GroupBox1.Controls.Add(Me.Ckb_C1)
        Me.GroupBox1.Controls.Add(Me.LinkLabel8)
        Me.GroupBox1.Controls.Add(Me.Lkl_I)
        Me.GroupBox1.Controls.Add(Me.Lkl_V)
        Me.GroupBox1.Controls.Add(Me.Lkl_D)
        Me.GroupBox1.Controls.Add(Me.Ccf_tipo_solo)
        Me.GroupBox1.Controls.Add(Me.Lkl_tipo_solo)
        Me.GroupBox1.Controls.Add(Me.Lkl_C)
        Me.GroupBox1.Controls.Add(Me.Ccf_tipo_muro)
        Me.GroupBox1.Controls.Add(Me.Lkl_tipo_muro)
        Me.GroupBox1.Controls.Add(Me.Ccf_e_in_situ)
        Me.GroupBox1.Controls.Add(Me.Lkl_01)
        Me.GroupBox1.Controls.Add(Me.Lkl_S)
        Me.GroupBox1.Controls.Add(Me.Lkl_P)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(454, 294)
        Me.GroupBox1.TabIndex = 170
        Me.GroupBox1.TabStop = False
        '
        'Control_advertencia_condicions
        '
        Me.Control_advertencia_condicions.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_condicions.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_condicions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_condicions.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_condicions.Location = New System.Drawing.Point(428, 122)
        Me.Control_advertencia_condicions.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las" & _
            " zonas de riesgo especial ""."
        Me.Control_advertencia_condicions.Name = "Control_advertencia_condicions"
        Me.Control_advertencia_condicions.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_condicions.TabIndex = 188
        Me.Control_advertencia_condicions.Visible = False
        '
        'Lkl_2_2_2
        '
        Me.Lkl_2_2_2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_2_2_2.LinkColor = System.Drawing.Color.Black
        Me.Lkl_2_2_2.Location = New System.Drawing.Point(8, -2)
        Me.Lkl_2_2_2.Name = "Lkl_2_2_2"
        Me.Lkl_2_2_2.Size = New System.Drawing.Size(336, 19)
        Me.Lkl_2_2_2.TabIndex = 187
        Me.Lkl_2_2_2.TabStop = True
        Me.Lkl_2_2_2.Text = "2.2.2 Condiciones de las soluciones constructivas"
        Me.Lkl_2_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransPanel_02
        '
        Me.TransPanel_02.Alto_fijo = 294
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
        Me.TransPanel_02.Location = New System.Drawing.Point(340, 130)
        Me.TransPanel_02.Name = "TransPanel_02"
        Me.TransPanel_02.Size = New System.Drawing.Size(454, 294)
        Me.TransPanel_02.TabIndex = 101
        Me.TransPanel_02.Visible = False
        '
        'Control_solos
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TransPanel_02)
        Me.Controls.Add(Me.Panel_01)
        Me.Controls.Add(Me.TransPanel_01)
        Me.Controls.Add(Me.Lbl_nmuros)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_solos"
        Me.Size = New System.Drawing.Size(794, 424)
        Me.Panel_01.ResumeLayout(False)
        Me.TransPanel_01.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TransPanel_02.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
