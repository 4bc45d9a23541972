Partial Public Class frm_LE_Certificacion_Proyecto
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lb_Panel1_opcion3_titulo_edif
        '
        Me.lb_Panel1_opcion3_titulo_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion3_titulo_edif.TabIndex = 35
        Me.lb_Panel1_opcion3_titulo_edif.Text = "Opción 3"
        Me.lb_Panel1_opcion3_titulo_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1_opcion2_edif
        '
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_06_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_15_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_16_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_17_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.ck_panel2_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_titulo_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_01_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_02_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_03_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_04_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_05_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_07_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_08_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_09_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_10_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_11_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_12_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_13_edif)
        Me.Panel1_opcion2_edif.Controls.Add(Me.lb_Panel1_opcion2_14_edif)
        Me.Panel1_opcion2_edif.Location = New System.Drawing.Point(500, -4)
        Me.Panel1_opcion2_edif.Name = "Panel1_opcion2_edif"
        Me.Panel1_opcion2_edif.Size = New System.Drawing.Size(100, 518)
        Me.Panel1_opcion2_edif.TabIndex = 36
        '
        'lb_Panel1_opcion2_06_edif
        '
        Me.lb_Panel1_opcion2_06_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_06_edif.Location = New System.Drawing.Point(0, 195)
        Me.lb_Panel1_opcion2_06_edif.Name = "lb_Panel1_opcion2_06_edif"
        Me.lb_Panel1_opcion2_06_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion2_06_edif.TabIndex = 22
        Me.lb_Panel1_opcion2_06_edif.Text = "G.N.             Todas"
        Me.lb_Panel1_opcion2_06_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_15_edif
        '
        Me.lb_Panel1_opcion2_15_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_15_edif.Location = New System.Drawing.Point(0, 438)
        Me.lb_Panel1_opcion2_15_edif.Name = "lb_Panel1_opcion2_15_edif"
        Me.lb_Panel1_opcion2_15_edif.Size = New System.Drawing.Size(100, 20)
        Me.lb_Panel1_opcion2_15_edif.TabIndex = 39
        Me.lb_Panel1_opcion2_15_edif.Text = "Todas"
        Me.lb_Panel1_opcion2_15_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_16_edif
        '
        Me.lb_Panel1_opcion2_16_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_16_edif.Location = New System.Drawing.Point(0, 457)
        Me.lb_Panel1_opcion2_16_edif.Name = "lb_Panel1_opcion2_16_edif"
        Me.lb_Panel1_opcion2_16_edif.Size = New System.Drawing.Size(100, 20)
        Me.lb_Panel1_opcion2_16_edif.TabIndex = 40
        Me.lb_Panel1_opcion2_16_edif.Text = "Todas"
        Me.lb_Panel1_opcion2_16_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_17_edif
        '
        Me.lb_Panel1_opcion2_17_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_17_edif.Location = New System.Drawing.Point(0, 476)
        Me.lb_Panel1_opcion2_17_edif.Name = "lb_Panel1_opcion2_17_edif"
        Me.lb_Panel1_opcion2_17_edif.Size = New System.Drawing.Size(100, 20)
        Me.lb_Panel1_opcion2_17_edif.TabIndex = 41
        Me.lb_Panel1_opcion2_17_edif.Text = "Todas"
        Me.lb_Panel1_opcion2_17_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ck_panel2_edif
        '
        Me.ck_panel2_edif.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ck_panel2_edif.Location = New System.Drawing.Point(8, 44)
        Me.ck_panel2_edif.Name = "ck_panel2_edif"
        Me.ck_panel2_edif.Size = New System.Drawing.Size(14, 18)
        Me.ck_panel2_edif.TabIndex = 38
        Me.ck_panel2_edif.Tag = "2"
        Me.ck_panel2_edif.Visible = False
        '
        'lb_Panel1_opcion2_titulo_edif
        '
        Me.lb_Panel1_opcion2_titulo_edif.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Panel1_opcion2_titulo_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_titulo_edif.Location = New System.Drawing.Point(0, 38)
        Me.lb_Panel1_opcion2_titulo_edif.Name = "lb_Panel1_opcion2_titulo_edif"
        Me.lb_Panel1_opcion2_titulo_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion2_titulo_edif.TabIndex = 35
        Me.lb_Panel1_opcion2_titulo_edif.Text = "Opción 2"
        Me.lb_Panel1_opcion2_titulo_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_01_edif
        '
        Me.lb_Panel1_opcion2_01_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_01_edif.Location = New System.Drawing.Point(0, 68)
        Me.lb_Panel1_opcion2_01_edif.Name = "lb_Panel1_opcion2_01_edif"
        Me.lb_Panel1_opcion2_01_edif.TabIndex = 34
        Me.lb_Panel1_opcion2_01_edif.Text = "c = 2"
        Me.lb_Panel1_opcion2_01_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_02_edif
        '
        Me.lb_Panel1_opcion2_02_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_02_edif.Location = New System.Drawing.Point(0, 90)
        Me.lb_Panel1_opcion2_02_edif.Name = "lb_Panel1_opcion2_02_edif"
        Me.lb_Panel1_opcion2_02_edif.Size = New System.Drawing.Size(100, 18)
        Me.lb_Panel1_opcion2_02_edif.TabIndex = 33
        Me.lb_Panel1_opcion2_02_edif.Text = "Todos"
        Me.lb_Panel1_opcion2_02_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_03_edif
        '
        Me.lb_Panel1_opcion2_03_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_03_edif.Location = New System.Drawing.Point(0, 107)
        Me.lb_Panel1_opcion2_03_edif.Name = "lb_Panel1_opcion2_03_edif"
        Me.lb_Panel1_opcion2_03_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion2_03_edif.TabIndex = 32
        Me.lb_Panel1_opcion2_03_edif.Text = "Todos"
        Me.lb_Panel1_opcion2_03_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_04_edif
        '
        Me.lb_Panel1_opcion2_04_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_04_edif.Location = New System.Drawing.Point(0, 136)
        Me.lb_Panel1_opcion2_04_edif.Name = "lb_Panel1_opcion2_04_edif"
        Me.lb_Panel1_opcion2_04_edif.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion2_04_edif.TabIndex = 31
        Me.lb_Panel1_opcion2_04_edif.Text = "F"
        Me.lb_Panel1_opcion2_04_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_05_edif
        '
        Me.lb_Panel1_opcion2_05_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_05_edif.Location = New System.Drawing.Point(0, 166)
        Me.lb_Panel1_opcion2_05_edif.Name = "lb_Panel1_opcion2_05_edif"
        Me.lb_Panel1_opcion2_05_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion2_05_edif.TabIndex = 21
        Me.lb_Panel1_opcion2_05_edif.Text = "G.N.             Todas"
        Me.lb_Panel1_opcion2_05_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_07_edif
        '
        Me.lb_Panel1_opcion2_07_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_07_edif.Location = New System.Drawing.Point(0, 224)
        Me.lb_Panel1_opcion2_07_edif.Name = "lb_Panel1_opcion2_07_edif"
        Me.lb_Panel1_opcion2_07_edif.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion2_07_edif.TabIndex = 23
        Me.lb_Panel1_opcion2_07_edif.Text = "G.N.             **"
        Me.lb_Panel1_opcion2_07_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_08_edif
        '
        Me.lb_Panel1_opcion2_08_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_08_edif.Location = New System.Drawing.Point(0, 254)
        Me.lb_Panel1_opcion2_08_edif.Name = "lb_Panel1_opcion2_08_edif"
        Me.lb_Panel1_opcion2_08_edif.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion2_08_edif.TabIndex = 24
        Me.lb_Panel1_opcion2_08_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_09_edif
        '
        Me.lb_Panel1_opcion2_09_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_09_edif.Location = New System.Drawing.Point(0, 284)
        Me.lb_Panel1_opcion2_09_edif.Name = "lb_Panel1_opcion2_09_edif"
        Me.lb_Panel1_opcion2_09_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion2_09_edif.TabIndex = 25
        Me.lb_Panel1_opcion2_09_edif.Text = "D"
        Me.lb_Panel1_opcion2_09_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_10_edif
        '
        Me.lb_Panel1_opcion2_10_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_10_edif.Location = New System.Drawing.Point(0, 313)
        Me.lb_Panel1_opcion2_10_edif.Name = "lb_Panel1_opcion2_10_edif"
        Me.lb_Panel1_opcion2_10_edif.Size = New System.Drawing.Size(100, 18)
        Me.lb_Panel1_opcion2_10_edif.TabIndex = 26
        Me.lb_Panel1_opcion2_10_edif.Text = "C"
        Me.lb_Panel1_opcion2_10_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_11_edif
        '
        Me.lb_Panel1_opcion2_11_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_11_edif.Location = New System.Drawing.Point(0, 331)
        Me.lb_Panel1_opcion2_11_edif.Name = "lb_Panel1_opcion2_11_edif"
        Me.lb_Panel1_opcion2_11_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion2_11_edif.TabIndex = 27
        Me.lb_Panel1_opcion2_11_edif.Text = "A"
        Me.lb_Panel1_opcion2_11_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_12_edif
        '
        Me.lb_Panel1_opcion2_12_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_12_edif.Location = New System.Drawing.Point(0, 360)
        Me.lb_Panel1_opcion2_12_edif.Name = "lb_Panel1_opcion2_12_edif"
        Me.lb_Panel1_opcion2_12_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion2_12_edif.TabIndex = 28
        Me.lb_Panel1_opcion2_12_edif.Text = "Todas"
        Me.lb_Panel1_opcion2_12_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_13_edif
        '
        Me.lb_Panel1_opcion2_13_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_13_edif.Location = New System.Drawing.Point(0, 389)
        Me.lb_Panel1_opcion2_13_edif.Name = "lb_Panel1_opcion2_13_edif"
        Me.lb_Panel1_opcion2_13_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion2_13_edif.TabIndex = 29
        Me.lb_Panel1_opcion2_13_edif.Text = "Todas"
        Me.lb_Panel1_opcion2_13_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion2_14_edif
        '
        Me.lb_Panel1_opcion2_14_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_14_edif.Location = New System.Drawing.Point(0, 419)
        Me.lb_Panel1_opcion2_14_edif.Name = "lb_Panel1_opcion2_14_edif"
        Me.lb_Panel1_opcion2_14_edif.Size = New System.Drawing.Size(100, 20)
        Me.lb_Panel1_opcion2_14_edif.TabIndex = 30
        Me.lb_Panel1_opcion2_14_edif.Text = "Todas"
        Me.lb_Panel1_opcion2_14_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1_opcion1_edif
        '
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_03_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_02_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_01_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_06_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_09_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_08_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_07_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.ck_panel1_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_titulo_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_04_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_05_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_10_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_11_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_12_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_13_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_15_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_16_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_17_edif)
        Me.Panel1_opcion1_edif.Controls.Add(Me.lb_Panel1_opcion1_14_edif)
        Me.Panel1_opcion1_edif.Location = New System.Drawing.Point(402, -4)
        Me.Panel1_opcion1_edif.Name = "Panel1_opcion1_edif"
        Me.Panel1_opcion1_edif.Size = New System.Drawing.Size(100, 520)
        Me.Panel1_opcion1_edif.TabIndex = 35
        '
        'lb_Panel1_opcion1_03_edif
        '
        Me.lb_Panel1_opcion1_03_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_03_edif.Location = New System.Drawing.Point(0, 107)
        Me.lb_Panel1_opcion1_03_edif.Name = "lb_Panel1_opcion1_03_edif"
        Me.lb_Panel1_opcion1_03_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion1_03_edif.TabIndex = 32
        Me.lb_Panel1_opcion1_03_edif.Text = "F"
        Me.lb_Panel1_opcion1_03_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_02_edif
        '
        Me.lb_Panel1_opcion1_02_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_02_edif.Location = New System.Drawing.Point(0, 90)
        Me.lb_Panel1_opcion1_02_edif.Name = "lb_Panel1_opcion1_02_edif"
        Me.lb_Panel1_opcion1_02_edif.Size = New System.Drawing.Size(100, 18)
        Me.lb_Panel1_opcion1_02_edif.TabIndex = 33
        Me.lb_Panel1_opcion1_02_edif.Text = "F"
        Me.lb_Panel1_opcion1_02_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_01_edif
        '
        Me.lb_Panel1_opcion1_01_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_01_edif.Location = New System.Drawing.Point(0, 68)
        Me.lb_Panel1_opcion1_01_edif.Name = "lb_Panel1_opcion1_01_edif"
        Me.lb_Panel1_opcion1_01_edif.TabIndex = 34
        Me.lb_Panel1_opcion1_01_edif.Text = "c = 2"
        Me.lb_Panel1_opcion1_01_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_06_edif
        '
        Me.lb_Panel1_opcion1_06_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_06_edif.Location = New System.Drawing.Point(0, 195)
        Me.lb_Panel1_opcion1_06_edif.Name = "lb_Panel1_opcion1_06_edif"
        Me.lb_Panel1_opcion1_06_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion1_06_edif.TabIndex = 22
        Me.lb_Panel1_opcion1_06_edif.Text = "G.N.             ****"
        Me.lb_Panel1_opcion1_06_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_09_edif
        '
        Me.lb_Panel1_opcion1_09_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_09_edif.Location = New System.Drawing.Point(0, 284)
        Me.lb_Panel1_opcion1_09_edif.Name = "lb_Panel1_opcion1_09_edif"
        Me.lb_Panel1_opcion1_09_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion1_09_edif.TabIndex = 39
        Me.lb_Panel1_opcion1_09_edif.Text = "-"
        Me.lb_Panel1_opcion1_09_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_08_edif
        '
        Me.lb_Panel1_opcion1_08_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_08_edif.Location = New System.Drawing.Point(0, 254)
        Me.lb_Panel1_opcion1_08_edif.Name = "lb_Panel1_opcion1_08_edif"
        Me.lb_Panel1_opcion1_08_edif.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_08_edif.TabIndex = 38
        Me.lb_Panel1_opcion1_08_edif.Text = "-"
        Me.lb_Panel1_opcion1_08_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_07_edif
        '
        Me.lb_Panel1_opcion1_07_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_07_edif.Location = New System.Drawing.Point(0, 224)
        Me.lb_Panel1_opcion1_07_edif.Name = "lb_Panel1_opcion1_07_edif"
        Me.lb_Panel1_opcion1_07_edif.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_07_edif.TabIndex = 37
        Me.lb_Panel1_opcion1_07_edif.Text = "-"
        Me.lb_Panel1_opcion1_07_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ck_panel1_edif
        '
        Me.ck_panel1_edif.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ck_panel1_edif.Location = New System.Drawing.Point(4, 44)
        Me.ck_panel1_edif.Name = "ck_panel1_edif"
        Me.ck_panel1_edif.Size = New System.Drawing.Size(14, 18)
        Me.ck_panel1_edif.TabIndex = 36
        Me.ck_panel1_edif.Tag = "1"
        Me.ck_panel1_edif.Visible = False
        '
        'lb_Panel1_opcion1_titulo_edif
        '
        Me.lb_Panel1_opcion1_titulo_edif.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Panel1_opcion1_titulo_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_titulo_edif.Location = New System.Drawing.Point(0, 38)
        Me.lb_Panel1_opcion1_titulo_edif.Name = "lb_Panel1_opcion1_titulo_edif"
        Me.lb_Panel1_opcion1_titulo_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion1_titulo_edif.TabIndex = 35
        Me.lb_Panel1_opcion1_titulo_edif.Text = "Opción 1"
        Me.lb_Panel1_opcion1_titulo_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_04_edif
        '
        Me.lb_Panel1_opcion1_04_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_04_edif.Location = New System.Drawing.Point(0, 136)
        Me.lb_Panel1_opcion1_04_edif.Name = "lb_Panel1_opcion1_04_edif"
        Me.lb_Panel1_opcion1_04_edif.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_04_edif.TabIndex = 31
        Me.lb_Panel1_opcion1_04_edif.Text = "D"
        Me.lb_Panel1_opcion1_04_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_05_edif
        '
        Me.lb_Panel1_opcion1_05_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_05_edif.Location = New System.Drawing.Point(0, 166)
        Me.lb_Panel1_opcion1_05_edif.Name = "lb_Panel1_opcion1_05_edif"
        Me.lb_Panel1_opcion1_05_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion1_05_edif.TabIndex = 21
        Me.lb_Panel1_opcion1_05_edif.Text = "G.N.             ****"
        Me.lb_Panel1_opcion1_05_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_10_edif
        '
        Me.lb_Panel1_opcion1_10_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_10_edif.Location = New System.Drawing.Point(0, 313)
        Me.lb_Panel1_opcion1_10_edif.Name = "lb_Panel1_opcion1_10_edif"
        Me.lb_Panel1_opcion1_10_edif.Size = New System.Drawing.Size(100, 18)
        Me.lb_Panel1_opcion1_10_edif.TabIndex = 23
        Me.lb_Panel1_opcion1_10_edif.Text = "-"
        Me.lb_Panel1_opcion1_10_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_11_edif
        '
        Me.lb_Panel1_opcion1_11_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_11_edif.Location = New System.Drawing.Point(0, 330)
        Me.lb_Panel1_opcion1_11_edif.Name = "lb_Panel1_opcion1_11_edif"
        Me.lb_Panel1_opcion1_11_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion1_11_edif.TabIndex = 24
        Me.lb_Panel1_opcion1_11_edif.Text = "-"
        Me.lb_Panel1_opcion1_11_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_12_edif
        '
        Me.lb_Panel1_opcion1_12_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_12_edif.Location = New System.Drawing.Point(0, 359)
        Me.lb_Panel1_opcion1_12_edif.Name = "lb_Panel1_opcion1_12_edif"
        Me.lb_Panel1_opcion1_12_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion1_12_edif.TabIndex = 25
        Me.lb_Panel1_opcion1_12_edif.Text = "Todos"
        Me.lb_Panel1_opcion1_12_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_13_edif
        '
        Me.lb_Panel1_opcion1_13_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_13_edif.Location = New System.Drawing.Point(0, 388)
        Me.lb_Panel1_opcion1_13_edif.Name = "lb_Panel1_opcion1_13_edif"
        Me.lb_Panel1_opcion1_13_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion1_13_edif.TabIndex = 26
        Me.lb_Panel1_opcion1_13_edif.Text = "Todos"
        Me.lb_Panel1_opcion1_13_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_15_edif
        '
        Me.lb_Panel1_opcion1_15_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_15_edif.Location = New System.Drawing.Point(0, 436)
        Me.lb_Panel1_opcion1_15_edif.Name = "lb_Panel1_opcion1_15_edif"
        Me.lb_Panel1_opcion1_15_edif.Size = New System.Drawing.Size(100, 20)
        Me.lb_Panel1_opcion1_15_edif.TabIndex = 28
        Me.lb_Panel1_opcion1_15_edif.Text = "Todas"
        Me.lb_Panel1_opcion1_15_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_16_edif
        '
        Me.lb_Panel1_opcion1_16_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_16_edif.Location = New System.Drawing.Point(0, 455)
        Me.lb_Panel1_opcion1_16_edif.Name = "lb_Panel1_opcion1_16_edif"
        Me.lb_Panel1_opcion1_16_edif.Size = New System.Drawing.Size(100, 20)
        Me.lb_Panel1_opcion1_16_edif.TabIndex = 29
        Me.lb_Panel1_opcion1_16_edif.Text = "Todas"
        Me.lb_Panel1_opcion1_16_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_17_edif
        '
        Me.lb_Panel1_opcion1_17_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_17_edif.Location = New System.Drawing.Point(0, 474)
        Me.lb_Panel1_opcion1_17_edif.Name = "lb_Panel1_opcion1_17_edif"
        Me.lb_Panel1_opcion1_17_edif.Size = New System.Drawing.Size(100, 20)
        Me.lb_Panel1_opcion1_17_edif.TabIndex = 30
        Me.lb_Panel1_opcion1_17_edif.Text = "Todas"
        Me.lb_Panel1_opcion1_17_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_14_edif
        '
        Me.lb_Panel1_opcion1_14_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_14_edif.Location = New System.Drawing.Point(0, 417)
        Me.lb_Panel1_opcion1_14_edif.Name = "lb_Panel1_opcion1_14_edif"
        Me.lb_Panel1_opcion1_14_edif.Size = New System.Drawing.Size(100, 20)
        Me.lb_Panel1_opcion1_14_edif.TabIndex = 27
        Me.lb_Panel1_opcion1_14_edif.Text = "Todos"
        Me.lb_Panel1_opcion1_14_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(2, 64)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(106, 23)
        Me.Label73.TabIndex = 1
        Me.Label73.Text = "Envolvente térmica"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1_zona_edificio
        '
        Me.Label1_zona_edificio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_zona_edificio.Location = New System.Drawing.Point(4, 6)
        Me.Label1_zona_edificio.Name = "Label1_zona_edificio"
        Me.Label1_zona_edificio.Size = New System.Drawing.Size(428, 32)
        Me.Label1_zona_edificio.TabIndex = 43
        Me.Label1_zona_edificio.Text = "Tabla 1.- Opciones de obtención de clase D para viviendas unifamiliares en las zo" & _
        "nas A3, A4, B4, C3 y C4"
        '
        'Panel1_vivienda
        '
        Me.Panel1_vivienda.Controls.Add(Me.lb_Titulo_Proyecto_viv)
        Me.Panel1_vivienda.Controls.Add(Me.Panel_combos_proyecto_viv)
        Me.Panel1_vivienda.Controls.Add(Me.ck_viv_acs_1)
        Me.Panel1_vivienda.Controls.Add(Me.ck_viv_acs_2)
        Me.Panel1_vivienda.Controls.Add(Me.ck_viv_acs_3)
        Me.Panel1_vivienda.Controls.Add(Me.ck_viv_ref_1)
        Me.Panel1_vivienda.Controls.Add(Me.ck_viv_ref_2)
        Me.Panel1_vivienda.Controls.Add(Me.ck_viv_ref_3)
        Me.Panel1_vivienda.Controls.Add(Me.ck_viv_cal_2)
        Me.Panel1_vivienda.Controls.Add(Me.ck_viv_cal_3)
        Me.Panel1_vivienda.Controls.Add(Me.ck_viv_cal_4)
        Me.Panel1_vivienda.Controls.Add(Me.ck_viv_cal_5)
        Me.Panel1_vivienda.Controls.Add(Me.ck_viv_cal_6)
        Me.Panel1_vivienda.Controls.Add(Me.ck_viv_cal_7)
        Me.Panel1_vivienda.Controls.Add(Me.ck_viv_cal_1)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_refrigeracion2)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_acs2)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_acs1)
        Me.Panel1_vivienda.Controls.Add(Me.Label6)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_calefaccion2)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_calefaccion3)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_calefaccion4)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_acs3)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_calefaccion7)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_refrigeracion1)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_refrigeracion3)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_calefaccion5)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_refrigeracion_titulo)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_calefaccion6)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_calefaccion1)
        Me.Panel1_vivienda.Controls.Add(Me.lb_viv_acs_titulo)
        Me.Panel1_vivienda.Controls.Add(Me.Label3)
        Me.Panel1_vivienda.Controls.Add(Me.lb_Titulo_claseD)
        Me.Panel1_vivienda.Controls.Add(Me.Label14)
        Me.Panel1_vivienda.Controls.Add(Me.Panel1_opcion3)
        Me.Panel1_vivienda.Controls.Add(Me.Panel1_opcion2)
        Me.Panel1_vivienda.Controls.Add(Me.Panel1_opcion1)
        Me.Panel1_vivienda.Controls.Add(Me.Label2)
        Me.Panel1_vivienda.Controls.Add(Me.Label1_zona_vivienda)
        Me.Panel1_vivienda.Location = New System.Drawing.Point(12, 8)
        Me.Panel1_vivienda.Name = "Panel1_vivienda"
        Me.Panel1_vivienda.Size = New System.Drawing.Size(818, 496)
        Me.Panel1_vivienda.TabIndex = 43
        '
        'lb_Titulo_Proyecto_viv
        '
        Me.lb_Titulo_Proyecto_viv.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Titulo_Proyecto_viv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Titulo_Proyecto_viv.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_Proyecto_viv.Location = New System.Drawing.Point(684, 16)
        Me.lb_Titulo_Proyecto_viv.Name = "lb_Titulo_Proyecto_viv"
        Me.lb_Titulo_Proyecto_viv.Size = New System.Drawing.Size(118, 60)
        Me.lb_Titulo_Proyecto_viv.TabIndex = 60
        Me.lb_Titulo_Proyecto_viv.Text = "Opción adoptada en el proyecto "
        Me.lb_Titulo_Proyecto_viv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_combos_proyecto_viv
        '
        Me.Panel_combos_proyecto_viv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_combos_proyecto_viv.Controls.Add(Me.ccf_viv_13)
        Me.Panel_combos_proyecto_viv.Controls.Add(Me.ccf_viv_12)
        Me.Panel_combos_proyecto_viv.Controls.Add(Me.ccf_viv_11)
        Me.Panel_combos_proyecto_viv.Controls.Add(Me.ccf_viv_10)
        Me.Panel_combos_proyecto_viv.Controls.Add(Me.ccf_viv_9)
        Me.Panel_combos_proyecto_viv.Controls.Add(Me.ccf_viv_8)
        Me.Panel_combos_proyecto_viv.Controls.Add(Me.ccf_viv_7)
        Me.Panel_combos_proyecto_viv.Controls.Add(Me.ccf_viv_6)
        Me.Panel_combos_proyecto_viv.Controls.Add(Me.ccf_viv_5)
        Me.Panel_combos_proyecto_viv.Controls.Add(Me.ccf_viv_4)
        Me.Panel_combos_proyecto_viv.Controls.Add(Me.ccf_viv_3)
        Me.Panel_combos_proyecto_viv.Controls.Add(Me.ccf_viv_2)
        Me.Panel_combos_proyecto_viv.Controls.Add(Me.ccf_viv_1)
        Me.Panel_combos_proyecto_viv.Location = New System.Drawing.Point(716, 75)
        Me.Panel_combos_proyecto_viv.Name = "Panel_combos_proyecto_viv"
        Me.Panel_combos_proyecto_viv.Size = New System.Drawing.Size(84, 415)
        Me.Panel_combos_proyecto_viv.TabIndex = 59
        '
        'ccf_viv_13
        '
        Me.ccf_viv_13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_viv_13.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_viv_13.Items.AddRange(New Object() {"", "Cualquiera"})
        Me.ccf_viv_13.Location = New System.Drawing.Point(4, 384)
        Me.ccf_viv_13.Name = "ccf_viv_13"
        Me.ccf_viv_13.Size = New System.Drawing.Size(74, 24)
        Me.ccf_viv_13.TabIndex = 12
        Me.ccf_viv_13.Tag = "12"
        '
        'ccf_viv_12
        '
        Me.ccf_viv_12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_viv_12.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_viv_12.Items.AddRange(New Object() {"", "G.N.***"})
        Me.ccf_viv_12.Location = New System.Drawing.Point(4, 354)
        Me.ccf_viv_12.Name = "ccf_viv_12"
        Me.ccf_viv_12.Size = New System.Drawing.Size(74, 24)
        Me.ccf_viv_12.TabIndex = 11
        Me.ccf_viv_12.Tag = "11"
        '
        'ccf_viv_11
        '
        Me.ccf_viv_11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_viv_11.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_viv_11.Items.AddRange(New Object() {"", "Cualquiera"})
        Me.ccf_viv_11.Location = New System.Drawing.Point(4, 324)
        Me.ccf_viv_11.Name = "ccf_viv_11"
        Me.ccf_viv_11.Size = New System.Drawing.Size(74, 24)
        Me.ccf_viv_11.TabIndex = 10
        Me.ccf_viv_11.Tag = "10"
        '
        'ccf_viv_10
        '
        Me.ccf_viv_10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_viv_10.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_viv_10.Items.AddRange(New Object() {"", "A", "Otro"})
        Me.ccf_viv_10.Location = New System.Drawing.Point(4, 294)
        Me.ccf_viv_10.Name = "ccf_viv_10"
        Me.ccf_viv_10.Size = New System.Drawing.Size(74, 24)
        Me.ccf_viv_10.TabIndex = 9
        Me.ccf_viv_10.Tag = "9"
        '
        'ccf_viv_9
        '
        Me.ccf_viv_9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_viv_9.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_viv_9.Items.AddRange(New Object() {"", "A", "C", "Otro"})
        Me.ccf_viv_9.Location = New System.Drawing.Point(4, 264)
        Me.ccf_viv_9.Name = "ccf_viv_9"
        Me.ccf_viv_9.Size = New System.Drawing.Size(74, 24)
        Me.ccf_viv_9.TabIndex = 8
        Me.ccf_viv_9.Tag = "8"
        '
        'ccf_viv_8
        '
        Me.ccf_viv_8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_viv_8.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_viv_8.Items.AddRange(New Object() {"", "A", "D", "Otro"})
        Me.ccf_viv_8.Location = New System.Drawing.Point(4, 234)
        Me.ccf_viv_8.Name = "ccf_viv_8"
        Me.ccf_viv_8.Size = New System.Drawing.Size(74, 24)
        Me.ccf_viv_8.TabIndex = 7
        Me.ccf_viv_8.Tag = "7"
        '
        'ccf_viv_7
        '
        Me.ccf_viv_7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_viv_7.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_viv_7.Items.AddRange(New Object() {"", "-"})
        Me.ccf_viv_7.Location = New System.Drawing.Point(4, 204)
        Me.ccf_viv_7.Name = "ccf_viv_7"
        Me.ccf_viv_7.Size = New System.Drawing.Size(74, 24)
        Me.ccf_viv_7.TabIndex = 6
        Me.ccf_viv_7.Tag = "6"
        '
        'ccf_viv_6
        '
        Me.ccf_viv_6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_viv_6.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_viv_6.Items.AddRange(New Object() {"", "G.N."})
        Me.ccf_viv_6.Location = New System.Drawing.Point(4, 176)
        Me.ccf_viv_6.Name = "ccf_viv_6"
        Me.ccf_viv_6.Size = New System.Drawing.Size(74, 24)
        Me.ccf_viv_6.TabIndex = 5
        Me.ccf_viv_6.Tag = "5"
        '
        'ccf_viv_5
        '
        Me.ccf_viv_5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_viv_5.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_viv_5.Items.AddRange(New Object() {"", "G.N.****", "Otro tipo de G.N.", "LIQ/GLP**"})
        Me.ccf_viv_5.Location = New System.Drawing.Point(4, 146)
        Me.ccf_viv_5.Name = "ccf_viv_5"
        Me.ccf_viv_5.Size = New System.Drawing.Size(74, 24)
        Me.ccf_viv_5.TabIndex = 4
        Me.ccf_viv_5.Tag = "4"
        '
        'ccf_viv_4
        '
        Me.ccf_viv_4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_viv_4.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_viv_4.Items.AddRange(New Object() {"", "G.N.****", "Otro tipo de G.N.", "LIQ/GLP**"})
        Me.ccf_viv_4.Location = New System.Drawing.Point(4, 116)
        Me.ccf_viv_4.Name = "ccf_viv_4"
        Me.ccf_viv_4.Size = New System.Drawing.Size(74, 24)
        Me.ccf_viv_4.TabIndex = 3
        Me.ccf_viv_4.Tag = "3"
        '
        'ccf_viv_3
        '
        Me.ccf_viv_3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_viv_3.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_viv_3.Items.AddRange(New Object() {"", "B", "D", "F"})
        Me.ccf_viv_3.Location = New System.Drawing.Point(4, 84)
        Me.ccf_viv_3.Name = "ccf_viv_3"
        Me.ccf_viv_3.Size = New System.Drawing.Size(74, 24)
        Me.ccf_viv_3.TabIndex = 2
        Me.ccf_viv_3.Tag = "2"
        '
        'ccf_viv_2
        '
        Me.ccf_viv_2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_viv_2.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_viv_2.Items.AddRange(New Object() {"", "C", "F", "Otro"})
        Me.ccf_viv_2.Location = New System.Drawing.Point(4, 56)
        Me.ccf_viv_2.Name = "ccf_viv_2"
        Me.ccf_viv_2.Size = New System.Drawing.Size(74, 24)
        Me.ccf_viv_2.TabIndex = 1
        Me.ccf_viv_2.Tag = "1"
        '
        'ccf_viv_1
        '
        Me.ccf_viv_1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_viv_1.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_viv_1.Items.AddRange(New Object() {"", "D", "F", "Otro"})
        Me.ccf_viv_1.Location = New System.Drawing.Point(4, 24)
        Me.ccf_viv_1.Name = "ccf_viv_1"
        Me.ccf_viv_1.Size = New System.Drawing.Size(74, 24)
        Me.ccf_viv_1.TabIndex = 0
        Me.ccf_viv_1.Tag = "0"
        '
        'ck_viv_acs_1
        '
        Me.ck_viv_acs_1.Location = New System.Drawing.Point(334, 56)
        Me.ck_viv_acs_1.Name = "ck_viv_acs_1"
    End Sub

End Class
