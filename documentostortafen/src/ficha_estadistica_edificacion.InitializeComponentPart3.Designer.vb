Partial Class ficha_estadistica_edificacion
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Textbox_num40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num39.Location = New System.Drawing.Point(640, 260)
        Me.Textbox_num39.Name = "Textbox_num39"
        Me.Textbox_num39.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num39.TabIndex = 245
        Me.Textbox_num39.Text = "0"
        Me.Textbox_num39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num38.Location = New System.Drawing.Point(580, 260)
        Me.Textbox_num38.Name = "Textbox_num38"
        Me.Textbox_num38.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num38.TabIndex = 244
        Me.Textbox_num38.Text = "0"
        Me.Textbox_num38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num37.Location = New System.Drawing.Point(520, 260)
        Me.Textbox_num37.Name = "Textbox_num37"
        Me.Textbox_num37.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num37.TabIndex = 243
        Me.Textbox_num37.Text = "0"
        Me.Textbox_num37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num36.Location = New System.Drawing.Point(460, 260)
        Me.Textbox_num36.Name = "Textbox_num36"
        Me.Textbox_num36.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num36.TabIndex = 242
        Me.Textbox_num36.Text = "0"
        Me.Textbox_num36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num35.Location = New System.Drawing.Point(700, 236)
        Me.Textbox_num35.Name = "Textbox_num35"
        Me.Textbox_num35.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num35.TabIndex = 241
        Me.Textbox_num35.Text = "0"
        Me.Textbox_num35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num34.Location = New System.Drawing.Point(640, 236)
        Me.Textbox_num34.Name = "Textbox_num34"
        Me.Textbox_num34.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num34.TabIndex = 240
        Me.Textbox_num34.Text = "0"
        Me.Textbox_num34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num33.Location = New System.Drawing.Point(580, 236)
        Me.Textbox_num33.Name = "Textbox_num33"
        Me.Textbox_num33.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num33.TabIndex = 239
        Me.Textbox_num33.Text = "0"
        Me.Textbox_num33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num32.Location = New System.Drawing.Point(520, 236)
        Me.Textbox_num32.Name = "Textbox_num32"
        Me.Textbox_num32.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num32.TabIndex = 238
        Me.Textbox_num32.Text = "0"
        Me.Textbox_num32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num31.Location = New System.Drawing.Point(460, 236)
        Me.Textbox_num31.Name = "Textbox_num31"
        Me.Textbox_num31.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num31.TabIndex = 237
        Me.Textbox_num31.Text = "0"
        Me.Textbox_num31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num30.Location = New System.Drawing.Point(700, 212)
        Me.Textbox_num30.Name = "Textbox_num30"
        Me.Textbox_num30.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num30.TabIndex = 236
        Me.Textbox_num30.Text = "0"
        Me.Textbox_num30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num29.Location = New System.Drawing.Point(640, 212)
        Me.Textbox_num29.Name = "Textbox_num29"
        Me.Textbox_num29.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num29.TabIndex = 235
        Me.Textbox_num29.Text = "0"
        Me.Textbox_num29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num28.Location = New System.Drawing.Point(580, 212)
        Me.Textbox_num28.Name = "Textbox_num28"
        Me.Textbox_num28.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num28.TabIndex = 234
        Me.Textbox_num28.Text = "0"
        Me.Textbox_num28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num27.Location = New System.Drawing.Point(520, 212)
        Me.Textbox_num27.Name = "Textbox_num27"
        Me.Textbox_num27.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num27.TabIndex = 233
        Me.Textbox_num27.Text = "0"
        Me.Textbox_num27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num26.Location = New System.Drawing.Point(460, 212)
        Me.Textbox_num26.Name = "Textbox_num26"
        Me.Textbox_num26.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num26.TabIndex = 232
        Me.Textbox_num26.Text = "0"
        Me.Textbox_num26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num25.Location = New System.Drawing.Point(700, 188)
        Me.Textbox_num25.Name = "Textbox_num25"
        Me.Textbox_num25.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num25.TabIndex = 231
        Me.Textbox_num25.Text = "0"
        Me.Textbox_num25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num24.Location = New System.Drawing.Point(640, 188)
        Me.Textbox_num24.Name = "Textbox_num24"
        Me.Textbox_num24.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num24.TabIndex = 230
        Me.Textbox_num24.Text = "0"
        Me.Textbox_num24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num23.Location = New System.Drawing.Point(580, 188)
        Me.Textbox_num23.Name = "Textbox_num23"
        Me.Textbox_num23.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num23.TabIndex = 229
        Me.Textbox_num23.Text = "0"
        Me.Textbox_num23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num22.Location = New System.Drawing.Point(520, 188)
        Me.Textbox_num22.Name = "Textbox_num22"
        Me.Textbox_num22.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num22.TabIndex = 228
        Me.Textbox_num22.Text = "0"
        Me.Textbox_num22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Textbox_num21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num21.Location = New System.Drawing.Point(460, 188)
        Me.Textbox_num21.Name = "Textbox_num21"
        Me.Textbox_num21.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num21.TabIndex = 227
        Me.Textbox_num21.Text = "0"
        Me.Textbox_num21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Location = New System.Drawing.Point(700, 168)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(60, 16)
        Me.Label47.TabIndex = 186
        Me.Label47.Text = "K"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(640, 168)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(60, 16)
        Me.Label46.TabIndex = 185
        Me.Label46.Text = "J"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(580, 168)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 16)
        Me.Label45.TabIndex = 184
        Me.Label45.Text = "I"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(520, 168)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(60, 16)
        Me.Label44.TabIndex = 183
        Me.Label44.Text = "H"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(460, 168)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(60, 16)
        Me.Label41.TabIndex = 182
        Me.Label41.Text = "G"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label42.Location = New System.Drawing.Point(36, 360)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(368, 16)
        Me.Label42.TabIndex = 181
        Me.Label42.Text = "Nº total de prazas de garaxe"
        Me.Label43.Location = New System.Drawing.Point(36, 336)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(368, 16)
        Me.Label43.TabIndex = 180
        Me.Label43.Text = "Nº total de prazas( en residencias colectivas)"
        Me.Label38.Location = New System.Drawing.Point(36, 312)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(368, 16)
        Me.Label38.TabIndex = 179
        Me.Label38.Text = "Nº total de viviendas"
        Me.Label39.Location = New System.Drawing.Point(36, 288)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(368, 16)
        Me.Label39.TabIndex = 178
        Me.Label39.Text = "Volume total que se vai construir (m³)"
        Me.Label40.Location = New System.Drawing.Point(36, 264)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(368, 16)
        Me.Label40.TabIndex = 177
        Me.Label40.Text = "Superficie total que se vai construir (m²)"
        Me.Label34.Location = New System.Drawing.Point(36, 240)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(368, 16)
        Me.Label34.TabIndex = 176
        Me.Label34.Text = "Plantas baixo rasante"
        Me.Label35.Location = New System.Drawing.Point(36, 216)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(368, 16)
        Me.Label35.TabIndex = 175
        Me.Label35.Text = "Plantas sobre rasante"
        Me.Label36.Location = New System.Drawing.Point(36, 192)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(368, 16)
        Me.Label36.TabIndex = 174
        Me.Label36.Text = "Nº edificios"
        Me.Label33.Location = New System.Drawing.Point(20, 160)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(440, 16)
        Me.Label33.TabIndex = 165
        Me.Label33.Text = "Características dos edificios que se van construír"
        Me.tb_sup_solar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_sup_solar.Location = New System.Drawing.Point(460, 72)
        Me.tb_sup_solar.Name = "tb_sup_solar"
        Me.tb_sup_solar.Size = New System.Drawing.Size(300, 24)
        Me.tb_sup_solar.TabIndex = 164
        Me.tb_sup_solar.Text = "0"
        Me.tb_sup_solar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label32.Location = New System.Drawing.Point(24, 80)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(440, 16)
        Me.Label32.TabIndex = 163
        Me.Label32.Text = "Superficie do terreo, solar ou parcela afectada polo proxecto (en m²)"
        Me.tb_sup_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_sup_edif.Location = New System.Drawing.Point(460, 48)
        Me.tb_sup_edif.Name = "tb_sup_edif"
        Me.tb_sup_edif.Size = New System.Drawing.Size(300, 24)
        Me.tb_sup_edif.TabIndex = 162
        Me.tb_sup_edif.Text = "0"
        Me.tb_sup_edif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label31.Location = New System.Drawing.Point(24, 56)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(440, 16)
        Me.Label31.TabIndex = 161
        Me.Label31.Text = "Superficie sobre o terreo que ocupará(n) a(s) edificación(s), (en m²)"
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(8, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(752, 16)
        Me.Label29.TabIndex = 160
        Me.Label29.Text = "Clasificación segundo o tipo de obra e o seu presuposto"
        Me.Panel4.Controls.Add(Me.Checks20)
        Me.Panel4.Controls.Add(Me.Checks19)
        Me.Panel4.Controls.Add(Me.Checks18)
        Me.Panel4.Controls.Add(Me.Checks17)
        Me.Panel4.Controls.Add(Me.Checks16)
        Me.Panel4.Controls.Add(Me.Label78)
        Me.Panel4.Controls.Add(Me.Label79)
        Me.Panel4.Controls.Add(Me.Label80)
        Me.Panel4.Controls.Add(Me.Label81)
        Me.Panel4.Controls.Add(Me.Label82)
        Me.Panel4.Controls.Add(Me.Label83)
        Me.Panel4.Controls.Add(Me.Label73)
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Controls.Add(Me.Label75)
        Me.Panel4.Controls.Add(Me.Label76)
        Me.Panel4.Controls.Add(Me.Label77)
        Me.Panel4.Controls.Add(Me.Checks15)
        Me.Panel4.Controls.Add(Me.Checks14)
        Me.Panel4.Controls.Add(Me.Checks13)
        Me.Panel4.Controls.Add(Me.Checks12)
        Me.Panel4.Controls.Add(Me.Checks11)
        Me.Panel4.Controls.Add(Me.Label67)
        Me.Panel4.Controls.Add(Me.Label68)
        Me.Panel4.Controls.Add(Me.Label69)
        Me.Panel4.Controls.Add(Me.Label70)
        Me.Panel4.Controls.Add(Me.Label71)
        Me.Panel4.Controls.Add(Me.Label72)
        Me.Panel4.Controls.Add(Me.Label60)
        Me.Panel4.Controls.Add(Me.Label61)
        Me.Panel4.Controls.Add(Me.Label66)
        Me.Panel4.Controls.Add(Me.Label62)
        Me.Panel4.Controls.Add(Me.Label63)
        Me.Panel4.Controls.Add(Me.Label64)
        Me.Panel4.Controls.Add(Me.Label65)
        Me.Panel4.Controls.Add(Me.Checks10)
        Me.Panel4.Controls.Add(Me.Checks9)
        Me.Panel4.Controls.Add(Me.Checks8)
        Me.Panel4.Controls.Add(Me.Checks7)
        Me.Panel4.Controls.Add(Me.Checks6)
        Me.Panel4.Controls.Add(Me.Label59)
        Me.Panel4.Controls.Add(Me.Label58)
        Me.Panel4.Controls.Add(Me.Label57)
        Me.Panel4.Controls.Add(Me.Label56)
        Me.Panel4.Controls.Add(Me.Label54)
        Me.Panel4.Controls.Add(Me.Checks5)
        Me.Panel4.Controls.Add(Me.Checks4)
        Me.Panel4.Controls.Add(Me.Checks3)
        Me.Panel4.Controls.Add(Me.Checks2)
        Me.Panel4.Controls.Add(Me.Label53)
        Me.Panel4.Controls.Add(Me.Label52)
        Me.Panel4.Controls.Add(Me.Label51)
        Me.Panel4.Controls.Add(Me.Label50)
        Me.Panel4.Controls.Add(Me.Label49)
        Me.Panel4.Controls.Add(Me.Label48)
        Me.Panel4.Controls.Add(Me.Checks1)
        Me.Panel4.Controls.Add(Me.Label55)
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel4.Location = New System.Drawing.Point(8, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(818, 530)
        Me.Panel4.TabIndex = 164
        Me.Checks20.BackColor = System.Drawing.Color.White
        Me.Checks20.Location = New System.Drawing.Point(560, 368)
        Me.Checks20.Name = "Checks20"
        Me.Checks20.Size = New System.Drawing.Size(160, 24)
        Me.Checks20.TabIndex = 226
        Me.Checks19.BackColor = System.Drawing.Color.White
        Me.Checks19.Location = New System.Drawing.Point(560, 340)
        Me.Checks19.Name = "Checks19"
        Me.Checks19.Size = New System.Drawing.Size(160, 24)
        Me.Checks19.TabIndex = 225
        Me.Checks18.BackColor = System.Drawing.Color.White
        Me.Checks18.Location = New System.Drawing.Point(560, 312)
        Me.Checks18.Name = "Checks18"
        Me.Checks18.Size = New System.Drawing.Size(160, 24)
        Me.Checks18.TabIndex = 224
        Me.Checks17.BackColor = System.Drawing.Color.White
        Me.Checks17.Location = New System.Drawing.Point(560, 284)
        Me.Checks17.Name = "Checks17"
        Me.Checks17.Size = New System.Drawing.Size(160, 24)
        Me.Checks17.TabIndex = 223
        Me.Checks16.BackColor = System.Drawing.Color.White
        Me.Checks16.Location = New System.Drawing.Point(560, 256)
        Me.Checks16.Name = "Checks16"
        Me.Checks16.Size = New System.Drawing.Size(160, 24)
        Me.Checks16.TabIndex = 222
        Me.Label78.Location = New System.Drawing.Point(392, 376)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(168, 16)
        Me.Label78.TabIndex = 221
        Me.Label78.Text = "Outros"
        Me.Label79.Location = New System.Drawing.Point(392, 348)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(168, 16)
        Me.Label79.TabIndex = 220
        Me.Label79.Text = "Plástico (P.V.C., ...)"
        Me.Label80.Location = New System.Drawing.Point(392, 320)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(168, 16)
        Me.Label80.TabIndex = 219
        Me.Label80.Text = "Chapa de aceiro"
        Me.Label81.Location = New System.Drawing.Point(392, 288)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(168, 16)
        Me.Label81.TabIndex = 218
        Me.Label81.Text = "Aluminio"
        Me.Label82.Location = New System.Drawing.Point(392, 260)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(168, 16)
        Me.Label82.TabIndex = 217
        Me.Label82.Text = "Madeira"
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(376, 232)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(168, 23)
        Me.Label83.TabIndex = 216
        Me.Label83.Text = "Carpintería exterior"
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Location = New System.Drawing.Point(688, 64)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(32, 16)
        Me.Label73.TabIndex = 215
        Me.Label73.Text = "K"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Location = New System.Drawing.Point(656, 64)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(32, 16)
        Me.Label74.TabIndex = 214
        Me.Label74.Text = "J"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Location = New System.Drawing.Point(624, 64)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(32, 16)
        Me.Label75.TabIndex = 213
        Me.Label75.Text = "I"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Location = New System.Drawing.Point(592, 64)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(32, 16)
        Me.Label76.TabIndex = 212
        Me.Label76.Text = "H"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Location = New System.Drawing.Point(560, 64)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(32, 16)
        Me.Label77.TabIndex = 211
        Me.Label77.Text = "G"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Checks15.BackColor = System.Drawing.Color.White
        Me.Checks15.Location = New System.Drawing.Point(560, 192)
        Me.Checks15.Name = "Checks15"
        Me.Checks15.Size = New System.Drawing.Size(160, 24)
        Me.Checks15.TabIndex = 210
        Me.Checks14.BackColor = System.Drawing.Color.White
        Me.Checks14.Location = New System.Drawing.Point(560, 164)
        Me.Checks14.Name = "Checks14"
        Me.Checks14.Size = New System.Drawing.Size(160, 24)
        Me.Checks14.TabIndex = 209
        Me.Checks13.BackColor = System.Drawing.Color.White
        Me.Checks13.Location = New System.Drawing.Point(560, 136)
        Me.Checks13.Name = "Checks13"
        Me.Checks13.Size = New System.Drawing.Size(160, 24)
        Me.Checks13.TabIndex = 208
        Me.Checks12.BackColor = System.Drawing.Color.White
        Me.Checks12.Location = New System.Drawing.Point(560, 108)
        Me.Checks12.Name = "Checks12"
        Me.Checks12.Size = New System.Drawing.Size(160, 24)
        Me.Checks12.TabIndex = 207
        Me.Checks11.BackColor = System.Drawing.Color.White
        Me.Checks11.Location = New System.Drawing.Point(560, 80)
        Me.Checks11.Name = "Checks11"
        Me.Checks11.Size = New System.Drawing.Size(160, 24)
        Me.Checks11.TabIndex = 206
        Me.Label67.Location = New System.Drawing.Point(392, 200)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(168, 16)
        Me.Label67.TabIndex = 205
        Me.Label67.Text = "Outros"
        Me.Label68.Location = New System.Drawing.Point(388, 164)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(168, 32)
        Me.Label68.TabIndex = 204
        Me.Label68.Text = "Revestimiento continuo (Estuco,etc)"
        Me.Label69.Location = New System.Drawing.Point(392, 144)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(168, 16)
        Me.Label69.TabIndex = 203
        Me.Label69.Text = "Fachadas lixeiras"
        Me.Label70.Location = New System.Drawing.Point(392, 120)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(168, 16)
        Me.Label70.TabIndex = 202
        Me.Label70.Text = "Pétreos"
        Me.Label71.Location = New System.Drawing.Point(392, 92)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(168, 16)
        Me.Label71.TabIndex = 201
        Me.Label71.Text = "Cerámicos"
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(376, 56)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(168, 23)
        Me.Label72.TabIndex = 200
        Me.Label72.Text = "Cerramiento exterior"
        Me.Label60.Location = New System.Drawing.Point(32, 436)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(168, 16)
        Me.Label60.TabIndex = 199
        Me.Label60.Text = "Inclinada"
        Me.Label61.Location = New System.Drawing.Point(32, 412)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(168, 16)
        Me.Label61.TabIndex = 198
        Me.Label61.Text = "Plana (< 5%)"
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(16, 380)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(168, 23)
        Me.Label66.TabIndex = 197
        Me.Label66.Text = "Cuberta"
        Me.Label62.Location = New System.Drawing.Point(32, 316)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(168, 16)
        Me.Label62.TabIndex = 196
        Me.Label62.Text = "Otros"
        Me.Label63.Location = New System.Drawing.Point(32, 292)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(168, 16)
        Me.Label63.TabIndex = 195
        Me.Label63.Text = "Bidireccional"
        Me.Label64.Location = New System.Drawing.Point(32, 256)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(168, 32)
        Me.Label64.TabIndex = 194
        Me.Label64.Text = "Unidireccional (viguetas e bovedillas)"
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(16, 232)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(168, 23)
        Me.Label65.TabIndex = 193
        Me.Label65.Text = "Estructura horizontal"
        Me.Checks10.BackColor = System.Drawing.Color.White
        Me.Checks10.Location = New System.Drawing.Point(200, 432)
        Me.Checks10.Name = "Checks10"
        Me.Checks10.Size = New System.Drawing.Size(160, 24)
        Me.Checks10.TabIndex = 192
        Me.Checks9.BackColor = System.Drawing.Color.White
        Me.Checks9.Location = New System.Drawing.Point(200, 404)
        Me.Checks9.Name = "Checks9"
        Me.Checks9.Size = New System.Drawing.Size(160, 24)
        Me.Checks9.TabIndex = 191
        Me.Checks8.BackColor = System.Drawing.Color.White
        Me.Checks8.Location = New System.Drawing.Point(200, 312)
        Me.Checks8.Name = "Checks8"
        Me.Checks8.Size = New System.Drawing.Size(160, 24)
        Me.Checks8.TabIndex = 190
        Me.Checks7.BackColor = System.Drawing.Color.White
        Me.Checks7.Location = New System.Drawing.Point(200, 284)
        Me.Checks7.Name = "Checks7"
        Me.Checks7.Size = New System.Drawing.Size(160, 24)
        Me.Checks7.TabIndex = 189
        Me.Checks6.BackColor = System.Drawing.Color.White
        Me.Checks6.Location = New System.Drawing.Point(200, 256)
        Me.Checks6.Name = "Checks6"
        Me.Checks6.Size = New System.Drawing.Size(160, 24)
        Me.Checks6.TabIndex = 188
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Location = New System.Drawing.Point(328, 64)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(32, 16)
        Me.Label59.TabIndex = 187
        Me.Label59.Text = "K"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Location = New System.Drawing.Point(296, 64)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(32, 16)
        Me.Label58.TabIndex = 186
        Me.Label58.Text = "J"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Location = New System.Drawing.Point(264, 64)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(32, 16)
        Me.Label57.TabIndex = 185
        Me.Label57.Text = "I"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Location = New System.Drawing.Point(232, 64)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(32, 16)
        Me.Label56.TabIndex = 184
        Me.Label56.Text = "H"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Location = New System.Drawing.Point(200, 64)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(32, 16)
        Me.Label54.TabIndex = 183
        Me.Label54.Text = "G"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Checks5.BackColor = System.Drawing.Color.White
        Me.Checks5.Location = New System.Drawing.Point(200, 192)
        Me.Checks5.Name = "Checks5"
        Me.Checks5.Size = New System.Drawing.Size(160, 24)
        Me.Checks5.TabIndex = 167
        Me.Checks4.BackColor = System.Drawing.Color.White
        Me.Checks4.Location = New System.Drawing.Point(200, 164)
        Me.Checks4.Name = "Checks4"
        Me.Checks4.Size = New System.Drawing.Size(160, 24)
        Me.Checks4.TabIndex = 166
        Me.Checks3.BackColor = System.Drawing.Color.White
        Me.Checks3.Location = New System.Drawing.Point(200, 136)
        Me.Checks3.Name = "Checks3"
        Me.Checks3.Size = New System.Drawing.Size(160, 24)
        Me.Checks3.TabIndex = 165
        Me.Checks2.BackColor = System.Drawing.Color.White
        Me.Checks2.Location = New System.Drawing.Point(200, 108)
        Me.Checks2.Name = "Checks2"
        Me.Checks2.Size = New System.Drawing.Size(160, 24)
        Me.Checks2.TabIndex = 164
        Me.Label53.Location = New System.Drawing.Point(32, 196)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(168, 16)
        Me.Label53.TabIndex = 163
    End Sub

End Class
