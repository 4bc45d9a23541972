Partial Public Class Form_Proy_Bas_orzamento
    Inherits formulario_resx.form_resx

    'Impostamos valores nas etiquetas
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(294, 46)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(20, 20)
        Me.Label116.TabIndex = 174
        Me.Label116.Text = "%"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_15
        '
        Me.Txt_p_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_15.Location = New System.Drawing.Point(252, 46)
        Me.Txt_p_15.Name = "Txt_p_15"
        Me.Txt_p_15.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_15.TabIndex = 173
        Me.Txt_p_15.Text = ""
        Me.Txt_p_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb16
        '
        Me.tb16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16.Location = New System.Drawing.Point(440, 48)
        Me.tb16.Name = "tb16"
        Me.tb16.Size = New System.Drawing.Size(110, 20)
        Me.tb16.TabIndex = 16
        Me.tb16.Text = ""
        '
        'tb23
        '
        Me.tb23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb23.Location = New System.Drawing.Point(138, 142)
        Me.tb23.Name = "tb23"
        Me.tb23.Size = New System.Drawing.Size(110, 20)
        Me.tb23.TabIndex = 23
        Me.tb23.Text = ""
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(8, 142)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(130, 20)
        Me.Label29.TabIndex = 93
        Me.Label29.Text = "Ventanas. Carpintería"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb22
        '
        Me.tb22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb22.Location = New System.Drawing.Point(440, 120)
        Me.tb22.Name = "tb22"
        Me.tb22.Size = New System.Drawing.Size(110, 20)
        Me.tb22.TabIndex = 22
        Me.tb22.Text = ""
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(318, 120)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(130, 20)
        Me.Label27.TabIndex = 91
        Me.Label27.Text = "Tabiques y tableros"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb21
        '
        Me.tb21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb21.Location = New System.Drawing.Point(138, 118)
        Me.tb21.Name = "tb21"
        Me.tb21.Size = New System.Drawing.Size(110, 20)
        Me.tb21.TabIndex = 21
        Me.tb21.Text = ""
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 118)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(130, 20)
        Me.Label28.TabIndex = 89
        Me.Label28.Text = "Acabados"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb20
        '
        Me.tb20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20.Location = New System.Drawing.Point(440, 96)
        Me.tb20.Name = "tb20"
        Me.tb20.Size = New System.Drawing.Size(110, 20)
        Me.tb20.TabIndex = 20
        Me.tb20.Text = ""
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(318, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 20)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "Puertas. Carpintería"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb19
        '
        Me.tb19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb19.Location = New System.Drawing.Point(138, 94)
        Me.tb19.Name = "tb19"
        Me.tb19.Size = New System.Drawing.Size(110, 20)
        Me.tb19.TabIndex = 19
        Me.tb19.Text = ""
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 20)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = "Biombos. Carpintería"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb18
        '
        Me.tb18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18.Location = New System.Drawing.Point(440, 72)
        Me.tb18.Name = "tb18"
        Me.tb18.Size = New System.Drawing.Size(110, 20)
        Me.tb18.TabIndex = 18
        Me.tb18.Text = ""
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(318, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(130, 20)
        Me.Label22.TabIndex = 83
        Me.Label22.Text = "Prefabricadas"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb17
        '
        Me.tb17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb17.Location = New System.Drawing.Point(138, 70)
        Me.tb17.Name = "tb17"
        Me.tb17.Size = New System.Drawing.Size(110, 20)
        Me.tb17.TabIndex = 17
        Me.tb17.Text = ""
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 70)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(130, 20)
        Me.Label23.TabIndex = 81
        Me.Label23.Text = "Fábricas"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(318, 48)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(130, 20)
        Me.Label24.TabIndex = 79
        Me.Label24.Text = "Defensas"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb15
        '
        Me.tb15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15.Location = New System.Drawing.Point(138, 46)
        Me.tb15.Name = "tb15"
        Me.tb15.Size = New System.Drawing.Size(110, 20)
        Me.tb15.TabIndex = 15
        Me.tb15.Text = ""
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(130, 20)
        Me.Label25.TabIndex = 77
        Me.Label25.Text = "Acristalamiento"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 26)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(400, 16)
        Me.Label26.TabIndex = 76
        Me.Label26.Text = "FACHADAS Y PARTICIONES"
        '
        'Pnl_03
        '
        Me.Pnl_03.Controls.Add(Me.Gb_03)
        Me.Pnl_03.Controls.Add(Me.Label92)
        Me.Pnl_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_03.Location = New System.Drawing.Point(8, 70)
        Me.Pnl_03.Name = "Pnl_03"
        Me.Pnl_03.Size = New System.Drawing.Size(632, 490)
        Me.Pnl_03.TabIndex = 41
        '
        'Gb_03
        '
        Me.Gb_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_03.Controls.Add(Me.Txt_p_53)
        Me.Gb_03.Controls.Add(Me.Label156)
        Me.Gb_03.Controls.Add(Me.Txt_p_51)
        Me.Gb_03.Controls.Add(Me.Label153)
        Me.Gb_03.Controls.Add(Me.Txt_p_52)
        Me.Gb_03.Controls.Add(Me.Label154)
        Me.Gb_03.Controls.Add(Me.Txt_p_50)
        Me.Gb_03.Controls.Add(Me.Label155)
        Me.Gb_03.Controls.Add(Me.Txt_p_48)
        Me.Gb_03.Controls.Add(Me.Label150)
        Me.Gb_03.Controls.Add(Me.Txt_p_49)
        Me.Gb_03.Controls.Add(Me.Label151)
        Me.Gb_03.Controls.Add(Me.Label152)
        Me.Gb_03.Controls.Add(Me.Txt_p_47)
        Me.Gb_03.Controls.Add(Me.Txt_p_45)
        Me.Gb_03.Controls.Add(Me.Label149)
        Me.Gb_03.Controls.Add(Me.Txt_p_44)
        Me.Gb_03.Controls.Add(Me.Label147)
        Me.Gb_03.Controls.Add(Me.Txt_p_46)
        Me.Gb_03.Controls.Add(Me.Label148)
        Me.Gb_03.Controls.Add(Me.tb53)
        Me.Gb_03.Controls.Add(Me.tb52)
        Me.Gb_03.Controls.Add(Me.tb51)
        Me.Gb_03.Controls.Add(Me.tb50)
        Me.Gb_03.Controls.Add(Me.tb49)
        Me.Gb_03.Controls.Add(Me.tb48)
        Me.Gb_03.Controls.Add(Me.tb47)
        Me.Gb_03.Controls.Add(Me.tb46)
        Me.Gb_03.Controls.Add(Me.tb45)
        Me.Gb_03.Controls.Add(Me.tb44)
        Me.Gb_03.Controls.Add(Me.Control_advertencia_urb)
        Me.Gb_03.Controls.Add(Me.Label168)
        Me.Gb_03.Controls.Add(Me.Txt_p_tot_urb)
        Me.Gb_03.Controls.Add(Me.Txt_p_61)
        Me.Gb_03.Controls.Add(Me.Label163)
        Me.Gb_03.Controls.Add(Me.Txt_p_60)
        Me.Gb_03.Controls.Add(Me.Label164)
        Me.Gb_03.Controls.Add(Me.Txt_p_59)
        Me.Gb_03.Controls.Add(Me.Label161)
        Me.Gb_03.Controls.Add(Me.Txt_p_58)
        Me.Gb_03.Controls.Add(Me.Label162)
        Me.Gb_03.Controls.Add(Me.Txt_p_57)
        Me.Gb_03.Controls.Add(Me.Label157)
        Me.Gb_03.Controls.Add(Me.Txt_p_55)
        Me.Gb_03.Controls.Add(Me.Label158)
        Me.Gb_03.Controls.Add(Me.Txt_p_56)
        Me.Gb_03.Controls.Add(Me.Label159)
        Me.Gb_03.Controls.Add(Me.Label160)
        Me.Gb_03.Controls.Add(Me.Txt_p_54)
        Me.Gb_03.Controls.Add(Me.lb_urb)
        Me.Gb_03.Controls.Add(Me.Label50)
        Me.Gb_03.Controls.Add(Me.Label77)
        Me.Gb_03.Controls.Add(Me.tb61)
        Me.Gb_03.Controls.Add(Me.tb60)
        Me.Gb_03.Controls.Add(Me.tb59)
        Me.Gb_03.Controls.Add(Me.tb58)
        Me.Gb_03.Controls.Add(Me.tb57)
        Me.Gb_03.Controls.Add(Me.tb56)
        Me.Gb_03.Controls.Add(Me.tb55)
        Me.Gb_03.Controls.Add(Me.tb54)
        Me.Gb_03.Controls.Add(Me.Label102)
        Me.Gb_03.Controls.Add(Me.Label99)
        Me.Gb_03.Controls.Add(Me.Label95)
        Me.Gb_03.Controls.Add(Me.Label89)
        Me.Gb_03.Controls.Add(Me.Label74)
        Me.Gb_03.Controls.Add(Me.Label108)
        Me.Gb_03.Controls.Add(Me.Label103)
        Me.Gb_03.Controls.Add(Me.Label105)
        Me.Gb_03.Controls.Add(Me.Label98)
        Me.Gb_03.Controls.Add(Me.Label100)
        Me.Gb_03.Controls.Add(Me.Label94)
        Me.Gb_03.Controls.Add(Me.Label96)
        Me.Gb_03.Controls.Add(Me.Label93)
        Me.Gb_03.Controls.Add(Me.Label90)
        Me.Gb_03.Controls.Add(Me.Label75)
        Me.Gb_03.Controls.Add(Me.Label109)
        Me.Gb_03.Controls.Add(Me.Label104)
        Me.Gb_03.Controls.Add(Me.Label106)
        Me.Gb_03.Controls.Add(Me.Label101)
        Me.Gb_03.Controls.Add(Me.Label97)
        Me.Gb_03.Controls.Add(Me.Label91)
        Me.Gb_03.Controls.Add(Me.Label76)
        Me.Gb_03.Controls.Add(Me.Label110)
        Me.Gb_03.Controls.Add(Me.Label107)
        Me.Gb_03.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gb_03.Location = New System.Drawing.Point(0, -4)
        Me.Gb_03.Name = "Gb_03"
        Me.Gb_03.Size = New System.Drawing.Size(620, 488)
        Me.Gb_03.TabIndex = 297
        Me.Gb_03.TabStop = False
        Me.Gb_03.Text = "Urbanización"
        '
        'Txt_p_53
        '
        Me.Txt_p_53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_53.Location = New System.Drawing.Point(554, 208)
        Me.Txt_p_53.Name = "Txt_p_53"
        Me.Txt_p_53.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_53.TabIndex = 195
        Me.Txt_p_53.Text = ""
        Me.Txt_p_53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(596, 208)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(20, 20)
        Me.Label156.TabIndex = 196
        Me.Label156.Text = "%"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_51
        '
        Me.Txt_p_51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_51.Location = New System.Drawing.Point(554, 184)
        Me.Txt_p_51.Name = "Txt_p_51"
        Me.Txt_p_51.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_51.TabIndex = 193
        Me.Txt_p_51.Text = ""
        Me.Txt_p_51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label153
        '
        Me.Label153.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(596, 184)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(20, 20)
        Me.Label153.TabIndex = 194
        Me.Label153.Text = "%"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_52
        '
        Me.Txt_p_52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_52.Location = New System.Drawing.Point(250, 208)
        Me.Txt_p_52.Name = "Txt_p_52"
        Me.Txt_p_52.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_52.TabIndex = 191
        Me.Txt_p_52.Text = ""
        Me.Txt_p_52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(292, 184)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(20, 20)
        Me.Label154.TabIndex = 190
        Me.Label154.Text = "%"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_50
        '
        Me.Txt_p_50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_50.Location = New System.Drawing.Point(250, 184)
        Me.Txt_p_50.Name = "Txt_p_50"
        Me.Txt_p_50.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_50.TabIndex = 189
        Me.Txt_p_50.Text = ""
        Me.Txt_p_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(292, 208)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(20, 20)
        Me.Label155.TabIndex = 192
        Me.Label155.Text = "%"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_48
        '
        Me.Txt_p_48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_48.Location = New System.Drawing.Point(554, 116)
        Me.Txt_p_48.Name = "Txt_p_48"
        Me.Txt_p_48.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_48.TabIndex = 187
        Me.Txt_p_48.Text = ""
        Me.Txt_p_48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(596, 116)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(20, 20)
        Me.Label150.TabIndex = 188
        Me.Label150.Text = "%"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_49
        '
        Me.Txt_p_49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_49.Location = New System.Drawing.Point(250, 136)
        Me.Txt_p_49.Name = "Txt_p_49"
        Me.Txt_p_49.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_49.TabIndex = 185
        Me.Txt_p_49.Text = ""
        Me.Txt_p_49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(292, 112)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(20, 20)
        Me.Label151.TabIndex = 184
        Me.Label151.Text = "%"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(292, 136)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(20, 20)
        Me.Label152.TabIndex = 186
        Me.Label152.Text = "%"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_47
        '
        Me.Txt_p_47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_47.Location = New System.Drawing.Point(250, 112)
        Me.Txt_p_47.Name = "Txt_p_47"
        Me.Txt_p_47.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_47.TabIndex = 183
        Me.Txt_p_47.Text = ""
        Me.Txt_p_47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_p_45
        '
        Me.Txt_p_45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_45.Location = New System.Drawing.Point(554, 40)
        Me.Txt_p_45.Name = "Txt_p_45"
        Me.Txt_p_45.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_45.TabIndex = 181
        Me.Txt_p_45.Text = ""
        Me.Txt_p_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label149
        '
        Me.Label149.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(596, 40)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(20, 20)
        Me.Label149.TabIndex = 182
        Me.Label149.Text = "%"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_44
        '
        Me.Txt_p_44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_44.Location = New System.Drawing.Point(250, 40)
        Me.Txt_p_44.Name = "Txt_p_44"
        Me.Txt_p_44.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_44.TabIndex = 177
        Me.Txt_p_44.Text = ""
        Me.Txt_p_44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(292, 40)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(20, 20)
        Me.Label147.TabIndex = 178
        Me.Label147.Text = "%"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_46
        '
        Me.Txt_p_46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_46.Location = New System.Drawing.Point(250, 64)
        Me.Txt_p_46.Name = "Txt_p_46"
        Me.Txt_p_46.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_46.TabIndex = 179
        Me.Txt_p_46.Text = ""
        Me.Txt_p_46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(292, 64)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(20, 20)
        Me.Label148.TabIndex = 180
        Me.Label148.Text = "%"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb53
        '
        Me.tb53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb53.Location = New System.Drawing.Point(440, 208)
        Me.tb53.Name = "tb53"
        Me.tb53.Size = New System.Drawing.Size(110, 20)
        Me.tb53.TabIndex = 53
        Me.tb53.Text = ""
        '
        'tb52
        '
        Me.tb52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb52.Location = New System.Drawing.Point(138, 208)
        Me.tb52.Name = "tb52"
        Me.tb52.Size = New System.Drawing.Size(110, 20)
        Me.tb52.TabIndex = 52
        Me.tb52.Text = ""
        '
        'tb51
        '
        Me.tb51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb51.Location = New System.Drawing.Point(440, 184)
        Me.tb51.Name = "tb51"
        Me.tb51.Size = New System.Drawing.Size(110, 20)
        Me.tb51.TabIndex = 51
        Me.tb51.Text = ""
        '
        'tb50
        '
        Me.tb50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb50.Location = New System.Drawing.Point(138, 184)
        Me.tb50.Name = "tb50"
        Me.tb50.Size = New System.Drawing.Size(110, 20)
        Me.tb50.TabIndex = 50
        Me.tb50.Text = ""
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(8, 164)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(364, 16)
        Me.Label101.TabIndex = 119
        Me.Label101.Text = "INSTALACIONES"
        '
        'tb49
        '
        Me.tb49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb49.Location = New System.Drawing.Point(138, 136)
        Me.tb49.Name = "tb49"
        Me.tb49.Size = New System.Drawing.Size(110, 20)
        Me.tb49.TabIndex = 49
        Me.tb49.Text = ""
        '
        'tb48
        '
        Me.tb48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb48.Location = New System.Drawing.Point(440, 116)
        Me.tb48.Name = "tb48"
        Me.tb48.Size = New System.Drawing.Size(110, 20)
        Me.tb48.TabIndex = 48
        Me.tb48.Text = ""
        '
        'tb47
        '
        Me.tb47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb47.Location = New System.Drawing.Point(138, 112)
        Me.tb47.Name = "tb47"
        Me.tb47.Size = New System.Drawing.Size(110, 20)
        Me.tb47.TabIndex = 47
        Me.tb47.Text = ""
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(8, 92)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(364, 16)
        Me.Label97.TabIndex = 112
        Me.Label97.Text = "ESTRUCTURAS"
        '
        'tb46
        '
        Me.tb46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb46.Location = New System.Drawing.Point(138, 64)
        Me.tb46.Name = "tb46"
        Me.tb46.Size = New System.Drawing.Size(110, 20)
        Me.tb46.TabIndex = 46
        Me.tb46.Text = ""
        '
        'tb45
        '
        Me.tb45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb45.Location = New System.Drawing.Point(440, 40)
        Me.tb45.Name = "tb45"
        Me.tb45.Size = New System.Drawing.Size(110, 20)
        Me.tb45.TabIndex = 45
        Me.tb45.Text = ""
        '
        'tb44
        '
        Me.tb44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb44.Location = New System.Drawing.Point(138, 40)
        Me.tb44.Name = "tb44"
        Me.tb44.Size = New System.Drawing.Size(110, 20)
        Me.tb44.TabIndex = 44
        Me.tb44.Text = ""
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(8, 20)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(364, 16)
        Me.Label91.TabIndex = 78
        Me.Label91.Text = "ACONDICIONAMIENTOS Y CONTENCIONES"
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(322, 208)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(130, 20)
        Me.Label102.TabIndex = 126
        Me.Label102.Text = "Saneamiento"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(8, 208)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(130, 20)
        Me.Label98.TabIndex = 124
        Me.Label98.Text = "Abastecimiento"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(322, 184)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(130, 20)
        Me.Label99.TabIndex = 122
        Me.Label99.Text = "Electricidad"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(8, 184)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(130, 20)
        Me.Label100.TabIndex = 120
        Me.Label100.Text = "Audiovisuales"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(8, 136)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(130, 20)
        Me.Label94.TabIndex = 117
        Me.Label94.Text = "Estructuras metálicas"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(322, 112)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(130, 28)
        Me.Label95.TabIndex = 115
        Me.Label95.Text = "Juntas e impermeabilización"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(8, 112)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(130, 20)
        Me.Label96.TabIndex = 113
        Me.Label96.Text = "Estructuras de hormigón"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(8, 64)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(130, 20)
        Me.Label93.TabIndex = 110
        Me.Label93.Text = "Saneamiento"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(322, 40)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(130, 20)
        Me.Label89.TabIndex = 81
        Me.Label89.Text = "Movimientos de tierras"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(8, 40)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(130, 20)
        Me.Label90.TabIndex = 79
        Me.Label90.Text = "Contenciones"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_urb
        '
        Me.Control_advertencia_urb.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_urb.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_urb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_urb.Location = New System.Drawing.Point(312, 448)
        Me.Control_advertencia_urb.mensaxe = "ADVERTENCIA: ""El porcentaje tiene que ser igual al 100%"""
        Me.Control_advertencia_urb.Name = "Control_advertencia_urb"
        Me.Control_advertencia_urb.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_urb.TabIndex = 296
        Me.Control_advertencia_urb.Visible = False
        '
        'Label168
        '
        Me.Label168.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(288, 450)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(20, 20)
        Me.Label168.TabIndex = 295
        Me.Label168.Text = "%"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_tot_urb
        '
        Me.Txt_p_tot_urb.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

End Class
