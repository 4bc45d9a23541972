Partial Class ficha_estadistica_edificacion
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label53
        '
        Me.Label53.Text = "Outros"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(32, 168)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(168, 16)
        Me.Label52.TabIndex = 162
        Me.Label52.Text = "Mixta"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(32, 140)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(168, 16)
        Me.Label51.TabIndex = 161
        Me.Label51.Text = "Muros de carga"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(32, 112)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(168, 16)
        Me.Label50.TabIndex = 160
        Me.Label50.Text = "Metálica"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(32, 84)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(168, 16)
        Me.Label49.TabIndex = 159
        Me.Label49.Text = "Formigón armado"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(16, 56)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(168, 23)
        Me.Label48.TabIndex = 158
        Me.Label48.Text = "Estructura vertical"
        '
        'Checks1
        '
        Me.Checks1.BackColor = System.Drawing.Color.White
        Me.Checks1.Location = New System.Drawing.Point(200, 80)
        Me.Checks1.Name = "Checks1"
        Me.Checks1.Size = New System.Drawing.Size(160, 24)
        Me.Checks1.TabIndex = 157
        '
        'Label55
        '
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Location = New System.Drawing.Point(8, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(752, 16)
        Me.Label55.TabIndex = 156
        Me.Label55.Text = "Tipoloxía constructiva"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label105)
        Me.Panel5.Controls.Add(Me.Checks35)
        Me.Panel5.Controls.Add(Me.Checks34)
        Me.Panel5.Controls.Add(Me.Checks33)
        Me.Panel5.Controls.Add(Me.Checks32)
        Me.Panel5.Controls.Add(Me.Checks31)
        Me.Panel5.Controls.Add(Me.Checks30)
        Me.Panel5.Controls.Add(Me.Checks29)
        Me.Panel5.Controls.Add(Me.Label100)
        Me.Panel5.Controls.Add(Me.Label101)
        Me.Panel5.Controls.Add(Me.Label102)
        Me.Panel5.Controls.Add(Me.Label103)
        Me.Panel5.Controls.Add(Me.Label104)
        Me.Panel5.Controls.Add(Me.Label93)
        Me.Panel5.Controls.Add(Me.Label94)
        Me.Panel5.Controls.Add(Me.Label95)
        Me.Panel5.Controls.Add(Me.Label96)
        Me.Panel5.Controls.Add(Me.Label97)
        Me.Panel5.Controls.Add(Me.Label98)
        Me.Panel5.Controls.Add(Me.Label99)
        Me.Panel5.Controls.Add(Me.Checks28)
        Me.Panel5.Controls.Add(Me.Label92)
        Me.Panel5.Controls.Add(Me.Checks27)
        Me.Panel5.Controls.Add(Me.Label91)
        Me.Panel5.Controls.Add(Me.Checks26)
        Me.Panel5.Controls.Add(Me.Label90)
        Me.Panel5.Controls.Add(Me.Label108)
        Me.Panel5.Controls.Add(Me.Label109)
        Me.Panel5.Controls.Add(Me.Label110)
        Me.Panel5.Controls.Add(Me.Label111)
        Me.Panel5.Controls.Add(Me.Label112)
        Me.Panel5.Controls.Add(Me.Checks25)
        Me.Panel5.Controls.Add(Me.Checks24)
        Me.Panel5.Controls.Add(Me.Checks23)
        Me.Panel5.Controls.Add(Me.Checks22)
        Me.Panel5.Controls.Add(Me.Label89)
        Me.Panel5.Controls.Add(Me.Label88)
        Me.Panel5.Controls.Add(Me.Label87)
        Me.Panel5.Controls.Add(Me.Label86)
        Me.Panel5.Controls.Add(Me.Label84)
        Me.Panel5.Controls.Add(Me.Checks21)
        Me.Panel5.Controls.Add(Me.Label119)
        Me.Panel5.Controls.Add(Me.Label85)
        Me.Panel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel5.Location = New System.Drawing.Point(8, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(818, 530)
        Me.Panel5.TabIndex = 165
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(392, 60)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(204, 28)
        Me.Label105.TabIndex = 247
        Me.Label105.Text = "Enerxía por tipo de edificio"
        '
        'Checks35
        '
        Me.Checks35.BackColor = System.Drawing.Color.White
        Me.Checks35.Location = New System.Drawing.Point(596, 276)
        Me.Checks35.Name = "Checks35"
        Me.Checks35.Size = New System.Drawing.Size(160, 24)
        Me.Checks35.TabIndex = 246
        '
        'Checks34
        '
        Me.Checks34.BackColor = System.Drawing.Color.White
        Me.Checks34.Location = New System.Drawing.Point(596, 248)
        Me.Checks34.Name = "Checks34"
        Me.Checks34.Size = New System.Drawing.Size(160, 24)
        Me.Checks34.TabIndex = 245
        '
        'Checks33
        '
        Me.Checks33.BackColor = System.Drawing.Color.White
        Me.Checks33.Location = New System.Drawing.Point(596, 220)
        Me.Checks33.Name = "Checks33"
        Me.Checks33.Size = New System.Drawing.Size(160, 24)
        Me.Checks33.TabIndex = 244
        '
        'Checks32
        '
        Me.Checks32.BackColor = System.Drawing.Color.White
        Me.Checks32.Location = New System.Drawing.Point(596, 192)
        Me.Checks32.Name = "Checks32"
        Me.Checks32.Size = New System.Drawing.Size(160, 24)
        Me.Checks32.TabIndex = 243
        '
        'Checks31
        '
        Me.Checks31.BackColor = System.Drawing.Color.White
        Me.Checks31.Location = New System.Drawing.Point(596, 164)
        Me.Checks31.Name = "Checks31"
        Me.Checks31.Size = New System.Drawing.Size(160, 24)
        Me.Checks31.TabIndex = 242
        '
        'Checks30
        '
        Me.Checks30.BackColor = System.Drawing.Color.White
        Me.Checks30.Location = New System.Drawing.Point(596, 136)
        Me.Checks30.Name = "Checks30"
        Me.Checks30.Size = New System.Drawing.Size(160, 24)
        Me.Checks30.TabIndex = 241
        '
        'Checks29
        '
        Me.Checks29.BackColor = System.Drawing.Color.White
        Me.Checks29.Location = New System.Drawing.Point(596, 108)
        Me.Checks29.Name = "Checks29"
        Me.Checks29.Size = New System.Drawing.Size(160, 24)
        Me.Checks29.TabIndex = 240
        '
        'Label100
        '
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100.Location = New System.Drawing.Point(724, 92)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(32, 12)
        Me.Label100.TabIndex = 239
        Me.Label100.Text = "K"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.Location = New System.Drawing.Point(692, 92)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(32, 12)
        Me.Label101.TabIndex = 238
        Me.Label101.Text = "J"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.Location = New System.Drawing.Point(660, 92)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(32, 12)
        Me.Label102.TabIndex = 237
        Me.Label102.Text = "I"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.Location = New System.Drawing.Point(628, 92)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(32, 12)
        Me.Label103.TabIndex = 236
        Me.Label103.Text = "H"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.Location = New System.Drawing.Point(596, 92)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(32, 12)
        Me.Label104.TabIndex = 235
        Me.Label104.Text = "G"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(392, 112)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(224, 16)
        Me.Label93.TabIndex = 234
        Me.Label93.Text = "Electricidade"
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(392, 140)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(224, 16)
        Me.Label94.TabIndex = 233
        Me.Label94.Text = "Combustible sólido"
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(392, 168)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(224, 16)
        Me.Label95.TabIndex = 232
        Me.Label95.Text = "Gas cidade ou natural"
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(392, 196)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(224, 16)
        Me.Label96.TabIndex = 231
        Me.Label96.Text = "Outro combustible gasoso (G.L.P.)"
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(392, 224)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(224, 16)
        Me.Label97.TabIndex = 230
        Me.Label97.Text = "combustible líquido"
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(392, 252)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(224, 16)
        Me.Label98.TabIndex = 229
        Me.Label98.Text = "Enerxía solar"
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(392, 280)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(224, 16)
        Me.Label99.TabIndex = 228
        Me.Label99.Text = "Outro tipo de enerxía"
        '
        'Checks28
        '
        Me.Checks28.BackColor = System.Drawing.Color.White
        Me.Checks28.Location = New System.Drawing.Point(224, 304)
        Me.Checks28.Name = "Checks28"
        Me.Checks28.Size = New System.Drawing.Size(160, 24)
        Me.Checks28.TabIndex = 227
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(12, 312)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(224, 16)
        Me.Label92.TabIndex = 226
        Me.Label92.Text = "Tratamento doutros residuos"
        '
        'Checks27
        '
        Me.Checks27.BackColor = System.Drawing.Color.White
        Me.Checks27.Location = New System.Drawing.Point(224, 276)
        Me.Checks27.Name = "Checks27"
        Me.Checks27.Size = New System.Drawing.Size(160, 24)
        Me.Checks27.TabIndex = 225
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(12, 284)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(224, 16)
        Me.Label91.TabIndex = 224
        Me.Label91.Text = "Tratamento de aguas residuais"
        '
        'Checks26
        '
        Me.Checks26.BackColor = System.Drawing.Color.White
        Me.Checks26.Location = New System.Drawing.Point(224, 248)
        Me.Checks26.Name = "Checks26"
        Me.Checks26.Size = New System.Drawing.Size(160, 24)
        Me.Checks26.TabIndex = 223
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(12, 256)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(224, 16)
        Me.Label90.TabIndex = 222
        Me.Label90.Text = "Ascensores e montacargas"
        '
        'Label108
        '
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Location = New System.Drawing.Point(352, 92)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(32, 12)
        Me.Label108.TabIndex = 187
        Me.Label108.Text = "K"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.Location = New System.Drawing.Point(320, 92)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(32, 12)
        Me.Label109.TabIndex = 186
        Me.Label109.Text = "J"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Location = New System.Drawing.Point(288, 92)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(32, 12)
        Me.Label110.TabIndex = 185
        Me.Label110.Text = "I"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Location = New System.Drawing.Point(256, 92)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(32, 12)
        Me.Label111.TabIndex = 184
        Me.Label111.Text = "H"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Location = New System.Drawing.Point(224, 92)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(32, 12)
        Me.Label112.TabIndex = 183
        Me.Label112.Text = "G"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Checks25
        '
        Me.Checks25.BackColor = System.Drawing.Color.White
        Me.Checks25.Location = New System.Drawing.Point(224, 220)
        Me.Checks25.Name = "Checks25"
        Me.Checks25.Size = New System.Drawing.Size(160, 24)
        Me.Checks25.TabIndex = 167
        '
        'Checks24
        '
        Me.Checks24.BackColor = System.Drawing.Color.White
        Me.Checks24.Location = New System.Drawing.Point(224, 192)
        Me.Checks24.Name = "Checks24"
        Me.Checks24.Size = New System.Drawing.Size(160, 24)
        Me.Checks24.TabIndex = 166
        '
        'Checks23
        '
        Me.Checks23.BackColor = System.Drawing.Color.White
        Me.Checks23.Location = New System.Drawing.Point(224, 164)
        Me.Checks23.Name = "Checks23"
        Me.Checks23.Size = New System.Drawing.Size(160, 24)
        Me.Checks23.TabIndex = 165
        '
        'Checks22
        '
        Me.Checks22.BackColor = System.Drawing.Color.White
        Me.Checks22.Location = New System.Drawing.Point(224, 136)
        Me.Checks22.Name = "Checks22"
        Me.Checks22.Size = New System.Drawing.Size(160, 24)
        Me.Checks22.TabIndex = 164
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(12, 228)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(224, 16)
        Me.Label89.TabIndex = 163
        Me.Label89.Text = "Refrixeración"
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(12, 200)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(224, 16)
        Me.Label88.TabIndex = 162
        Me.Label88.Text = "Calefacción"
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(12, 172)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(224, 16)
        Me.Label87.TabIndex = 161
        Me.Label87.Text = "Auga quente"
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(12, 144)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(224, 16)
        Me.Label86.TabIndex = 160
        Me.Label86.Text = "Subministración de agua potable"
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(8, 64)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(212, 24)
        Me.Label84.TabIndex = 158
        Me.Label84.Text = "Instalación por tipo de edificio"
        '
        'Checks21
        '
        Me.Checks21.BackColor = System.Drawing.Color.White
        Me.Checks21.Location = New System.Drawing.Point(224, 108)
        Me.Checks21.Name = "Checks21"
        Me.Checks21.Size = New System.Drawing.Size(160, 24)
        Me.Checks21.TabIndex = 157
        '
        'Label119
        '
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label119.Location = New System.Drawing.Point(8, 16)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(752, 16)
        Me.Label119.TabIndex = 156
        Me.Label119.Text = "Instalacións dos edificios que se van construir"
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(12, 116)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(224, 16)
        Me.Label85.TabIndex = 159
        Me.Label85.Text = "Evacuación de aguas residuais"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Textbox_num140)
        Me.Panel6.Controls.Add(Me.Textbox_num139)
        Me.Panel6.Controls.Add(Me.Textbox_num138)
        Me.Panel6.Controls.Add(Me.Textbox_num137)
        Me.Panel6.Controls.Add(Me.Textbox_num136)
        Me.Panel6.Controls.Add(Me.Textbox_num135)
        Me.Panel6.Controls.Add(Me.Textbox_num134)
        Me.Panel6.Controls.Add(Me.Textbox_num133)
        Me.Panel6.Controls.Add(Me.Textbox_num132)
        Me.Panel6.Controls.Add(Me.Textbox_num131)
        Me.Panel6.Controls.Add(Me.Textbox_num130)
        Me.Panel6.Controls.Add(Me.Textbox_num129)
        Me.Panel6.Controls.Add(Me.Textbox_num128)
        Me.Panel6.Controls.Add(Me.Textbox_num127)
        Me.Panel6.Controls.Add(Me.Textbox_num126)
        Me.Panel6.Controls.Add(Me.Textbox_num125)
        Me.Panel6.Controls.Add(Me.Textbox_num124)
        Me.Panel6.Controls.Add(Me.Textbox_num123)
        Me.Panel6.Controls.Add(Me.Textbox_num122)
        Me.Panel6.Controls.Add(Me.Textbox_num121)
        Me.Panel6.Controls.Add(Me.Textbox_num120)
        Me.Panel6.Controls.Add(Me.Textbox_num119)
        Me.Panel6.Controls.Add(Me.Textbox_num118)
        Me.Panel6.Controls.Add(Me.Textbox_num117)
        Me.Panel6.Controls.Add(Me.Textbox_num116)
        Me.Panel6.Controls.Add(Me.Textbox_num115)
        Me.Panel6.Controls.Add(Me.Textbox_num114)
        Me.Panel6.Controls.Add(Me.Textbox_num113)
        Me.Panel6.Controls.Add(Me.Textbox_num112)
        Me.Panel6.Controls.Add(Me.Textbox_num111)
        Me.Panel6.Controls.Add(Me.Textbox_num110)
        Me.Panel6.Controls.Add(Me.Textbox_num109)
        Me.Panel6.Controls.Add(Me.Textbox_num108)
        Me.Panel6.Controls.Add(Me.Textbox_num107)
        Me.Panel6.Controls.Add(Me.Textbox_num106)
        Me.Panel6.Controls.Add(Me.Textbox_num105)
        Me.Panel6.Controls.Add(Me.Textbox_num104)
        Me.Panel6.Controls.Add(Me.Textbox_num103)
        Me.Panel6.Controls.Add(Me.Textbox_num102)
        Me.Panel6.Controls.Add(Me.Textbox_num101)
        Me.Panel6.Controls.Add(Me.Textbox_num100)
        Me.Panel6.Controls.Add(Me.Textbox_num99)
        Me.Panel6.Controls.Add(Me.Textbox_num98)
        Me.Panel6.Controls.Add(Me.Textbox_num97)
        Me.Panel6.Controls.Add(Me.Textbox_num96)
        Me.Panel6.Controls.Add(Me.Textbox_num95)
        Me.Panel6.Controls.Add(Me.Textbox_num94)
        Me.Panel6.Controls.Add(Me.Textbox_num93)
        Me.Panel6.Controls.Add(Me.Textbox_num92)
        Me.Panel6.Controls.Add(Me.Textbox_num91)
        Me.Panel6.Controls.Add(Me.Textbox_num90)
        Me.Panel6.Controls.Add(Me.Textbox_num89)
        Me.Panel6.Controls.Add(Me.Textbox_num88)
        Me.Panel6.Controls.Add(Me.Textbox_num87)
        Me.Panel6.Controls.Add(Me.Textbox_num86)
        Me.Panel6.Controls.Add(Me.Textbox_num85)
        Me.Panel6.Controls.Add(Me.Textbox_num84)
        Me.Panel6.Controls.Add(Me.Textbox_num83)
        Me.Panel6.Controls.Add(Me.Textbox_num82)
        Me.Panel6.Controls.Add(Me.Textbox_num81)
        Me.Panel6.Controls.Add(Me.Textbox_num80)
        Me.Panel6.Controls.Add(Me.Textbox_num79)
        Me.Panel6.Controls.Add(Me.Textbox_num78)
        Me.Panel6.Controls.Add(Me.Textbox_num77)
        Me.Panel6.Controls.Add(Me.Textbox_num76)
        Me.Panel6.Controls.Add(Me.Textbox_num75)
        Me.Panel6.Controls.Add(Me.Textbox_num74)
        Me.Panel6.Controls.Add(Me.Textbox_num73)
        Me.Panel6.Controls.Add(Me.Textbox_num72)
        Me.Panel6.Controls.Add(Me.Textbox_num71)
        Me.Panel6.Controls.Add(Me.Textbox_num70)
        Me.Panel6.Controls.Add(Me.Textbox_num69)
        Me.Panel6.Controls.Add(Me.Textbox_num68)
        Me.Panel6.Controls.Add(Me.Textbox_num67)
        Me.Panel6.Controls.Add(Me.Textbox_num66)
        Me.Panel6.Controls.Add(Me.Textbox_num65)
        Me.Panel6.Controls.Add(Me.Textbox_num64)
        Me.Panel6.Controls.Add(Me.Textbox_num63)
        Me.Panel6.Controls.Add(Me.Textbox_num62)
        Me.Panel6.Controls.Add(Me.Textbox_num61)
        Me.Panel6.Controls.Add(Me.Checks55)
        Me.Panel6.Controls.Add(Me.Checks54)
        Me.Panel6.Controls.Add(Me.Checks53)
        Me.Panel6.Controls.Add(Me.Checks52)
        Me.Panel6.Controls.Add(Me.Checks51)
        Me.Panel6.Controls.Add(Me.Checks50)
        Me.Panel6.Controls.Add(Me.Checks49)
        Me.Panel6.Controls.Add(Me.Checks48)
        Me.Panel6.Controls.Add(Me.Checks47)
        Me.Panel6.Controls.Add(Me.Checks46)
        Me.Panel6.Controls.Add(Me.Checks45)
        Me.Panel6.Controls.Add(Me.Checks44)
        Me.Panel6.Controls.Add(Me.Checks43)
        Me.Panel6.Controls.Add(Me.Label142)
        Me.Panel6.Controls.Add(Me.Label141)
        Me.Panel6.Controls.Add(Me.Label140)
        Me.Panel6.Controls.Add(Me.Label139)
        Me.Panel6.Controls.Add(Me.Label137)
        Me.Panel6.Controls.Add(Me.Label136)
        Me.Panel6.Controls.Add(Me.Label135)
        Me.Panel6.Controls.Add(Me.Label134)
        Me.Panel6.Controls.Add(Me.Label133)
        Me.Panel6.Controls.Add(Me.Label132)
        Me.Panel6.Controls.Add(Me.Label131)
        Me.Panel6.Controls.Add(Me.Label130)
        Me.Panel6.Controls.Add(Me.Label129)
        Me.Panel6.Controls.Add(Me.Label128)
        Me.Panel6.Controls.Add(Me.Label127)
        Me.Panel6.Controls.Add(Me.Label126)
        Me.Panel6.Controls.Add(Me.Label124)
        Me.Panel6.Controls.Add(Me.Label123)
        Me.Panel6.Controls.Add(Me.Label122)
        Me.Panel6.Controls.Add(Me.Label121)
        Me.Panel6.Controls.Add(Me.Label120)
        Me.Panel6.Controls.Add(Me.Label118)
        Me.Panel6.Controls.Add(Me.Label125)
        Me.Panel6.Controls.Add(Me.Label106)
        Me.Panel6.Controls.Add(Me.Checks36)
        Me.Panel6.Controls.Add(Me.Checks37)
        Me.Panel6.Controls.Add(Me.Checks38)
        Me.Panel6.Controls.Add(Me.Checks39)
        Me.Panel6.Controls.Add(Me.Checks40)
        Me.Panel6.Controls.Add(Me.Checks41)
        Me.Panel6.Controls.Add(Me.Checks42)
        Me.Panel6.Controls.Add(Me.Label107)
        Me.Panel6.Controls.Add(Me.Label113)
        Me.Panel6.Controls.Add(Me.Label114)
        Me.Panel6.Controls.Add(Me.Label115)
        Me.Panel6.Controls.Add(Me.Label116)
        Me.Panel6.Controls.Add(Me.Label117)
        Me.Panel6.Controls.Add(Me.Label138)
        Me.Panel6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel6.Location = New System.Drawing.Point(8, 32)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(818, 530)
        Me.Panel6.TabIndex = 166
        Me.Panel6.Tag = "5"
        '
        'Textbox_num140
        '
        Me.Textbox_num140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num140.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num140.Location = New System.Drawing.Point(468, 452)
        Me.Textbox_num140.Name = "Textbox_num140"
        Me.Textbox_num140.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num140.TabIndex = 410
        Me.Textbox_num140.Text = "0"
        Me.Textbox_num140.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num139
        '
        Me.Textbox_num139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num139.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num139.Location = New System.Drawing.Point(468, 432)
        Me.Textbox_num139.Name = "Textbox_num139"
        Me.Textbox_num139.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num139.TabIndex = 409
        Me.Textbox_num139.Text = "0"
        Me.Textbox_num139.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num138
        '
        Me.Textbox_num138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num138.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num138.Location = New System.Drawing.Point(468, 412)
        Me.Textbox_num138.Name = "Textbox_num138"
        Me.Textbox_num138.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num138.TabIndex = 408
        Me.Textbox_num138.Text = "0"
        Me.Textbox_num138.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num137
        '
        Me.Textbox_num137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num137.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num137.Location = New System.Drawing.Point(468, 392)
        Me.Textbox_num137.Name = "Textbox_num137"
        Me.Textbox_num137.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num137.TabIndex = 407
        Me.Textbox_num137.Text = "0"
        Me.Textbox_num137.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num136
        '
        Me.Textbox_num136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num136.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num136.Location = New System.Drawing.Point(468, 372)
        Me.Textbox_num136.Name = "Textbox_num136"
        Me.Textbox_num136.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num136.TabIndex = 406
        Me.Textbox_num136.Text = "0"
        Me.Textbox_num136.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num135
        '
        Me.Textbox_num135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num135.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num135.Location = New System.Drawing.Point(468, 352)
        Me.Textbox_num135.Name = "Textbox_num135"
        Me.Textbox_num135.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num135.TabIndex = 405
        Me.Textbox_num135.Text = "0"
        Me.Textbox_num135.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num134
        '
        Me.Textbox_num134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num134.Location = New System.Drawing.Point(468, 332)
        Me.Textbox_num134.Name = "Textbox_num134"
        Me.Textbox_num134.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num134.TabIndex = 404
        Me.Textbox_num134.Text = "0"
        Me.Textbox_num134.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num133
        '
        Me.Textbox_num133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num133.Location = New System.Drawing.Point(468, 312)
        Me.Textbox_num133.Name = "Textbox_num133"
        Me.Textbox_num133.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num133.TabIndex = 403
        Me.Textbox_num133.Text = "0"
        Me.Textbox_num133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num132
        '
        Me.Textbox_num132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num132.Location = New System.Drawing.Point(468, 292)
        Me.Textbox_num132.Name = "Textbox_num132"
        Me.Textbox_num132.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num132.TabIndex = 402
        Me.Textbox_num132.Text = "0"
        Me.Textbox_num132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num131
        '
        Me.Textbox_num131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num131.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num131.Location = New System.Drawing.Point(468, 272)
        Me.Textbox_num131.Name = "Textbox_num131"
        Me.Textbox_num131.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num131.TabIndex = 401
        Me.Textbox_num131.Text = "0"
        Me.Textbox_num131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num130
        '
        Me.Textbox_num130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num130.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num130.Location = New System.Drawing.Point(468, 252)
        Me.Textbox_num130.Name = "Textbox_num130"
        Me.Textbox_num130.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num130.TabIndex = 400
        Me.Textbox_num130.Text = "0"
        Me.Textbox_num130.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num129
        '
        Me.Textbox_num129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num129.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num129.Location = New System.Drawing.Point(468, 232)
        Me.Textbox_num129.Name = "Textbox_num129"
        Me.Textbox_num129.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num129.TabIndex = 399
        Me.Textbox_num129.Text = "0"
        Me.Textbox_num129.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num128
        '
        Me.Textbox_num128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num128.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num128.Location = New System.Drawing.Point(468, 212)
        Me.Textbox_num128.Name = "Textbox_num128"
        Me.Textbox_num128.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num128.TabIndex = 398
        Me.Textbox_num128.Text = "0"
        Me.Textbox_num128.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num127
        '
        Me.Textbox_num127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num127.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num127.Location = New System.Drawing.Point(468, 192)
        Me.Textbox_num127.Name = "Textbox_num127"
        Me.Textbox_num127.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num127.TabIndex = 397
        Me.Textbox_num127.Text = "0"
        Me.Textbox_num127.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num126
        '
        Me.Textbox_num126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num126.Location = New System.Drawing.Point(468, 172)
        Me.Textbox_num126.Name = "Textbox_num126"
        Me.Textbox_num126.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num126.TabIndex = 396
        Me.Textbox_num126.Text = "0"
        Me.Textbox_num126.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num125
        '
        Me.Textbox_num125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox_num125.Location = New System.Drawing.Point(468, 152)
        Me.Textbox_num125.Name = "Textbox_num125"
        Me.Textbox_num125.Size = New System.Drawing.Size(60, 20)
        Me.Textbox_num125.TabIndex = 395
        Me.Textbox_num125.Text = "0"
        Me.Textbox_num125.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
    End Sub

End Class
