Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S4))
        Me.TPanel_P25_02.DATO10 = Nothing
        Me.TPanel_P25_02.DATO11 = Nothing
        Me.TPanel_P25_02.DATO11a = Nothing
        Me.TPanel_P25_02.DATO12 = Nothing
        Me.TPanel_P25_02.DATO3 = Nothing
        Me.TPanel_P25_02.DATO8 = Nothing
        Me.TPanel_P25_02.DATO9 = Nothing
        Me.TPanel_P25_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P25_02.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P25_02.Name = "TPanel_P25_02"
        Me.TPanel_P25_02.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P25_02.TabIndex = 179
        Me.Groupb105.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb105.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb105.Controls.Add(Me.Radio_P25_02_Si)
        Me.Groupb105.Controls.Add(Me.Radio_P25_02_No)
        Me.Groupb105.Controls.Add(Me.Label30)
        Me.Groupb105.Controls.Add(Me.Control_informacion_P25_02)
        Me.Groupb105.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb105.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb105.Name = "Groupb105"
        Me.Groupb105.Size = New System.Drawing.Size(380, 116)
        Me.Groupb105.TabIndex = 166
        Me.Groupb105.TabStop = False
        Me.Groupb105.Text = Nothing
        Me.Radio_P25_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P25_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P25_02_Si.Name = "Radio_P25_02_Si"
        Me.Radio_P25_02_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P25_02_Si.sPanel = "TPanel_P25_02_01"
        Me.Radio_P25_02_Si.TabIndex = 0
        Me.Radio_P25_02_Si.Tag = "1"
        Me.Radio_P25_02_Si.Text = "Si"
        Me.Radio_P25_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P25_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_02_No.Checked = True
        Me.Radio_P25_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P25_02_No.Name = "Radio_P25_02_No"
        Me.Radio_P25_02_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P25_02_No.TabIndex = 1
        Me.Radio_P25_02_No.TabStop = True
        Me.Radio_P25_02_No.Tag = "2"
        Me.Radio_P25_02_No.Text = "No"
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 12)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(342, 60)
        Me.Label30.TabIndex = 73
        Me.Label30.Text = "¿Existirá algún sistema de sobreelevación: grupos de presión?"
        Me.Control_informacion_P25_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P25_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P25_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P25_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P25_02.Name = "Control_informacion_P25_02"
        Me.Control_informacion_P25_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P25_02.TabIndex = 178
        Me.Groupb98.BackColor = System.Drawing.Color.White
        Me.Groupb98.BorderColor = System.Drawing.Color.Black
        Me.Groupb98.Controls.Add(Me.TPanel_P25_01_01)
        Me.Groupb98.Controls.Add(Me.TPanel_P25_01)
        Me.Groupb98.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb98.Location = New System.Drawing.Point(4, 22)
        Me.Groupb98.Name = "Groupb98"
        Me.Groupb98.Size = New System.Drawing.Size(801, 210)
        Me.Groupb98.TabIndex = 167
        Me.Groupb98.TabStop = False
        Me.Groupb98.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.4 Derivaciones colectivas) "
        Me.TPanel_P25_01_01.Alto_fijo = 91
        Me.TPanel_P25_01_01.Ancho_fijo = 378
        Me.TPanel_P25_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P25_01_01.Controls.Add(Me.Groupb101)
        Me.TPanel_P25_01_01.DATO10 = Nothing
        Me.TPanel_P25_01_01.DATO11 = Nothing
        Me.TPanel_P25_01_01.DATO11a = Nothing
        Me.TPanel_P25_01_01.DATO12 = Nothing
        Me.TPanel_P25_01_01.DATO3 = Nothing
        Me.TPanel_P25_01_01.DATO8 = Nothing
        Me.TPanel_P25_01_01.DATO9 = Nothing
        Me.TPanel_P25_01_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P25_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P25_01_01.Name = "TPanel_P25_01_01"
        Me.TPanel_P25_01_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P25_01_01.TabIndex = 180
        Me.TPanel_P25_01_01.Visible = False
        Me.Groupb101.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb101.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb101.Controls.Add(Me.Control_informacion_P25_01)
        Me.Groupb101.Controls.Add(Me.Radio_P25_01_Si_01_Si)
        Me.Groupb101.Controls.Add(Me.Radio_P25_01_Si_01_No)
        Me.Groupb101.Controls.Add(Me.Control_advertencia_P25_01)
        Me.Groupb101.Controls.Add(Me.Label20)
        Me.Groupb101.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb101.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb101.Name = "Groupb101"
        Me.Groupb101.Size = New System.Drawing.Size(380, 100)
        Me.Groupb101.TabIndex = 166
        Me.Groupb101.TabStop = False
        Me.Groupb101.Text = Nothing
        Me.Control_informacion_P25_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P25_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P25_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P25_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P25_01.Name = "Control_informacion_P25_01"
        Me.Control_informacion_P25_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P25_01.TabIndex = 75
        Me.Radio_P25_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P25_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_01_Si_01_Si.Checked = True
        Me.Radio_P25_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P25_01_Si_01_Si.Name = "Radio_P25_01_Si_01_Si"
        Me.Radio_P25_01_Si_01_Si.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P25_01_Si_01_Si.TabIndex = 0
        Me.Radio_P25_01_Si_01_Si.TabStop = True
        Me.Radio_P25_01_Si_01_Si.Tag = "1"
        Me.Radio_P25_01_Si_01_Si.Text = "Si"
        Me.Radio_P25_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P25_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P25_01_Si_01_No.Name = "Radio_P25_01_Si_01_No"
        Me.Radio_P25_01_Si_01_No.sAdvertencia = "Control_advertencia_P25_01"
        Me.Radio_P25_01_Si_01_No.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P25_01_Si_01_No.TabIndex = 1
        Me.Radio_P25_01_Si_01_No.Tag = "2"
        Me.Radio_P25_01_Si_01_No.Text = "No"
        Me.Control_advertencia_P25_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P25_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P25_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P25_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.4 HS4)""."
        Me.Control_advertencia_P25_01.Name = "Control_advertencia_P25_01"
        Me.Control_advertencia_P25_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P25_01.TabIndex = 74
        Me.Control_advertencia_P25_01.Visible = False
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(342, 44)
        Me.Label20.TabIndex = 73
        Me.Label20.Text = "¿Las derivaciones colectivas discurrirán por zonas comunes y en su diseño se apli" & _
            "carán condiciones análogas a las de las instalaciones particulares? (apartado 3." & _
            "2.1.4 HS4)"
        Me.TPanel_P25_01.Alto_fijo = 91
        Me.TPanel_P25_01.Ancho_fijo = 378
        Me.TPanel_P25_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P25_01.Controls.Add(Me.Groupb100)
        Me.TPanel_P25_01.DATO10 = Nothing
        Me.TPanel_P25_01.DATO11 = Nothing
        Me.TPanel_P25_01.DATO11a = Nothing
        Me.TPanel_P25_01.DATO12 = Nothing
        Me.TPanel_P25_01.DATO3 = Nothing
        Me.TPanel_P25_01.DATO8 = Nothing
        Me.TPanel_P25_01.DATO9 = Nothing
        Me.TPanel_P25_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P25_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P25_01.Name = "TPanel_P25_01"
        Me.TPanel_P25_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P25_01.TabIndex = 179
        Me.Groupb100.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb100.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb100.Controls.Add(Me.Radio_P25_01_Si)
        Me.Groupb100.Controls.Add(Me.Radio_P25_01_No)
        Me.Groupb100.Controls.Add(Me.Lbl_P25_01)
        Me.Groupb100.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb100.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb100.Name = "Groupb100"
        Me.Groupb100.Size = New System.Drawing.Size(380, 100)
        Me.Groupb100.TabIndex = 166
        Me.Groupb100.TabStop = False
        Me.Groupb100.Text = Nothing
        Me.Radio_P25_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P25_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P25_01_Si.Name = "Radio_P25_01_Si"
        Me.Radio_P25_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P25_01_Si.sPanel = "TPanel_P25_01_01"
        Me.Radio_P25_01_Si.TabIndex = 0
        Me.Radio_P25_01_Si.Tag = "1"
        Me.Radio_P25_01_Si.Text = "Si"
        Me.Radio_P25_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P25_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_01_No.Checked = True
        Me.Radio_P25_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P25_01_No.Name = "Radio_P25_01_No"
        Me.Radio_P25_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P25_01_No.TabIndex = 1
        Me.Radio_P25_01_No.TabStop = True
        Me.Radio_P25_01_No.Tag = "2"
        Me.Radio_P25_01_No.Text = "No"
        Me.Lbl_P25_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P25_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P25_01.Name = "Lbl_P25_01"
        Me.Lbl_P25_01.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P25_01.TabIndex = 73
        Me.Lbl_P25_01.Text = "¿Existen derivaciones colectivas?"
        Me.Panel_DB_HS4_26.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_26.Controls.Add(Me.Label13)
        Me.Panel_DB_HS4_26.Controls.Add(Me.Groupb28)
        Me.Panel_DB_HS4_26.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_26.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_26.Name = "Panel_DB_HS4_26"
        Me.Panel_DB_HS4_26.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_26.TabIndex = 530
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(5, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(807, 40)
        Me.Label13.TabIndex = 128
        Me.Label13.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb28.BackColor = System.Drawing.Color.White
        Me.Groupb28.BorderColor = System.Drawing.Color.Black
        Me.Groupb28.Controls.Add(Me.Groupb29)
        Me.Groupb28.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb28.Location = New System.Drawing.Point(4, 60)
        Me.Groupb28.Name = "Groupb28"
        Me.Groupb28.Size = New System.Drawing.Size(809, 456)
        Me.Groupb28.TabIndex = 139
        Me.Groupb28.TabStop = False
        Me.Groupb28.Text = "Elementos que componen la instalación (artículo 3.2)"
        Me.Groupb29.BackColor = System.Drawing.Color.White
        Me.Groupb29.BorderColor = System.Drawing.Color.Black
        Me.Groupb29.Controls.Add(Me.TPanel_P26_01)
        Me.Groupb29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb29.Location = New System.Drawing.Point(4, 22)
        Me.Groupb29.Name = "Groupb29"
        Me.Groupb29.Size = New System.Drawing.Size(801, 430)
        Me.Groupb29.TabIndex = 167
        Me.Groupb29.TabStop = False
        Me.Groupb29.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.5 Sistemas de control y regulación de l" & _
            "a presión)"
        Me.TPanel_P26_01.Alto_fijo = 397
        Me.TPanel_P26_01.Ancho_fijo = 791
        Me.TPanel_P26_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P26_01.Controls.Add(Me.Groupb102)
        Me.TPanel_P26_01.DATO10 = Nothing
        Me.TPanel_P26_01.DATO11 = Nothing
        Me.TPanel_P26_01.DATO11a = Nothing
        Me.TPanel_P26_01.DATO12 = Nothing
        Me.TPanel_P26_01.DATO3 = Nothing
        Me.TPanel_P26_01.DATO8 = Nothing
        Me.TPanel_P26_01.DATO9 = Nothing
        Me.TPanel_P26_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P26_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P26_01.Name = "TPanel_P26_01"
        Me.TPanel_P26_01.Size = New System.Drawing.Size(791, 397)
        Me.TPanel_P26_01.TabIndex = 179
        Me.Groupb102.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb102.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb102.Controls.Add(Me.Control_advertencia_P26_01)
        Me.Groupb102.Controls.Add(Me.Ctrl_imagen_P26_02)
        Me.Groupb102.Controls.Add(Me.Label43)
        Me.Groupb102.Controls.Add(Me.Ckb_P26_02)
        Me.Groupb102.Controls.Add(Me.Label39)
        Me.Groupb102.Controls.Add(Me.Label38)
        Me.Groupb102.Controls.Add(Me.Label37)
        Me.Groupb102.Controls.Add(Me.Ctrl_imagen_P26_01)
        Me.Groupb102.Controls.Add(Me.Label27)
        Me.Groupb102.Controls.Add(Me.Ckb_P26_01)
        Me.Groupb102.Controls.Add(Me.Label28)
        Me.Groupb102.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb102.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb102.Name = "Groupb102"
        Me.Groupb102.Size = New System.Drawing.Size(793, 406)
        Me.Groupb102.TabIndex = 166
        Me.Groupb102.TabStop = False
        Me.Groupb102.Text = Nothing
        Me.Control_advertencia_P26_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P26_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P26_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P26_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P26_01.Location = New System.Drawing.Point(758, 13)
        Me.Control_advertencia_P26_01.mensaxe = "ADVERTENCIA: ""Debe seleccionarse al menos un grupo de presión (apartado 3.2.1.5.1" & _
            " HS4)""."
        Me.Control_advertencia_P26_01.Name = "Control_advertencia_P26_01"
        Me.Control_advertencia_P26_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P26_01.TabIndex = 83
        Me.Ctrl_imagen_P26_02.BackColor = System.Drawing.Color.White
        Me.Ctrl_imagen_P26_02.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P26_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P26_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_imagen_P26_02.Imagen = CType(resources.GetObject("Ctrl_imagen_P26_02.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P26_02.Location = New System.Drawing.Point(458, 220)
        Me.Ctrl_imagen_P26_02.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P26_02.Name = "Ctrl_imagen_P26_02"
        Me.Ctrl_imagen_P26_02.Size = New System.Drawing.Size(326, 178)
        Me.Ctrl_imagen_P26_02.TabIndex = 82
        Me.Ctrl_imagen_P26_02.Titulo = "ESQUEMA GENERAL DE PRESIÓN DE ACCIONAMIENTO REGULABLE"
        Me.Ctrl_imagen_P26_02.ToolTip_mensaje = "Pulse para ver la imagen"
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(32, 243)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(400, 109)
        Me.Label43.TabIndex = 81
        Me.Label43.Text = "También llamados de caudal variable, que podrá prescindir del depósito auxiliar de" & _
            " alimentación y contará con un variador de frecuencia que accionará las bombas m" & _
            "anteniendo constante la presión de salida, independientemente del caudal solicit" & _
            "ado o disponible; Una de las bombas mantendrá la parte de caudal necesario para " & _
            "el mantenimiento de la presión adecuada."
        Me.Ckb_P26_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P26_02.Location = New System.Drawing.Point(16, 223)
        Me.Ckb_P26_02.Name = "Ckb_P26_02"
        Me.Ckb_P26_02.Size = New System.Drawing.Size(442, 18)
        Me.Ckb_P26_02.TabIndex = 80
        Me.Ckb_P26_02.Tag = "1"
        Me.Ckb_P26_02.Text = "Grupo de presión de accionamiento regulable."
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(46, 150)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(400, 44)
        Me.Label39.TabIndex = 79
        Me.Label39.Text = "iii) depósitos de presión con membrana, conectados a dispositivos suficientes de v" & _
            "aloración de los parámetros de presión de la instalación, para su puesta en marc" & _
            "ha y parada automáticas;"
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(46, 116)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(400, 32)
        Me.Label38.TabIndex = 78
        Me.Label38.Text = "ii) equipo de bombeo, compuesto, como mínimo, de dos bombas de iguales prestacion" & _
            "es y funcionamiento alterno, montadas en paralelo;"
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(46, 82)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(400, 32)
        Me.Label37.TabIndex = 77
        Me.Label37.Text = "i) Depósito auxiliar de alimentación, que evite la toma de agua directa por el equ" & _
            "ipo de bombeo."
        Me.Ctrl_imagen_P26_01.BackColor = System.Drawing.Color.White
        Me.Ctrl_imagen_P26_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P26_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P26_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P26_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P26_01.Location = New System.Drawing.Point(458, 42)
        Me.Ctrl_imagen_P26_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P26_01.Name = "Ctrl_imagen_P26_01"
        Me.Ctrl_imagen_P26_01.Size = New System.Drawing.Size(326, 172)
        Me.Ctrl_imagen_P26_01.TabIndex = 76
        Me.Ctrl_imagen_P26_01.Titulo = "ESQUEMA GENERAL DE PRESIÓN CONVENCIONAL"
        Me.Ctrl_imagen_P26_01.ToolTip_mensaje = "Pulse para ver la imagen"
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(32, 64)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(426, 16)
        Me.Label27.TabIndex = 75
        Me.Label27.Text = "Contará con:"
        Me.Ckb_P26_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P26_01.Location = New System.Drawing.Point(16, 44)
        Me.Ckb_P26_01.Name = "Ckb_P26_01"
        Me.Ckb_P26_01.Size = New System.Drawing.Size(442, 18)
        Me.Ckb_P26_01.TabIndex = 74
        Me.Ckb_P26_01.Tag = "1"
        Me.Ckb_P26_01.Text = "Grupo de presión convencional."
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 12)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(342, 16)
        Me.Label28.TabIndex = 73
        Me.Label28.Text = "¿Qué tipo de grupo de presión se selecciona?"
        Me.Panel_DB_HS4_28.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_28.Controls.Add(Me.Label31)
        Me.Panel_DB_HS4_28.Controls.Add(Me.Groupb106)
        Me.Panel_DB_HS4_28.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_28.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_28.Name = "Panel_DB_HS4_28"
        Me.Panel_DB_HS4_28.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_28.TabIndex = 531
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(5, 8)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(807, 40)
        Me.Label31.TabIndex = 128
        Me.Label31.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb106.BackColor = System.Drawing.Color.White
        Me.Groupb106.BorderColor = System.Drawing.Color.Black
        Me.Groupb106.Controls.Add(Me.Groupb107)
        Me.Groupb106.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb106.Location = New System.Drawing.Point(4, 60)
        Me.Groupb106.Name = "Groupb106"
        Me.Groupb106.Size = New System.Drawing.Size(809, 456)
        Me.Groupb106.TabIndex = 139
        Me.Groupb106.TabStop = False
        Me.Groupb106.Text = "Elementos que componen la instalación (artículo 3.2)"
        Me.Groupb107.BackColor = System.Drawing.Color.White
        Me.Groupb107.BorderColor = System.Drawing.Color.Black
        Me.Groupb107.Controls.Add(Me.TPanel_P28_01_02)
        Me.Groupb107.Controls.Add(Me.TPanel_P28_01_01)
        Me.Groupb107.Controls.Add(Me.TPanel_P28_01)
        Me.Groupb107.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb107.Location = New System.Drawing.Point(4, 22)
        Me.Groupb107.Name = "Groupb107"
        Me.Groupb107.Size = New System.Drawing.Size(801, 430)
        Me.Groupb107.TabIndex = 167
        Me.Groupb107.TabStop = False
        Me.Groupb107.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.5 Sistemas de control y regulación de l" & _
            "a presión)"
        Me.TPanel_P28_01_02.Alto_fijo = 181
        Me.TPanel_P28_01_02.Ancho_fijo = 378
        Me.TPanel_P28_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P28_01_02.Controls.Add(Me.Groupb173)
        Me.TPanel_P28_01_02.DATO10 = Nothing
        Me.TPanel_P28_01_02.DATO11 = Nothing
        Me.TPanel_P28_01_02.DATO11a = Nothing
        Me.TPanel_P28_01_02.DATO12 = Nothing
        Me.TPanel_P28_01_02.DATO3 = Nothing
        Me.TPanel_P28_01_02.DATO8 = Nothing
        Me.TPanel_P28_01_02.DATO9 = Nothing
        Me.TPanel_P28_01_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P28_01_02.Location = New System.Drawing.Point(418, 140)
        Me.TPanel_P28_01_02.Name = "TPanel_P28_01_02"
        Me.TPanel_P28_01_02.Size = New System.Drawing.Size(378, 181)
        Me.TPanel_P28_01_02.TabIndex = 191
        Me.TPanel_P28_01_02.Visible = False
        Me.Groupb173.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb173.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb173.Controls.Add(Me.TPanel_P28_01_02_02)
        Me.Groupb173.Controls.Add(Me.Radio_P28_01_Si_02_Si)
        Me.Groupb173.Controls.Add(Me.Radio_P28_01_Si_02_No)
        Me.Groupb173.Controls.Add(Me.Label41)
        Me.Groupb173.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb173.ForeColor = System.Drawing.Color.Black
        Me.Groupb173.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb173.Name = "Groupb173"
        Me.Groupb173.Size = New System.Drawing.Size(380, 190)
        Me.Groupb173.TabIndex = 187
        Me.Groupb173.TabStop = False
        Me.Groupb173.Text = Nothing
        Me.TPanel_P28_01_02_02.Alto_fijo = 91
        Me.TPanel_P28_01_02_02.Ancho_fijo = 355
        Me.TPanel_P28_01_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P28_01_02_02.Controls.Add(Me.Groupb56)
        Me.TPanel_P28_01_02_02.DATO10 = Nothing
        Me.TPanel_P28_01_02_02.DATO11 = Nothing
        Me.TPanel_P28_01_02_02.DATO11a = Nothing
        Me.TPanel_P28_01_02_02.DATO12 = Nothing
        Me.TPanel_P28_01_02_02.DATO3 = Nothing
        Me.TPanel_P28_01_02_02.DATO8 = Nothing
        Me.TPanel_P28_01_02_02.DATO9 = Nothing
        Me.TPanel_P28_01_02_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P28_01_02_02.Location = New System.Drawing.Point(18, 70)
        Me.TPanel_P28_01_02_02.Name = "TPanel_P28_01_02_02"
        Me.TPanel_P28_01_02_02.Size = New System.Drawing.Size(355, 91)
        Me.TPanel_P28_01_02_02.TabIndex = 178
        Me.TPanel_P28_01_02_02.Visible = False
        Me.Groupb56.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb56.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb56.Controls.Add(Me.Control_advertencia_P28_02)
        Me.Groupb56.Controls.Add(Me.Label40)
        Me.Groupb56.Controls.Add(Me.Radio_P28_01_Si_02_Si_01_Si)
        Me.Groupb56.Controls.Add(Me.Radio_P28_01_Si_02_Si_01_No)
        Me.Groupb56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb56.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb56.Name = "Groupb56"
        Me.Groupb56.Size = New System.Drawing.Size(357, 100)
        Me.Groupb56.TabIndex = 166
        Me.Groupb56.TabStop = False
        Me.Groupb56.Text = Nothing
        Me.Control_advertencia_P28_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P28_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P28_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P28_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P28_02.Location = New System.Drawing.Point(326, 70)
        Me.Control_advertencia_P28_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.5.2.2 HS4)"""
        Me.Control_advertencia_P28_02.Name = "Control_advertencia_P28_02"
        Me.Control_advertencia_P28_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P28_02.TabIndex = 87
        Me.Control_advertencia_P28_02.Visible = False
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(8, 12)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(332, 44)
        Me.Label40.TabIndex = 73
        Me.Label40.Text = "¿Se instalarán válvulas limitadoras de tal forma que no se supere la presión máxi" & _
            "ma de servicio en los puntos de utilización? "
        Me.Radio_P28_01_Si_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P28_01_Si_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Si_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Si_02_Si_01_Si.Checked = True
        Me.Radio_P28_01_Si_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Si_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P28_01_Si_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P28_01_Si_02_Si_01_Si.Name = "Radio_P28_01_Si_02_Si_01_Si"
        Me.Radio_P28_01_Si_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P28_01_Si_02_Si_01_Si.TabIndex = 0
        Me.Radio_P28_01_Si_02_Si_01_Si.TabStop = True
        Me.Radio_P28_01_Si_02_Si_01_Si.Tag = "1"
        Me.Radio_P28_01_Si_02_Si_01_Si.Text = "Si"
        Me.Radio_P28_01_Si_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P28_01_Si_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Si_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Si_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Si_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P28_01_Si_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P28_01_Si_02_Si_01_No.Name = "Radio_P28_01_Si_02_Si_01_No"
        Me.Radio_P28_01_Si_02_Si_01_No.sAdvertencia = "Control_advertencia_P28_02"
        Me.Radio_P28_01_Si_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P28_01_Si_02_Si_01_No.TabIndex = 1
        Me.Radio_P28_01_Si_02_Si_01_No.Tag = "2"
        Me.Radio_P28_01_Si_02_Si_01_No.Text = "No"
        Me.Radio_P28_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P28_01_Si_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P28_01_Si_02_Si.Name = "Radio_P28_01_Si_02_Si"
        Me.Radio_P28_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P28_01_Si_02_Si.sPanel = "TPanel_P28_01_02_02"
        Me.Radio_P28_01_Si_02_Si.TabIndex = 74
        Me.Radio_P28_01_Si_02_Si.Tag = "1"
        Me.Radio_P28_01_Si_02_Si.Text = "Si"
        Me.Radio_P28_01_Si_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P28_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Si_02_No.Checked = True
        Me.Radio_P28_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P28_01_Si_02_No.Location = New System.Drawing.Point(16, 166)
        Me.Radio_P28_01_Si_02_No.Name = "Radio_P28_01_Si_02_No"
        Me.Radio_P28_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P28_01_Si_02_No.TabIndex = 75
        Me.Radio_P28_01_Si_02_No.TabStop = True
        Me.Radio_P28_01_Si_02_No.Tag = "2"
        Me.Radio_P28_01_Si_02_No.Text = "No"
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(8, 12)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(342, 30)
        Me.Label41.TabIndex = 73
        Me.Label41.Text = "¿Se prevé incrementos significativos en la presión de red? (apartado 3.2.1.5.2.2 " & _
            "HS4)"
        Me.TPanel_P28_01_01.Alto_fijo = 107
        Me.TPanel_P28_01_01.Ancho_fijo = 378
    End Sub

End Class
