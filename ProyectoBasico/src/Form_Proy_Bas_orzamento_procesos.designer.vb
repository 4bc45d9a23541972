Partial Public Class Form_Proy_Bas_orzamento
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        '
        'Txt_p_tot_urb
        '
        Me.Txt_p_tot_urb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_tot_urb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Txt_p_tot_urb.Location = New System.Drawing.Point(248, 450)
        Me.Txt_p_tot_urb.Name = "Txt_p_tot_urb"
        Me.Txt_p_tot_urb.ReadOnly = True
        Me.Txt_p_tot_urb.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_tot_urb.TabIndex = 294
        Me.Txt_p_tot_urb.Text = ""
        Me.Txt_p_tot_urb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_p_61
        '
        Me.Txt_p_61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_61.Location = New System.Drawing.Point(554, 378)
        Me.Txt_p_61.Name = "Txt_p_61"
        Me.Txt_p_61.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_61.TabIndex = 211
        Me.Txt_p_61.Text = ""
        Me.Txt_p_61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label163
        '
        Me.Label163.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(596, 378)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(20, 20)
        Me.Label163.TabIndex = 212
        Me.Label163.Text = "%"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_60
        '
        Me.Txt_p_60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_60.Location = New System.Drawing.Point(250, 378)
        Me.Txt_p_60.Name = "Txt_p_60"
        Me.Txt_p_60.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_60.TabIndex = 209
        Me.Txt_p_60.Text = ""
        Me.Txt_p_60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label164
        '
        Me.Label164.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(292, 378)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(20, 20)
        Me.Label164.TabIndex = 210
        Me.Label164.Text = "%"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_59
        '
        Me.Txt_p_59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_59.Location = New System.Drawing.Point(554, 326)
        Me.Txt_p_59.Name = "Txt_p_59"
        Me.Txt_p_59.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_59.TabIndex = 207
        Me.Txt_p_59.Text = ""
        Me.Txt_p_59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label161
        '
        Me.Label161.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(596, 326)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(20, 20)
        Me.Label161.TabIndex = 208
        Me.Label161.Text = "%"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_58
        '
        Me.Txt_p_58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_58.Location = New System.Drawing.Point(250, 326)
        Me.Txt_p_58.Name = "Txt_p_58"
        Me.Txt_p_58.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_58.TabIndex = 205
        Me.Txt_p_58.Text = ""
        Me.Txt_p_58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label162
        '
        Me.Label162.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(292, 326)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(20, 20)
        Me.Label162.TabIndex = 206
        Me.Label162.Text = "%"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_57
        '
        Me.Txt_p_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_57.Location = New System.Drawing.Point(554, 278)
        Me.Txt_p_57.Name = "Txt_p_57"
        Me.Txt_p_57.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_57.TabIndex = 203
        Me.Txt_p_57.Text = ""
        Me.Txt_p_57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label157
        '
        Me.Label157.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(596, 278)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(20, 20)
        Me.Label157.TabIndex = 204
        Me.Label157.Text = "%"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_55
        '
        Me.Txt_p_55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_55.Location = New System.Drawing.Point(554, 252)
        Me.Txt_p_55.Name = "Txt_p_55"
        Me.Txt_p_55.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_55.TabIndex = 201
        Me.Txt_p_55.Text = ""
        Me.Txt_p_55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(596, 252)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(20, 20)
        Me.Label158.TabIndex = 202
        Me.Label158.Text = "%"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_56
        '
        Me.Txt_p_56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_56.Location = New System.Drawing.Point(250, 278)
        Me.Txt_p_56.Name = "Txt_p_56"
        Me.Txt_p_56.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_56.TabIndex = 199
        Me.Txt_p_56.Text = ""
        Me.Txt_p_56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(292, 252)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(20, 20)
        Me.Label159.TabIndex = 198
        Me.Label159.Text = "%"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label160
        '
        Me.Label160.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(292, 278)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(20, 20)
        Me.Label160.TabIndex = 200
        Me.Label160.Text = "%"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_p_54
        '
        Me.Txt_p_54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_54.Location = New System.Drawing.Point(250, 252)
        Me.Txt_p_54.Name = "Txt_p_54"
        Me.Txt_p_54.Size = New System.Drawing.Size(40, 20)
        Me.Txt_p_54.TabIndex = 197
        Me.Txt_p_54.Text = ""
        Me.Txt_p_54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_urb
        '
        Me.lb_urb.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_urb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_urb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lb_urb.Location = New System.Drawing.Point(138, 450)
        Me.lb_urb.Name = "lb_urb"
        Me.lb_urb.Size = New System.Drawing.Size(96, 20)
        Me.lb_urb.TabIndex = 149
        Me.lb_urb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(232, 450)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(32, 20)
        Me.Label50.TabIndex = 150
        Me.Label50.Text = "€"
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(10, 450)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(126, 20)
        Me.Label77.TabIndex = 147
        Me.Label77.Text = "Total Urbanización"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb61
        '
        Me.tb61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb61.Location = New System.Drawing.Point(440, 378)
        Me.tb61.Name = "tb61"
        Me.tb61.Size = New System.Drawing.Size(110, 20)
        Me.tb61.TabIndex = 61
        Me.tb61.Text = ""
        '
        'tb60
        '
        Me.tb60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb60.Location = New System.Drawing.Point(138, 378)
        Me.tb60.Name = "tb60"
        Me.tb60.Size = New System.Drawing.Size(110, 20)
        Me.tb60.TabIndex = 60
        Me.tb60.Text = ""
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(8, 358)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(364, 16)
        Me.Label76.TabIndex = 142
        Me.Label76.Text = "SEÑALIZACIÓN Y EQUIPAMIENTOS"
        '
        'tb59
        '
        Me.tb59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb59.Location = New System.Drawing.Point(440, 326)
        Me.tb59.Name = "tb59"
        Me.tb59.Size = New System.Drawing.Size(110, 20)
        Me.tb59.TabIndex = 59
        Me.tb59.Text = ""
        '
        'tb58
        '
        Me.tb58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb58.Location = New System.Drawing.Point(138, 326)
        Me.tb58.Name = "tb58"
        Me.tb58.Size = New System.Drawing.Size(110, 20)
        Me.tb58.TabIndex = 58
        Me.tb58.Text = ""
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(8, 306)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(364, 16)
        Me.Label110.TabIndex = 137
        Me.Label110.Text = "FIRMES Y PAVIMENTOS"
        '
        'tb57
        '
        Me.tb57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb57.Location = New System.Drawing.Point(440, 278)
        Me.tb57.Name = "tb57"
        Me.tb57.Size = New System.Drawing.Size(110, 20)
        Me.tb57.TabIndex = 57
        Me.tb57.Text = ""
        '
        'tb56
        '
        Me.tb56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb56.Location = New System.Drawing.Point(138, 278)
        Me.tb56.Name = "tb56"
        Me.tb56.Size = New System.Drawing.Size(110, 20)
        Me.tb56.TabIndex = 56
        Me.tb56.Text = ""
        '
        'tb55
        '
        Me.tb55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb55.Location = New System.Drawing.Point(440, 252)
        Me.tb55.Name = "tb55"
        Me.tb55.Size = New System.Drawing.Size(110, 20)
        Me.tb55.TabIndex = 55
        Me.tb55.Text = ""
        '
        'tb54
        '
        Me.tb54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb54.Location = New System.Drawing.Point(138, 252)
        Me.tb54.Name = "tb54"
        Me.tb54.Size = New System.Drawing.Size(110, 20)
        Me.tb54.TabIndex = 54
        Me.tb54.Text = ""
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(8, 228)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(364, 16)
        Me.Label107.TabIndex = 128
        Me.Label107.Text = "JARDINERÍA"
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(322, 374)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(130, 28)
        Me.Label74.TabIndex = 145
        Me.Label74.Text = "Señalización y balizamiento"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(8, 378)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(130, 20)
        Me.Label75.TabIndex = 143
        Me.Label75.Text = "Mobiliario urbano"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(322, 326)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(130, 20)
        Me.Label108.TabIndex = 140
        Me.Label108.Text = "Viales"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(8, 326)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(130, 20)
        Me.Label109.TabIndex = 138
        Me.Label109.Text = "Peatonales"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(322, 278)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(130, 20)
        Me.Label103.TabIndex = 135
        Me.Label103.Text = "Formación del cesped"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(8, 278)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(130, 20)
        Me.Label104.TabIndex = 133
        Me.Label104.Text = "Plantación"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(322, 248)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(130, 28)
        Me.Label105.TabIndex = 131
        Me.Label105.Text = "Operación de postimplantación"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(8, 248)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(130, 28)
        Me.Label106.TabIndex = 129
        Me.Label106.Text = "Acondicionamiento del suelo"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(0, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(336, 22)
        Me.Label92.TabIndex = 77
        Me.Label92.Text = "Urbanización"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label92.Visible = False
        '
        'Txt_p_61_bis
        '
        Me.Txt_p_61_bis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_p_61_bis.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_p_61_bis.Location = New System.Drawing.Point(314, 152)
        Me.Txt_p_61_bis.Name = "Txt_p_61_bis"
        Me.Txt_p_61_bis.Size = New System.Drawing.Size(60, 20)
        Me.Txt_p_61_bis.TabIndex = 300
        Me.Txt_p_61_bis.Text = ""
        Me.Txt_p_61_bis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label170
        '
        Me.Label170.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(374, 152)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(20, 20)
        Me.Label170.TabIndex = 301
        Me.Label170.Text = "%"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb61_bis
        '
        Me.tb61_bis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb61_bis.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb61_bis.Location = New System.Drawing.Point(170, 152)
        Me.tb61_bis.Name = "tb61_bis"
        Me.tb61_bis.Size = New System.Drawing.Size(102, 20)
        Me.tb61_bis.TabIndex = 297
        Me.tb61_bis.Text = ""
        '
        'lb_tit_gestion_residuos
        '
        Me.lb_tit_gestion_residuos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_tit_gestion_residuos.Location = New System.Drawing.Point(10, 132)
        Me.lb_tit_gestion_residuos.Name = "lb_tit_gestion_residuos"
        Me.lb_tit_gestion_residuos.Size = New System.Drawing.Size(364, 16)
        Me.lb_tit_gestion_residuos.TabIndex = 298
        Me.lb_tit_gestion_residuos.Text = "GESTIÓN DE RESIDUOS"
        '
        'lb_desc_gestion_residuos
        '
        Me.lb_desc_gestion_residuos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_desc_gestion_residuos.Location = New System.Drawing.Point(10, 152)
        Me.lb_desc_gestion_residuos.Name = "lb_desc_gestion_residuos"
        Me.lb_desc_gestion_residuos.Size = New System.Drawing.Size(130, 20)
        Me.lb_desc_gestion_residuos.TabIndex = 299
        Me.lb_desc_gestion_residuos.Text = "Gestión de residuos"
        Me.lb_desc_gestion_residuos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_grabar_datos
        '
        Me.btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar_datos.Name = "btn_grabar_datos"
        Me.btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar_datos.TabIndex = 151
        Me.btn_grabar_datos.Text = "grabar datos"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(130, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 24)
        Me.Button4.TabIndex = 152
        Me.Button4.Text = "Visualizar"
        '
        'Pnl_05
        '
        Me.Pnl_05.Controls.Add(Me.Groupb1)
        Me.Pnl_05.Controls.Add(Me.tb_iva_)
        Me.Pnl_05.Controls.Add(Me.tb_gg_)
        Me.Pnl_05.Controls.Add(Me.tb_bi_)
        Me.Pnl_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_05.Location = New System.Drawing.Point(642, 78)
        Me.Pnl_05.Name = "Pnl_05"
        Me.Pnl_05.Size = New System.Drawing.Size(180, 478)
        Me.Pnl_05.TabIndex = 42
        '
        'Groupb1
        '
        Me.Groupb1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Groupb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.linkAjustarPEC)
        Me.Groupb1.Controls.Add(Me.linkAjustarPEM)
        Me.Groupb1.Controls.Add(Me.Label46)
        Me.Groupb1.Controls.Add(Me.tb_bi)
        Me.Groupb1.Controls.Add(Me.tb_gg)
        Me.Groupb1.Controls.Add(Me.tb_iva)
        Me.Groupb1.Controls.Add(Me.Label47)
        Me.Groupb1.Controls.Add(Me.Label51)
        Me.Groupb1.Controls.Add(Me.lb_pem)
        Me.Groupb1.Controls.Add(Me.Label54)
        Me.Groupb1.Controls.Add(Me.lb_gg)
        Me.Groupb1.Controls.Add(Me.Label53)
        Me.Groupb1.Controls.Add(Me.lb_bi)
        Me.Groupb1.Controls.Add(Me.Label45)
        Me.Groupb1.Controls.Add(Me.Label55)
        Me.Groupb1.Controls.Add(Me.lb_iva)
        Me.Groupb1.Controls.Add(Me.Label44)
        Me.Groupb1.Controls.Add(Me.Label52)
        Me.Groupb1.Controls.Add(Me.lb_Pec)
        Me.Groupb1.Controls.Add(Me.Label42)
        Me.Groupb1.Controls.Add(Me.Label40)
        Me.Groupb1.Controls.Add(Me.Label41)
        Me.Groupb1.Controls.Add(Me.Label39)
        Me.Groupb1.Location = New System.Drawing.Point(0, -8)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(180, 486)
        Me.Groupb1.TabIndex = 180
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = Nothing
        '
        'linkAjustarPEC
        '
        Me.linkAjustarPEC.LinkColor = System.Drawing.Color.Black
        Me.linkAjustarPEC.Location = New System.Drawing.Point(66, 444)
        Me.linkAjustarPEC.Name = "linkAjustarPEC"
        Me.linkAjustarPEC.Size = New System.Drawing.Size(100, 24)
        Me.linkAjustarPEC.TabIndex = 181
        Me.linkAjustarPEC.TabStop = True
        Me.linkAjustarPEC.Text = "Ajustar P.E.C."
        Me.linkAjustarPEC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'linkAjustarPEM
        '
        Me.linkAjustarPEM.LinkColor = System.Drawing.Color.Black
        Me.linkAjustarPEM.Location = New System.Drawing.Point(64, 90)
        Me.linkAjustarPEM.Name = "linkAjustarPEM"
        Me.linkAjustarPEM.Size = New System.Drawing.Size(100, 26)
        Me.linkAjustarPEM.TabIndex = 180
        Me.linkAjustarPEM.TabStop = True
        Me.linkAjustarPEM.Text = "Ajustar P.E.M."
        Me.linkAjustarPEM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(46, 170)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(34, 16)
        Me.Label46.TabIndex = 162
        Me.Label46.Text = "% ="
        '
        'tb_bi
        '
        Me.tb_bi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_bi.Location = New System.Drawing.Point(8, 236)
        Me.tb_bi.Name = "tb_bi"
        Me.tb_bi.Size = New System.Drawing.Size(36, 24)
        Me.tb_bi.TabIndex = 179
        Me.tb_bi.Text = "6"
        Me.tb_bi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb_gg
        '
        Me.tb_gg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_gg.Location = New System.Drawing.Point(6, 166)
        Me.tb_gg.Name = "tb_gg"
        Me.tb_gg.Size = New System.Drawing.Size(36, 24)
        Me.tb_gg.TabIndex = 178
        Me.tb_gg.Text = "13"
        Me.tb_gg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb_iva
        '
        Me.tb_iva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_iva.Location = New System.Drawing.Point(8, 296)
        Me.tb_iva.Name = "tb_iva"
        Me.tb_iva.Size = New System.Drawing.Size(38, 24)
        Me.tb_iva.TabIndex = 177
        Me.tb_iva.Text = "16"
        Me.tb_iva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(10, 280)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(76, 16)
        Me.Label42.TabIndex = 155
        Me.Label42.Text = "I.V.A."
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(6, 30)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(172, 32)
        Me.Label39.TabIndex = 149
        Me.Label39.Text = "Total Presupuesto de  Ejecución Material (P.E.M.)"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(8, 402)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(144, 16)
        Me.Label47.TabIndex = 163
        Me.Label47.Text = "TOTAL"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(166, 68)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(10, 20)
        Me.Label51.TabIndex = 170
        Me.Label51.Text = "€"
        '
        'lb_pem
        '
        Me.lb_pem.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_pem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_pem.Location = New System.Drawing.Point(80, 66)
        Me.lb_pem.Name = "lb_pem"
        Me.lb_pem.Size = New System.Drawing.Size(84, 24)
        Me.lb_pem.TabIndex = 165
        Me.lb_pem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(166, 168)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(10, 20)
        Me.Label54.TabIndex = 173
        Me.Label54.Text = "€"
        '
        'lb_gg
        '
        Me.lb_gg.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_gg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_gg.Location = New System.Drawing.Point(80, 166)
        Me.lb_gg.Name = "lb_gg"
        Me.lb_gg.Size = New System.Drawing.Size(84, 24)
        Me.lb_gg.TabIndex = 167
        Me.lb_gg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(6, 142)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(140, 28)
        Me.Label41.TabIndex = 153
        Me.Label41.Text = "Gastos Generales"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(166, 238)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(10, 20)
        Me.Label53.TabIndex = 172
        Me.Label53.Text = "€"
        '
        'lb_bi
        '
        Me.lb_bi.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_bi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_bi.Location = New System.Drawing.Point(80, 236)
        Me.lb_bi.Name = "lb_bi"
        Me.lb_bi.Size = New System.Drawing.Size(84, 24)
        Me.lb_bi.TabIndex = 166
        Me.lb_bi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(6, 218)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(144, 16)
        Me.Label40.TabIndex = 151
        Me.Label40.Text = "Beneficio Industrial"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(50, 238)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(34, 16)
        Me.Label45.TabIndex = 161
        Me.Label45.Text = "% ="
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(164, 298)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(10, 20)
        Me.Label55.TabIndex = 174
        Me.Label55.Text = "€"
        '
        'lb_iva
        '
        Me.lb_iva.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_iva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_iva.Location = New System.Drawing.Point(80, 296)
        Me.lb_iva.Name = "lb_iva"
        Me.lb_iva.Size = New System.Drawing.Size(84, 24)
        Me.lb_iva.TabIndex = 168
        Me.lb_iva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(50, 300)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(34, 16)
        Me.Label44.TabIndex = 160
        Me.Label44.Text = "% ="
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(164, 422)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(10, 20)
        Me.Label52.TabIndex = 171
        Me.Label52.Text = "€"
        '
        'lb_Pec
        '
        Me.lb_Pec.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Pec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Pec.Location = New System.Drawing.Point(80, 420)
        Me.lb_Pec.Name = "lb_Pec"
        Me.lb_Pec.Size = New System.Drawing.Size(84, 24)
        Me.lb_Pec.TabIndex = 169
        Me.lb_Pec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tb_iva_
        '
        Me.tb_iva_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_iva_.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_iva_.Location = New System.Drawing.Point(394, 352)
        Me.tb_iva_.Name = "tb_iva_"
        Me.tb_iva_.Size = New System.Drawing.Size(56, 22)
        Me.tb_iva_.TabIndex = 159
        Me.tb_iva_.Text = "16"
        Me.tb_iva_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tb_iva_.Visible = False
        '
        'tb_gg_
        '
        Me.tb_gg_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_gg_.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_gg_.Location = New System.Drawing.Point(394, 392)
        Me.tb_gg_.Name = "tb_gg_"
        Me.tb_gg_.Size = New System.Drawing.Size(56, 22)
        Me.tb_gg_.TabIndex = 158
        Me.tb_gg_.Text = "13"
        Me.tb_gg_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tb_gg_.Visible = False
        '
        'tb_bi_
        '
        Me.tb_bi_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_bi_.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_bi_.Location = New System.Drawing.Point(394, 432)
        Me.tb_bi_.Name = "tb_bi_"
        Me.tb_bi_.Size = New System.Drawing.Size(56, 22)
        Me.tb_bi_.TabIndex = 157
        Me.tb_bi_.Text = "6"
        Me.tb_bi_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tb_bi_.Visible = False
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Button3)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.Controls.Add(Me.Button4)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(442, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 155
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White

    End Sub

End Class
