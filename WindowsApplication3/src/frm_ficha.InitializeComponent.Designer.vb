Partial Class frm_ficha
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_ficha))
        Me.WinPanel2 = New System.Windows.Forms.Panel
        Me.Pict_1 = New System.Windows.Forms.PictureBox
        Me.Pict_2 = New System.Windows.Forms.PictureBox
        Me.Pict_3 = New System.Windows.Forms.PictureBox
        Me.WinTextBox22 = New System.Windows.Forms.TextBox
        Me.WinLabel6 = New System.Windows.Forms.Label
        Me.WinLinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.WinTextBox9 = New System.Windows.Forms.TextBox
        Me.WinTextBox8 = New System.Windows.Forms.TextBox
        Me.WinTextBox7 = New System.Windows.Forms.TextBox
        Me.WinTextBox6 = New System.Windows.Forms.TextBox
        Me.WinTextBox5 = New System.Windows.Forms.TextBox
        Me.WinTextBox4 = New System.Windows.Forms.TextBox
        Me.WinListBox6 = New System.Windows.Forms.ListBox
        Me.WinListBox5 = New System.Windows.Forms.ListBox
        Me.WinTextBox3 = New System.Windows.Forms.TextBox
        Me.WinTextBox2 = New System.Windows.Forms.TextBox
        Me.WinTextBox1 = New System.Windows.Forms.TextBox
        Me.WinLabel5 = New System.Windows.Forms.Label
        Me.WinListBox4 = New System.Windows.Forms.ListBox
        Me.WinLinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.WinListBox3 = New System.Windows.Forms.ListBox
        Me.WinListBox2 = New System.Windows.Forms.ListBox
        Me.WinListBox1 = New System.Windows.Forms.ListBox
        Me.WinLabel4 = New System.Windows.Forms.Label
        Me.WinLabel3 = New System.Windows.Forms.Label
        Me.WinLabel2 = New System.Windows.Forms.Label
        Me.WinLabel1 = New System.Windows.Forms.Label
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel
        Me.WinPanel3 = New System.Windows.Forms.Panel
        Me.Pict_6 = New System.Windows.Forms.PictureBox
        Me.Pict_5 = New System.Windows.Forms.PictureBox
        Me.WinTextBox21 = New System.Windows.Forms.TextBox
        Me.WinTextBox20 = New System.Windows.Forms.TextBox
        Me.WinTextBox19 = New System.Windows.Forms.TextBox
        Me.WinLabel12 = New System.Windows.Forms.Label
        Me.WinLabel7 = New System.Windows.Forms.Label
        Me.WinLinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel14 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.WinTextBox10 = New System.Windows.Forms.TextBox
        Me.WinTextBox11 = New System.Windows.Forms.TextBox
        Me.WinTextBox12 = New System.Windows.Forms.TextBox
        Me.WinTextBox13 = New System.Windows.Forms.TextBox
        Me.WinTextBox14 = New System.Windows.Forms.TextBox
        Me.WinTextBox15 = New System.Windows.Forms.TextBox
        Me.WinListBox7 = New System.Windows.Forms.ListBox
        Me.WinListBox8 = New System.Windows.Forms.ListBox
        Me.WinTextBox16 = New System.Windows.Forms.TextBox
        Me.WinTextBox17 = New System.Windows.Forms.TextBox
        Me.WinTextBox18 = New System.Windows.Forms.TextBox
        Me.WinLabel8 = New System.Windows.Forms.Label
        Me.WinListBox9 = New System.Windows.Forms.ListBox
        Me.WinLinkLabel16 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel17 = New System.Windows.Forms.LinkLabel
        Me.WinListBox10 = New System.Windows.Forms.ListBox
        Me.WinListBox11 = New System.Windows.Forms.ListBox
        Me.WinListBox12 = New System.Windows.Forms.ListBox
        Me.WinLabel9 = New System.Windows.Forms.Label
        Me.WinLabel10 = New System.Windows.Forms.Label
        Me.WinLabel11 = New System.Windows.Forms.Label
        Me.Pict_4 = New System.Windows.Forms.PictureBox
        Me.WinPanel4 = New System.Windows.Forms.Panel
        Me.Pict_7 = New System.Windows.Forms.PictureBox
        Me.Pict_8 = New System.Windows.Forms.PictureBox
        Me.Pict_9 = New System.Windows.Forms.PictureBox
        Me.WinLabel18 = New System.Windows.Forms.Label
        Me.WinTextBox23 = New System.Windows.Forms.TextBox
        Me.WinLabel13 = New System.Windows.Forms.Label
        Me.WinLinkLabel18 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel19 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel20 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel21 = New System.Windows.Forms.LinkLabel
        Me.WinTextBox24 = New System.Windows.Forms.TextBox
        Me.WinTextBox25 = New System.Windows.Forms.TextBox
        Me.WinTextBox26 = New System.Windows.Forms.TextBox
        Me.WinTextBox27 = New System.Windows.Forms.TextBox
        Me.WinTextBox28 = New System.Windows.Forms.TextBox
        Me.WinTextBox29 = New System.Windows.Forms.TextBox
        Me.WinListBox13 = New System.Windows.Forms.ListBox
        Me.WinListBox14 = New System.Windows.Forms.ListBox
        Me.WinTextBox30 = New System.Windows.Forms.TextBox
        Me.WinLabel14 = New System.Windows.Forms.Label
        Me.WinListBox15 = New System.Windows.Forms.ListBox
        Me.WinLinkLabel22 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel23 = New System.Windows.Forms.LinkLabel
        Me.WinListBox16 = New System.Windows.Forms.ListBox
        Me.WinListBox17 = New System.Windows.Forms.ListBox
        Me.WinListBox18 = New System.Windows.Forms.ListBox
        Me.WinLabel15 = New System.Windows.Forms.Label
        Me.WinLabel16 = New System.Windows.Forms.Label
        Me.WinLabel17 = New System.Windows.Forms.Label
        Me.WinPanel5 = New System.Windows.Forms.Panel
        Me.Pict_12 = New System.Windows.Forms.PictureBox
        Me.Pict_11 = New System.Windows.Forms.PictureBox
        Me.Pict_10 = New System.Windows.Forms.PictureBox
        Me.WinLabel19 = New System.Windows.Forms.Label
        Me.WinTextBox31 = New System.Windows.Forms.TextBox
        Me.WinLabel20 = New System.Windows.Forms.Label
        Me.WinLinkLabel24 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel25 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel26 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel27 = New System.Windows.Forms.LinkLabel
        Me.WinTextBox32 = New System.Windows.Forms.TextBox
        Me.WinTextBox33 = New System.Windows.Forms.TextBox
        Me.WinTextBox34 = New System.Windows.Forms.TextBox
        Me.WinTextBox35 = New System.Windows.Forms.TextBox
        Me.WinTextBox36 = New System.Windows.Forms.TextBox
        Me.WinTextBox37 = New System.Windows.Forms.TextBox
        Me.WinListBox19 = New System.Windows.Forms.ListBox
        Me.WinListBox20 = New System.Windows.Forms.ListBox
        Me.WinListBox21 = New System.Windows.Forms.ListBox
        Me.WinLinkLabel28 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel29 = New System.Windows.Forms.LinkLabel
        Me.WinListBox22 = New System.Windows.Forms.ListBox
        Me.WinListBox23 = New System.Windows.Forms.ListBox
        Me.WinListBox24 = New System.Windows.Forms.ListBox
        Me.WinLabel22 = New System.Windows.Forms.Label
        Me.WinLabel23 = New System.Windows.Forms.Label
        Me.WinLabel24 = New System.Windows.Forms.Label
        Me.WinLabel21 = New System.Windows.Forms.Label
        Me.WinPanel6 = New System.Windows.Forms.Panel
        Me.WinTextBox38 = New System.Windows.Forms.TextBox
        Me.pnl_localidad = New System.Windows.Forms.GroupBox
        Me.Control_ir_a1 = New controles.Control_ir_a
        Me.txt_Localidad = New System.Windows.Forms.TextBox
        Me.txt_Provincia = New System.Windows.Forms.TextBox
        Me.lbl_dato_zona2 = New System.Windows.Forms.Label
        Me.WinLabel32 = New System.Windows.Forms.Label
        Me.lbl_dato_zona1 = New System.Windows.Forms.Label
        Me.WinLabel28 = New System.Windows.Forms.Label
        Me.WinLabel27 = New System.Windows.Forms.Label
        Me.WinLabel26 = New System.Windows.Forms.Label
        Me.lbl_info = New System.Windows.Forms.Label
        Me.WinGroupBox1 = New System.Windows.Forms.GroupBox
        Me.WinRadioButton2 = New controles.control_radio_flat
        Me.WinRadioButton1 = New controles.control_radio_flat
        Me.WinLabel25 = New System.Windows.Forms.Label
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.WinLabel30 = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Btn_rematar = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.Btn_visualizar = New System.Windows.Forms.Button
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label62 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.TextControl_invisible = New controles.TextControl_01
        Me.Panel_invisible = New System.Windows.Forms.Panel
        Me.Lbl_camuflouge = New System.Windows.Forms.Label
        Me.WinPanel2.SuspendLayout()
        Me.WinPanel3.SuspendLayout()
        Me.WinPanel4.SuspendLayout()
        Me.WinPanel5.SuspendLayout()
        Me.WinPanel6.SuspendLayout()
        Me.pnl_localidad.SuspendLayout()
        Me.WinGroupBox1.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.Panel_invisible.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinPanel2
        '
        Me.WinPanel2.Controls.Add(Me.Pict_1)
        Me.WinPanel2.Controls.Add(Me.Pict_2)
        Me.WinPanel2.Controls.Add(Me.Pict_3)
        Me.WinPanel2.Controls.Add(Me.WinTextBox22)
        Me.WinPanel2.Controls.Add(Me.WinLabel6)
        Me.WinPanel2.Controls.Add(Me.WinLinkLabel6)
        Me.WinPanel2.Controls.Add(Me.WinLinkLabel5)
        Me.WinPanel2.Controls.Add(Me.WinLinkLabel4)
        Me.WinPanel2.Controls.Add(Me.WinLinkLabel3)
        Me.WinPanel2.Controls.Add(Me.WinTextBox9)
        Me.WinPanel2.Controls.Add(Me.WinTextBox8)
        Me.WinPanel2.Controls.Add(Me.WinTextBox7)
        Me.WinPanel2.Controls.Add(Me.WinTextBox6)
        Me.WinPanel2.Controls.Add(Me.WinTextBox5)
        Me.WinPanel2.Controls.Add(Me.WinTextBox4)
        Me.WinPanel2.Controls.Add(Me.WinListBox6)
        Me.WinPanel2.Controls.Add(Me.WinListBox5)
        Me.WinPanel2.Controls.Add(Me.WinTextBox3)
        Me.WinPanel2.Controls.Add(Me.WinTextBox2)
        Me.WinPanel2.Controls.Add(Me.WinTextBox1)
        Me.WinPanel2.Controls.Add(Me.WinLabel5)
        Me.WinPanel2.Controls.Add(Me.WinListBox4)
        Me.WinPanel2.Controls.Add(Me.WinLinkLabel2)
        Me.WinPanel2.Controls.Add(Me.WinLinkLabel1)
        Me.WinPanel2.Controls.Add(Me.WinListBox3)
        Me.WinPanel2.Controls.Add(Me.WinListBox2)
        Me.WinPanel2.Controls.Add(Me.WinListBox1)
        Me.WinPanel2.Controls.Add(Me.WinLabel4)
        Me.WinPanel2.Controls.Add(Me.WinLabel3)
        Me.WinPanel2.Controls.Add(Me.WinLabel2)
        Me.WinPanel2.Controls.Add(Me.WinLabel1)
        Me.WinPanel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinPanel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WinPanel2.Location = New System.Drawing.Point(8, 32)
        Me.WinPanel2.Name = "WinPanel2"
        Me.WinPanel2.Size = New System.Drawing.Size(817, 482)
        Me.WinPanel2.TabIndex = 1
        '
        'Pict_1
        '
        Me.Pict_1.Image = CType(resources.GetObject("Pict_1.Image"), System.Drawing.Image)
        Me.Pict_1.Location = New System.Drawing.Point(8, 104)
        Me.Pict_1.Name = "Pict_1"
        Me.Pict_1.Size = New System.Drawing.Size(24, 24)
        Me.Pict_1.TabIndex = 69
        Me.Pict_1.TabStop = False
        Me.Pict_1.Visible = False
        '
        'Pict_2
        '
        Me.Pict_2.Image = CType(resources.GetObject("Pict_2.Image"), System.Drawing.Image)
        Me.Pict_2.Location = New System.Drawing.Point(8, 232)
        Me.Pict_2.Name = "Pict_2"
        Me.Pict_2.Size = New System.Drawing.Size(24, 24)
        Me.Pict_2.TabIndex = 68
        Me.Pict_2.TabStop = False
        Me.Pict_2.Visible = False
        '
        'Pict_3
        '
        Me.Pict_3.Image = CType(resources.GetObject("Pict_3.Image"), System.Drawing.Image)
        Me.Pict_3.Location = New System.Drawing.Point(8, 336)
        Me.Pict_3.Name = "Pict_3"
        Me.Pict_3.Size = New System.Drawing.Size(24, 24)
        Me.Pict_3.TabIndex = 67
        Me.Pict_3.TabStop = False
        Me.Pict_3.Visible = False
        '
        'WinTextBox22
        '
        Me.WinTextBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox22.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox22.Location = New System.Drawing.Point(584, 240)
        Me.WinTextBox22.Name = "WinTextBox22"
        Me.WinTextBox22.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox22.TabIndex = 36
        Me.WinTextBox22.Text = "0"
        Me.WinTextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinLabel6
        '
        Me.WinLabel6.BackColor = System.Drawing.Color.White
        Me.WinLabel6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel6.Location = New System.Drawing.Point(576, 56)
        Me.WinLabel6.Name = "WinLabel6"
        Me.WinLabel6.Size = New System.Drawing.Size(96, 16)
        Me.WinLabel6.TabIndex = 35
        Me.WinLabel6.Text = "Superficie(m²)"
        '
        'WinLinkLabel6
        '
        Me.WinLinkLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel6.Location = New System.Drawing.Point(440, 288)
        Me.WinLinkLabel6.Name = "WinLinkLabel6"
        Me.WinLinkLabel6.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel6.TabIndex = 34
        Me.WinLinkLabel6.TabStop = True
        Me.WinLinkLabel6.Text = "Eliminar"
        '
        'WinLinkLabel5
        '
        Me.WinLinkLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel5.Location = New System.Drawing.Point(384, 288)
        Me.WinLinkLabel5.Name = "WinLinkLabel5"
        Me.WinLinkLabel5.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel5.TabIndex = 33
        Me.WinLinkLabel5.TabStop = True
        Me.WinLinkLabel5.Text = "Añadir"
        '
        'WinLinkLabel4
        '
        Me.WinLinkLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel4.Location = New System.Drawing.Point(440, 168)
        Me.WinLinkLabel4.Name = "WinLinkLabel4"
        Me.WinLinkLabel4.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel4.TabIndex = 32
        Me.WinLinkLabel4.TabStop = True
        Me.WinLinkLabel4.Text = "Eliminar"
        '
        'WinLinkLabel3
        '
        Me.WinLinkLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel3.Location = New System.Drawing.Point(384, 168)
        Me.WinLinkLabel3.Name = "WinLinkLabel3"
        Me.WinLinkLabel3.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel3.TabIndex = 31
        Me.WinLinkLabel3.TabStop = True
        Me.WinLinkLabel3.Text = "Añadir"
        '
        'WinTextBox9
        '
        Me.WinTextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox9.Location = New System.Drawing.Point(584, 344)
        Me.WinTextBox9.Name = "WinTextBox9"
        Me.WinTextBox9.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox9.TabIndex = 30
        Me.WinTextBox9.Text = "0"
        Me.WinTextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox8
        '
        Me.WinTextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox8.Location = New System.Drawing.Point(584, 328)
        Me.WinTextBox8.Name = "WinTextBox8"
        Me.WinTextBox8.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox8.TabIndex = 29
        Me.WinTextBox8.Text = "0"
        Me.WinTextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox7
        '
        Me.WinTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox7.Location = New System.Drawing.Point(584, 312)
        Me.WinTextBox7.Name = "WinTextBox7"
        Me.WinTextBox7.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox7.TabIndex = 28
        Me.WinTextBox7.Text = "0"
        Me.WinTextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox6
        '
        Me.WinTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox6.Location = New System.Drawing.Point(584, 224)
        Me.WinTextBox6.Name = "WinTextBox6"
        Me.WinTextBox6.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox6.TabIndex = 27
        Me.WinTextBox6.Text = "0"
        Me.WinTextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox5
        '
        Me.WinTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox5.Location = New System.Drawing.Point(584, 208)
        Me.WinTextBox5.Name = "WinTextBox5"
        Me.WinTextBox5.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox5.TabIndex = 26
        Me.WinTextBox5.Text = "0"
        Me.WinTextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox4
        '
        Me.WinTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox4.Location = New System.Drawing.Point(584, 192)
        Me.WinTextBox4.Name = "WinTextBox4"
        Me.WinTextBox4.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox4.TabIndex = 25
        Me.WinTextBox4.Text = "0"
        Me.WinTextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinListBox6
        '
        Me.WinListBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox6.ItemHeight = 16
        Me.WinListBox6.Location = New System.Drawing.Point(496, 312)
        Me.WinListBox6.Name = "WinListBox6"
        Me.WinListBox6.Size = New System.Drawing.Size(72, 50)
        Me.WinListBox6.TabIndex = 24
        '
        'WinListBox5
        '
        Me.WinListBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox5.ItemHeight = 16
        Me.WinListBox5.Location = New System.Drawing.Point(496, 192)
        Me.WinListBox5.Name = "WinListBox5"
        Me.WinListBox5.Size = New System.Drawing.Size(72, 66)
        Me.WinListBox5.TabIndex = 23
        '
        'WinTextBox3
        '
        Me.WinTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox3.Location = New System.Drawing.Point(584, 112)
        Me.WinTextBox3.Name = "WinTextBox3"
        Me.WinTextBox3.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox3.TabIndex = 16
        Me.WinTextBox3.Text = "0"
        Me.WinTextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox2
        '
        Me.WinTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox2.Location = New System.Drawing.Point(584, 96)
        Me.WinTextBox2.Name = "WinTextBox2"
        Me.WinTextBox2.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox2.TabIndex = 15
        Me.WinTextBox2.Text = "0"
        Me.WinTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox1
        '
        Me.WinTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox1.Location = New System.Drawing.Point(584, 80)
        Me.WinTextBox1.Name = "WinTextBox1"
        Me.WinTextBox1.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox1.TabIndex = 14
        Me.WinTextBox1.Text = "0"
        Me.WinTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinLabel5
        '
        Me.WinLabel5.BackColor = System.Drawing.Color.White
        Me.WinLabel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel5.Location = New System.Drawing.Point(504, 56)
        Me.WinLabel5.Name = "WinLabel5"
        Me.WinLabel5.Size = New System.Drawing.Size(48, 16)
        Me.WinLabel5.TabIndex = 10
        Me.WinLabel5.Text = "Kc"
        Me.WinLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinListBox4
        '
        Me.WinListBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox4.ItemHeight = 16
        Me.WinListBox4.Location = New System.Drawing.Point(496, 80)
        Me.WinListBox4.Name = "WinListBox4"
        Me.WinListBox4.Size = New System.Drawing.Size(72, 50)
        Me.WinListBox4.TabIndex = 9
        '
        'WinLinkLabel2
        '
        Me.WinLinkLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel2.Location = New System.Drawing.Point(440, 56)
        Me.WinLinkLabel2.Name = "WinLinkLabel2"
        Me.WinLinkLabel2.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel2.TabIndex = 8
        Me.WinLinkLabel2.TabStop = True
        Me.WinLinkLabel2.Text = "Eliminar"
        '
        'WinLinkLabel1
        '
        Me.WinLinkLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel1.Location = New System.Drawing.Point(384, 56)
        Me.WinLinkLabel1.Name = "WinLinkLabel1"
        Me.WinLinkLabel1.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel1.TabIndex = 7
        Me.WinLinkLabel1.TabStop = True
        Me.WinLinkLabel1.Text = "Añadir"
        '
        'WinListBox3
        '
        Me.WinListBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox3.ItemHeight = 16
        Me.WinListBox3.Location = New System.Drawing.Point(32, 312)
        Me.WinListBox3.Name = "WinListBox3"
        Me.WinListBox3.Size = New System.Drawing.Size(448, 50)
        Me.WinListBox3.TabIndex = 6
        '
        'WinListBox2
        '
        Me.WinListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox2.ItemHeight = 16
        Me.WinListBox2.Location = New System.Drawing.Point(32, 192)
        Me.WinListBox2.Name = "WinListBox2"
        Me.WinListBox2.Size = New System.Drawing.Size(448, 66)
        Me.WinListBox2.TabIndex = 5
        '
        'WinListBox1
        '
        Me.WinListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox1.ItemHeight = 16
        Me.WinListBox1.Location = New System.Drawing.Point(32, 80)
        Me.WinListBox1.Name = "WinListBox1"
        Me.WinListBox1.Size = New System.Drawing.Size(448, 50)
        Me.WinListBox1.TabIndex = 4
        '
        'WinLabel4
        '
        Me.WinLabel4.BackColor = System.Drawing.Color.White
        Me.WinLabel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel4.Location = New System.Drawing.Point(32, 280)
        Me.WinLabel4.Name = "WinLabel4"
        Me.WinLabel4.Size = New System.Drawing.Size(256, 24)
        Me.WinLabel4.TabIndex = 3
        Me.WinLabel4.Text = "Forjados sobre espacios exteriores"
        '
        'WinLabel3
        '
        Me.WinLabel3.BackColor = System.Drawing.Color.White
        Me.WinLabel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel3.Location = New System.Drawing.Point(32, 152)
        Me.WinLabel3.Name = "WinLabel3"
        Me.WinLabel3.Size = New System.Drawing.Size(296, 32)
        Me.WinLabel3.TabIndex = 2
        Me.WinLabel3.Text = "Cerramientos verticales o inclinados más de 60º con la horizontal"
        '
        'WinLabel2
        '
        Me.WinLabel2.BackColor = System.Drawing.Color.White
        Me.WinLabel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel2.Location = New System.Drawing.Point(32, 56)
        Me.WinLabel2.Name = "WinLabel2"
        Me.WinLabel2.Size = New System.Drawing.Size(288, 24)
        Me.WinLabel2.TabIndex = 1
        Me.WinLabel2.Text = "Huecos exterirores verticales, puertas, ventanas"
        '
        'WinLabel1
        '
        Me.WinLabel1.BackColor = System.Drawing.Color.White
        Me.WinLabel1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel1.Location = New System.Drawing.Point(168, 16)
        Me.WinLabel1.Name = "WinLabel1"
        Me.WinLabel1.Size = New System.Drawing.Size(392, 16)
        Me.WinLabel1.TabIndex = 0
        Me.WinLabel1.Text = "Cerramientos en contacto con el ambiente exterior"
        Me.WinLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 6
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_anterior.Visible = False
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 7
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_seguinte.Visible = False
        '
        'WinPanel3
        '
        Me.WinPanel3.Controls.Add(Me.Pict_6)
        Me.WinPanel3.Controls.Add(Me.Pict_5)
        Me.WinPanel3.Controls.Add(Me.WinTextBox21)
        Me.WinPanel3.Controls.Add(Me.WinTextBox20)
        Me.WinPanel3.Controls.Add(Me.WinTextBox19)
        Me.WinPanel3.Controls.Add(Me.WinLabel12)
        Me.WinPanel3.Controls.Add(Me.WinLabel7)
        Me.WinPanel3.Controls.Add(Me.WinLinkLabel12)
        Me.WinPanel3.Controls.Add(Me.WinLinkLabel13)
        Me.WinPanel3.Controls.Add(Me.WinLinkLabel14)
        Me.WinPanel3.Controls.Add(Me.WinLinkLabel15)
        Me.WinPanel3.Controls.Add(Me.WinTextBox10)
        Me.WinPanel3.Controls.Add(Me.WinTextBox11)
        Me.WinPanel3.Controls.Add(Me.WinTextBox12)
        Me.WinPanel3.Controls.Add(Me.WinTextBox13)
        Me.WinPanel3.Controls.Add(Me.WinTextBox14)
        Me.WinPanel3.Controls.Add(Me.WinTextBox15)
        Me.WinPanel3.Controls.Add(Me.WinListBox7)
        Me.WinPanel3.Controls.Add(Me.WinListBox8)
        Me.WinPanel3.Controls.Add(Me.WinTextBox16)
        Me.WinPanel3.Controls.Add(Me.WinTextBox17)
        Me.WinPanel3.Controls.Add(Me.WinTextBox18)
        Me.WinPanel3.Controls.Add(Me.WinLabel8)
        Me.WinPanel3.Controls.Add(Me.WinListBox9)
        Me.WinPanel3.Controls.Add(Me.WinLinkLabel16)
        Me.WinPanel3.Controls.Add(Me.WinLinkLabel17)
        Me.WinPanel3.Controls.Add(Me.WinListBox10)
        Me.WinPanel3.Controls.Add(Me.WinListBox11)
        Me.WinPanel3.Controls.Add(Me.WinListBox12)
        Me.WinPanel3.Controls.Add(Me.WinLabel9)
        Me.WinPanel3.Controls.Add(Me.WinLabel10)
        Me.WinPanel3.Controls.Add(Me.WinLabel11)
        Me.WinPanel3.Controls.Add(Me.Pict_4)
        Me.WinPanel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinPanel3.Location = New System.Drawing.Point(8, 32)
        Me.WinPanel3.Name = "WinPanel3"
        Me.WinPanel3.Size = New System.Drawing.Size(817, 482)
        Me.WinPanel3.TabIndex = 8
        '
        'Pict_6
        '
        Me.Pict_6.Image = CType(resources.GetObject("Pict_6.Image"), System.Drawing.Image)
        Me.Pict_6.Location = New System.Drawing.Point(8, 392)
        Me.Pict_6.Name = "Pict_6"
        Me.Pict_6.Size = New System.Drawing.Size(24, 24)
        Me.Pict_6.TabIndex = 68
        Me.Pict_6.TabStop = False
        Me.Pict_6.Visible = False
        '
        'Pict_5
        '
        Me.Pict_5.Image = CType(resources.GetObject("Pict_5.Image"), System.Drawing.Image)
        Me.Pict_5.Location = New System.Drawing.Point(8, 288)
        Me.Pict_5.Name = "Pict_5"
        Me.Pict_5.Size = New System.Drawing.Size(24, 24)
        Me.Pict_5.TabIndex = 67
        Me.Pict_5.TabStop = False
        Me.Pict_5.Visible = False
        '
        'WinTextBox21
        '
        Me.WinTextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox21.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox21.Location = New System.Drawing.Point(584, 296)
        Me.WinTextBox21.Name = "WinTextBox21"
        Me.WinTextBox21.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox21.TabIndex = 65
        Me.WinTextBox21.Text = "0"
        Me.WinTextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WinTextBox20
        '
        Me.WinTextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox20.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox20.Location = New System.Drawing.Point(584, 176)
        Me.WinTextBox20.Name = "WinTextBox20"
        Me.WinTextBox20.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox20.TabIndex = 64
        Me.WinTextBox20.Text = "0"
        Me.WinTextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox19
        '
        Me.WinTextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox19.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox19.Location = New System.Drawing.Point(584, 160)
        Me.WinTextBox19.Name = "WinTextBox19"
        Me.WinTextBox19.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox19.TabIndex = 63
        Me.WinTextBox19.Text = "0"
        Me.WinTextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinLabel12
        '
        Me.WinLabel12.BackColor = System.Drawing.Color.White
        Me.WinLabel12.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel12.Location = New System.Drawing.Point(144, 24)
        Me.WinLabel12.Name = "WinLabel12"
        Me.WinLabel12.Size = New System.Drawing.Size(456, 40)
        Me.WinLabel12.TabIndex = 62
        Me.WinLabel12.Text = "Cerramientos de separación con  otros edificios o con locales no calefactados"
        Me.WinLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinLabel7
        '
        Me.WinLabel7.BackColor = System.Drawing.Color.White
        Me.WinLabel7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel7.Location = New System.Drawing.Point(576, 88)
        Me.WinLabel7.Name = "WinLabel7"
        Me.WinLabel7.Size = New System.Drawing.Size(96, 16)
        Me.WinLabel7.TabIndex = 61
        Me.WinLabel7.Text = "Superficie(m²)"
        '
        'WinLinkLabel12
        '
        Me.WinLinkLabel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel12.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel12.Location = New System.Drawing.Point(440, 344)
        Me.WinLinkLabel12.Name = "WinLinkLabel12"
        Me.WinLinkLabel12.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel12.TabIndex = 60
        Me.WinLinkLabel12.TabStop = True
        Me.WinLinkLabel12.Text = "Eliminar"
        '
        'WinLinkLabel13
        '
        Me.WinLinkLabel13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel13.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel13.Location = New System.Drawing.Point(384, 344)
        Me.WinLinkLabel13.Name = "WinLinkLabel13"
        Me.WinLinkLabel13.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel13.TabIndex = 59
        Me.WinLinkLabel13.TabStop = True
        Me.WinLinkLabel13.Text = "Añadir"
        '
        'WinLinkLabel14
        '
        Me.WinLinkLabel14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel14.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel14.Location = New System.Drawing.Point(440, 224)
        Me.WinLinkLabel14.Name = "WinLinkLabel14"
        Me.WinLinkLabel14.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel14.TabIndex = 58
        Me.WinLinkLabel14.TabStop = True
        Me.WinLinkLabel14.Text = "Eliminar"
        '
        'WinLinkLabel15
        '
        Me.WinLinkLabel15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel15.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel15.Location = New System.Drawing.Point(384, 224)
        Me.WinLinkLabel15.Name = "WinLinkLabel15"
        Me.WinLinkLabel15.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel15.TabIndex = 57
        Me.WinLinkLabel15.TabStop = True
        Me.WinLinkLabel15.Text = "Añadir"
        '
        'WinTextBox10
        '
        Me.WinTextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox10.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox10.Location = New System.Drawing.Point(584, 400)
        Me.WinTextBox10.Name = "WinTextBox10"
        Me.WinTextBox10.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox10.TabIndex = 56
        Me.WinTextBox10.Text = "0"
        Me.WinTextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox11
        '
        Me.WinTextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox11.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox11.Location = New System.Drawing.Point(584, 384)
        Me.WinTextBox11.Name = "WinTextBox11"
        Me.WinTextBox11.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox11.TabIndex = 55
        Me.WinTextBox11.Text = "0"
        Me.WinTextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox12
        '
        Me.WinTextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox12.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox12.Location = New System.Drawing.Point(584, 368)
        Me.WinTextBox12.Name = "WinTextBox12"
        Me.WinTextBox12.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox12.TabIndex = 54
        Me.WinTextBox12.Text = "0"
        Me.WinTextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox13
        '
        Me.WinTextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox13.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox13.Location = New System.Drawing.Point(584, 280)
        Me.WinTextBox13.Name = "WinTextBox13"
        Me.WinTextBox13.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox13.TabIndex = 53
        Me.WinTextBox13.Text = "0"
        Me.WinTextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox14
        '
        Me.WinTextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox14.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox14.Location = New System.Drawing.Point(584, 264)
        Me.WinTextBox14.Name = "WinTextBox14"
        Me.WinTextBox14.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox14.TabIndex = 52
        Me.WinTextBox14.Text = "0"
        Me.WinTextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox15
        '
        Me.WinTextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox15.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox15.Location = New System.Drawing.Point(584, 248)
        Me.WinTextBox15.Name = "WinTextBox15"
        Me.WinTextBox15.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox15.TabIndex = 51
        Me.WinTextBox15.Text = "0"
        Me.WinTextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinListBox7
        '
        Me.WinListBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox7.ItemHeight = 16
        Me.WinListBox7.Location = New System.Drawing.Point(496, 368)
        Me.WinListBox7.Name = "WinListBox7"
        Me.WinListBox7.Size = New System.Drawing.Size(72, 50)
        Me.WinListBox7.TabIndex = 50
        '
        'WinListBox8
        '
        Me.WinListBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox8.ItemHeight = 16
        Me.WinListBox8.Location = New System.Drawing.Point(496, 248)
        Me.WinListBox8.Name = "WinListBox8"
        Me.WinListBox8.Size = New System.Drawing.Size(72, 66)
        Me.WinListBox8.TabIndex = 49
        '
        'WinTextBox16
        '
        Me.WinTextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox16.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox16.Location = New System.Drawing.Point(584, 144)
        Me.WinTextBox16.Name = "WinTextBox16"
        Me.WinTextBox16.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox16.TabIndex = 48
        Me.WinTextBox16.Text = "0"
        Me.WinTextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox17
        '
        Me.WinTextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox17.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox17.Location = New System.Drawing.Point(584, 128)
        Me.WinTextBox17.Name = "WinTextBox17"
        Me.WinTextBox17.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox17.TabIndex = 47
        Me.WinTextBox17.Text = "0"
        Me.WinTextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox18
        '
        Me.WinTextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox18.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox18.Location = New System.Drawing.Point(584, 112)
        Me.WinTextBox18.Name = "WinTextBox18"
        Me.WinTextBox18.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox18.TabIndex = 46
        Me.WinTextBox18.Text = "0"
        Me.WinTextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinLabel8
        '
        Me.WinLabel8.BackColor = System.Drawing.Color.White
        Me.WinLabel8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel8.Location = New System.Drawing.Point(504, 88)
        Me.WinLabel8.Name = "WinLabel8"
        Me.WinLabel8.Size = New System.Drawing.Size(48, 16)
        Me.WinLabel8.TabIndex = 45
        Me.WinLabel8.Text = "Kc"
        Me.WinLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinListBox9
        '
        Me.WinListBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox9.ItemHeight = 16
        Me.WinListBox9.Location = New System.Drawing.Point(494, 112)
        Me.WinListBox9.Name = "WinListBox9"
        Me.WinListBox9.Size = New System.Drawing.Size(72, 82)
        Me.WinListBox9.TabIndex = 44
        '
        'WinLinkLabel16
        '
        Me.WinLinkLabel16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel16.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel16.Location = New System.Drawing.Point(440, 88)
        Me.WinLinkLabel16.Name = "WinLinkLabel16"
        Me.WinLinkLabel16.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel16.TabIndex = 43
        Me.WinLinkLabel16.TabStop = True
        Me.WinLinkLabel16.Text = "Eliminar"
        '
        'WinLinkLabel17
        '
        Me.WinLinkLabel17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel17.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel17.Location = New System.Drawing.Point(384, 88)
        Me.WinLinkLabel17.Name = "WinLinkLabel17"
        Me.WinLinkLabel17.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel17.TabIndex = 42
        Me.WinLinkLabel17.TabStop = True
        Me.WinLinkLabel17.Text = "Añadir"
        '
        'WinListBox10
        '
        Me.WinListBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox10.ItemHeight = 16
        Me.WinListBox10.Location = New System.Drawing.Point(32, 368)
        Me.WinListBox10.Name = "WinListBox10"
        Me.WinListBox10.Size = New System.Drawing.Size(448, 50)
        Me.WinListBox10.TabIndex = 41
        '
        'WinListBox11
        '
        Me.WinListBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox11.ItemHeight = 16
        Me.WinListBox11.Location = New System.Drawing.Point(32, 248)
        Me.WinListBox11.Name = "WinListBox11"
        Me.WinListBox11.Size = New System.Drawing.Size(448, 66)
        Me.WinListBox11.TabIndex = 40
        '
        'WinListBox12
        '
        Me.WinListBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox12.ItemHeight = 16
        Me.WinListBox12.Location = New System.Drawing.Point(32, 112)
        Me.WinListBox12.Name = "WinListBox12"
        Me.WinListBox12.Size = New System.Drawing.Size(448, 82)
        Me.WinListBox12.TabIndex = 39
        '
        'WinLabel9
        '
        Me.WinLabel9.BackColor = System.Drawing.Color.White
        Me.WinLabel9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel9.Location = New System.Drawing.Point(32, 336)
        Me.WinLabel9.Name = "WinLabel9"
        Me.WinLabel9.Size = New System.Drawing.Size(256, 24)
        Me.WinLabel9.TabIndex = 38
        Me.WinLabel9.Text = "Huecos, puertas, ventanas"
        '
        'WinLabel10
        '
        Me.WinLabel10.BackColor = System.Drawing.Color.White
        Me.WinLabel10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel10.Location = New System.Drawing.Point(32, 208)
        Me.WinLabel10.Name = "WinLabel10"
        Me.WinLabel10.Size = New System.Drawing.Size(296, 32)
        Me.WinLabel10.TabIndex = 37
        Me.WinLabel10.Text = "Forjados sobre espacios cerrados no calefactados de altura >1 m"
        '
        'WinLabel11
        '
        Me.WinLabel11.BackColor = System.Drawing.Color.White
        Me.WinLabel11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel11.Location = New System.Drawing.Point(30, 75)
        Me.WinLabel11.Name = "WinLabel11"
        Me.WinLabel11.Size = New System.Drawing.Size(330, 37)
        Me.WinLabel11.TabIndex = 36
        Me.WinLabel11.Text = "Cerramientos verticales de separacion con locales no calefactados o medianerías"
        '
        'Pict_4
        '
        Me.Pict_4.Image = CType(resources.GetObject("Pict_4.Image"), System.Drawing.Image)
        Me.Pict_4.Location = New System.Drawing.Point(8, 168)
        Me.Pict_4.Name = "Pict_4"
        Me.Pict_4.Size = New System.Drawing.Size(24, 24)
        Me.Pict_4.TabIndex = 66
        Me.Pict_4.TabStop = False
        Me.Pict_4.Visible = False
        '
        'WinPanel4
        '
        Me.WinPanel4.Controls.Add(Me.Pict_7)
        Me.WinPanel4.Controls.Add(Me.Pict_8)
        Me.WinPanel4.Controls.Add(Me.Pict_9)
        Me.WinPanel4.Controls.Add(Me.WinLabel18)
        Me.WinPanel4.Controls.Add(Me.WinTextBox23)
        Me.WinPanel4.Controls.Add(Me.WinLabel13)
        Me.WinPanel4.Controls.Add(Me.WinLinkLabel18)
        Me.WinPanel4.Controls.Add(Me.WinLinkLabel19)
        Me.WinPanel4.Controls.Add(Me.WinLinkLabel20)
        Me.WinPanel4.Controls.Add(Me.WinLinkLabel21)
        Me.WinPanel4.Controls.Add(Me.WinTextBox24)
        Me.WinPanel4.Controls.Add(Me.WinTextBox25)
        Me.WinPanel4.Controls.Add(Me.WinTextBox26)
        Me.WinPanel4.Controls.Add(Me.WinTextBox27)
        Me.WinPanel4.Controls.Add(Me.WinTextBox28)
        Me.WinPanel4.Controls.Add(Me.WinTextBox29)
        Me.WinPanel4.Controls.Add(Me.WinListBox13)
        Me.WinPanel4.Controls.Add(Me.WinListBox14)
        Me.WinPanel4.Controls.Add(Me.WinTextBox30)
        Me.WinPanel4.Controls.Add(Me.WinLabel14)
        Me.WinPanel4.Controls.Add(Me.WinListBox15)
        Me.WinPanel4.Controls.Add(Me.WinLinkLabel22)
        Me.WinPanel4.Controls.Add(Me.WinLinkLabel23)
        Me.WinPanel4.Controls.Add(Me.WinListBox16)
        Me.WinPanel4.Controls.Add(Me.WinListBox17)
        Me.WinPanel4.Controls.Add(Me.WinListBox18)
        Me.WinPanel4.Controls.Add(Me.WinLabel15)
        Me.WinPanel4.Controls.Add(Me.WinLabel16)
        Me.WinPanel4.Controls.Add(Me.WinLabel17)
        Me.WinPanel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinPanel4.Location = New System.Drawing.Point(8, 32)
        Me.WinPanel4.Name = "WinPanel4"
        Me.WinPanel4.Size = New System.Drawing.Size(817, 482)
        Me.WinPanel4.TabIndex = 9
        '
        'Pict_7
        '
        Me.Pict_7.Image = CType(resources.GetObject("Pict_7.Image"), System.Drawing.Image)
        Me.Pict_7.Location = New System.Drawing.Point(8, 96)
        Me.Pict_7.Name = "Pict_7"
        Me.Pict_7.Size = New System.Drawing.Size(24, 24)
        Me.Pict_7.TabIndex = 69
        Me.Pict_7.TabStop = False
        Me.Pict_7.Visible = False
        '
        'Pict_8
        '
        Me.Pict_8.Image = CType(resources.GetObject("Pict_8.Image"), System.Drawing.Image)
        Me.Pict_8.Location = New System.Drawing.Point(8, 176)
        Me.Pict_8.Name = "Pict_8"
        Me.Pict_8.Size = New System.Drawing.Size(24, 24)
        Me.Pict_8.TabIndex = 68
        Me.Pict_8.TabStop = False
        Me.Pict_8.Visible = False
        '
        'Pict_9
        '
        Me.Pict_9.Image = CType(resources.GetObject("Pict_9.Image"), System.Drawing.Image)
        Me.Pict_9.Location = New System.Drawing.Point(8, 280)
        Me.Pict_9.Name = "Pict_9"
        Me.Pict_9.Size = New System.Drawing.Size(24, 24)
        Me.Pict_9.TabIndex = 67
        Me.Pict_9.TabStop = False
        Me.Pict_9.Visible = False
        '
        'WinLabel18
        '
        Me.WinLabel18.BackColor = System.Drawing.Color.White
        Me.WinLabel18.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel18.Location = New System.Drawing.Point(120, 16)
        Me.WinLabel18.Name = "WinLabel18"
        Me.WinLabel18.Size = New System.Drawing.Size(440, 40)
        Me.WinLabel18.TabIndex = 64
        Me.WinLabel18.Text = "Cerramientos de techo o cubierta"
        Me.WinLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinTextBox23
        '
        Me.WinTextBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox23.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox23.Location = New System.Drawing.Point(584, 88)
        Me.WinTextBox23.Name = "WinTextBox23"
        Me.WinTextBox23.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox23.TabIndex = 63
        Me.WinTextBox23.Text = "0"
        Me.WinTextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinLabel13
        '
        Me.WinLabel13.BackColor = System.Drawing.Color.White
        Me.WinLabel13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel13.Location = New System.Drawing.Point(574, 67)
        Me.WinLabel13.Name = "WinLabel13"
        Me.WinLabel13.Size = New System.Drawing.Size(96, 16)
        Me.WinLabel13.TabIndex = 62
        Me.WinLabel13.Text = "Superficie(m²)"
        '
        'WinLinkLabel18
        '
        Me.WinLinkLabel18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel18.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel18.Location = New System.Drawing.Point(438, 216)
        Me.WinLinkLabel18.Name = "WinLinkLabel18"
        Me.WinLinkLabel18.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel18.TabIndex = 61
        Me.WinLinkLabel18.TabStop = True
        Me.WinLinkLabel18.Text = "Eliminar"
        '
        'WinLinkLabel19
        '
        Me.WinLinkLabel19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel19.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel19.Location = New System.Drawing.Point(382, 216)
        Me.WinLinkLabel19.Name = "WinLinkLabel19"
        Me.WinLinkLabel19.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel19.TabIndex = 60
        Me.WinLinkLabel19.TabStop = True
        Me.WinLinkLabel19.Text = "Añadir"
        '
        'WinLinkLabel20
        '
        Me.WinLinkLabel20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel20.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel20.Location = New System.Drawing.Point(440, 144)
        Me.WinLinkLabel20.Name = "WinLinkLabel20"
        Me.WinLinkLabel20.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel20.TabIndex = 59
        Me.WinLinkLabel20.TabStop = True
        Me.WinLinkLabel20.Text = "Eliminar"
        '
        'WinLinkLabel21
        '
        Me.WinLinkLabel21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel21.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel21.Location = New System.Drawing.Point(384, 144)
        Me.WinLinkLabel21.Name = "WinLinkLabel21"
        Me.WinLinkLabel21.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel21.TabIndex = 58
        Me.WinLinkLabel21.TabStop = True
        Me.WinLinkLabel21.Text = "Añadir"
        '
        'WinTextBox24
        '
        Me.WinTextBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox24.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox24.Location = New System.Drawing.Point(584, 104)
        Me.WinTextBox24.Name = "WinTextBox24"
        Me.WinTextBox24.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox24.TabIndex = 57
        Me.WinTextBox24.Text = "0"
        Me.WinTextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox25
        '
        Me.WinTextBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox25.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox25.Location = New System.Drawing.Point(584, 168)
        Me.WinTextBox25.Name = "WinTextBox25"
        Me.WinTextBox25.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox25.TabIndex = 56
        Me.WinTextBox25.Text = "0"
        Me.WinTextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox26
        '
        Me.WinTextBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox26.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox26.Location = New System.Drawing.Point(584, 184)
        Me.WinTextBox26.Name = "WinTextBox26"
        Me.WinTextBox26.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox26.TabIndex = 55
        Me.WinTextBox26.Text = "0"
        Me.WinTextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox27
        '
        Me.WinTextBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox27.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox27.Location = New System.Drawing.Point(584, 240)
        Me.WinTextBox27.Name = "WinTextBox27"
        Me.WinTextBox27.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox27.TabIndex = 54
        Me.WinTextBox27.Text = "0"
        Me.WinTextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox28
        '
        Me.WinTextBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox28.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox28.Location = New System.Drawing.Point(584, 256)
        Me.WinTextBox28.Name = "WinTextBox28"
        Me.WinTextBox28.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox28.TabIndex = 53
        Me.WinTextBox28.Text = "0"
        Me.WinTextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox29
        '
        Me.WinTextBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox29.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox29.Location = New System.Drawing.Point(584, 272)
        Me.WinTextBox29.Name = "WinTextBox29"
        Me.WinTextBox29.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox29.TabIndex = 52
        Me.WinTextBox29.Text = "0"
        Me.WinTextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinListBox13
        '
        Me.WinListBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox13.ItemHeight = 16
        Me.WinListBox13.Location = New System.Drawing.Point(496, 240)
        Me.WinListBox13.Name = "WinListBox13"
        Me.WinListBox13.Size = New System.Drawing.Size(72, 66)
        Me.WinListBox13.TabIndex = 51
        '
        'WinListBox14
        '
        Me.WinListBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox14.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox14.ItemHeight = 16
        Me.WinListBox14.Location = New System.Drawing.Point(496, 168)
        Me.WinListBox14.Name = "WinListBox14"
        Me.WinListBox14.Size = New System.Drawing.Size(72, 34)
        Me.WinListBox14.TabIndex = 50
        '
        'WinTextBox30
        '
        Me.WinTextBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox30.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox30.Location = New System.Drawing.Point(584, 288)
        Me.WinTextBox30.Name = "WinTextBox30"
        Me.WinTextBox30.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox30.TabIndex = 49
        Me.WinTextBox30.Text = "0"
        Me.WinTextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinLabel14
        '
        Me.WinLabel14.BackColor = System.Drawing.Color.White
        Me.WinLabel14.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel14.Location = New System.Drawing.Point(502, 67)
        Me.WinLabel14.Name = "WinLabel14"
        Me.WinLabel14.Size = New System.Drawing.Size(48, 16)
        Me.WinLabel14.TabIndex = 46
        Me.WinLabel14.Text = "Kc"
        Me.WinLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinListBox15
        '
        Me.WinListBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox15.ItemHeight = 16
        Me.WinListBox15.Location = New System.Drawing.Point(496, 88)
        Me.WinListBox15.Name = "WinListBox15"
        Me.WinListBox15.Size = New System.Drawing.Size(72, 34)
        Me.WinListBox15.TabIndex = 45
        '
        'WinLinkLabel22
        '
        Me.WinLinkLabel22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel22.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel22.Location = New System.Drawing.Point(438, 67)
        Me.WinLinkLabel22.Name = "WinLinkLabel22"
        Me.WinLinkLabel22.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel22.TabIndex = 44
        Me.WinLinkLabel22.TabStop = True
        Me.WinLinkLabel22.Text = "Eliminar"
        '
        'WinLinkLabel23
        '
        Me.WinLinkLabel23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel23.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel23.Location = New System.Drawing.Point(382, 67)
        Me.WinLinkLabel23.Name = "WinLinkLabel23"
        Me.WinLinkLabel23.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel23.TabIndex = 43
        Me.WinLinkLabel23.TabStop = True
        Me.WinLinkLabel23.Text = "Añadir"
        '
        'WinListBox16
        '
        Me.WinListBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox16.ItemHeight = 16
        Me.WinListBox16.Location = New System.Drawing.Point(32, 240)
        Me.WinListBox16.Name = "WinListBox16"
        Me.WinListBox16.Size = New System.Drawing.Size(448, 66)
        Me.WinListBox16.TabIndex = 42
        '
        'WinListBox17
        '
        Me.WinListBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox17.ItemHeight = 16
        Me.WinListBox17.Location = New System.Drawing.Point(32, 168)
        Me.WinListBox17.Name = "WinListBox17"
        Me.WinListBox17.Size = New System.Drawing.Size(448, 34)
        Me.WinListBox17.TabIndex = 41
        '
        'WinListBox18
        '
        Me.WinListBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox18.ItemHeight = 16
        Me.WinListBox18.Location = New System.Drawing.Point(32, 88)
        Me.WinListBox18.Name = "WinListBox18"
        Me.WinListBox18.Size = New System.Drawing.Size(448, 34)
        Me.WinListBox18.TabIndex = 40
        '
        'WinLabel15
        '
        Me.WinLabel15.BackColor = System.Drawing.Color.White
        Me.WinLabel15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel15.Location = New System.Drawing.Point(30, 208)
        Me.WinLabel15.Name = "WinLabel15"
        Me.WinLabel15.Size = New System.Drawing.Size(256, 32)
        Me.WinLabel15.TabIndex = 39
        Me.WinLabel15.Text = "Cubiertas inclinadas menos  de 60º con la horizontal"
        '
        'WinLabel16
        '
        Me.WinLabel16.BackColor = System.Drawing.Color.White
        Me.WinLabel16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel16.Location = New System.Drawing.Point(32, 144)
        Me.WinLabel16.Name = "WinLabel16"
        Me.WinLabel16.Size = New System.Drawing.Size(296, 24)
        Me.WinLabel16.TabIndex = 38
        Me.WinLabel16.Text = "Azoteas (3)"
        '
        'WinLabel17
        '
        Me.WinLabel17.BackColor = System.Drawing.Color.White
        Me.WinLabel17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel17.Location = New System.Drawing.Point(30, 67)
        Me.WinLabel17.Name = "WinLabel17"
        Me.WinLabel17.Size = New System.Drawing.Size(288, 24)
        Me.WinLabel17.TabIndex = 37
        Me.WinLabel17.Text = "Huecos, lucernarios, claraboyas "
        '
        'WinPanel5
        '
        Me.WinPanel5.BackColor = System.Drawing.Color.White
        Me.WinPanel5.Controls.Add(Me.Pict_12)
        Me.WinPanel5.Controls.Add(Me.Pict_11)
        Me.WinPanel5.Controls.Add(Me.Pict_10)
        Me.WinPanel5.Controls.Add(Me.WinLabel19)
        Me.WinPanel5.Controls.Add(Me.WinTextBox31)
        Me.WinPanel5.Controls.Add(Me.WinLabel20)
        Me.WinPanel5.Controls.Add(Me.WinLinkLabel24)
        Me.WinPanel5.Controls.Add(Me.WinLinkLabel25)
        Me.WinPanel5.Controls.Add(Me.WinLinkLabel26)
        Me.WinPanel5.Controls.Add(Me.WinLinkLabel27)
        Me.WinPanel5.Controls.Add(Me.WinTextBox32)
        Me.WinPanel5.Controls.Add(Me.WinTextBox33)
        Me.WinPanel5.Controls.Add(Me.WinTextBox34)
        Me.WinPanel5.Controls.Add(Me.WinTextBox35)
        Me.WinPanel5.Controls.Add(Me.WinTextBox36)
        Me.WinPanel5.Controls.Add(Me.WinTextBox37)
        Me.WinPanel5.Controls.Add(Me.WinListBox19)
        Me.WinPanel5.Controls.Add(Me.WinListBox20)
        Me.WinPanel5.Controls.Add(Me.WinListBox21)
        Me.WinPanel5.Controls.Add(Me.WinLinkLabel28)
        Me.WinPanel5.Controls.Add(Me.WinLinkLabel29)
        Me.WinPanel5.Controls.Add(Me.WinListBox22)
        Me.WinPanel5.Controls.Add(Me.WinListBox23)
        Me.WinPanel5.Controls.Add(Me.WinListBox24)
        Me.WinPanel5.Controls.Add(Me.WinLabel22)
        Me.WinPanel5.Controls.Add(Me.WinLabel23)
        Me.WinPanel5.Controls.Add(Me.WinLabel24)
        Me.WinPanel5.Controls.Add(Me.WinLabel21)
        Me.WinPanel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinPanel5.Location = New System.Drawing.Point(8, 32)
        Me.WinPanel5.Name = "WinPanel5"
        Me.WinPanel5.Size = New System.Drawing.Size(817, 482)
        Me.WinPanel5.TabIndex = 10
        '
        'Pict_12
        '
        Me.Pict_12.Image = CType(resources.GetObject("Pict_12.Image"), System.Drawing.Image)
        Me.Pict_12.Location = New System.Drawing.Point(16, 280)
        Me.Pict_12.Name = "Pict_12"
        Me.Pict_12.Size = New System.Drawing.Size(24, 24)
        Me.Pict_12.TabIndex = 93
        Me.Pict_12.TabStop = False
        Me.Pict_12.Visible = False
        '
        'Pict_11
        '
        Me.Pict_11.Image = CType(resources.GetObject("Pict_11.Image"), System.Drawing.Image)
        Me.Pict_11.Location = New System.Drawing.Point(16, 208)
        Me.Pict_11.Name = "Pict_11"
        Me.Pict_11.Size = New System.Drawing.Size(24, 24)
        Me.Pict_11.TabIndex = 92
        Me.Pict_11.TabStop = False
        Me.Pict_11.Visible = False
        '
        'Pict_10
        '
        Me.Pict_10.Image = CType(resources.GetObject("Pict_10.Image"), System.Drawing.Image)
        Me.Pict_10.Location = New System.Drawing.Point(16, 112)
        Me.Pict_10.Name = "Pict_10"
        Me.Pict_10.Size = New System.Drawing.Size(24, 24)
        Me.Pict_10.TabIndex = 91
        Me.Pict_10.TabStop = False
        Me.Pict_10.Visible = False
        '
        'WinLabel19
        '
        Me.WinLabel19.BackColor = System.Drawing.Color.White
        Me.WinLabel19.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel19.Location = New System.Drawing.Point(128, 32)
        Me.WinLabel19.Name = "WinLabel19"
        Me.WinLabel19.Size = New System.Drawing.Size(440, 40)
        Me.WinLabel19.TabIndex = 90
        Me.WinLabel19.Text = "Cerramientos de separación con el terreno (2)"
        Me.WinLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinTextBox31
        '
        Me.WinTextBox31.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox31.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox31.Location = New System.Drawing.Point(592, 104)
        Me.WinTextBox31.Name = "WinTextBox31"
        Me.WinTextBox31.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox31.TabIndex = 89
        Me.WinTextBox31.Text = "0"
        Me.WinTextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinLabel20
        '
        Me.WinLabel20.BackColor = System.Drawing.Color.White
        Me.WinLabel20.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel20.Location = New System.Drawing.Point(584, 80)
        Me.WinLabel20.Name = "WinLabel20"
        Me.WinLabel20.Size = New System.Drawing.Size(96, 16)
        Me.WinLabel20.TabIndex = 88
        Me.WinLabel20.Text = "Superficie(m2)"
        '
        'WinLinkLabel24
        '
        Me.WinLinkLabel24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel24.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel24.Location = New System.Drawing.Point(448, 248)
        Me.WinLinkLabel24.Name = "WinLinkLabel24"
        Me.WinLinkLabel24.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel24.TabIndex = 87
        Me.WinLinkLabel24.TabStop = True
        Me.WinLinkLabel24.Text = "Eliminar"
        '
        'WinLinkLabel25
        '
        Me.WinLinkLabel25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel25.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel25.Location = New System.Drawing.Point(392, 248)
        Me.WinLinkLabel25.Name = "WinLinkLabel25"
        Me.WinLinkLabel25.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel25.TabIndex = 86
        Me.WinLinkLabel25.TabStop = True
        Me.WinLinkLabel25.Text = "Añadir"
        '
        'WinLinkLabel26
        '
        Me.WinLinkLabel26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel26.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel26.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel26.Location = New System.Drawing.Point(448, 160)
        Me.WinLinkLabel26.Name = "WinLinkLabel26"
        Me.WinLinkLabel26.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel26.TabIndex = 85
        Me.WinLinkLabel26.TabStop = True
        Me.WinLinkLabel26.Text = "Eliminar"
        '
        'WinLinkLabel27
        '
        Me.WinLinkLabel27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel27.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel27.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel27.Location = New System.Drawing.Point(392, 160)
        Me.WinLinkLabel27.Name = "WinLinkLabel27"
        Me.WinLinkLabel27.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel27.TabIndex = 84
        Me.WinLinkLabel27.TabStop = True
        Me.WinLinkLabel27.Text = "Añadir"
        '
        'WinTextBox32
        '
        Me.WinTextBox32.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox32.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox32.Location = New System.Drawing.Point(592, 120)
        Me.WinTextBox32.Name = "WinTextBox32"
        Me.WinTextBox32.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox32.TabIndex = 83
        Me.WinTextBox32.Text = "0"
        Me.WinTextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox33
        '
        Me.WinTextBox33.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox33.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox33.Location = New System.Drawing.Point(592, 184)
        Me.WinTextBox33.Name = "WinTextBox33"
        Me.WinTextBox33.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox33.TabIndex = 82
        Me.WinTextBox33.Text = "0"
        Me.WinTextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox34
        '
        Me.WinTextBox34.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox34.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox34.Location = New System.Drawing.Point(592, 200)
        Me.WinTextBox34.Name = "WinTextBox34"
        Me.WinTextBox34.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox34.TabIndex = 81
        Me.WinTextBox34.Text = "0"
        Me.WinTextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox35
        '
        Me.WinTextBox35.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox35.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox35.Location = New System.Drawing.Point(592, 216)
        Me.WinTextBox35.Name = "WinTextBox35"
        Me.WinTextBox35.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox35.TabIndex = 80
        Me.WinTextBox35.Text = "0"
        Me.WinTextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox36
        '
        Me.WinTextBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox36.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox36.Location = New System.Drawing.Point(592, 272)
        Me.WinTextBox36.Name = "WinTextBox36"
        Me.WinTextBox36.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox36.TabIndex = 79
        Me.WinTextBox36.Text = "0"
        Me.WinTextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinTextBox37
        '
        Me.WinTextBox37.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox37.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinTextBox37.Location = New System.Drawing.Point(592, 288)
        Me.WinTextBox37.Name = "WinTextBox37"
        Me.WinTextBox37.Size = New System.Drawing.Size(72, 18)
        Me.WinTextBox37.TabIndex = 78
        Me.WinTextBox37.Text = "0"
        Me.WinTextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WinListBox19
        '
        Me.WinListBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox19.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox19.ItemHeight = 16
        Me.WinListBox19.Location = New System.Drawing.Point(504, 272)
        Me.WinListBox19.Name = "WinListBox19"
        Me.WinListBox19.Size = New System.Drawing.Size(72, 34)
        Me.WinListBox19.TabIndex = 77
        '
        'WinListBox20
        '
        Me.WinListBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox20.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox20.ItemHeight = 16
        Me.WinListBox20.Location = New System.Drawing.Point(504, 184)
        Me.WinListBox20.Name = "WinListBox20"
        Me.WinListBox20.Size = New System.Drawing.Size(72, 50)
        Me.WinListBox20.TabIndex = 76
        '
        'WinListBox21
        '
        Me.WinListBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox21.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox21.ItemHeight = 16
        Me.WinListBox21.Location = New System.Drawing.Point(504, 104)
        Me.WinListBox21.Name = "WinListBox21"
        Me.WinListBox21.Size = New System.Drawing.Size(72, 34)
        Me.WinListBox21.TabIndex = 73
        '
        'WinLinkLabel28
        '
        Me.WinLinkLabel28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel28.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel28.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel28.Location = New System.Drawing.Point(448, 80)
        Me.WinLinkLabel28.Name = "WinLinkLabel28"
        Me.WinLinkLabel28.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel28.TabIndex = 72
        Me.WinLinkLabel28.TabStop = True
        Me.WinLinkLabel28.Text = "Eliminar"
        '
        'WinLinkLabel29
        '
        Me.WinLinkLabel29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel29.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel29.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel29.Location = New System.Drawing.Point(392, 80)
        Me.WinLinkLabel29.Name = "WinLinkLabel29"
        Me.WinLinkLabel29.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel29.TabIndex = 71
        Me.WinLinkLabel29.TabStop = True
        Me.WinLinkLabel29.Text = "Añadir"
        '
        'WinListBox22
        '
        Me.WinListBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox22.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox22.ItemHeight = 16
        Me.WinListBox22.Location = New System.Drawing.Point(40, 272)
        Me.WinListBox22.Name = "WinListBox22"
        Me.WinListBox22.Size = New System.Drawing.Size(448, 34)
        Me.WinListBox22.TabIndex = 70
        '
        'WinListBox23
        '
        Me.WinListBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox23.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox23.ItemHeight = 16
        Me.WinListBox23.Location = New System.Drawing.Point(40, 184)
        Me.WinListBox23.Name = "WinListBox23"
        Me.WinListBox23.Size = New System.Drawing.Size(448, 50)
        Me.WinListBox23.TabIndex = 69
        '
        'WinListBox24
        '
        Me.WinListBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinListBox24.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinListBox24.ItemHeight = 16
        Me.WinListBox24.Location = New System.Drawing.Point(40, 104)
        Me.WinListBox24.Name = "WinListBox24"
        Me.WinListBox24.Size = New System.Drawing.Size(448, 34)
        Me.WinListBox24.TabIndex = 68
        '
        'WinLabel22
        '
        Me.WinLabel22.BackColor = System.Drawing.Color.White
        Me.WinLabel22.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel22.Location = New System.Drawing.Point(40, 248)
        Me.WinLabel22.Name = "WinLabel22"
        Me.WinLabel22.Size = New System.Drawing.Size(256, 24)
        Me.WinLabel22.TabIndex = 67
        Me.WinLabel22.Text = "Muros enterrados o semienterrados"
        '
        'WinLabel23
        '
        Me.WinLabel23.BackColor = System.Drawing.Color.White
        Me.WinLabel23.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel23.Location = New System.Drawing.Point(40, 160)
        Me.WinLabel23.Name = "WinLabel23"
        Me.WinLabel23.Size = New System.Drawing.Size(296, 24)
        Me.WinLabel23.TabIndex = 66
        Me.WinLabel23.Text = "Forjados sobre cámara de aire de altura=<1 m"
        '
        'WinLabel24
        '
        Me.WinLabel24.BackColor = System.Drawing.Color.White
        Me.WinLabel24.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel24.Location = New System.Drawing.Point(40, 80)
        Me.WinLabel24.Name = "WinLabel24"
        Me.WinLabel24.Size = New System.Drawing.Size(288, 24)
        Me.WinLabel24.TabIndex = 65
        Me.WinLabel24.Text = "Soleras"
        '
        'WinLabel21
        '
        Me.WinLabel21.BackColor = System.Drawing.Color.White
        Me.WinLabel21.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel21.Location = New System.Drawing.Point(512, 80)
        Me.WinLabel21.Name = "WinLabel21"
        Me.WinLabel21.Size = New System.Drawing.Size(48, 16)
        Me.WinLabel21.TabIndex = 74
        Me.WinLabel21.Text = "Kc"
        Me.WinLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinPanel6
        '
        Me.WinPanel6.Controls.Add(Me.WinTextBox38)
        Me.WinPanel6.Controls.Add(Me.pnl_localidad)
        Me.WinPanel6.Controls.Add(Me.WinGroupBox1)
        Me.WinPanel6.Controls.Add(Me.WinLabel25)
        Me.WinPanel6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinPanel6.Location = New System.Drawing.Point(8, 32)
        Me.WinPanel6.Name = "WinPanel6"
        Me.WinPanel6.Size = New System.Drawing.Size(817, 482)
        Me.WinPanel6.TabIndex = 11
        '
        'WinTextBox38
        '
        Me.WinTextBox38.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.WinTextBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinTextBox38.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinTextBox38.Location = New System.Drawing.Point(192, 48)
        Me.WinTextBox38.Name = "WinTextBox38"
        Me.WinTextBox38.Size = New System.Drawing.Size(200, 24)
        Me.WinTextBox38.TabIndex = 5
        Me.WinTextBox38.Text = ""
        '
        'pnl_localidad
        '
        Me.pnl_localidad.Controls.Add(Me.Control_ir_a1)
        Me.pnl_localidad.Controls.Add(Me.txt_Localidad)
        Me.pnl_localidad.Controls.Add(Me.txt_Provincia)
        Me.pnl_localidad.Controls.Add(Me.lbl_dato_zona2)
        Me.pnl_localidad.Controls.Add(Me.WinLabel32)
        Me.pnl_localidad.Controls.Add(Me.lbl_dato_zona1)
        Me.pnl_localidad.Controls.Add(Me.WinLabel28)
        Me.pnl_localidad.Controls.Add(Me.WinLabel27)
        Me.pnl_localidad.Controls.Add(Me.WinLabel26)
        Me.pnl_localidad.Controls.Add(Me.lbl_info)
        Me.pnl_localidad.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pnl_localidad.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_localidad.Location = New System.Drawing.Point(56, 112)
        Me.pnl_localidad.Name = "pnl_localidad"
        Me.pnl_localidad.Size = New System.Drawing.Size(616, 184)
        Me.pnl_localidad.TabIndex = 4
        Me.pnl_localidad.TabStop = False
        Me.pnl_localidad.Text = "Localidad"
        '
        'Control_ir_a1
        '
        Me.Control_ir_a1.BackColor = System.Drawing.Color.White
        Me.Control_ir_a1.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a1.Location = New System.Drawing.Point(20, 138)
        Me.Control_ir_a1.Name = "Control_ir_a1"
        Me.Control_ir_a1.Size = New System.Drawing.Size(32, 24)
        Me.Control_ir_a1.TabIndex = 349
        '
        'txt_Localidad
        '
        Me.txt_Localidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_Localidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Localidad.Location = New System.Drawing.Point(96, 72)
        Me.txt_Localidad.Name = "txt_Localidad"
        Me.txt_Localidad.ReadOnly = True
        Me.txt_Localidad.Size = New System.Drawing.Size(192, 24)
        Me.txt_Localidad.TabIndex = 338
        Me.txt_Localidad.Text = ""
        '
        'txt_Provincia
        '
        Me.txt_Provincia.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt_Provincia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Provincia.Location = New System.Drawing.Point(96, 40)
        Me.txt_Provincia.Name = "txt_Provincia"
        Me.txt_Provincia.ReadOnly = True
        Me.txt_Provincia.Size = New System.Drawing.Size(192, 24)
        Me.txt_Provincia.TabIndex = 339
        Me.txt_Provincia.Text = ""
        '
        'lbl_dato_zona2
        '
        Me.lbl_dato_zona2.BackColor = System.Drawing.Color.White
        Me.lbl_dato_zona2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_dato_zona2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lbl_dato_zona2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_dato_zona2.Location = New System.Drawing.Point(456, 74)
        Me.lbl_dato_zona2.Name = "lbl_dato_zona2"
        Me.lbl_dato_zona2.Size = New System.Drawing.Size(40, 24)
        Me.lbl_dato_zona2.TabIndex = 10
        '
        'WinLabel32
        '
        Me.WinLabel32.BackColor = System.Drawing.Color.White
        Me.WinLabel32.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel32.Location = New System.Drawing.Point(304, 76)
        Me.WinLabel32.Name = "WinLabel32"
        Me.WinLabel32.Size = New System.Drawing.Size(136, 16)
        Me.WinLabel32.TabIndex = 9
        Me.WinLabel32.Text = "Zona Climática 2"
        '
        'lbl_dato_zona1
        '
        Me.lbl_dato_zona1.BackColor = System.Drawing.Color.White
        Me.lbl_dato_zona1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_dato_zona1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lbl_dato_zona1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_dato_zona1.Location = New System.Drawing.Point(456, 40)
        Me.lbl_dato_zona1.Name = "lbl_dato_zona1"
        Me.lbl_dato_zona1.Size = New System.Drawing.Size(40, 24)
        Me.lbl_dato_zona1.TabIndex = 6
        '
        'WinLabel28
        '
        Me.WinLabel28.BackColor = System.Drawing.Color.White
        Me.WinLabel28.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel28.Location = New System.Drawing.Point(304, 44)
        Me.WinLabel28.Name = "WinLabel28"
        Me.WinLabel28.Size = New System.Drawing.Size(136, 16)
        Me.WinLabel28.TabIndex = 5
        Me.WinLabel28.Text = "Zona Climática 1"
        '
        'WinLabel27
        '
        Me.WinLabel27.BackColor = System.Drawing.Color.White
        Me.WinLabel27.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel27.Location = New System.Drawing.Point(8, 76)
        Me.WinLabel27.Name = "WinLabel27"
        Me.WinLabel27.Size = New System.Drawing.Size(80, 16)
        Me.WinLabel27.TabIndex = 2
        Me.WinLabel27.Text = "Localidad"
        '
        'WinLabel26
        '
        Me.WinLabel26.BackColor = System.Drawing.Color.White
        Me.WinLabel26.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel26.Location = New System.Drawing.Point(8, 44)
        Me.WinLabel26.Name = "WinLabel26"
        Me.WinLabel26.Size = New System.Drawing.Size(80, 16)
        Me.WinLabel26.TabIndex = 1
        Me.WinLabel26.Text = "Provincia"
        '
        'lbl_info
        '
        Me.lbl_info.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_info.Location = New System.Drawing.Point(56, 136)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(544, 32)
        Me.lbl_info.TabIndex = 337
        Me.lbl_info.Text = "Estos datos se han obtenido de los datos generales del proyecto, para modificarlo" & _
            "s pulse en la imagen"
        Me.lbl_info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinGroupBox1
        '
        Me.WinGroupBox1.Controls.Add(Me.WinRadioButton2)
        Me.WinGroupBox1.Controls.Add(Me.WinRadioButton1)
        Me.WinGroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.WinGroupBox1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinGroupBox1.Location = New System.Drawing.Point(56, 304)
        Me.WinGroupBox1.Name = "WinGroupBox1"
        Me.WinGroupBox1.Size = New System.Drawing.Size(440, 136)
        Me.WinGroupBox1.TabIndex = 3
        Me.WinGroupBox1.TabStop = False
        Me.WinGroupBox1.Text = "Tipo de energía"
        '
        'WinRadioButton2
        '
        Me.WinRadioButton2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.WinRadioButton2.ButtonColor = System.Drawing.SystemColors.Control
        Me.WinRadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinRadioButton2.Location = New System.Drawing.Point(16, 56)
        Me.WinRadioButton2.Name = "WinRadioButton2"
        Me.WinRadioButton2.Size = New System.Drawing.Size(408, 17)
        Me.WinRadioButton2.TabIndex = 3
        Me.WinRadioButton2.Text = "Edificios sin calefacción o calefactados con energía eléctrica por efecto Joule "
        '
        'WinRadioButton1
        '
        Me.WinRadioButton1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.WinRadioButton1.ButtonColor = System.Drawing.SystemColors.Control
        Me.WinRadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinRadioButton1.Location = New System.Drawing.Point(16, 32)
        Me.WinRadioButton1.Name = "WinRadioButton1"
        Me.WinRadioButton1.Size = New System.Drawing.Size(408, 17)
        Me.WinRadioButton1.TabIndex = 2
        Me.WinRadioButton1.Text = "Combustibles sólidos, líquidos o gaseosos"
        '
        'WinLabel25
        '
        Me.WinLabel25.BackColor = System.Drawing.Color.White
        Me.WinLabel25.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel25.Location = New System.Drawing.Point(64, 50)
        Me.WinLabel25.Name = "WinLabel25"
        Me.WinLabel25.Size = New System.Drawing.Size(152, 20)
        Me.WinLabel25.TabIndex = 0
        Me.WinLabel25.Text = "Volumen (m³)"
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 1
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 13
        Me.progressCaracteristicas.Visible = False
        '
        'WinLabel30
        '
        Me.WinLabel30.BackColor = System.Drawing.Color.White
        Me.WinLabel30.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel30.Location = New System.Drawing.Point(12, 530)
        Me.WinLabel30.Name = "WinLabel30"
        Me.WinLabel30.Size = New System.Drawing.Size(809, 24)
        Me.WinLabel30.TabIndex = 14
        Me.WinLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_visualizar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 50
        '
        'Btn_rematar
        '
        Me.Btn_rematar.BackColor = System.Drawing.Color.White
        Me.Btn_rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_rematar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_rematar.Name = "Btn_rematar"
        Me.Btn_rematar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_rematar.TabIndex = 45
        Me.Btn_rematar.Text = "Finalizar"
        '
        'btn_grabar_datos
        '
        Me.btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar_datos.Name = "btn_grabar_datos"
        Me.btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar_datos.TabIndex = 42
        Me.btn_grabar_datos.Text = "grabar datos"
        '
        'Btn_visualizar
        '
        Me.Btn_visualizar.BackColor = System.Drawing.Color.White
        Me.Btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.Btn_visualizar.Name = "Btn_visualizar"
        Me.Btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_visualizar.TabIndex = 44
        Me.Btn_visualizar.Text = "Visualizar"
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lb_titulo.TabIndex = 342
        Me.lb_titulo.Text = "Justificación norma térmica (NBE CT/79)"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.TPanel)
        Me.Panel0.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel0.Location = New System.Drawing.Point(8, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(817, 482)
        Me.Panel0.TabIndex = 10
        Me.Panel0.Tag = "1"
        '
        'TPanel
        '
        Me.TPanel.Alto_fijo = 352
        Me.TPanel.Ancho_fijo = 725
        Me.TPanel.Controls.Add(Me.TextControl_011)
        Me.TPanel.DATO10 = Nothing
        Me.TPanel.DATO11 = Nothing
        Me.TPanel.DATO11a = Nothing
        Me.TPanel.DATO12 = Nothing
        Me.TPanel.DATO3 = Nothing
        Me.TPanel.DATO8 = Nothing
        Me.TPanel.DATO9 = Nothing
        Me.TPanel.Location = New System.Drawing.Point(45, 120)
        Me.TPanel.Name = "TPanel"
        Me.TPanel.Size = New System.Drawing.Size(725, 352)
        Me.TPanel.TabIndex = 319
        Me.TPanel.Visible = False
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 352)
        Me.TextControl_011.TabIndex = 11
        Me.TextControl_011.Tag = ""
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label62)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 24)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 318
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(8, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(560, 16)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "¿De que manera desea describir y justificar esta instalación?"
        '
        'Radio_01_asistencia
        '
        Me.Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_asistencia.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_asistencia.Location = New System.Drawing.Point(16, 30)
        Me.Radio_01_asistencia.Name = "Radio_01_asistencia"
        Me.Radio_01_asistencia.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_asistencia.TabIndex = 3
        Me.Radio_01_asistencia.Tag = "1"
        Me.Radio_01_asistencia.Text = "Mediante asistencia del programa"
        '
        'Radio_01_texto
        '
        Me.Radio_01_texto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_texto.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_texto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_texto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_texto.Location = New System.Drawing.Point(16, 47)
        Me.Radio_01_texto.Name = "Radio_01_texto"
        Me.Radio_01_texto.Size = New System.Drawing.Size(656, 20)
        Me.Radio_01_texto.TabIndex = 2
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'TextControl_invisible
        '
        Me.TextControl_invisible.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextControl_invisible.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_invisible.Name = "TextControl_invisible"
        Me.TextControl_invisible.Size = New System.Drawing.Size(726, 388)
        Me.TextControl_invisible.TabIndex = 320
        '
        'Panel_invisible
        '
        Me.Panel_invisible.Controls.Add(Me.TextControl_invisible)
        Me.Panel_invisible.Location = New System.Drawing.Point(52, 114)
        Me.Panel_invisible.Name = "Panel_invisible"
        Me.Panel_invisible.Size = New System.Drawing.Size(726, 388)
        Me.Panel_invisible.TabIndex = 374
        '
        'Lbl_camuflouge
        '
        Me.Lbl_camuflouge.Location = New System.Drawing.Point(12, 512)
        Me.Lbl_camuflouge.Name = "Lbl_camuflouge"
        Me.Lbl_camuflouge.Size = New System.Drawing.Size(806, 72)
        Me.Lbl_camuflouge.TabIndex = 375
        '
        'frm_ficha
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.WinLabel30)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Lbl_camuflouge)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.WinPanel5)
        Me.Controls.Add(Me.WinPanel4)
        Me.Controls.Add(Me.WinPanel3)
        Me.Controls.Add(Me.WinPanel2)
        Me.Controls.Add(Me.WinPanel6)
        Me.Controls.Add(Me.Panel_invisible)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 38
        Me.Location = New System.Drawing.Point(100, 193)
        Me.Name = "frm_ficha"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_ficha"
        Me.WinPanel2.ResumeLayout(False)
        Me.WinPanel3.ResumeLayout(False)
        Me.WinPanel4.ResumeLayout(False)
        Me.WinPanel5.ResumeLayout(False)
        Me.WinPanel6.ResumeLayout(False)
        Me.pnl_localidad.ResumeLayout(False)
        Me.WinGroupBox1.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.Panel_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
