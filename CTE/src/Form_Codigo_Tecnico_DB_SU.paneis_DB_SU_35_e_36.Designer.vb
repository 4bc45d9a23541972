Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx


    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_SU))
        Dim LinkArea14 As System.Windows.Forms.LinkArea
        Dim LinkArea45 As System.Windows.Forms.LinkArea
        Me.Label197.Location = New System.Drawing.Point(16, 46)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(16, 16)
        Me.Label197.TabIndex = 5
        Me.Label197.Text = "a)"
        Me.CAdvertencia_P34_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P34_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P34_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P34_03.Location = New System.Drawing.Point(350, 177)
        Me.CAdvertencia_P34_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P34_03.Name = "CAdvertencia_P34_03"
        Me.CAdvertencia_P34_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P34_03.TabIndex = 4
        Me.CAdvertencia_P34_03.Visible = False
        Me.Label198.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(8, 12)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(352, 30)
        Me.Label198.TabIndex = 0
        Me.Label198.Text = "¿Se señalizarán conforme a lo establecido en el código de la circulación?:"
        Me.Radio_P34_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_03_Si.Checked = True
        Me.Radio_P34_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_03_Si.Location = New System.Drawing.Point(16, 164)
        Me.Radio_P34_03_Si.Name = "Radio_P34_03_Si"
        Me.Radio_P34_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P34_03_Si.TabIndex = 3
        Me.Radio_P34_03_Si.TabStop = True
        Me.Radio_P34_03_Si.Tag = "1"
        Me.Radio_P34_03_Si.Text = "Si"
        Me.Radio_P34_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_03_No.Location = New System.Drawing.Point(16, 181)
        Me.Radio_P34_03_No.Name = "Radio_P34_03_No"
        Me.Radio_P34_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P34_03_No.TabIndex = 2
        Me.Radio_P34_03_No.Tag = "2"
        Me.Radio_P34_03_No.Text = "No"
        Me.Panel_DB_SU_35.BackColor = System.Drawing.Color.White
        Me.Panel_DB_SU_35.Controls.Add(Me.Txt_P35_Na_02)
        Me.Panel_DB_SU_35.Controls.Add(Me.Txt_P35_Ne_02)
        Me.Panel_DB_SU_35.Controls.Add(Me.TPanel_P35_02_01)
        Me.Panel_DB_SU_35.Controls.Add(Me.TPanel_P35_01_01)
        Me.Panel_DB_SU_35.Controls.Add(Me.PictureBox25)
        Me.Panel_DB_SU_35.Controls.Add(Me.Label203)
        Me.Panel_DB_SU_35.Controls.Add(Me.Groupb121)
        Me.Panel_DB_SU_35.Controls.Add(Me.TPanel_P35_01)
        Me.Panel_DB_SU_35.Controls.Add(Me.TPanel_P35_02)
        Me.Panel_DB_SU_35.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_35.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_35.Name = "Panel_DB_SU_35"
        Me.Panel_DB_SU_35.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_35.TabIndex = 379
        Me.Txt_P35_Na_02.AutoSize = False
        Me.Txt_P35_Na_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P35_Na_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P35_Na_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_P35_Na_02.Location = New System.Drawing.Point(574, 324)
        Me.Txt_P35_Na_02.Name = "Txt_P35_Na_02"
        Me.Txt_P35_Na_02.ReadOnly = True
        Me.Txt_P35_Na_02.Size = New System.Drawing.Size(150, 20)
        Me.Txt_P35_Na_02.TabIndex = 148
        Me.Txt_P35_Na_02.Tag = "5"
        Me.Txt_P35_Na_02.Text = ""
        Me.Txt_P35_Na_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt_P35_Ne_02.AutoSize = False
        Me.Txt_P35_Ne_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P35_Ne_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P35_Ne_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_P35_Ne_02.Location = New System.Drawing.Point(154, 324)
        Me.Txt_P35_Ne_02.Name = "Txt_P35_Ne_02"
        Me.Txt_P35_Ne_02.ReadOnly = True
        Me.Txt_P35_Ne_02.Size = New System.Drawing.Size(150, 20)
        Me.Txt_P35_Ne_02.TabIndex = 147
        Me.Txt_P35_Ne_02.Tag = "5"
        Me.Txt_P35_Ne_02.Text = ""
        Me.Txt_P35_Ne_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TPanel_P35_02_01.Alto_fijo = 40
        Me.TPanel_P35_02_01.Ancho_fijo = 250
        Me.TPanel_P35_02_01.BackColor = System.Drawing.Color.White
        Me.TPanel_P35_02_01.Controls.Add(Me.PictureBox3)
        Me.TPanel_P35_02_01.DATO10 = Nothing
        Me.TPanel_P35_02_01.DATO11 = Nothing
        Me.TPanel_P35_02_01.DATO11a = Nothing
        Me.TPanel_P35_02_01.DATO12 = Nothing
        Me.TPanel_P35_02_01.DATO3 = Nothing
        Me.TPanel_P35_02_01.DATO8 = Nothing
        Me.TPanel_P35_02_01.DATO9 = Nothing
        Me.TPanel_P35_02_01.Location = New System.Drawing.Point(314, 313)
        Me.TPanel_P35_02_01.Name = "TPanel_P35_02_01"
        Me.TPanel_P35_02_01.Size = New System.Drawing.Size(250, 40)
        Me.TPanel_P35_02_01.TabIndex = 146
        Me.TPanel_P35_02_01.Visible = False
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(250, 40)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 142
        Me.PictureBox3.TabStop = False
        Me.TPanel_P35_01_01.Alto_fijo = 40
        Me.TPanel_P35_01_01.Ancho_fijo = 250
        Me.TPanel_P35_01_01.BackColor = System.Drawing.Color.White
        Me.TPanel_P35_01_01.Controls.Add(Me.PictureBox2)
        Me.TPanel_P35_01_01.DATO10 = Nothing
        Me.TPanel_P35_01_01.DATO11 = Nothing
        Me.TPanel_P35_01_01.DATO11a = Nothing
        Me.TPanel_P35_01_01.DATO12 = Nothing
        Me.TPanel_P35_01_01.DATO3 = Nothing
        Me.TPanel_P35_01_01.DATO8 = Nothing
        Me.TPanel_P35_01_01.DATO9 = Nothing
        Me.TPanel_P35_01_01.Location = New System.Drawing.Point(314, 313)
        Me.TPanel_P35_01_01.Name = "TPanel_P35_01_01"
        Me.TPanel_P35_01_01.Size = New System.Drawing.Size(250, 40)
        Me.TPanel_P35_01_01.TabIndex = 145
        Me.TPanel_P35_01_01.Visible = False
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(250, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 142
        Me.PictureBox2.TabStop = False
        Me.PictureBox25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PictureBox25.BackColor = System.Drawing.Color.White
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(314, 63)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(250, 74)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox25.TabIndex = 4
        Me.PictureBox25.TabStop = False
        Me.Label203.BackColor = System.Drawing.Color.White
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label203.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.Black
        Me.Label203.Location = New System.Drawing.Point(5, 8)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(807, 40)
        Me.Label203.TabIndex = 128
        Me.Label203.Text = "Procedimiento de verificación (artículo 8.1). Sección SU 8 Seguridad frente al ri" & _
            "esgo causado por la acción de un rayo."
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb121.BackColor = System.Drawing.Color.White
        Me.Groupb121.BorderColor = System.Drawing.Color.Black
        Me.Groupb121.Controls.Add(Me.Control_ir_a_01)
        Me.Groupb121.Controls.Add(Me.Label219)
        Me.Groupb121.Controls.Add(Me.lbl_info)
        Me.Groupb121.Controls.Add(Me.Label205)
        Me.Groupb121.Controls.Add(Me.Ccf_P35_01)
        Me.Groupb121.Controls.Add(Me.Lkl_P35_01)
        Me.Groupb121.Controls.Add(Me.Txt_P35_Ne)
        Me.Groupb121.Controls.Add(Me.Txt_P35_C1)
        Me.Groupb121.Controls.Add(Me.Txt_P35_Ae)
        Me.Groupb121.Controls.Add(Me.Txt_P35_Ng)
        Me.Groupb121.Controls.Add(Me.Label207)
        Me.Groupb121.Controls.Add(Me.Label206)
        Me.Groupb121.Controls.Add(Me.Label204)
        Me.Groupb121.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb121.Location = New System.Drawing.Point(4, 85)
        Me.Groupb121.Name = "Groupb121"
        Me.Groupb121.Size = New System.Drawing.Size(809, 211)
        Me.Groupb121.TabIndex = 139
        Me.Groupb121.TabStop = False
        Me.Groupb121.Text = "Frecuencia esperada de impactos (Ne)"
        Me.Control_ir_a_01.BackColor = System.Drawing.Color.White
        Me.Control_ir_a_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_01.Location = New System.Drawing.Point(568, 96)
        Me.Control_ir_a_01.Name = "Control_ir_a_01"
        Me.Control_ir_a_01.Size = New System.Drawing.Size(26, 24)
        Me.Control_ir_a_01.TabIndex = 347
        Me.Label219.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(570, 175)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(136, 20)
        Me.Label219.TabIndex = 345
        Me.Label219.Text = "(nº impactos / año)"
        Me.lbl_info.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_info.Location = New System.Drawing.Point(600, 80)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(200, 56)
        Me.lbl_info.TabIndex = 344
        Me.lbl_info.Text = "La densidad de impactos sobre el terreno ha sido obtenida de la ubicación del pro" & _
            "yecto, para modificarla pulse en la imagen."
        Me.lbl_info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label205.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(40, 75)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(260, 20)
        Me.Label205.TabIndex = 132
        Me.Label205.Text = "Coeficiente C1 (tabla 1.1):"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ccf_P35_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P35_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P35_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P35_01.Location = New System.Drawing.Point(310, 50)
        Me.Ccf_P35_01.Name = "Ccf_P35_01"
        Me.Ccf_P35_01.Size = New System.Drawing.Size(250, 22)
        Me.Ccf_P35_01.TabIndex = 131
        Me.Ccf_P35_01.Tag = "1"
        Me.Lkl_P35_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P35_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_P35_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinkArea14 = New System.Windows.Forms.LinkArea(0, 66)
        Me.Lkl_P35_01.LinkArea = LinkArea14
        Me.Lkl_P35_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P35_01.Location = New System.Drawing.Point(40, 125)
        Me.Lkl_P35_01.Name = "Lkl_P35_01"
        Me.Lkl_P35_01.Size = New System.Drawing.Size(260, 30)
        Me.Lkl_P35_01.TabIndex = 130
        Me.Lkl_P35_01.TabStop = True
        Me.Lkl_P35_01.Text = "Superficie de captura equivalente del edificio aislado en m² (Ae):"
        Me.Lkl_P35_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Txt_P35_Ne.AutoSize = False
        Me.Txt_P35_Ne.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P35_Ne.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P35_Ne.Location = New System.Drawing.Point(310, 175)
        Me.Txt_P35_Ne.Name = "Txt_P35_Ne"
        Me.Txt_P35_Ne.ReadOnly = True
        Me.Txt_P35_Ne.Size = New System.Drawing.Size(250, 20)
        Me.Txt_P35_Ne.TabIndex = 7
        Me.Txt_P35_Ne.Tag = "5"
        Me.Txt_P35_Ne.Text = ""
        Me.Txt_P35_Ne.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt_P35_C1.AutoSize = False
        Me.Txt_P35_C1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P35_C1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P35_C1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_P35_C1.Location = New System.Drawing.Point(310, 75)
        Me.Txt_P35_C1.Name = "Txt_P35_C1"
        Me.Txt_P35_C1.ReadOnly = True
        Me.Txt_P35_C1.Size = New System.Drawing.Size(250, 20)
        Me.Txt_P35_C1.TabIndex = 6
        Me.Txt_P35_C1.Tag = "2"
        Me.Txt_P35_C1.Text = ""
        Me.Txt_P35_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt_P35_Ae.AutoSize = False
        Me.Txt_P35_Ae.BackColor = System.Drawing.Color.White
        Me.Txt_P35_Ae.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P35_Ae.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_P35_Ae.Location = New System.Drawing.Point(310, 130)
        Me.Txt_P35_Ae.Name = "Txt_P35_Ae"
        Me.Txt_P35_Ae.Size = New System.Drawing.Size(250, 20)
        Me.Txt_P35_Ae.TabIndex = 5
        Me.Txt_P35_Ae.Tag = "4"
        Me.Txt_P35_Ae.Text = ""
        Me.Txt_P35_Ae.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt_P35_Ng.AutoSize = False
        Me.Txt_P35_Ng.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P35_Ng.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P35_Ng.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_P35_Ng.Location = New System.Drawing.Point(310, 100)
        Me.Txt_P35_Ng.Name = "Txt_P35_Ng"
        Me.Txt_P35_Ng.ReadOnly = True
        Me.Txt_P35_Ng.Size = New System.Drawing.Size(250, 20)
        Me.Txt_P35_Ng.TabIndex = 4
        Me.Txt_P35_Ng.Tag = "3"
        Me.Txt_P35_Ng.Text = ""
        Me.Txt_P35_Ng.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label207.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(40, 175)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(272, 20)
        Me.Label207.TabIndex = 3
        Me.Label207.Text = "Frecuencia esperada de impactos (Ne):"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label206.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(40, 50)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(260, 20)
        Me.Label206.TabIndex = 2
        Me.Label206.Text = "Situación del edificio:"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label204.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(40, 100)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(270, 20)
        Me.Label204.TabIndex = 0
        Me.Label204.Text = "Densidad de impactos sobre el terreno (Ng):"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TPanel_P35_02.Alto_fijo = 158
        Me.TPanel_P35_02.Ancho_fijo = 808
        Me.TPanel_P35_02.BackColor = System.Drawing.Color.White
        Me.TPanel_P35_02.Controls.Add(Me.Groupb161)
        Me.TPanel_P35_02.DATO10 = Nothing
        Me.TPanel_P35_02.DATO11 = Nothing
        Me.TPanel_P35_02.DATO11a = Nothing
        Me.TPanel_P35_02.DATO12 = Nothing
        Me.TPanel_P35_02.DATO3 = Nothing
        Me.TPanel_P35_02.DATO8 = Nothing
        Me.TPanel_P35_02.DATO9 = Nothing
        Me.TPanel_P35_02.Location = New System.Drawing.Point(4, 372)
        Me.TPanel_P35_02.Name = "TPanel_P35_02"
        Me.TPanel_P35_02.Size = New System.Drawing.Size(808, 158)
        Me.TPanel_P35_02.TabIndex = 144
        Me.TPanel_P35_02.Visible = False
        Me.Groupb161.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb161.BorderColor = System.Drawing.Color.Black
        Me.Groupb161.Controls.Add(Me.Label60)
        Me.Groupb161.Controls.Add(Me.Label63)
        Me.Groupb161.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb161.Location = New System.Drawing.Point(-1, 22)
        Me.Groupb161.Name = "Groupb161"
        Me.Groupb161.Size = New System.Drawing.Size(809, 137)
        Me.Groupb161.TabIndex = 140
        Me.Groupb161.TabStop = False
        Me.Groupb161.Text = "Tipo de instalación exigido"
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(80, 40)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(688, 48)
        Me.Label60.TabIndex = 8
        Me.Label60.Text = "La frecuencia esperada de impactos Ne es menor que el riesgo admisible Na. Por el" & _
            "lo, no será necesaria la instalación de un sistema de protección contra el rayo."
        Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(40, 40)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(56, 20)
        Me.Label63.TabIndex = 9
        Me.Label63.Text = "Nota:"
        Me.TPanel_P35_01.Alto_fijo = 158
        Me.TPanel_P35_01.Ancho_fijo = 808
        Me.TPanel_P35_01.BackColor = System.Drawing.Color.White
        Me.TPanel_P35_01.Controls.Add(Me.PictureBox1)
        Me.TPanel_P35_01.Controls.Add(Me.Groupb160)
        Me.TPanel_P35_01.DATO10 = Nothing
        Me.TPanel_P35_01.DATO11 = Nothing
        Me.TPanel_P35_01.DATO11a = Nothing
        Me.TPanel_P35_01.DATO12 = Nothing
        Me.TPanel_P35_01.DATO3 = Nothing
        Me.TPanel_P35_01.DATO8 = Nothing
        Me.TPanel_P35_01.DATO9 = Nothing
        Me.TPanel_P35_01.Location = New System.Drawing.Point(5, 372)
        Me.TPanel_P35_01.Name = "TPanel_P35_01"
        Me.TPanel_P35_01.Size = New System.Drawing.Size(808, 158)
        Me.TPanel_P35_01.TabIndex = 143
        Me.TPanel_P35_01.Visible = False
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(309, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(250, 62)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 141
        Me.PictureBox1.TabStop = False
        Me.Groupb160.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb160.BorderColor = System.Drawing.Color.Black
        Me.Groupb160.Controls.Add(Me.Lbl_texto_Nota)
        Me.Groupb160.Controls.Add(Me.Label335)
        Me.Groupb160.Controls.Add(Me.Lkl_P35_03)
        Me.Groupb160.Controls.Add(Me.Txt_P35_Nivel_de_proteccion)
        Me.Groupb160.Controls.Add(Me.Txt_P35_E)
        Me.Groupb160.Controls.Add(Me.Label57)
        Me.Groupb160.Controls.Add(Me.Gbx_P35_01)
        Me.Groupb160.Controls.Add(Me.CInformacion_P35_01)
        Me.Groupb160.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb160.Location = New System.Drawing.Point(-1, 22)
        Me.Groupb160.Name = "Groupb160"
        Me.Groupb160.Size = New System.Drawing.Size(809, 137)
        Me.Groupb160.TabIndex = 140
        Me.Groupb160.TabStop = False
        Me.Groupb160.Text = "Tipo de instalación exigido"
        Me.Lbl_texto_Nota.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Lbl_texto_Nota.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_texto_Nota.Location = New System.Drawing.Point(84, 104)
        Me.Lbl_texto_Nota.Name = "Lbl_texto_Nota"
        Me.Lbl_texto_Nota.Size = New System.Drawing.Size(692, 26)
        Me.Lbl_texto_Nota.TabIndex = 132
        Me.Lbl_texto_Nota.Text = "La frecuencia esperada de impactos Ne es mayor que el riesgo admisible Na. Por el" & _
            "lo, será necesaria la instalación de un sistema de protección contra el rayo, en " & _
            "los términos que se establecen en el apartado 2 (Ver info)."
        Me.Label335.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label335.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.Location = New System.Drawing.Point(40, 104)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(54, 16)
        Me.Label335.TabIndex = 133
        Me.Label335.Text = "Nota:"
        Me.Lkl_P35_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P35_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_P35_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinkArea45 = New System.Windows.Forms.LinkArea(0, 66)
        Me.Lkl_P35_03.LinkArea = LinkArea45
        Me.Lkl_P35_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P35_03.Location = New System.Drawing.Point(40, 75)
        Me.Lkl_P35_03.Name = "Lkl_P35_03"
        Me.Lkl_P35_03.Size = New System.Drawing.Size(256, 20)
        Me.Lkl_P35_03.TabIndex = 131
        Me.Lkl_P35_03.TabStop = True
        Me.Lkl_P35_03.Text = "Nivel de protección:"
        Me.Lkl_P35_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Txt_P35_Nivel_de_proteccion.AutoSize = False
        Me.Txt_P35_Nivel_de_proteccion.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P35_Nivel_de_proteccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P35_Nivel_de_proteccion.Location = New System.Drawing.Point(310, 75)
        Me.Txt_P35_Nivel_de_proteccion.Name = "Txt_P35_Nivel_de_proteccion"
        Me.Txt_P35_Nivel_de_proteccion.ReadOnly = True
        Me.Txt_P35_Nivel_de_proteccion.Size = New System.Drawing.Size(250, 20)
        Me.Txt_P35_Nivel_de_proteccion.TabIndex = 11
        Me.Txt_P35_Nivel_de_proteccion.Tag = "5"
        Me.Txt_P35_Nivel_de_proteccion.Text = ""
        Me.Txt_P35_Nivel_de_proteccion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt_P35_E.AutoSize = False
        Me.Txt_P35_E.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P35_E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P35_E.Location = New System.Drawing.Point(310, 50)
        Me.Txt_P35_E.Name = "Txt_P35_E"
        Me.Txt_P35_E.ReadOnly = True
        Me.Txt_P35_E.Size = New System.Drawing.Size(250, 20)
        Me.Txt_P35_E.TabIndex = 9
        Me.Txt_P35_E.Tag = "5"
        Me.Txt_P35_E.Text = ""
        Me.Txt_P35_E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(40, 50)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(256, 20)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "Eficiencia requerida (E):"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Gbx_P35_01.BorderColor = System.Drawing.Color.Black
        Me.Gbx_P35_01.Controls.Add(Me.Label98)
        Me.Gbx_P35_01.Controls.Add(Me.Radio_P35_01_Si)
        Me.Gbx_P35_01.Controls.Add(Me.Radio_P35_01_No)
        Me.Gbx_P35_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbx_P35_01.Location = New System.Drawing.Point(576, 10)
        Me.Gbx_P35_01.Name = "Gbx_P35_01"
        Me.Gbx_P35_01.Size = New System.Drawing.Size(230, 86)
        Me.Gbx_P35_01.TabIndex = 149
        Me.Gbx_P35_01.TabStop = False
        Me.Gbx_P35_01.Text = Nothing
        Me.Label98.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(8, 12)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(184, 30)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "¿Desea la instalación de un sistema de protecctión contra el rayo?"
        Me.Radio_P35_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P35_01_Si.Name = "Radio_P35_01_Si"
        Me.Radio_P35_01_Si.Size = New System.Drawing.Size(106, 17)
        Me.Radio_P35_01_Si.TabIndex = 3
        Me.Radio_P35_01_Si.Tag = "1"
        Me.Radio_P35_01_Si.Text = "Si"
        Me.Radio_P35_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_No.Checked = True
        Me.Radio_P35_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_No.Location = New System.Drawing.Point(16, 61)
        Me.Radio_P35_01_No.Name = "Radio_P35_01_No"
        Me.Radio_P35_01_No.Size = New System.Drawing.Size(106, 17)
        Me.Radio_P35_01_No.TabIndex = 2
        Me.Radio_P35_01_No.TabStop = True
        Me.Radio_P35_01_No.Tag = "2"
        Me.Radio_P35_01_No.Text = "No"
        Me.CInformacion_P35_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P35_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P35_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P35_01.Location = New System.Drawing.Point(778, 104)
        Me.CInformacion_P35_01.Name = "CInformacion_P35_01"
        Me.CInformacion_P35_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P35_01.TabIndex = 142
        Me.Panel_Db_SU_36.BackColor = System.Drawing.Color.White
        Me.Panel_Db_SU_36.Controls.Add(Me.PictureBox26)
        Me.Panel_Db_SU_36.Controls.Add(Me.Label208)
        Me.Panel_Db_SU_36.Controls.Add(Me.Groupb118)
        Me.Panel_Db_SU_36.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Db_SU_36.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Db_SU_36.Name = "Panel_Db_SU_36"
        Me.Panel_Db_SU_36.Size = New System.Drawing.Size(817, 532)
        Me.Panel_Db_SU_36.TabIndex = 380
        Me.PictureBox26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(524, 63)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(250, 74)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox26.TabIndex = 4
        Me.PictureBox26.TabStop = False
        Me.Label208.BackColor = System.Drawing.Color.White
        Me.Label208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label208.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.Black
        Me.Label208.Location = New System.Drawing.Point(5, 8)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(807, 40)
        Me.Label208.TabIndex = 128
        Me.Label208.Text = "Procedimiento de verificación (artículo 8.1). Sección SU 8 Seguridad frente al ri" & _
            "esgo causado por la acción de un rayo."
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb118.BackColor = System.Drawing.Color.White
        Me.Groupb118.BorderColor = System.Drawing.Color.Black
        Me.Groupb118.Controls.Add(Me.Ccf_P36_05_actividades_no_edificio)
        Me.Groupb118.Controls.Add(Me.Label212)
        Me.Groupb118.Controls.Add(Me.Label216)
        Me.Groupb118.Controls.Add(Me.Txt_P36_01_C5)
        Me.Groupb118.Controls.Add(Me.Ccf_P36_04_uso_edificio)
        Me.Groupb118.Controls.Add(Me.Label217)
        Me.Groupb118.Controls.Add(Me.Label218)
        Me.Groupb118.Controls.Add(Me.Txt_P36_01_C4)
        Me.Groupb118.Controls.Add(Me.Ccf_P36_03_contido_edificio)
        Me.Groupb118.Controls.Add(Me.Label214)
        Me.Groupb118.Controls.Add(Me.Label215)
        Me.Groupb118.Controls.Add(Me.Txt_P36_01_C3)
        Me.Groupb118.Controls.Add(Me.Ccf_P36_02_estructura)
        Me.Groupb118.Controls.Add(Me.Label213)
        Me.Groupb118.Controls.Add(Me.Label209)
        Me.Groupb118.Controls.Add(Me.Ccf_P36_01_cuberta)
        Me.Groupb118.Controls.Add(Me.Txt_P36_01_Na)
        Me.Groupb118.Controls.Add(Me.Txt_P36_01_C2)
        Me.Groupb118.Controls.Add(Me.Label210)
        Me.Groupb118.Controls.Add(Me.Label211)
        Me.Groupb118.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb118.Location = New System.Drawing.Point(4, 85)
        Me.Groupb118.Name = "Groupb118"
        Me.Groupb118.Size = New System.Drawing.Size(809, 347)
        Me.Groupb118.TabIndex = 139
        Me.Groupb118.TabStop = False
        Me.Groupb118.Text = "Riesgo admisible (Na)"
        Me.Ccf_P36_05_actividades_no_edificio.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P36_05_actividades_no_edificio.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P36_05_actividades_no_edificio.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P36_05_actividades_no_edificio.Location = New System.Drawing.Point(520, 225)
        Me.Ccf_P36_05_actividades_no_edificio.Name = "Ccf_P36_05_actividades_no_edificio"
        Me.Ccf_P36_05_actividades_no_edificio.Size = New System.Drawing.Size(250, 22)
        Me.Ccf_P36_05_actividades_no_edificio.TabIndex = 148
        Me.Ccf_P36_05_actividades_no_edificio.Tag = "8"
        Me.Label212.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(40, 225)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(470, 20)
        Me.Label212.TabIndex = 147
        Me.Label212.Text = "Necesidad de continuidad en las actividades que se desarrollan en el edificio:"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label216.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(40, 250)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(470, 20)
        Me.Label216.TabIndex = 146
        Me.Label216.Text = "Coeficiente C5 (tabla 1.5):"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Txt_P36_01_C5.AutoSize = False
        Me.Txt_P36_01_C5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P36_01_C5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P36_01_C5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_P36_01_C5.Location = New System.Drawing.Point(520, 250)
        Me.Txt_P36_01_C5.Name = "Txt_P36_01_C5"
        Me.Txt_P36_01_C5.ReadOnly = True
        Me.Txt_P36_01_C5.Size = New System.Drawing.Size(250, 20)
        Me.Txt_P36_01_C5.TabIndex = 145
        Me.Txt_P36_01_C5.Tag = "9"
        Me.Txt_P36_01_C5.Text = ""
        Me.Txt_P36_01_C5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ccf_P36_04_uso_edificio.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P36_04_uso_edificio.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P36_04_uso_edificio.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P36_04_uso_edificio.Location = New System.Drawing.Point(520, 175)
        Me.Ccf_P36_04_uso_edificio.Name = "Ccf_P36_04_uso_edificio"
        Me.Ccf_P36_04_uso_edificio.Size = New System.Drawing.Size(250, 22)
        Me.Ccf_P36_04_uso_edificio.TabIndex = 144
        Me.Ccf_P36_04_uso_edificio.Tag = "6"
        Me.Label217.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
