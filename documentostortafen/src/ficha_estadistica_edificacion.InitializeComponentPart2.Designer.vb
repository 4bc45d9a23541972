Partial Class ficha_estadistica_edificacion
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(818, 530)
        Me.Panel2.TabIndex = 162
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(16, 264)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(192, 16)
        Me.Label15.TabIndex = 167
        Me.Label15.Text = "Edificios non residenciais"
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(16, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(192, 16)
        Me.Label14.TabIndex = 166
        Me.Label14.Text = "Edificios residenciais"
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 192)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(744, 72)
        Me.GroupBox2.TabIndex = 165
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Destinados a residencia colectiva"
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(440, 24)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(96, 20)
        Me.TextBox6.TabIndex = 173
        Me.TextBox6.Text = "0"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(440, 44)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(96, 20)
        Me.TextBox7.TabIndex = 174
        Me.TextBox7.Text = "0"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(440, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 16)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Número de edificios"
        Me.Label17.Location = New System.Drawing.Point(16, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(208, 16)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Eventual (hoteis, moteis, etc.)"
        Me.Label18.Location = New System.Drawing.Point(16, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(368, 16)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Permanente (residencias,conventos,colexios maiores,  etc.)"
        Me.Group_vivienda.Controls.Add(Me.TextBox5)
        Me.Group_vivienda.Controls.Add(Me.TextBox4)
        Me.Group_vivienda.Controls.Add(Me.TextBox3)
        Me.Group_vivienda.Controls.Add(Me.TextBox2)
        Me.Group_vivienda.Controls.Add(Me.Label11)
        Me.Group_vivienda.Controls.Add(Me.Label10)
        Me.Group_vivienda.Controls.Add(Me.Label9)
        Me.Group_vivienda.Controls.Add(Me.Label8)
        Me.Group_vivienda.Controls.Add(Me.Label7)
        Me.Group_vivienda.Controls.Add(Me.Label6)
        Me.Group_vivienda.Location = New System.Drawing.Point(16, 96)
        Me.Group_vivienda.Name = "Group_vivienda"
        Me.Group_vivienda.Size = New System.Drawing.Size(744, 96)
        Me.Group_vivienda.TabIndex = 164
        Me.Group_vivienda.TabStop = False
        Me.Group_vivienda.Text = "Destinados a vivenda"
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(632, 32)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(96, 20)
        Me.TextBox5.TabIndex = 172
        Me.TextBox5.Text = "0"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(336, 72)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(96, 20)
        Me.TextBox4.TabIndex = 171
        Me.TextBox4.Text = "0"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(336, 52)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(96, 20)
        Me.TextBox3.TabIndex = 170
        Me.TextBox3.Text = "0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(336, 32)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2.TabIndex = 169
        Me.TextBox2.Text = "0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(336, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 16)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Número de edificios"
        Me.Label10.Location = New System.Drawing.Point(40, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 16)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Pareados"
        Me.Label9.Location = New System.Drawing.Point(40, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 16)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Adosados"
        Me.Label8.Location = New System.Drawing.Point(40, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Illados"
        Me.Label7.Location = New System.Drawing.Point(472, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 32)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Con dúas ou máis vivendas"
        Me.Label6.Location = New System.Drawing.Point(16, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Cunha vivenda"
        Me.CheckBox2.Location = New System.Drawing.Point(24, 56)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(544, 24)
        Me.CheckBox2.TabIndex = 163
        Me.CheckBox2.Text = "Obras que só afectan a locais (baixos comerciais,locais de oficinas, bancos, etc." & _
        ".)"
        Me.CheckBox1.Location = New System.Drawing.Point(24, 32)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(240, 24)
        Me.CheckBox1.TabIndex = 162
        Me.CheckBox1.Text = "Obras de/en edificios"
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(8, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(752, 16)
        Me.Label13.TabIndex = 156
        Me.Label13.Text = "Número de edificios que se van a construir ou afectados pola obra"
        Me.GroupBox3.Controls.Add(Me.TextBox19)
        Me.GroupBox3.Controls.Add(Me.TextBox18)
        Me.GroupBox3.Controls.Add(Me.TextBox16)
        Me.GroupBox3.Controls.Add(Me.TextBox17)
        Me.GroupBox3.Controls.Add(Me.TextBox14)
        Me.GroupBox3.Controls.Add(Me.TextBox15)
        Me.GroupBox3.Controls.Add(Me.TextBox12)
        Me.GroupBox3.Controls.Add(Me.TextBox13)
        Me.GroupBox3.Controls.Add(Me.TextBox10)
        Me.GroupBox3.Controls.Add(Me.TextBox11)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.TextBox8)
        Me.GroupBox3.Controls.Add(Me.TextBox9)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 280)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(744, 248)
        Me.GroupBox3.TabIndex = 168
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Destinados a :"
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(580, 220)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(152, 20)
        Me.TextBox19.TabIndex = 186
        Me.TextBox19.Text = ""
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(440, 224)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(96, 20)
        Me.TextBox18.TabIndex = 185
        Me.TextBox18.Text = "0"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(440, 184)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(96, 20)
        Me.TextBox16.TabIndex = 183
        Me.TextBox16.Text = "0"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(440, 204)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(96, 20)
        Me.TextBox17.TabIndex = 184
        Me.TextBox17.Text = "0"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(440, 144)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(96, 20)
        Me.TextBox14.TabIndex = 181
        Me.TextBox14.Text = "0"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(440, 164)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(96, 20)
        Me.TextBox15.TabIndex = 182
        Me.TextBox15.Text = "0"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(440, 104)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(96, 20)
        Me.TextBox12.TabIndex = 179
        Me.TextBox12.Text = "0"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(440, 124)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(96, 20)
        Me.TextBox13.TabIndex = 180
        Me.TextBox13.Text = "0"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(440, 64)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(96, 20)
        Me.TextBox10.TabIndex = 177
        Me.TextBox10.Text = "0"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(440, 84)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(96, 20)
        Me.TextBox11.TabIndex = 178
        Me.TextBox11.Text = "0"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label30.Location = New System.Drawing.Point(16, 228)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(368, 16)
        Me.Label30.TabIndex = 181
        Me.Label30.Text = "Outros (especificar )"
        Me.Label27.Location = New System.Drawing.Point(16, 208)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(368, 16)
        Me.Label27.TabIndex = 180
        Me.Label27.Text = "Igrexas e outros edificios relixiosos(non residenciais)"
        Me.Label28.Location = New System.Drawing.Point(16, 188)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(368, 16)
        Me.Label28.TabIndex = 179
        Me.Label28.Text = "Servicios educativos"
        Me.Label25.Location = New System.Drawing.Point(16, 168)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(368, 16)
        Me.Label25.TabIndex = 178
        Me.Label25.Text = "Servicios culturais e recreativos"
        Me.Label26.Location = New System.Drawing.Point(16, 148)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(368, 16)
        Me.Label26.TabIndex = 177
        Me.Label26.Text = "Servicios sanitarios"
        Me.Label23.Location = New System.Drawing.Point(16, 128)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(368, 16)
        Me.Label23.TabIndex = 176
        Me.Label23.Text = "Servicios comerciais"
        Me.Label24.Location = New System.Drawing.Point(16, 108)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(368, 16)
        Me.Label24.TabIndex = 175
        Me.Label24.Text = "Servicios burocráticos (oficinas)"
        Me.Label21.Location = New System.Drawing.Point(16, 88)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(368, 16)
        Me.Label21.TabIndex = 174
        Me.Label21.Text = "Almacéns"
        Me.Label22.Location = New System.Drawing.Point(16, 68)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(368, 16)
        Me.Label22.TabIndex = 173
        Me.Label22.Text = "Transportes e comunicacións"
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(440, 24)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(96, 20)
        Me.TextBox8.TabIndex = 175
        Me.TextBox8.Text = "0"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(440, 44)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(96, 20)
        Me.TextBox9.TabIndex = 176
        Me.TextBox9.Text = "0"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(440, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 16)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Número de edificios"
        Me.Label19.Location = New System.Drawing.Point(16, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(368, 16)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Industrias"
        Me.Label20.Location = New System.Drawing.Point(16, 28)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(368, 16)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Explotacións agrarias,gandeiras ou de pesca"
        Me.Panel3.Controls.Add(Me.Textbox_num60)
        Me.Panel3.Controls.Add(Me.Textbox_num59)
        Me.Panel3.Controls.Add(Me.Textbox_num58)
        Me.Panel3.Controls.Add(Me.Textbox_num57)
        Me.Panel3.Controls.Add(Me.Textbox_num56)
        Me.Panel3.Controls.Add(Me.Textbox_num55)
        Me.Panel3.Controls.Add(Me.Textbox_num54)
        Me.Panel3.Controls.Add(Me.Textbox_num53)
        Me.Panel3.Controls.Add(Me.Textbox_num52)
        Me.Panel3.Controls.Add(Me.Textbox_num51)
        Me.Panel3.Controls.Add(Me.Textbox_num50)
        Me.Panel3.Controls.Add(Me.Textbox_num49)
        Me.Panel3.Controls.Add(Me.Textbox_num48)
        Me.Panel3.Controls.Add(Me.Textbox_num47)
        Me.Panel3.Controls.Add(Me.Textbox_num46)
        Me.Panel3.Controls.Add(Me.Textbox_num45)
        Me.Panel3.Controls.Add(Me.Textbox_num44)
        Me.Panel3.Controls.Add(Me.Textbox_num43)
        Me.Panel3.Controls.Add(Me.Textbox_num42)
        Me.Panel3.Controls.Add(Me.Textbox_num41)
        Me.Panel3.Controls.Add(Me.Textbox_num40)
        Me.Panel3.Controls.Add(Me.Textbox_num39)
        Me.Panel3.Controls.Add(Me.Textbox_num38)
        Me.Panel3.Controls.Add(Me.Textbox_num37)
        Me.Panel3.Controls.Add(Me.Textbox_num36)
        Me.Panel3.Controls.Add(Me.Textbox_num35)
        Me.Panel3.Controls.Add(Me.Textbox_num34)
        Me.Panel3.Controls.Add(Me.Textbox_num33)
        Me.Panel3.Controls.Add(Me.Textbox_num32)
        Me.Panel3.Controls.Add(Me.Textbox_num31)
        Me.Panel3.Controls.Add(Me.Textbox_num30)
        Me.Panel3.Controls.Add(Me.Textbox_num29)
        Me.Panel3.Controls.Add(Me.Textbox_num28)
        Me.Panel3.Controls.Add(Me.Textbox_num27)
        Me.Panel3.Controls.Add(Me.Textbox_num26)
        Me.Panel3.Controls.Add(Me.Textbox_num25)
        Me.Panel3.Controls.Add(Me.Textbox_num24)
        Me.Panel3.Controls.Add(Me.Textbox_num23)
        Me.Panel3.Controls.Add(Me.Textbox_num22)
        Me.Panel3.Controls.Add(Me.Textbox_num21)
        Me.Panel3.Controls.Add(Me.Label47)
        Me.Panel3.Controls.Add(Me.Label46)
        Me.Panel3.Controls.Add(Me.Label45)
        Me.Panel3.Controls.Add(Me.Label44)
        Me.Panel3.Controls.Add(Me.Label41)
        Me.Panel3.Controls.Add(Me.Label42)
        Me.Panel3.Controls.Add(Me.Label43)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.Label39)
        Me.Panel3.Controls.Add(Me.Label40)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.Label33)
        Me.Panel3.Controls.Add(Me.tb_sup_solar)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.tb_sup_edif)
        Me.Panel3.Controls.Add(Me.Label31)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.Location = New System.Drawing.Point(8, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(818, 530)
        Me.Panel3.TabIndex = 163
        Me.Textbox_num60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num60.Location = New System.Drawing.Point(700, 356)
        Me.Textbox_num60.Name = "Textbox_num60"
        Me.Textbox_num60.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num60.TabIndex = 266
        Me.Textbox_num60.Text = "0"
        Me.Textbox_num60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num59.Location = New System.Drawing.Point(640, 356)
        Me.Textbox_num59.Name = "Textbox_num59"
        Me.Textbox_num59.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num59.TabIndex = 265
        Me.Textbox_num59.Text = "0"
        Me.Textbox_num59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num58.Location = New System.Drawing.Point(580, 356)
        Me.Textbox_num58.Name = "Textbox_num58"
        Me.Textbox_num58.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num58.TabIndex = 264
        Me.Textbox_num58.Text = "0"
        Me.Textbox_num58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num57.Location = New System.Drawing.Point(520, 356)
        Me.Textbox_num57.Name = "Textbox_num57"
        Me.Textbox_num57.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num57.TabIndex = 263
        Me.Textbox_num57.Text = "0"
        Me.Textbox_num57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num56.Location = New System.Drawing.Point(460, 356)
        Me.Textbox_num56.Name = "Textbox_num56"
        Me.Textbox_num56.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num56.TabIndex = 262
        Me.Textbox_num56.Text = "0"
        Me.Textbox_num56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num55.Location = New System.Drawing.Point(700, 332)
        Me.Textbox_num55.Name = "Textbox_num55"
        Me.Textbox_num55.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num55.TabIndex = 261
        Me.Textbox_num55.Text = "0"
        Me.Textbox_num55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num54.Location = New System.Drawing.Point(640, 332)
        Me.Textbox_num54.Name = "Textbox_num54"
        Me.Textbox_num54.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num54.TabIndex = 260
        Me.Textbox_num54.Text = "0"
        Me.Textbox_num54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num53.Location = New System.Drawing.Point(580, 332)
        Me.Textbox_num53.Name = "Textbox_num53"
        Me.Textbox_num53.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num53.TabIndex = 259
        Me.Textbox_num53.Text = "0"
        Me.Textbox_num53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num52.Location = New System.Drawing.Point(520, 332)
        Me.Textbox_num52.Name = "Textbox_num52"
        Me.Textbox_num52.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num52.TabIndex = 258
        Me.Textbox_num52.Text = "0"
        Me.Textbox_num52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num51.Location = New System.Drawing.Point(460, 332)
        Me.Textbox_num51.Name = "Textbox_num51"
        Me.Textbox_num51.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num51.TabIndex = 257
        Me.Textbox_num51.Text = "0"
        Me.Textbox_num51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num50.Location = New System.Drawing.Point(700, 308)
        Me.Textbox_num50.Name = "Textbox_num50"
        Me.Textbox_num50.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num50.TabIndex = 256
        Me.Textbox_num50.Text = "0"
        Me.Textbox_num50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num49.Location = New System.Drawing.Point(640, 308)
        Me.Textbox_num49.Name = "Textbox_num49"
        Me.Textbox_num49.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num49.TabIndex = 255
        Me.Textbox_num49.Text = "0"
        Me.Textbox_num49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num48.Location = New System.Drawing.Point(580, 308)
        Me.Textbox_num48.Name = "Textbox_num48"
        Me.Textbox_num48.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num48.TabIndex = 254
        Me.Textbox_num48.Text = "0"
        Me.Textbox_num48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num47.Location = New System.Drawing.Point(520, 308)
        Me.Textbox_num47.Name = "Textbox_num47"
        Me.Textbox_num47.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num47.TabIndex = 253
        Me.Textbox_num47.Text = "0"
        Me.Textbox_num47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num46.Location = New System.Drawing.Point(460, 308)
        Me.Textbox_num46.Name = "Textbox_num46"
        Me.Textbox_num46.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num46.TabIndex = 252
        Me.Textbox_num46.Text = "0"
        Me.Textbox_num46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num45.Location = New System.Drawing.Point(700, 284)
        Me.Textbox_num45.Name = "Textbox_num45"
        Me.Textbox_num45.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num45.TabIndex = 251
        Me.Textbox_num45.Text = "0"
        Me.Textbox_num45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num44.Location = New System.Drawing.Point(640, 284)
        Me.Textbox_num44.Name = "Textbox_num44"
        Me.Textbox_num44.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num44.TabIndex = 250
        Me.Textbox_num44.Text = "0"
        Me.Textbox_num44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num43.Location = New System.Drawing.Point(580, 284)
        Me.Textbox_num43.Name = "Textbox_num43"
        Me.Textbox_num43.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num43.TabIndex = 249
        Me.Textbox_num43.Text = "0"
        Me.Textbox_num43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num42.Location = New System.Drawing.Point(520, 284)
        Me.Textbox_num42.Name = "Textbox_num42"
        Me.Textbox_num42.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num42.TabIndex = 248
        Me.Textbox_num42.Text = "0"
        Me.Textbox_num42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num41.Location = New System.Drawing.Point(460, 284)
        Me.Textbox_num41.Name = "Textbox_num41"
        Me.Textbox_num41.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num41.TabIndex = 247
        Me.Textbox_num41.Text = "0"
        Me.Textbox_num41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num40.Location = New System.Drawing.Point(700, 260)
        Me.Textbox_num40.Name = "Textbox_num40"
        Me.Textbox_num40.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num40.TabIndex = 246
        Me.Textbox_num40.Text = "0"
    End Sub

End Class
