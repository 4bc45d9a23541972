Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart22()
        Me.Label270.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.ForeColor = System.Drawing.Color.Gray
        Me.Label270.Location = New System.Drawing.Point(4, 240)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(540, 52)
        Me.Label270.TabIndex = 6
        Me.Label270.Text = "SU 7 Seguridad frente al riesgo causado por vehículos en movimiento"
        '
        'Label271
        '
        Me.Label271.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label271.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.Gray
        Me.Label271.Location = New System.Drawing.Point(4, 210)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(545, 30)
        Me.Label271.TabIndex = 5
        Me.Label271.Text = "SU 6 Seguridad frente al riesgo de ahogamiento"
        '
        'Label272
        '
        Me.Label272.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label272.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.ForeColor = System.Drawing.Color.Gray
        Me.Label272.Location = New System.Drawing.Point(4, 158)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(540, 52)
        Me.Label272.TabIndex = 4
        Me.Label272.Text = "SU 5 Seguridad frente al riesgo causado por situaciones con alta ocupación"
        '
        'Label273
        '
        Me.Label273.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label273.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.ForeColor = System.Drawing.Color.Black
        Me.Label273.Location = New System.Drawing.Point(4, 106)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(540, 52)
        Me.Label273.TabIndex = 3
        Me.Label273.Text = "SU 4 Seguridad frente al riesgo causado por iluminación inadecuada"
        '
        'Label275
        '
        Me.Label275.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label275.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.ForeColor = System.Drawing.Color.Gray
        Me.Label275.Location = New System.Drawing.Point(4, 76)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(545, 30)
        Me.Label275.TabIndex = 2
        Me.Label275.Text = "SU 3 Seguridad frente al riesgo de aprisionamiento"
        '
        'Label276
        '
        Me.Label276.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label276.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.ForeColor = System.Drawing.Color.Gray
        Me.Label276.Location = New System.Drawing.Point(4, 46)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(545, 30)
        Me.Label276.TabIndex = 1
        Me.Label276.Text = "SU 2 Seguridad frente al riesgo de impacto o de atrapamiento"
        '
        'Label278
        '
        Me.Label278.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label278.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.ForeColor = System.Drawing.Color.Gray
        Me.Label278.Location = New System.Drawing.Point(4, 16)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(545, 30)
        Me.Label278.TabIndex = 0
        Me.Label278.Text = "SU 1 Seguridad frente al riesgo de caídas"
        '
        'Panel_Titulo_seccion_05
        '
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label282)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label283)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label292)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label293)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Label294)
        Me.Panel_Titulo_seccion_05.Controls.Add(Me.Panel_indice_05)
        Me.Panel_Titulo_seccion_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_05.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_05.Name = "Panel_Titulo_seccion_05"
        Me.Panel_Titulo_seccion_05.Size = New System.Drawing.Size(817, 532)
        Me.Panel_Titulo_seccion_05.TabIndex = 389
        Me.Panel_Titulo_seccion_05.Visible = False
        '
        'Label282
        '
        Me.Label282.Location = New System.Drawing.Point(676, 116)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(20, 32)
        Me.Label282.TabIndex = 131
        '
        'Label283
        '
        Me.Label283.Location = New System.Drawing.Point(110, 112)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(20, 40)
        Me.Label283.TabIndex = 130
        '
        'Label292
        '
        Me.Label292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label292.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(128, 116)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(552, 32)
        Me.Label292.TabIndex = 126
        Me.Label292.Text = "Seguridad de utilización"
        '
        'Label293
        '
        Me.Label293.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(524, 60)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(168, 56)
        Me.Label293.TabIndex = 129
        Me.Label293.Text = "SU"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label294
        '
        Me.Label294.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.Location = New System.Drawing.Point(120, 64)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(428, 56)
        Me.Label294.TabIndex = 128
        Me.Label294.Text = "Documento Básico "
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_indice_05
        '
        Me.Panel_indice_05.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_indice_05.Controls.Add(Me.Label284)
        Me.Panel_indice_05.Controls.Add(Me.Label285)
        Me.Panel_indice_05.Controls.Add(Me.Label286)
        Me.Panel_indice_05.Controls.Add(Me.Label287)
        Me.Panel_indice_05.Controls.Add(Me.Label288)
        Me.Panel_indice_05.Controls.Add(Me.Label289)
        Me.Panel_indice_05.Controls.Add(Me.Label290)
        Me.Panel_indice_05.Controls.Add(Me.Label291)
        Me.Panel_indice_05.Location = New System.Drawing.Point(128, 144)
        Me.Panel_indice_05.Name = "Panel_indice_05"
        Me.Panel_indice_05.Size = New System.Drawing.Size(552, 345)
        Me.Panel_indice_05.TabIndex = 127
        '
        'Label284
        '
        Me.Label284.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label284.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.ForeColor = System.Drawing.Color.Gray
        Me.Label284.Location = New System.Drawing.Point(4, 292)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(540, 52)
        Me.Label284.TabIndex = 7
        Me.Label284.Text = "SU 8 Seguridad frente al riesgo causado por la acción del rayo"
        '
        'Label285
        '
        Me.Label285.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label285.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.Gray
        Me.Label285.Location = New System.Drawing.Point(4, 240)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(545, 52)
        Me.Label285.TabIndex = 6
        Me.Label285.Text = "SU 7 Seguridad frente al riesgo causado por vehículos en movimiento"
        '
        'Label286
        '
        Me.Label286.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label286.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.Gray
        Me.Label286.Location = New System.Drawing.Point(4, 210)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(545, 30)
        Me.Label286.TabIndex = 5
        Me.Label286.Text = "SU 6 Seguridad frente al riesgo de ahogamiento"
        '
        'Label287
        '
        Me.Label287.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label287.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.Black
        Me.Label287.Location = New System.Drawing.Point(4, 158)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(545, 52)
        Me.Label287.TabIndex = 4
        Me.Label287.Text = "SU 5 Seguridad frente al riesgo causado por situaciones con alta ocupación"
        '
        'Label288
        '
        Me.Label288.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label288.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.ForeColor = System.Drawing.Color.Gray
        Me.Label288.Location = New System.Drawing.Point(4, 106)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(545, 52)
        Me.Label288.TabIndex = 3
        Me.Label288.Text = "SU 4 Seguridad frente al riesgo causado por iluminación inadecuada"
        '
        'Label289
        '
        Me.Label289.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label289.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.ForeColor = System.Drawing.Color.Gray
        Me.Label289.Location = New System.Drawing.Point(4, 76)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(545, 30)
        Me.Label289.TabIndex = 2
        Me.Label289.Text = "SU 3 Seguridad frente al riesgo de aprisionamiento"
        '
        'Label290
        '
        Me.Label290.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label290.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.ForeColor = System.Drawing.Color.Gray
        Me.Label290.Location = New System.Drawing.Point(4, 46)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(545, 30)
        Me.Label290.TabIndex = 1
        Me.Label290.Text = "SU 2 Seguridad frente al riesgo de impacto o de atrapamiento"
        '
        'Label291
        '
        Me.Label291.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label291.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.Gray
        Me.Label291.Location = New System.Drawing.Point(4, 16)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(545, 30)
        Me.Label291.TabIndex = 0
        Me.Label291.Text = "SU 1 Seguridad frente al riesgo de caídas"
        '
        'Panel_Titulo_seccion_06
        '
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label295)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label296)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label305)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label306)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Label307)
        Me.Panel_Titulo_seccion_06.Controls.Add(Me.Panel_indice_06)
        Me.Panel_Titulo_seccion_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_06.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_06.Name = "Panel_Titulo_seccion_06"
        Me.Panel_Titulo_seccion_06.Size = New System.Drawing.Size(817, 532)
        Me.Panel_Titulo_seccion_06.TabIndex = 390
        '
        'Label295
        '
        Me.Label295.Location = New System.Drawing.Point(676, 116)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(20, 32)
        Me.Label295.TabIndex = 131
        '
        'Label296
        '
        Me.Label296.Location = New System.Drawing.Point(110, 112)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(20, 40)
        Me.Label296.TabIndex = 130
        '
        'Label305
        '
        Me.Label305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label305.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.Location = New System.Drawing.Point(128, 116)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(552, 32)
        Me.Label305.TabIndex = 126
        Me.Label305.Text = "Seguridad de utilización"
        '
        'Label306
        '
        Me.Label306.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(524, 60)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(168, 56)
        Me.Label306.TabIndex = 129
        Me.Label306.Text = "SU"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label307
        '
        Me.Label307.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(120, 64)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(428, 56)
        Me.Label307.TabIndex = 128
        Me.Label307.Text = "Documento Básico "
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_indice_06
        '
        Me.Panel_indice_06.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_indice_06.Controls.Add(Me.Label297)
        Me.Panel_indice_06.Controls.Add(Me.Label298)
        Me.Panel_indice_06.Controls.Add(Me.Label299)
        Me.Panel_indice_06.Controls.Add(Me.Label300)
        Me.Panel_indice_06.Controls.Add(Me.Label301)
        Me.Panel_indice_06.Controls.Add(Me.Label302)
        Me.Panel_indice_06.Controls.Add(Me.Label303)
        Me.Panel_indice_06.Controls.Add(Me.Label304)
        Me.Panel_indice_06.Location = New System.Drawing.Point(128, 144)
        Me.Panel_indice_06.Name = "Panel_indice_06"
        Me.Panel_indice_06.Size = New System.Drawing.Size(552, 345)
        Me.Panel_indice_06.TabIndex = 127
        '
        'Label297
        '
        Me.Label297.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label297.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.ForeColor = System.Drawing.Color.Gray
        Me.Label297.Location = New System.Drawing.Point(4, 292)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(540, 52)
        Me.Label297.TabIndex = 7
        Me.Label297.Text = "SU 8 Seguridad frente al riesgo causado por la acción del rayo"
        '
        'Label298
        '
        Me.Label298.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label298.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.ForeColor = System.Drawing.Color.Gray
        Me.Label298.Location = New System.Drawing.Point(4, 240)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(545, 52)
        Me.Label298.TabIndex = 6
        Me.Label298.Text = "SU 7 Seguridad frente al riesgo causado por vehículos en movimiento"
        '
        'Label299
        '
        Me.Label299.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label299.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.ForeColor = System.Drawing.Color.Black
        Me.Label299.Location = New System.Drawing.Point(4, 210)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(545, 30)
        Me.Label299.TabIndex = 5
        Me.Label299.Text = "SU 6 Seguridad frente al riesgo de ahogamiento"
        '
        'Label300
        '
        Me.Label300.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label300.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.ForeColor = System.Drawing.Color.Gray
        Me.Label300.Location = New System.Drawing.Point(4, 158)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(545, 52)
        Me.Label300.TabIndex = 4
        Me.Label300.Text = "SU 5 Seguridad frente al riesgo causado por situaciones con alta ocupación"
        '
        'Label301
        '
        Me.Label301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label301.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.ForeColor = System.Drawing.Color.Gray
        Me.Label301.Location = New System.Drawing.Point(4, 106)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(545, 52)
        Me.Label301.TabIndex = 3
        Me.Label301.Text = "SU 4 Seguridad frente al riesgo causado por iluminación inadecuada"
        '
        'Label302
        '
        Me.Label302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label302.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.ForeColor = System.Drawing.Color.Gray
        Me.Label302.Location = New System.Drawing.Point(4, 76)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(545, 30)
        Me.Label302.TabIndex = 2
        Me.Label302.Text = "SU 3 Seguridad frente al riesgo de aprisionamiento"
        '
        'Label303
        '
        Me.Label303.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label303.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.ForeColor = System.Drawing.Color.Gray
        Me.Label303.Location = New System.Drawing.Point(4, 46)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(545, 30)
        Me.Label303.TabIndex = 1
        Me.Label303.Text = "SU 2 Seguridad frente al riesgo de impacto o de atrapamiento"
        '
        'Label304
        '
        Me.Label304.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label304.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.ForeColor = System.Drawing.Color.Gray
        Me.Label304.Location = New System.Drawing.Point(4, 16)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(545, 30)
        Me.Label304.TabIndex = 0
        Me.Label304.Text = "SU 1 Seguridad frente al riesgo de caídas"
        '
        'Panel_Titulo_seccion_07
        '
        Me.Panel_Titulo_seccion_07.Controls.Add(Me.Label308)
        Me.Panel_Titulo_seccion_07.Controls.Add(Me.Label309)
        Me.Panel_Titulo_seccion_07.Controls.Add(Me.Label318)
        Me.Panel_Titulo_seccion_07.Controls.Add(Me.Label319)
        Me.Panel_Titulo_seccion_07.Controls.Add(Me.Label320)
        Me.Panel_Titulo_seccion_07.Controls.Add(Me.Panel_indice_07)
        Me.Panel_Titulo_seccion_07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_07.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_07.Name = "Panel_Titulo_seccion_07"
        Me.Panel_Titulo_seccion_07.Size = New System.Drawing.Size(817, 532)
        Me.Panel_Titulo_seccion_07.TabIndex = 391
        '
        'Label308
        '
        Me.Label308.Location = New System.Drawing.Point(676, 116)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(20, 32)
        Me.Label308.TabIndex = 131
        '
        'Label309
        '
        Me.Label309.Location = New System.Drawing.Point(110, 112)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(20, 40)
        Me.Label309.TabIndex = 130
        '
        'Label318
        '
        Me.Label318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label318.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(128, 116)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(552, 32)
        Me.Label318.TabIndex = 126
        Me.Label318.Text = "Seguridad de utilización"
        '
        'Label319
        '
        Me.Label319.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(524, 60)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(168, 56)
        Me.Label319.TabIndex = 129
        Me.Label319.Text = "SU"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label320
        '
        Me.Label320.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(120, 64)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(428, 56)
        Me.Label320.TabIndex = 128
        Me.Label320.Text = "Documento Básico "
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_indice_07
        '
        Me.Panel_indice_07.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_indice_07.Controls.Add(Me.Label310)
        Me.Panel_indice_07.Controls.Add(Me.Label311)
        Me.Panel_indice_07.Controls.Add(Me.Label312)
        Me.Panel_indice_07.Controls.Add(Me.Label313)
        Me.Panel_indice_07.Controls.Add(Me.Label314)
        Me.Panel_indice_07.Controls.Add(Me.Label315)
        Me.Panel_indice_07.Controls.Add(Me.Label316)
        Me.Panel_indice_07.Controls.Add(Me.Label317)
        Me.Panel_indice_07.Location = New System.Drawing.Point(128, 144)
        Me.Panel_indice_07.Name = "Panel_indice_07"
        Me.Panel_indice_07.Size = New System.Drawing.Size(552, 345)
        Me.Panel_indice_07.TabIndex = 127
        '
        'Label310
        '
        Me.Label310.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label310.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.ForeColor = System.Drawing.Color.Gray
        Me.Label310.Location = New System.Drawing.Point(4, 292)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(540, 52)
        Me.Label310.TabIndex = 7
        Me.Label310.Text = "SU 8 Seguridad frente al riesgo causado por la acción del rayo"
        '
        'Label311
        '
        Me.Label311.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label311.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.ForeColor = System.Drawing.Color.Black
        Me.Label311.Location = New System.Drawing.Point(4, 240)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(540, 52)
        Me.Label311.TabIndex = 6
        Me.Label311.Text = "SU 7 Seguridad frente al riesgo causado por vehículos en movimiento"
        '
        'Label312
        '
        Me.Label312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label312.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.ForeColor = System.Drawing.Color.Gray
        Me.Label312.Location = New System.Drawing.Point(4, 210)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(545, 30)
        Me.Label312.TabIndex = 5
        Me.Label312.Text = "SU 6 Seguridad frente al riesgo de ahogamiento"
        '
        'Label313
        '
        Me.Label313.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label313.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.ForeColor = System.Drawing.Color.Gray
        Me.Label313.Location = New System.Drawing.Point(4, 158)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(540, 52)
        Me.Label313.TabIndex = 4
        Me.Label313.Text = "SU 5 Seguridad frente al riesgo causado por situaciones con alta ocupación"
        '
        'Label314
        '
        Me.Label314.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label314.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.ForeColor = System.Drawing.Color.Gray
        Me.Label314.Location = New System.Drawing.Point(4, 106)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(540, 52)
        Me.Label314.TabIndex = 3
        Me.Label314.Text = "SU 4 Seguridad frente al riesgo causado por iluminación inadecuada"
        '
        'Label315
        '
        Me.Label315.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label315.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.ForeColor = System.Drawing.Color.Gray
        Me.Label315.Location = New System.Drawing.Point(4, 76)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(545, 30)
        Me.Label315.TabIndex = 2
        Me.Label315.Text = "SU 3 Seguridad frente al riesgo de aprisionamiento"
        '
        'Label316
        '
        Me.Label316.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label316.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.ForeColor = System.Drawing.Color.Gray
        Me.Label316.Location = New System.Drawing.Point(4, 46)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(545, 30)
        Me.Label316.TabIndex = 1
        Me.Label316.Text = "SU 2 Seguridad frente al riesgo de impacto o de atrapamiento"
        '
        'Label317
        '
        Me.Label317.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label317.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.ForeColor = System.Drawing.Color.Gray
        Me.Label317.Location = New System.Drawing.Point(4, 16)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(545, 30)
        Me.Label317.TabIndex = 0
        Me.Label317.Text = "SU 1 Seguridad frente al riesgo de caídas"
        '
        'Panel_Titulo_seccion_08
        '
        Me.Panel_Titulo_seccion_08.Controls.Add(Me.Label321)
        Me.Panel_Titulo_seccion_08.Controls.Add(Me.Label322)
        Me.Panel_Titulo_seccion_08.Controls.Add(Me.Label331)
        Me.Panel_Titulo_seccion_08.Controls.Add(Me.Label332)
        Me.Panel_Titulo_seccion_08.Controls.Add(Me.Label333)
        Me.Panel_Titulo_seccion_08.Controls.Add(Me.Panel_indice_08)
        Me.Panel_Titulo_seccion_08.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_seccion_08.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Titulo_seccion_08.Name = "Panel_Titulo_seccion_08"
        Me.Panel_Titulo_seccion_08.Size = New System.Drawing.Size(817, 532)
        Me.Panel_Titulo_seccion_08.TabIndex = 392
        '
        'Label321
        '
        Me.Label321.Location = New System.Drawing.Point(676, 116)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(20, 32)
        Me.Label321.TabIndex = 131
        '
        'Label322
        '
        Me.Label322.Location = New System.Drawing.Point(110, 112)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(20, 40)
        Me.Label322.TabIndex = 130
        '
        'Label331
        '
        Me.Label331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label331.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(128, 116)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(552, 32)
        Me.Label331.TabIndex = 126
        Me.Label331.Text = "Seguridad de utilización"
        '
        'Label332
        '
        Me.Label332.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(524, 60)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(168, 56)
        Me.Label332.TabIndex = 129
        Me.Label332.Text = "SU"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label333
        '
        Me.Label333.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(120, 64)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(428, 56)
        Me.Label333.TabIndex = 128
        Me.Label333.Text = "Documento Básico "
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_indice_08
        '
        Me.Panel_indice_08.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_indice_08.Controls.Add(Me.Label323)
        Me.Panel_indice_08.Controls.Add(Me.Label324)
        Me.Panel_indice_08.Controls.Add(Me.Label325)
        Me.Panel_indice_08.Controls.Add(Me.Label326)
        Me.Panel_indice_08.Controls.Add(Me.Label327)
        Me.Panel_indice_08.Controls.Add(Me.Label328)
        Me.Panel_indice_08.Controls.Add(Me.Label329)
        Me.Panel_indice_08.Controls.Add(Me.Label330)
        Me.Panel_indice_08.Location = New System.Drawing.Point(128, 144)
        Me.Panel_indice_08.Name = "Panel_indice_08"
        Me.Panel_indice_08.Size = New System.Drawing.Size(552, 345)
        Me.Panel_indice_08.TabIndex = 127
        '
        'Label323
        '
        Me.Label323.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label323.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.ForeColor = System.Drawing.Color.Black
        Me.Label323.Location = New System.Drawing.Point(4, 292)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(540, 52)
        Me.Label323.TabIndex = 7
        Me.Label323.Text = "SU 8 Seguridad frente al riesgo causado por la acción del rayo"
        '
        'Label324
        '
        Me.Label324.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label324.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.ForeColor = System.Drawing.Color.Gray
        Me.Label324.Location = New System.Drawing.Point(4, 240)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(540, 52)
        Me.Label324.TabIndex = 6
        Me.Label324.Text = "SU 7 Seguridad frente al riesgo causado por vehículos en movimiento"
        '
        'Label325
        '
        Me.Label325.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label325.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.ForeColor = System.Drawing.Color.Gray
        Me.Label325.Location = New System.Drawing.Point(4, 210)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(545, 30)
        Me.Label325.TabIndex = 5
        Me.Label325.Text = "SU 6 Seguridad frente al riesgo de ahogamiento"
        '
        'Label326
        '
        Me.Label326.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label326.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.ForeColor = System.Drawing.Color.Gray
        Me.Label326.Location = New System.Drawing.Point(4, 158)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(540, 52)
        Me.Label326.TabIndex = 4
        Me.Label326.Text = "SU 5 Seguridad frente al riesgo causado por situaciones con alta ocupación"
        '
        'Label327
        '
        Me.Label327.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label327.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.ForeColor = System.Drawing.Color.Gray
        Me.Label327.Location = New System.Drawing.Point(4, 106)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(540, 52)
        Me.Label327.TabIndex = 3
        Me.Label327.Text = "SU 4 Seguridad frente al riesgo causado por iluminación inadecuada"
        '
        'Label328
        '
        Me.Label328.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label328.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.ForeColor = System.Drawing.Color.Gray
        Me.Label328.Location = New System.Drawing.Point(4, 76)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(545, 30)
        Me.Label328.TabIndex = 2
        Me.Label328.Text = "SU 3 Seguridad frente al riesgo de aprisionamiento"
        '
        'Label329
        '
        Me.Label329.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label329.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.ForeColor = System.Drawing.Color.Gray
        Me.Label329.Location = New System.Drawing.Point(4, 46)
        Me.Label329.Name = "Label329"
    End Sub

End Class
