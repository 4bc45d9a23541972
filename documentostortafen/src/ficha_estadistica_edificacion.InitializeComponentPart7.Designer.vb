Partial Class ficha_estadistica_edificacion
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.CheckBox27.Location = New System.Drawing.Point(416, 160)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(344, 24)
        Me.CheckBox27.TabIndex = 278
        Me.CheckBox27.Text = "Elementos de acabados interiores"
        '
        'CheckBox26
        '
        Me.CheckBox26.Location = New System.Drawing.Point(416, 128)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(344, 24)
        Me.CheckBox26.TabIndex = 277
        Me.CheckBox26.Text = "Elementos de cerramento interior vertical (tabiques)"
        '
        'CheckBox25
        '
        Me.CheckBox25.Location = New System.Drawing.Point(24, 224)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(296, 40)
        Me.CheckBox25.TabIndex = 276
        Me.CheckBox25.Text = "Elementos de cerramiento interior horizontal(forxados)"
        '
        'CheckBox24
        '
        Me.CheckBox24.Location = New System.Drawing.Point(24, 192)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(288, 32)
        Me.CheckBox24.TabIndex = 275
        Me.CheckBox24.Text = "Elementos de cerramento exterior vertical(fachadas)"
        '
        'CheckBox23
        '
        Me.CheckBox23.Location = New System.Drawing.Point(24, 168)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(288, 24)
        Me.CheckBox23.TabIndex = 274
        Me.CheckBox23.Text = "Elementos de cuberta"
        '
        'CheckBox22
        '
        Me.CheckBox22.Location = New System.Drawing.Point(24, 128)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(288, 40)
        Me.CheckBox22.TabIndex = 273
        Me.CheckBox22.Text = "Elementos de cementación e/ou vigas e/ou pilares"
        '
        'Label160
        '
        Me.Label160.Location = New System.Drawing.Point(16, 104)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(232, 23)
        Me.Label160.TabIndex = 272
        Me.Label160.Text = "Reforma ou restauración de:"
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(32, 80)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(440, 16)
        Me.Label158.TabIndex = 270
        Me.Label158.Text = "Número de viviendas suprimidas"
        '
        'Label157
        '
        Me.Label157.Location = New System.Drawing.Point(32, 56)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(440, 16)
        Me.Label157.TabIndex = 268
        Me.Label157.Text = "Número de viviendas creadas"
        '
        'Label156
        '
        Me.Label156.Location = New System.Drawing.Point(32, 32)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(440, 16)
        Me.Label156.TabIndex = 265
        Me.Label156.Text = "Número de Edificios afectados pola obra"
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(8, 8)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(744, 16)
        Me.Label159.TabIndex = 261
        Me.Label159.Text = "Obras de reforma ou restauración sen baleirado do edificio ou acondicionamento de " & _
        "locais"
        '
        'Panel8_1
        '
        Me.Panel8_1.Controls.Add(Me.Textbox_num144)
        Me.Panel8_1.Controls.Add(Me.Textbox_num143)
        Me.Panel8_1.Controls.Add(Me.Textbox_num142)
        Me.Panel8_1.Controls.Add(Me.Label155)
        Me.Panel8_1.Controls.Add(Me.Label154)
        Me.Panel8_1.Controls.Add(Me.Label153)
        Me.Panel8_1.Controls.Add(Me.Label151)
        Me.Panel8_1.Location = New System.Drawing.Point(8, 248)
        Me.Panel8_1.Name = "Panel8_1"
        Me.Panel8_1.Size = New System.Drawing.Size(776, 208)
        Me.Panel8_1.TabIndex = 263
        Me.Panel8_1.Visible = False
        '
        'Textbox_num144
        '
        Me.Textbox_num144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num144.Location = New System.Drawing.Point(552, 128)
        Me.Textbox_num144.Name = "Textbox_num144"
        Me.Textbox_num144.Size = New System.Drawing.Size(200, 24)
        Me.Textbox_num144.TabIndex = 287
        Me.Textbox_num144.Text = "0"
        Me.Textbox_num144.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num143
        '
        Me.Textbox_num143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num143.Location = New System.Drawing.Point(552, 88)
        Me.Textbox_num143.Name = "Textbox_num143"
        Me.Textbox_num143.Size = New System.Drawing.Size(200, 24)
        Me.Textbox_num143.TabIndex = 286
        Me.Textbox_num143.Text = "0"
        Me.Textbox_num143.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num142
        '
        Me.Textbox_num142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num142.Location = New System.Drawing.Point(552, 48)
        Me.Textbox_num142.Name = "Textbox_num142"
        Me.Textbox_num142.Size = New System.Drawing.Size(200, 24)
        Me.Textbox_num142.TabIndex = 285
        Me.Textbox_num142.Text = "0"
        Me.Textbox_num142.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(32, 128)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(440, 24)
        Me.Label155.TabIndex = 265
        Me.Label155.Text = "Número de viviendas suprimidas"
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(32, 96)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(440, 24)
        Me.Label154.TabIndex = 264
        Me.Label154.Text = "Número de viviendas creadas"
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(32, 48)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(440, 40)
        Me.Label153.TabIndex = 262
        Me.Label153.Text = "Superficie que se amplía, ou que se reconstrúe tras ser baleirado o edificio, en m" & _
        "²"
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(16, 8)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(440, 32)
        Me.Label151.TabIndex = 261
        Me.Label151.Text = "Obras de ampliación (en horizontal ou en altura), ou baleirado de edificios conse" & _
        "rvando a fachada"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Textbox_num158)
        Me.Panel9.Controls.Add(Me.Textbox_num157)
        Me.Panel9.Controls.Add(Me.Textbox_num156)
        Me.Panel9.Controls.Add(Me.Textbox_num155)
        Me.Panel9.Controls.Add(Me.Textbox_num154)
        Me.Panel9.Controls.Add(Me.Textbox_num153)
        Me.Panel9.Controls.Add(Me.Textbox_num152)
        Me.Panel9.Controls.Add(Me.Textbox_num151)
        Me.Panel9.Controls.Add(Me.Textbox_num150)
        Me.Panel9.Controls.Add(Me.Textbox_num149)
        Me.Panel9.Controls.Add(Me.Textbox_num168)
        Me.Panel9.Controls.Add(Me.Textbox_num167)
        Me.Panel9.Controls.Add(Me.Textbox_num166)
        Me.Panel9.Controls.Add(Me.Textbox_num165)
        Me.Panel9.Controls.Add(Me.Textbox_num164)
        Me.Panel9.Controls.Add(Me.Textbox_num163)
        Me.Panel9.Controls.Add(Me.Textbox_num162)
        Me.Panel9.Controls.Add(Me.Textbox_num161)
        Me.Panel9.Controls.Add(Me.Textbox_num160)
        Me.Panel9.Controls.Add(Me.Textbox_num159)
        Me.Panel9.Controls.Add(Me.Textbox_num178)
        Me.Panel9.Controls.Add(Me.Textbox_num177)
        Me.Panel9.Controls.Add(Me.Textbox_num176)
        Me.Panel9.Controls.Add(Me.Textbox_num175)
        Me.Panel9.Controls.Add(Me.Textbox_num174)
        Me.Panel9.Controls.Add(Me.Textbox_num173)
        Me.Panel9.Controls.Add(Me.Textbox_num172)
        Me.Panel9.Controls.Add(Me.Textbox_num171)
        Me.Panel9.Controls.Add(Me.Textbox_num170)
        Me.Panel9.Controls.Add(Me.Textbox_num169)
        Me.Panel9.Controls.Add(Me.Textbox_num188)
        Me.Panel9.Controls.Add(Me.Textbox_num187)
        Me.Panel9.Controls.Add(Me.Textbox_num186)
        Me.Panel9.Controls.Add(Me.Textbox_num185)
        Me.Panel9.Controls.Add(Me.Textbox_num184)
        Me.Panel9.Controls.Add(Me.Textbox_num183)
        Me.Panel9.Controls.Add(Me.Textbox_num182)
        Me.Panel9.Controls.Add(Me.Textbox_num181)
        Me.Panel9.Controls.Add(Me.Textbox_num180)
        Me.Panel9.Controls.Add(Me.Textbox_num179)
        Me.Panel9.Controls.Add(Me.Label161)
        Me.Panel9.Controls.Add(Me.Label162)
        Me.Panel9.Controls.Add(Me.Label163)
        Me.Panel9.Controls.Add(Me.Label164)
        Me.Panel9.Controls.Add(Me.Label165)
        Me.Panel9.Controls.Add(Me.Label166)
        Me.Panel9.Controls.Add(Me.Label167)
        Me.Panel9.Controls.Add(Me.Label168)
        Me.Panel9.Controls.Add(Me.Label169)
        Me.Panel9.Controls.Add(Me.Label170)
        Me.Panel9.Controls.Add(Me.Label171)
        Me.Panel9.Controls.Add(Me.Label172)
        Me.Panel9.Controls.Add(Me.Label174)
        Me.Panel9.Controls.Add(Me.Label175)
        Me.Panel9.Controls.Add(Me.Label176)
        Me.Panel9.Controls.Add(Me.Label173)
        Me.Panel9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel9.Location = New System.Drawing.Point(8, 32)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(818, 530)
        Me.Panel9.TabIndex = 169
        '
        'Textbox_num158
        '
        Me.Textbox_num158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num158.Location = New System.Drawing.Point(616, 328)
        Me.Textbox_num158.Name = "Textbox_num158"
        Me.Textbox_num158.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num158.TabIndex = 425
        Me.Textbox_num158.Text = "0"
        Me.Textbox_num158.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num157
        '
        Me.Textbox_num157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num157.Location = New System.Drawing.Point(616, 304)
        Me.Textbox_num157.Name = "Textbox_num157"
        Me.Textbox_num157.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num157.TabIndex = 424
        Me.Textbox_num157.Text = "0"
        Me.Textbox_num157.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num156
        '
        Me.Textbox_num156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num156.Location = New System.Drawing.Point(616, 280)
        Me.Textbox_num156.Name = "Textbox_num156"
        Me.Textbox_num156.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num156.TabIndex = 423
        Me.Textbox_num156.Text = "0"
        Me.Textbox_num156.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num155
        '
        Me.Textbox_num155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num155.Location = New System.Drawing.Point(616, 256)
        Me.Textbox_num155.Name = "Textbox_num155"
        Me.Textbox_num155.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num155.TabIndex = 422
        Me.Textbox_num155.Text = "0"
        Me.Textbox_num155.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num154
        '
        Me.Textbox_num154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num154.Location = New System.Drawing.Point(616, 232)
        Me.Textbox_num154.Name = "Textbox_num154"
        Me.Textbox_num154.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num154.TabIndex = 421
        Me.Textbox_num154.Text = "0"
        Me.Textbox_num154.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num153
        '
        Me.Textbox_num153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num153.Location = New System.Drawing.Point(616, 208)
        Me.Textbox_num153.Name = "Textbox_num153"
        Me.Textbox_num153.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num153.TabIndex = 420
        Me.Textbox_num153.Text = "0"
        Me.Textbox_num153.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num152
        '
        Me.Textbox_num152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num152.Location = New System.Drawing.Point(616, 184)
        Me.Textbox_num152.Name = "Textbox_num152"
        Me.Textbox_num152.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num152.TabIndex = 419
        Me.Textbox_num152.Text = "0"
        Me.Textbox_num152.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num151
        '
        Me.Textbox_num151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num151.Location = New System.Drawing.Point(616, 160)
        Me.Textbox_num151.Name = "Textbox_num151"
        Me.Textbox_num151.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num151.TabIndex = 418
        Me.Textbox_num151.Text = "0"
        Me.Textbox_num151.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num150
        '
        Me.Textbox_num150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num150.Location = New System.Drawing.Point(616, 136)
        Me.Textbox_num150.Name = "Textbox_num150"
        Me.Textbox_num150.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num150.TabIndex = 417
        Me.Textbox_num150.Text = "0"
        Me.Textbox_num150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num149
        '
        Me.Textbox_num149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num149.Location = New System.Drawing.Point(616, 112)
        Me.Textbox_num149.Name = "Textbox_num149"
        Me.Textbox_num149.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num149.TabIndex = 416
        Me.Textbox_num149.Text = "0"
        Me.Textbox_num149.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num168
        '
        Me.Textbox_num168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num168.Location = New System.Drawing.Point(464, 328)
        Me.Textbox_num168.Name = "Textbox_num168"
        Me.Textbox_num168.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num168.TabIndex = 415
        Me.Textbox_num168.Text = "0"
        Me.Textbox_num168.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num167
        '
        Me.Textbox_num167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num167.Location = New System.Drawing.Point(464, 304)
        Me.Textbox_num167.Name = "Textbox_num167"
        Me.Textbox_num167.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num167.TabIndex = 414
        Me.Textbox_num167.Text = "0"
        Me.Textbox_num167.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num166
        '
        Me.Textbox_num166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num166.Location = New System.Drawing.Point(464, 280)
        Me.Textbox_num166.Name = "Textbox_num166"
        Me.Textbox_num166.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num166.TabIndex = 413
        Me.Textbox_num166.Text = "0"
        Me.Textbox_num166.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num165
        '
        Me.Textbox_num165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num165.Location = New System.Drawing.Point(464, 256)
        Me.Textbox_num165.Name = "Textbox_num165"
        Me.Textbox_num165.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num165.TabIndex = 412
        Me.Textbox_num165.Text = "0"
        Me.Textbox_num165.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num164
        '
        Me.Textbox_num164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num164.Location = New System.Drawing.Point(464, 232)
        Me.Textbox_num164.Name = "Textbox_num164"
        Me.Textbox_num164.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num164.TabIndex = 411
        Me.Textbox_num164.Text = "0"
        Me.Textbox_num164.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num163
        '
        Me.Textbox_num163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num163.Location = New System.Drawing.Point(464, 208)
        Me.Textbox_num163.Name = "Textbox_num163"
        Me.Textbox_num163.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num163.TabIndex = 410
        Me.Textbox_num163.Text = "0"
        Me.Textbox_num163.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num162
        '
        Me.Textbox_num162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num162.Location = New System.Drawing.Point(464, 184)
        Me.Textbox_num162.Name = "Textbox_num162"
        Me.Textbox_num162.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num162.TabIndex = 409
        Me.Textbox_num162.Text = "0"
        Me.Textbox_num162.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num161
        '
        Me.Textbox_num161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num161.Location = New System.Drawing.Point(464, 160)
        Me.Textbox_num161.Name = "Textbox_num161"
        Me.Textbox_num161.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num161.TabIndex = 408
        Me.Textbox_num161.Text = "0"
        Me.Textbox_num161.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num160
        '
        Me.Textbox_num160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num160.Location = New System.Drawing.Point(464, 136)
        Me.Textbox_num160.Name = "Textbox_num160"
        Me.Textbox_num160.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num160.TabIndex = 407
        Me.Textbox_num160.Text = "0"
        Me.Textbox_num160.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num159
        '
        Me.Textbox_num159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num159.Location = New System.Drawing.Point(464, 112)
        Me.Textbox_num159.Name = "Textbox_num159"
        Me.Textbox_num159.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num159.TabIndex = 406
        Me.Textbox_num159.Text = "0"
        Me.Textbox_num159.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num178
        '
        Me.Textbox_num178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num178.Location = New System.Drawing.Point(296, 328)
        Me.Textbox_num178.Name = "Textbox_num178"
        Me.Textbox_num178.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num178.TabIndex = 405
        Me.Textbox_num178.Text = "0"
        Me.Textbox_num178.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num177
        '
        Me.Textbox_num177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num177.Location = New System.Drawing.Point(296, 304)
        Me.Textbox_num177.Name = "Textbox_num177"
        Me.Textbox_num177.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num177.TabIndex = 404
        Me.Textbox_num177.Text = "0"
        Me.Textbox_num177.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num176
        '
        Me.Textbox_num176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num176.Location = New System.Drawing.Point(296, 280)
        Me.Textbox_num176.Name = "Textbox_num176"
        Me.Textbox_num176.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num176.TabIndex = 403
        Me.Textbox_num176.Text = "0"
        Me.Textbox_num176.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num175
        '
        Me.Textbox_num175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num175.Location = New System.Drawing.Point(296, 256)
        Me.Textbox_num175.Name = "Textbox_num175"
        Me.Textbox_num175.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num175.TabIndex = 402
        Me.Textbox_num175.Text = "0"
        Me.Textbox_num175.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num174
        '
        Me.Textbox_num174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num174.Location = New System.Drawing.Point(296, 232)
        Me.Textbox_num174.Name = "Textbox_num174"
        Me.Textbox_num174.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num174.TabIndex = 401
        Me.Textbox_num174.Text = "0"
        Me.Textbox_num174.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num173
        '
        Me.Textbox_num173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num173.Location = New System.Drawing.Point(296, 208)
        Me.Textbox_num173.Name = "Textbox_num173"
        Me.Textbox_num173.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num173.TabIndex = 400
        Me.Textbox_num173.Text = "0"
        Me.Textbox_num173.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num172
        '
        Me.Textbox_num172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num172.Location = New System.Drawing.Point(296, 184)
        Me.Textbox_num172.Name = "Textbox_num172"
        Me.Textbox_num172.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num172.TabIndex = 399
        Me.Textbox_num172.Text = "0"
        Me.Textbox_num172.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num171
        '
        Me.Textbox_num171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num171.Location = New System.Drawing.Point(296, 160)
        Me.Textbox_num171.Name = "Textbox_num171"
        Me.Textbox_num171.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num171.TabIndex = 398
        Me.Textbox_num171.Text = "0"
        Me.Textbox_num171.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num170
        '
        Me.Textbox_num170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num170.Location = New System.Drawing.Point(296, 136)
        Me.Textbox_num170.Name = "Textbox_num170"
        Me.Textbox_num170.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num170.TabIndex = 397
        Me.Textbox_num170.Text = "0"
        Me.Textbox_num170.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num169
        '
        Me.Textbox_num169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num169.Location = New System.Drawing.Point(296, 112)
        Me.Textbox_num169.Name = "Textbox_num169"
        Me.Textbox_num169.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num169.TabIndex = 396
        Me.Textbox_num169.Text = "0"
        Me.Textbox_num169.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num188
        '
        Me.Textbox_num188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num188.Location = New System.Drawing.Point(112, 328)
        Me.Textbox_num188.Name = "Textbox_num188"
        Me.Textbox_num188.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num188.TabIndex = 395
        Me.Textbox_num188.Text = "0"
        Me.Textbox_num188.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num187
        '
        Me.Textbox_num187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num187.Location = New System.Drawing.Point(112, 304)
        Me.Textbox_num187.Name = "Textbox_num187"
        Me.Textbox_num187.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num187.TabIndex = 394
        Me.Textbox_num187.Text = "0"
        Me.Textbox_num187.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num186
        '
        Me.Textbox_num186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num186.Location = New System.Drawing.Point(112, 280)
        Me.Textbox_num186.Name = "Textbox_num186"
        Me.Textbox_num186.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num186.TabIndex = 393
        Me.Textbox_num186.Text = "0"
        Me.Textbox_num186.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num185
        '
        Me.Textbox_num185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num185.Location = New System.Drawing.Point(112, 256)
        Me.Textbox_num185.Name = "Textbox_num185"
        Me.Textbox_num185.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num185.TabIndex = 392
        Me.Textbox_num185.Text = "0"
        Me.Textbox_num185.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num184
        '
        Me.Textbox_num184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num184.Location = New System.Drawing.Point(112, 232)
        Me.Textbox_num184.Name = "Textbox_num184"
        Me.Textbox_num184.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num184.TabIndex = 391
        Me.Textbox_num184.Text = "0"
        Me.Textbox_num184.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num183
        '
        Me.Textbox_num183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num183.Location = New System.Drawing.Point(112, 208)
        Me.Textbox_num183.Name = "Textbox_num183"
        Me.Textbox_num183.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num183.TabIndex = 390
        Me.Textbox_num183.Text = "0"
        Me.Textbox_num183.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num182
        '
        Me.Textbox_num182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num182.Location = New System.Drawing.Point(112, 184)
        Me.Textbox_num182.Name = "Textbox_num182"
        Me.Textbox_num182.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num182.TabIndex = 389
        Me.Textbox_num182.Text = "0"
        Me.Textbox_num182.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num181
        '
        Me.Textbox_num181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num181.Location = New System.Drawing.Point(112, 160)
        Me.Textbox_num181.Name = "Textbox_num181"
        Me.Textbox_num181.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num181.TabIndex = 388
        Me.Textbox_num181.Text = "0"
        Me.Textbox_num181.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num180
        '
        Me.Textbox_num180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num180.Location = New System.Drawing.Point(112, 136)
        Me.Textbox_num180.Name = "Textbox_num180"
        Me.Textbox_num180.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num180.TabIndex = 387
        Me.Textbox_num180.Text = "0"
        Me.Textbox_num180.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num179
        '
        Me.Textbox_num179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num179.Location = New System.Drawing.Point(112, 112)
        Me.Textbox_num179.Name = "Textbox_num179"
        Me.Textbox_num179.Size = New System.Drawing.Size(72, 24)
        Me.Textbox_num179.TabIndex = 386
        Me.Textbox_num179.Text = "0"
        Me.Textbox_num179.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label161
        '
        Me.Label161.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(600, 64)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(112, 40)
        Me.Label161.TabIndex = 385
        Me.Label161.Text = "Nº de vivendas iguais deste tipo"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label162
        '
        Me.Label162.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(448, 64)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(112, 40)
        Me.Label162.TabIndex = 384
        Me.Label162.Text = "Nº de baños y aseos por vivienda"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label163
        '
        Me.Label163.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(256, 64)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(160, 40)
        Me.Label163.TabIndex = 383
        Me.Label163.Text = "Nº de habitacións por vivenda incluída cociña e sen baños nin aseos"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label164
        '
        Me.Label164.Location = New System.Drawing.Point(48, 336)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(40, 16)
        Me.Label164.TabIndex = 382
        Me.Label164.Text = "10"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Me.Label165.Location = New System.Drawing.Point(48, 312)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(40, 16)
        Me.Label165.TabIndex = 381
        Me.Label165.Text = "9"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label166
        '
        Me.Label166.Location = New System.Drawing.Point(48, 288)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(40, 16)
        Me.Label166.TabIndex = 380
        Me.Label166.Text = "8"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.Location = New System.Drawing.Point(48, 264)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(40, 16)
        Me.Label167.TabIndex = 379
        Me.Label167.Text = "7"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label168
        '
        Me.Label168.Location = New System.Drawing.Point(48, 240)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(40, 16)
        Me.Label168.TabIndex = 378
        Me.Label168.Text = "6"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label169
        '
        Me.Label169.Location = New System.Drawing.Point(48, 216)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(40, 16)
        Me.Label169.TabIndex = 377
        Me.Label169.Text = "5"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label170
        '
        Me.Label170.Location = New System.Drawing.Point(48, 192)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(40, 16)
        Me.Label170.TabIndex = 376
        Me.Label170.Text = "4"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label171
        '
        Me.Label171.Location = New System.Drawing.Point(48, 168)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(40, 16)
        Me.Label171.TabIndex = 375
        Me.Label171.Text = "3"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Me.Label172.Location = New System.Drawing.Point(48, 144)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(40, 16)
        Me.Label172.TabIndex = 374
        Me.Label172.Text = "2"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(96, 72)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(112, 28)
        Me.Label174.TabIndex = 373
        Me.Label174.Text = "M² superficie útil por vivenda"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label175
        '
        Me.Label175.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(48, 72)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(40, 20)
        Me.Label175.TabIndex = 372
        Me.Label175.Text = "Tipo"
        '
        'Label176
        '
        Me.Label176.Location = New System.Drawing.Point(48, 120)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(40, 16)
        Me.Label176.TabIndex = 371
        Me.Label176.Text = "1"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label173.Location = New System.Drawing.Point(8, 16)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(752, 16)
        Me.Label173.TabIndex = 156
        Me.Label173.Text = "Carateristicas das vivendas (rehabilitación)"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Textbox_num194)
        Me.Panel10.Controls.Add(Me.Textbox_num193)
        Me.Panel10.Controls.Add(Me.Textbox_num191)
        Me.Panel10.Controls.Add(Me.Textbox_num192)
        Me.Panel10.Controls.Add(Me.Textbox_num190)
        Me.Panel10.Controls.Add(Me.Textbox_num189)
        Me.Panel10.Controls.Add(Me.Label183)
        Me.Panel10.Controls.Add(Me.Label182)
        Me.Panel10.Controls.Add(Me.Label181)
        Me.Panel10.Controls.Add(Me.Label180)
        Me.Panel10.Controls.Add(Me.Label179)
        Me.Panel10.Controls.Add(Me.Label178)
        Me.Panel10.Controls.Add(Me.Label177)
        Me.Panel10.Controls.Add(Me.Label192)
        Me.Panel10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel10.Location = New System.Drawing.Point(8, 32)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(818, 530)
        Me.Panel10.TabIndex = 170
        '
        'Textbox_num194
        '
        Me.Textbox_num194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
