Partial Class Control_muros
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_muros))
        Me.Lbl_nmuros = New System.Windows.Forms.Label
        Me.pnl_datos = New System.Windows.Forms.Panel
        Me.Lkl_Eliminar = New System.Windows.Forms.LinkLabel
        Me.Lkl_Engadir = New System.Windows.Forms.LinkLabel
        Me.Ccf_presencia_auga = New controles.control_combo_flat
        Me.Lkl_presencia_auga = New System.Windows.Forms.LinkLabel
        Me.Panel_01 = New System.Windows.Forms.Panel
        Me.Lkl_V1 = New System.Windows.Forms.LinkLabel
        Me.Lkl_D5 = New System.Windows.Forms.LinkLabel
        Me.Lkl_D4 = New System.Windows.Forms.LinkLabel
        Me.Lkl_D3 = New System.Windows.Forms.LinkLabel
        Me.Lkl_D2 = New System.Windows.Forms.LinkLabel
        Me.Lkl_D1 = New System.Windows.Forms.LinkLabel
        Me.Ccf_grado_impermeabilidade = New controles.control_combo_flat
        Me.Lkl_I3 = New System.Windows.Forms.LinkLabel
        Me.Lkl_I2 = New System.Windows.Forms.LinkLabel
        Me.Lkl_I1 = New System.Windows.Forms.LinkLabel
        Me.Lkl_C3 = New System.Windows.Forms.LinkLabel
        Me.Lkl_C2 = New System.Windows.Forms.LinkLabel
        Me.Lkl_C1 = New System.Windows.Forms.LinkLabel
        Me.Control_advertencia_grao_impermeabilidade = New controles.control_advertencia
        Me.Control_advertencia_C = New controles.control_advertencia
        Me.Control_advertencia_V = New controles.control_advertencia
        Me.Control_advertencia_D = New controles.control_advertencia
        Me.Txt_condicions_muro_CTE = New System.Windows.Forms.TextBox
        Me.Lkl_condicions_muro = New System.Windows.Forms.LinkLabel
        Me.Control_advertencia_I = New controles.control_advertencia
        Me.Ckb_V1 = New System.Windows.Forms.CheckBox
        Me.Ckb_D5 = New System.Windows.Forms.CheckBox
        Me.Ckb_D4 = New System.Windows.Forms.CheckBox
        Me.Ckb_D2 = New System.Windows.Forms.CheckBox
        Me.Ckb_D3 = New System.Windows.Forms.CheckBox
        Me.Ckb_D1 = New System.Windows.Forms.CheckBox
        Me.Ckb_I2 = New System.Windows.Forms.CheckBox
        Me.Ckb_I3 = New System.Windows.Forms.CheckBox
        Me.Ckb_I1 = New System.Windows.Forms.CheckBox
        Me.Ckb_C2 = New System.Windows.Forms.CheckBox
        Me.Ckb_C3 = New System.Windows.Forms.CheckBox
        Me.Ckb_C1 = New System.Windows.Forms.CheckBox
        Me.Txt_num_sotos = New System.Windows.Forms.TextBox
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.Lkl_I = New System.Windows.Forms.LinkLabel
        Me.Lkl_V = New System.Windows.Forms.LinkLabel
        Me.Lkl_D = New System.Windows.Forms.LinkLabel
        Me.Lkl_grao_impermeabilidade = New System.Windows.Forms.LinkLabel
        Me.Ccf_tipo_impermeabilizacion = New controles.control_combo_flat
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Ccf_coef_permeabilidade = New controles.control_combo_flat
        Me.Lkl_coef_permeabilidad = New System.Windows.Forms.LinkLabel
        Me.Lkl_C = New System.Windows.Forms.LinkLabel
        Me.Txt_grao_impermeabilidade_CTE = New System.Windows.Forms.TextBox
        Me.Lkl_03 = New System.Windows.Forms.LinkLabel
        Me.ccf_tipo_muro = New controles.control_combo_flat
        Me.Lkl_muros = New System.Windows.Forms.LinkLabel
        Me.ccf_muro_fabrica = New controles.control_combo_flat
        Me.Lkl_01 = New System.Windows.Forms.LinkLabel
        Me.TransPanel_02 = New controles.TransPanel(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Control_advertencia_condicions = New controles.control_advertencia
        Me.Lkl_2_1_2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Ccf_e_in_situ = New controles.control_combo_flat
        Me.TransPanel_01 = New controles.TransPanel(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Lkl_2_2_1 = New System.Windows.Forms.LinkLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_01.SuspendLayout()
        Me.TransPanel_02.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TransPanel_01.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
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
        Me.Lbl_nmuros.Text = "Muros"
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
        Me.Lkl_presencia_auga.Size = New System.Drawing.Size(280, 22)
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
        'Lkl_V1
        '
        Me.Lkl_V1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_V1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_V1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_V1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_V1.LinkColor = System.Drawing.Color.Black
        Me.Lkl_V1.Location = New System.Drawing.Point(236, 248)
        Me.Lkl_V1.Name = "Lkl_V1"
        Me.Lkl_V1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_V1.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_V1.TabIndex = 152
        Me.Lkl_V1.Text = "V1"
        Me.Lkl_V1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_D5
        '
        Me.Lkl_D5.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_D5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_D5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_D5.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_D5.LinkColor = System.Drawing.Color.Black
        Me.Lkl_D5.Location = New System.Drawing.Point(404, 224)
        Me.Lkl_D5.Name = "Lkl_D5"
        Me.Lkl_D5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_D5.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_D5.TabIndex = 151
        Me.Lkl_D5.Text = "D5"
        Me.Lkl_D5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_D4
        '
        Me.Lkl_D4.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_D4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_D4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_D4.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_D4.LinkColor = System.Drawing.Color.Black
        Me.Lkl_D4.Location = New System.Drawing.Point(362, 224)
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
        Me.Lkl_D3.Location = New System.Drawing.Point(320, 224)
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
        Me.Lkl_D2.Location = New System.Drawing.Point(278, 224)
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
        Me.Lkl_D1.Location = New System.Drawing.Point(236, 224)
        Me.Lkl_D1.Name = "Lkl_D1"
        Me.Lkl_D1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_D1.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_D1.TabIndex = 147
        Me.Lkl_D1.Text = "D1"
        Me.Lkl_D1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_grado_impermeabilidade
        '
        Me.Ccf_grado_impermeabilidade.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_grado_impermeabilidade.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_grado_impermeabilidade.DropDownWidth = 144
        Me.Ccf_grado_impermeabilidade.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_grado_impermeabilidade.ItemHeight = 14
        Me.Ccf_grado_impermeabilidade.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.Ccf_grado_impermeabilidade.Location = New System.Drawing.Point(284, 102)
        Me.Ccf_grado_impermeabilidade.Name = "Ccf_grado_impermeabilidade"
        Me.Ccf_grado_impermeabilidade.Size = New System.Drawing.Size(142, 22)
        Me.Ccf_grado_impermeabilidade.TabIndex = 146
        '
        'Lkl_I3
        '
        Me.Lkl_I3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_I3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_I3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_I3.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_I3.LinkColor = System.Drawing.Color.Black
        Me.Lkl_I3.Location = New System.Drawing.Point(320, 200)
        Me.Lkl_I3.Name = "Lkl_I3"
        Me.Lkl_I3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_I3.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_I3.TabIndex = 145
        Me.Lkl_I3.Text = "I3"
        Me.Lkl_I3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_I2
        '
        Me.Lkl_I2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_I2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lkl_I2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_I2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_I2.LinkColor = System.Drawing.Color.Black
        Me.Lkl_I2.Location = New System.Drawing.Point(278, 200)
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
        Me.Lkl_I1.Location = New System.Drawing.Point(236, 200)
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
        Me.Lkl_C3.Location = New System.Drawing.Point(320, 176)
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
        Me.Lkl_C2.Location = New System.Drawing.Point(278, 176)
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
        Me.Lkl_C1.Location = New System.Drawing.Point(236, 176)
        Me.Lkl_C1.Name = "Lkl_C1"
        Me.Lkl_C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_C1.Size = New System.Drawing.Size(24, 22)
        Me.Lkl_C1.TabIndex = 140
        Me.Lkl_C1.Text = "C1"
        Me.Lkl_C1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_grao_impermeabilidade
        '
        Me.Control_advertencia_grao_impermeabilidade.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_grao_impermeabilidade.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_grao_impermeabilidade.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_grao_impermeabilidade.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_grao_impermeabilidade.Location = New System.Drawing.Point(428, 102)
        Me.Control_advertencia_grao_impermeabilidade.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las " & _
            "zonas de riesgo especial ""."
        Me.Control_advertencia_grao_impermeabilidade.Name = "Control_advertencia_grao_impermeabilidade"
        Me.Control_advertencia_grao_impermeabilidade.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_grao_impermeabilidade.TabIndex = 139
        Me.Control_advertencia_grao_impermeabilidade.Visible = False
        '
        'Control_advertencia_C
        '
        Me.Control_advertencia_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_C.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_C.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_C.Location = New System.Drawing.Point(428, 176)
        Me.Control_advertencia_C.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las " & _
            "zonas de riesgo especial ""."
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
        Me.Control_advertencia_V.Location = New System.Drawing.Point(428, 248)
        Me.Control_advertencia_V.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las " & _
            "zonas de riesgo especial ""."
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
        Me.Control_advertencia_D.Location = New System.Drawing.Point(428, 224)
        Me.Control_advertencia_D.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las " & _
            "zonas de riesgo especial ""."
        Me.Control_advertencia_D.Name = "Control_advertencia_D"
        Me.Control_advertencia_D.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_D.TabIndex = 136
        Me.Control_advertencia_D.Visible = False
        '
        'Txt_condicions_muro_CTE
        '
        Me.Txt_condicions_muro_CTE.AutoSize = False
        Me.Txt_condicions_muro_CTE.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_condicions_muro_CTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_condicions_muro_CTE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_condicions_muro_CTE.Location = New System.Drawing.Point(218, 150)
        Me.Txt_condicions_muro_CTE.Name = "Txt_condicions_muro_CTE"
        Me.Txt_condicions_muro_CTE.ReadOnly = True
        Me.Txt_condicions_muro_CTE.Size = New System.Drawing.Size(208, 22)
        Me.Txt_condicions_muro_CTE.TabIndex = 135
        Me.Txt_condicions_muro_CTE.Text = ""
        Me.Txt_condicions_muro_CTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lkl_condicions_muro
        '
        Me.Lkl_condicions_muro.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_condicions_muro.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_condicions_muro.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_condicions_muro.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_condicions_muro.LinkColor = System.Drawing.Color.Black
        Me.Lkl_condicions_muro.Location = New System.Drawing.Point(4, 150)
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
        Me.Control_advertencia_I.Location = New System.Drawing.Point(428, 200)
        Me.Control_advertencia_I.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las " & _
            "zonas de riesgo especial ""."
        Me.Control_advertencia_I.Name = "Control_advertencia_I"
        Me.Control_advertencia_I.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_I.TabIndex = 105
        Me.Control_advertencia_I.Visible = False
        '
        'Ckb_V1
        '
        Me.Ckb_V1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_V1.Location = New System.Drawing.Point(220, 248)
        Me.Ckb_V1.Name = "Ckb_V1"
        Me.Ckb_V1.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_V1.TabIndex = 133
        Me.Ckb_V1.Text = "V1"
        '
        'Ckb_D5
        '
        Me.Ckb_D5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_D5.Location = New System.Drawing.Point(388, 224)
        Me.Ckb_D5.Name = "Ckb_D5"
        Me.Ckb_D5.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_D5.TabIndex = 132
        Me.Ckb_D5.Text = "D5"
        '
        'Ckb_D4
        '
        Me.Ckb_D4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_D4.Location = New System.Drawing.Point(346, 224)
        Me.Ckb_D4.Name = "Ckb_D4"
        Me.Ckb_D4.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_D4.TabIndex = 131
        Me.Ckb_D4.Text = "D4"
        '
        'Ckb_D2
        '
        Me.Ckb_D2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_D2.Location = New System.Drawing.Point(262, 224)
        Me.Ckb_D2.Name = "Ckb_D2"
        Me.Ckb_D2.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_D2.TabIndex = 130
        Me.Ckb_D2.Text = "D2"
        '
        'Ckb_D3
        '
        Me.Ckb_D3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_D3.Location = New System.Drawing.Point(304, 224)
        Me.Ckb_D3.Name = "Ckb_D3"
        Me.Ckb_D3.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_D3.TabIndex = 129
        Me.Ckb_D3.Text = "D3"
        '
        'Ckb_D1
        '
        Me.Ckb_D1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_D1.Location = New System.Drawing.Point(220, 224)
        Me.Ckb_D1.Name = "Ckb_D1"
        Me.Ckb_D1.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_D1.TabIndex = 128
        Me.Ckb_D1.Text = "D1"
        '
        'Ckb_I2
        '
        Me.Ckb_I2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_I2.Location = New System.Drawing.Point(262, 200)
        Me.Ckb_I2.Name = "Ckb_I2"
        Me.Ckb_I2.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_I2.TabIndex = 127
        Me.Ckb_I2.Text = "I2"
        '
        'Ckb_I3
        '
        Me.Ckb_I3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_I3.Location = New System.Drawing.Point(304, 200)
        Me.Ckb_I3.Name = "Ckb_I3"
        Me.Ckb_I3.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_I3.TabIndex = 126
        Me.Ckb_I3.Text = "I3"
        '
        'Ckb_I1
        '
        Me.Ckb_I1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_I1.Location = New System.Drawing.Point(220, 200)
        Me.Ckb_I1.Name = "Ckb_I1"
        Me.Ckb_I1.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_I1.TabIndex = 125
        Me.Ckb_I1.Text = "I1"
        '
        'Ckb_C2
        '
        Me.Ckb_C2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_C2.Location = New System.Drawing.Point(262, 176)
        Me.Ckb_C2.Name = "Ckb_C2"
        Me.Ckb_C2.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_C2.TabIndex = 124
        '
        'Ckb_C3
        '
        Me.Ckb_C3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_C3.Location = New System.Drawing.Point(304, 176)
        Me.Ckb_C3.Name = "Ckb_C3"
        Me.Ckb_C3.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_C3.TabIndex = 123
        '
        'Ckb_C1
        '
        Me.Ckb_C1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_C1.Location = New System.Drawing.Point(220, 176)
        Me.Ckb_C1.Name = "Ckb_C1"
        Me.Ckb_C1.Size = New System.Drawing.Size(16, 22)
        Me.Ckb_C1.TabIndex = 122
        '
        'Txt_num_sotos
        '
        Me.Txt_num_sotos.AutoSize = False
        Me.Txt_num_sotos.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_num_sotos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_num_sotos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_num_sotos.Location = New System.Drawing.Point(218, 124)
        Me.Txt_num_sotos.Name = "Txt_num_sotos"
        Me.Txt_num_sotos.ReadOnly = True
        Me.Txt_num_sotos.Size = New System.Drawing.Size(208, 22)
        Me.Txt_num_sotos.TabIndex = 121
        Me.Txt_num_sotos.Text = ""
        Me.Txt_num_sotos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LinkLabel8
        '
        Me.LinkLabel8.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel8.Location = New System.Drawing.Point(4, 124)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(212, 22)
        Me.LinkLabel8.TabIndex = 120
        Me.LinkLabel8.Text = "Número de sótanos:"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_I
        '
        Me.Lkl_I.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_I.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_I.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_I.LinkArea = New System.Windows.Forms.LinkArea(0, 19)
        Me.Lkl_I.LinkColor = System.Drawing.Color.Black
        Me.Lkl_I.Location = New System.Drawing.Point(4, 200)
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
        Me.Lkl_V.Location = New System.Drawing.Point(4, 248)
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
        Me.Lkl_D.Location = New System.Drawing.Point(4, 224)
        Me.Lkl_D.Name = "Lkl_D"
        Me.Lkl_D.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_D.Size = New System.Drawing.Size(212, 22)
        Me.Lkl_D.TabIndex = 114
        Me.Lkl_D.TabStop = True
        Me.Lkl_D.Text = "Drenaje y evacuación:"
        Me.Lkl_D.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_grao_impermeabilidade
        '
        Me.Lkl_grao_impermeabilidade.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_grao_impermeabilidade.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_grao_impermeabilidade.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_grao_impermeabilidade.LinkArea = New System.Windows.Forms.LinkArea(0, 37)
        Me.Lkl_grao_impermeabilidade.LinkColor = System.Drawing.Color.Black
        Me.Lkl_grao_impermeabilidade.Location = New System.Drawing.Point(4, 102)
        Me.Lkl_grao_impermeabilidade.Name = "Lkl_grao_impermeabilidade"
        Me.Lkl_grao_impermeabilidade.Size = New System.Drawing.Size(280, 22)
        Me.Lkl_grao_impermeabilidade.TabIndex = 112
        Me.Lkl_grao_impermeabilidade.TabStop = True
        Me.Lkl_grao_impermeabilidade.Text = "Grado de impermeabilidad del proyecto:"
        Me.Lkl_grao_impermeabilidade.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_tipo_impermeabilizacion
        '
        Me.Ccf_tipo_impermeabilizacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_tipo_impermeabilizacion.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_tipo_impermeabilizacion.DropDownWidth = 250
        Me.Ccf_tipo_impermeabilizacion.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_tipo_impermeabilizacion.Items.AddRange(New Object() {"Impermeabilización Interior", "Impermeabilización Exterior", "Impermeabilización parcialmente estanco"})
        Me.Ccf_tipo_impermeabilizacion.Location = New System.Drawing.Point(216, 52)
        Me.Ccf_tipo_impermeabilizacion.Name = "Ccf_tipo_impermeabilizacion"
        Me.Ccf_tipo_impermeabilizacion.Size = New System.Drawing.Size(210, 22)
        Me.Ccf_tipo_impermeabilizacion.TabIndex = 111
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(4, 52)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(212, 22)
        Me.LinkLabel1.TabIndex = 110
        Me.LinkLabel1.Text = "Tipo de impermeabilización:"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Lkl_coef_permeabilidad.Size = New System.Drawing.Size(280, 22)
        Me.Lkl_coef_permeabilidad.TabIndex = 108
        Me.Lkl_coef_permeabilidad.Text = "Coeficiente de permeabilidad del terreno (cm/s):"
        Me.Lkl_coef_permeabilidad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_C
        '
        Me.Lkl_C.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_C.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_C.LinkArea = New System.Windows.Forms.LinkArea(0, 22)
        Me.Lkl_C.LinkColor = System.Drawing.Color.Black
        Me.Lkl_C.Location = New System.Drawing.Point(4, 176)
        Me.Lkl_C.Name = "Lkl_C"
        Me.Lkl_C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lkl_C.Size = New System.Drawing.Size(212, 22)
        Me.Lkl_C.TabIndex = 106
        Me.Lkl_C.TabStop = True
        Me.Lkl_C.Text = "Constitución del muro:"
        Me.Lkl_C.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_grao_impermeabilidade_CTE
        '
        Me.Txt_grao_impermeabilidade_CTE.AutoSize = False
        Me.Txt_grao_impermeabilidade_CTE.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_grao_impermeabilidade_CTE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_grao_impermeabilidade_CTE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_grao_impermeabilidade_CTE.Location = New System.Drawing.Point(284, 76)
        Me.Txt_grao_impermeabilidade_CTE.Name = "Txt_grao_impermeabilidade_CTE"
        Me.Txt_grao_impermeabilidade_CTE.ReadOnly = True
        Me.Txt_grao_impermeabilidade_CTE.Size = New System.Drawing.Size(140, 22)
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
        Me.Lkl_03.Location = New System.Drawing.Point(4, 76)
        Me.Lkl_03.Name = "Lkl_03"
        Me.Lkl_03.Size = New System.Drawing.Size(280, 22)
        Me.Lkl_03.TabIndex = 103
        Me.Lkl_03.Text = "Grado de impermeabilidad mínimo (Según tabla 2.1): "
        Me.Lkl_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ccf_tipo_muro
        '
        Me.ccf_tipo_muro.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ccf_tipo_muro.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_tipo_muro.DropDownWidth = 210
        Me.ccf_tipo_muro.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccf_tipo_muro.Items.AddRange(New Object() {"Muro de gravedad", "Muro flexorresistente", "Muro pantalla"})
        Me.ccf_tipo_muro.Location = New System.Drawing.Point(216, 28)
        Me.ccf_tipo_muro.Name = "ccf_tipo_muro"
        Me.ccf_tipo_muro.Size = New System.Drawing.Size(210, 22)
        Me.ccf_tipo_muro.TabIndex = 102
        '
        'Lkl_muros
        '
        Me.Lkl_muros.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_muros.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_muros.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_muros.LinkArea = New System.Windows.Forms.LinkArea(0, 13)
        Me.Lkl_muros.LinkColor = System.Drawing.Color.Black
        Me.Lkl_muros.Location = New System.Drawing.Point(4, 28)
        Me.Lkl_muros.Name = "Lkl_muros"
        Me.Lkl_muros.Size = New System.Drawing.Size(212, 22)
        Me.Lkl_muros.TabIndex = 101
        Me.Lkl_muros.TabStop = True
        Me.Lkl_muros.Text = "Tipo de muro:"
        Me.Lkl_muros.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ccf_muro_fabrica
        '
        Me.ccf_muro_fabrica.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ccf_muro_fabrica.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_muro_fabrica.DropDownWidth = 210
        Me.ccf_muro_fabrica.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccf_muro_fabrica.ItemHeight = 14
        Me.ccf_muro_fabrica.Items.AddRange(New Object() {"Si", "No"})
        Me.ccf_muro_fabrica.Location = New System.Drawing.Point(216, 76)
        Me.ccf_muro_fabrica.Name = "ccf_muro_fabrica"
        Me.ccf_muro_fabrica.Size = New System.Drawing.Size(210, 22)
        Me.ccf_muro_fabrica.TabIndex = 100
        '
        'Lkl_01
        '
        Me.Lkl_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_01.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_01.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_01.Location = New System.Drawing.Point(4, 76)
        Me.Lkl_01.Name = "Lkl_01"
        Me.Lkl_01.Size = New System.Drawing.Size(212, 22)
        Me.Lkl_01.TabIndex = 99
        Me.Lkl_01.Text = "¿Es muro de fábrica?"
        Me.Lkl_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransPanel_02
        '
        Me.TransPanel_02.Alto_fijo = 274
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
        Me.TransPanel_02.Location = New System.Drawing.Point(340, 150)
        Me.TransPanel_02.Name = "TransPanel_02"
        Me.TransPanel_02.Size = New System.Drawing.Size(454, 274)
        Me.TransPanel_02.TabIndex = 103
        Me.TransPanel_02.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_condicions)
        Me.GroupBox1.Controls.Add(Me.Lkl_2_1_2)
        Me.GroupBox1.Controls.Add(Me.Lkl_condicions_muro)
        Me.GroupBox1.Controls.Add(Me.Ccf_tipo_impermeabilizacion)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_I)
        Me.GroupBox1.Controls.Add(Me.ccf_muro_fabrica)
        Me.GroupBox1.Controls.Add(Me.Ckb_V1)
        Me.GroupBox1.Controls.Add(Me.Ckb_D5)
        Me.GroupBox1.Controls.Add(Me.Ckb_D4)
        Me.GroupBox1.Controls.Add(Me.Ckb_D2)
        Me.GroupBox1.Controls.Add(Me.Ckb_D3)
        Me.GroupBox1.Controls.Add(Me.Ckb_D1)
        Me.GroupBox1.Controls.Add(Me.Ckb_I2)
        Me.GroupBox1.Controls.Add(Me.Ckb_I3)
        Me.GroupBox1.Controls.Add(Me.Ckb_I1)
        Me.GroupBox1.Controls.Add(Me.Ckb_C2)
        Me.GroupBox1.Controls.Add(Me.Ckb_C3)
        Me.GroupBox1.Controls.Add(Me.Ckb_C1)
        Me.GroupBox1.Controls.Add(Me.Txt_num_sotos)
        Me.GroupBox1.Controls.Add(Me.LinkLabel8)
        Me.GroupBox1.Controls.Add(Me.Lkl_V1)
        Me.GroupBox1.Controls.Add(Me.Lkl_D5)
        Me.GroupBox1.Controls.Add(Me.Lkl_D4)
        Me.GroupBox1.Controls.Add(Me.Lkl_D3)
        Me.GroupBox1.Controls.Add(Me.Lkl_D2)
        Me.GroupBox1.Controls.Add(Me.Lkl_D1)
        Me.GroupBox1.Controls.Add(Me.Lkl_I3)
        Me.GroupBox1.Controls.Add(Me.Lkl_I2)
        Me.GroupBox1.Controls.Add(Me.Lkl_I1)
        Me.GroupBox1.Controls.Add(Me.Lkl_C3)
        Me.GroupBox1.Controls.Add(Me.Lkl_C2)
        Me.GroupBox1.Controls.Add(Me.Lkl_C1)
        Me.GroupBox1.Controls.Add(Me.ccf_tipo_muro)
        Me.GroupBox1.Controls.Add(Me.Lkl_muros)
        Me.GroupBox1.Controls.Add(Me.Lkl_01)
        Me.GroupBox1.Controls.Add(Me.Lkl_C)
        Me.GroupBox1.Controls.Add(Me.Lkl_I)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_C)
        Me.GroupBox1.Controls.Add(Me.Lkl_D)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_V)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.Control_advertencia_D)
        Me.GroupBox1.Controls.Add(Me.Lkl_V)
        Me.GroupBox1.Controls.Add(Me.Txt_condicions_muro_CTE)
        Me.GroupBox1.Controls.Add(Me.LinkLabel2)
        Me.GroupBox1.Controls.Add(Me.Ccf_e_in_situ)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(454, 274)
        Me.GroupBox1.TabIndex = 170
        Me.GroupBox1.TabStop = False
        '
        'Control_advertencia_condicions
        '
        Me.Control_advertencia_condicions.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_condicions.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_condicions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_condicions.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_condicions.Location = New System.Drawing.Point(428, 150)
        Me.Control_advertencia_condicions.mensaxe = "ADVERTENCIA: ""Solucion no aceptable en ningún caso""."
        Me.Control_advertencia_condicions.Name = "Control_advertencia_condicions"
        Me.Control_advertencia_condicions.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_condicions.TabIndex = 187
        Me.Control_advertencia_condicions.Visible = False
        '
        'Lkl_2_1_2
        '
        Me.Lkl_2_1_2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_2_1_2.LinkColor = System.Drawing.Color.Black
        Me.Lkl_2_1_2.Location = New System.Drawing.Point(8, -2)
        Me.Lkl_2_1_2.Name = "Lkl_2_1_2"
        Me.Lkl_2_1_2.Size = New System.Drawing.Size(336, 19)
        Me.Lkl_2_1_2.TabIndex = 186
        Me.Lkl_2_1_2.TabStop = True
        Me.Lkl_2_1_2.Text = "2.1.2 Condiciones de las soluciones constructivas"
        Me.Lkl_2_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(4, 100)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(212, 22)
        Me.LinkLabel2.TabIndex = 104
        Me.LinkLabel2.Text = "¿El suelo se construye in-situ?"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_e_in_situ
        '
        Me.Ccf_e_in_situ.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_e_in_situ.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_e_in_situ.DropDownWidth = 210
        Me.Ccf_e_in_situ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_e_in_situ.ItemHeight = 14
        Me.Ccf_e_in_situ.Items.AddRange(New Object() {"Si", "No"})
        Me.Ccf_e_in_situ.Location = New System.Drawing.Point(216, 100)
        Me.Ccf_e_in_situ.Name = "Ccf_e_in_situ"
        Me.Ccf_e_in_situ.Size = New System.Drawing.Size(210, 22)
        Me.Ccf_e_in_situ.TabIndex = 105
        '
        'TransPanel_01
        '
        Me.TransPanel_01.Alto_fijo = 128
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
        Me.TransPanel_01.Size = New System.Drawing.Size(454, 128)
        Me.TransPanel_01.TabIndex = 102
        Me.TransPanel_01.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Lkl_2_2_1)
        Me.GroupBox2.Controls.Add(Me.Lkl_03)
        Me.GroupBox2.Controls.Add(Me.Ccf_presencia_auga)
        Me.GroupBox2.Controls.Add(Me.Lkl_presencia_auga)
        Me.GroupBox2.Controls.Add(Me.Ccf_grado_impermeabilidade)
        Me.GroupBox2.Controls.Add(Me.Control_advertencia_grao_impermeabilidade)
        Me.GroupBox2.Controls.Add(Me.Lkl_grao_impermeabilidade)
        Me.GroupBox2.Controls.Add(Me.Ccf_coef_permeabilidade)
        Me.GroupBox2.Controls.Add(Me.Lkl_coef_permeabilidad)
        Me.GroupBox2.Controls.Add(Me.Txt_grao_impermeabilidade_CTE)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(454, 128)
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
        Me.Lkl_2_2_1.TabIndex = 157
        Me.Lkl_2_2_1.TabStop = True
        Me.Lkl_2_2_1.Text = "2.2.1 Grado de impermeabilidad"
        Me.Lkl_2_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_muros
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TransPanel_02)
        Me.Controls.Add(Me.TransPanel_01)
        Me.Controls.Add(Me.Panel_01)
        Me.Controls.Add(Me.Lbl_nmuros)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_muros"
        Me.Size = New System.Drawing.Size(794, 424)
        Me.Panel_01.ResumeLayout(False)
        Me.TransPanel_02.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TransPanel_01.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
