Partial Public Class frm_LE_Xestion_Residuos
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.lb_Titulo_parte_02_05.Text = "Potencialmente peligrosos y otros"
        '
        'lb_Titulo_parte_02_04
        '
        Me.lb_Titulo_parte_02_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_02_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_02_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_02_04.Location = New System.Drawing.Point(32, 78)
        Me.lb_Titulo_parte_02_04.Name = "lb_Titulo_parte_02_04"
        Me.lb_Titulo_parte_02_04.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_02_04.TabIndex = 6
        Me.lb_Titulo_parte_02_04.Text = "Naturaleza pétrea"
        '
        'lb_Titulo_parte_02_03
        '
        Me.lb_Titulo_parte_02_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_02_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_02_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_02_03.Location = New System.Drawing.Point(32, 54)
        Me.lb_Titulo_parte_02_03.Name = "lb_Titulo_parte_02_03"
        Me.lb_Titulo_parte_02_03.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_02_03.TabIndex = 5
        Me.lb_Titulo_parte_02_03.Text = "Naturaleza no pétrea"
        '
        'lb_Titulo_parte_02_02
        '
        Me.lb_Titulo_parte_02_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_02_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_02_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_02_02.Location = New System.Drawing.Point(32, 30)
        Me.lb_Titulo_parte_02_02.Name = "lb_Titulo_parte_02_02"
        Me.lb_Titulo_parte_02_02.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_02_02.TabIndex = 4
        Me.lb_Titulo_parte_02_02.Text = "Tierras y pétreos de la excavación"
        '
        'lb_Titulo_parte_02_06
        '
        Me.lb_Titulo_parte_02_06.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_02_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_02_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_02_06.Location = New System.Drawing.Point(4, 126)
        Me.lb_Titulo_parte_02_06.Name = "lb_Titulo_parte_02_06"
        Me.lb_Titulo_parte_02_06.Size = New System.Drawing.Size(540, 32)
        Me.lb_Titulo_parte_02_06.TabIndex = 3
        Me.lb_Titulo_parte_02_06.Text = "2. Objetivos específicos de valoración y eliminación"
        '
        'lb_Titulo_parte_02_01
        '
        Me.lb_Titulo_parte_02_01.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_02_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_02_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_02_01.Location = New System.Drawing.Point(4, 8)
        Me.lb_Titulo_parte_02_01.Name = "lb_Titulo_parte_02_01"
        Me.lb_Titulo_parte_02_01.Size = New System.Drawing.Size(540, 24)
        Me.lb_Titulo_parte_02_01.TabIndex = 0
        Me.lb_Titulo_parte_02_01.Text = "1. Previsión de la cantidad de residuos"
        '
        'Panel_Titulo_parte_03
        '
        Me.Panel_Titulo_parte_03.Controls.Add(Me.Label60)
        Me.Panel_Titulo_parte_03.Controls.Add(Me.Label61)
        Me.Panel_Titulo_parte_03.Controls.Add(Me.Label62)
        Me.Panel_Titulo_parte_03.Controls.Add(Me.Label63)
        Me.Panel_Titulo_parte_03.Controls.Add(Me.Panel5)
        Me.Panel_Titulo_parte_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_parte_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Panel_Titulo_parte_03.Location = New System.Drawing.Point(4, 32)
        Me.Panel_Titulo_parte_03.Name = "Panel_Titulo_parte_03"
        Me.Panel_Titulo_parte_03.Size = New System.Drawing.Size(817, 538)
        Me.Panel_Titulo_parte_03.TabIndex = 403
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(684, 119)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(20, 32)
        Me.Label60.TabIndex = 136
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(114, 119)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(20, 40)
        Me.Label61.TabIndex = 135
        '
        'Label62
        '
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(133, 119)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(552, 32)
        Me.Label62.TabIndex = 132
        Me.Label62.Text = "Real Decreto 105/2008"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(129, 71)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(560, 56)
        Me.Label63.TabIndex = 134
        Me.Label63.Text = "Gestión de residuos"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.Controls.Add(Me.lb_Titulo_parte_03_11)
        Me.Panel5.Controls.Add(Me.lb_Titulo_parte_03_10)
        Me.Panel5.Controls.Add(Me.lb_Titulo_parte_03_09)
        Me.Panel5.Controls.Add(Me.lb_Titulo_parte_03_08)
        Me.Panel5.Controls.Add(Me.lb_Titulo_parte_03_07)
        Me.Panel5.Controls.Add(Me.lb_Titulo_parte_03_05)
        Me.Panel5.Controls.Add(Me.lb_Titulo_parte_03_04)
        Me.Panel5.Controls.Add(Me.lb_Titulo_parte_03_03)
        Me.Panel5.Controls.Add(Me.lb_Titulo_parte_03_02)
        Me.Panel5.Controls.Add(Me.lb_Titulo_parte_03_06)
        Me.Panel5.Controls.Add(Me.lb_Titulo_parte_03_01)
        Me.Panel5.Location = New System.Drawing.Point(133, 151)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(552, 349)
        Me.Panel5.TabIndex = 133
        '
        'lb_Titulo_parte_03_11
        '
        Me.lb_Titulo_parte_03_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_03_11.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_03_11.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_03_11.Location = New System.Drawing.Point(4, 272)
        Me.lb_Titulo_parte_03_11.Name = "lb_Titulo_parte_03_11"
        Me.lb_Titulo_parte_03_11.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_03_11.TabIndex = 12
        Me.lb_Titulo_parte_03_11.Text = "7. Procedimiento de revisión"
        '
        'lb_Titulo_parte_03_10
        '
        Me.lb_Titulo_parte_03_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_03_10.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_03_10.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_03_10.Location = New System.Drawing.Point(4, 244)
        Me.lb_Titulo_parte_03_10.Name = "lb_Titulo_parte_03_10"
        Me.lb_Titulo_parte_03_10.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_03_10.TabIndex = 11
        Me.lb_Titulo_parte_03_10.Text = "6. Medios de financiación"
        '
        'lb_Titulo_parte_03_09
        '
        Me.lb_Titulo_parte_03_09.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_03_09.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_03_09.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_03_09.Location = New System.Drawing.Point(4, 216)
        Me.lb_Titulo_parte_03_09.Name = "lb_Titulo_parte_03_09"
        Me.lb_Titulo_parte_03_09.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_03_09.TabIndex = 10
        Me.lb_Titulo_parte_03_09.Text = "5. Estimación de costes"
        '
        'lb_Titulo_parte_03_08
        '
        Me.lb_Titulo_parte_03_08.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_03_08.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_03_08.ForeColor = System.Drawing.Color.Black
        Me.lb_Titulo_parte_03_08.Location = New System.Drawing.Point(4, 188)
        Me.lb_Titulo_parte_03_08.Name = "lb_Titulo_parte_03_08"
        Me.lb_Titulo_parte_03_08.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_03_08.TabIndex = 9
        Me.lb_Titulo_parte_03_08.Text = "4. Lugares e instalaciones"
        '
        'lb_Titulo_parte_03_07
        '
        Me.lb_Titulo_parte_03_07.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_03_07.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_03_07.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_03_07.Location = New System.Drawing.Point(4, 160)
        Me.lb_Titulo_parte_03_07.Name = "lb_Titulo_parte_03_07"
        Me.lb_Titulo_parte_03_07.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_03_07.TabIndex = 8
        Me.lb_Titulo_parte_03_07.Text = "3. Medidas a adoptar para conseguir los objetivos"
        '
        'lb_Titulo_parte_03_05
        '
        Me.lb_Titulo_parte_03_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_03_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_03_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_03_05.Location = New System.Drawing.Point(32, 102)
        Me.lb_Titulo_parte_03_05.Name = "lb_Titulo_parte_03_05"
        Me.lb_Titulo_parte_03_05.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_03_05.TabIndex = 7
        Me.lb_Titulo_parte_03_05.Text = "Potencialmente peligrosos y otros"
        '
        'lb_Titulo_parte_03_04
        '
        Me.lb_Titulo_parte_03_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_03_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_03_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_03_04.Location = New System.Drawing.Point(32, 78)
        Me.lb_Titulo_parte_03_04.Name = "lb_Titulo_parte_03_04"
        Me.lb_Titulo_parte_03_04.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_03_04.TabIndex = 6
        Me.lb_Titulo_parte_03_04.Text = "Naturaleza pétrea"
        '
        'lb_Titulo_parte_03_03
        '
        Me.lb_Titulo_parte_03_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_03_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_03_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_03_03.Location = New System.Drawing.Point(32, 54)
        Me.lb_Titulo_parte_03_03.Name = "lb_Titulo_parte_03_03"
        Me.lb_Titulo_parte_03_03.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_03_03.TabIndex = 5
        Me.lb_Titulo_parte_03_03.Text = "Naturaleza no pétrea"
        '
        'lb_Titulo_parte_03_02
        '
        Me.lb_Titulo_parte_03_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_03_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_03_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_03_02.Location = New System.Drawing.Point(32, 30)
        Me.lb_Titulo_parte_03_02.Name = "lb_Titulo_parte_03_02"
        Me.lb_Titulo_parte_03_02.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_03_02.TabIndex = 4
        Me.lb_Titulo_parte_03_02.Text = "Tierras y pétreos de la excavación"
        '
        'lb_Titulo_parte_03_06
        '
        Me.lb_Titulo_parte_03_06.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_03_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_03_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_03_06.Location = New System.Drawing.Point(4, 126)
        Me.lb_Titulo_parte_03_06.Name = "lb_Titulo_parte_03_06"
        Me.lb_Titulo_parte_03_06.Size = New System.Drawing.Size(540, 32)
        Me.lb_Titulo_parte_03_06.TabIndex = 3
        Me.lb_Titulo_parte_03_06.Text = "2. Objetivos específicos de valoración y eliminación"
        '
        'lb_Titulo_parte_03_01
        '
        Me.lb_Titulo_parte_03_01.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_03_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_03_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_03_01.Location = New System.Drawing.Point(4, 8)
        Me.lb_Titulo_parte_03_01.Name = "lb_Titulo_parte_03_01"
        Me.lb_Titulo_parte_03_01.Size = New System.Drawing.Size(540, 24)
        Me.lb_Titulo_parte_03_01.TabIndex = 0
        Me.lb_Titulo_parte_03_01.Text = "1. Previsión de la cantidad de residuos"
        '
        'Panel_Titulo_parte_04
        '
        Me.Panel_Titulo_parte_04.Controls.Add(Me.Label64)
        Me.Panel_Titulo_parte_04.Controls.Add(Me.Label65)
        Me.Panel_Titulo_parte_04.Controls.Add(Me.Label66)
        Me.Panel_Titulo_parte_04.Controls.Add(Me.Label67)
        Me.Panel_Titulo_parte_04.Controls.Add(Me.Panel6)
        Me.Panel_Titulo_parte_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_parte_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Panel_Titulo_parte_04.Location = New System.Drawing.Point(4, 32)
        Me.Panel_Titulo_parte_04.Name = "Panel_Titulo_parte_04"
        Me.Panel_Titulo_parte_04.Size = New System.Drawing.Size(817, 538)
        Me.Panel_Titulo_parte_04.TabIndex = 404
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(684, 119)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(20, 32)
        Me.Label64.TabIndex = 136
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(114, 119)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(20, 40)
        Me.Label65.TabIndex = 135
        '
        'Label66
        '
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(133, 119)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(552, 32)
        Me.Label66.TabIndex = 132
        Me.Label66.Text = "Real Decreto 105/2008"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(129, 71)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(560, 56)
        Me.Label67.TabIndex = 134
        Me.Label67.Text = "Gestión de residuos"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.Controls.Add(Me.lb_Titulo_parte_04_11)
        Me.Panel6.Controls.Add(Me.lb_Titulo_parte_04_10)
        Me.Panel6.Controls.Add(Me.lb_Titulo_parte_04_09)
        Me.Panel6.Controls.Add(Me.lb_Titulo_parte_04_08)
        Me.Panel6.Controls.Add(Me.lb_Titulo_parte_04_07)
        Me.Panel6.Controls.Add(Me.lb_Titulo_parte_04_05)
        Me.Panel6.Controls.Add(Me.lb_Titulo_parte_04_04)
        Me.Panel6.Controls.Add(Me.lb_Titulo_parte_04_03)
        Me.Panel6.Controls.Add(Me.lb_Titulo_parte_04_02)
        Me.Panel6.Controls.Add(Me.lb_Titulo_parte_04_06)
        Me.Panel6.Controls.Add(Me.lb_Titulo_parte_04_01)
        Me.Panel6.Location = New System.Drawing.Point(133, 151)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(552, 349)
        Me.Panel6.TabIndex = 133
        '
        'lb_Titulo_parte_04_11
        '
        Me.lb_Titulo_parte_04_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_04_11.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_04_11.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_04_11.Location = New System.Drawing.Point(4, 272)
        Me.lb_Titulo_parte_04_11.Name = "lb_Titulo_parte_04_11"
        Me.lb_Titulo_parte_04_11.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_04_11.TabIndex = 12
        Me.lb_Titulo_parte_04_11.Text = "7. Procedimiento de revisión"
        '
        'lb_Titulo_parte_04_10
        '
        Me.lb_Titulo_parte_04_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_04_10.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_04_10.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_04_10.Location = New System.Drawing.Point(4, 244)
        Me.lb_Titulo_parte_04_10.Name = "lb_Titulo_parte_04_10"
        Me.lb_Titulo_parte_04_10.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_04_10.TabIndex = 11
        Me.lb_Titulo_parte_04_10.Text = "6. Medios de financiación"
        '
        'lb_Titulo_parte_04_09
        '
        Me.lb_Titulo_parte_04_09.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_04_09.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_04_09.ForeColor = System.Drawing.Color.Black
        Me.lb_Titulo_parte_04_09.Location = New System.Drawing.Point(4, 216)
        Me.lb_Titulo_parte_04_09.Name = "lb_Titulo_parte_04_09"
        Me.lb_Titulo_parte_04_09.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_04_09.TabIndex = 10
        Me.lb_Titulo_parte_04_09.Text = "5. Estimación de costes"
        '
        'lb_Titulo_parte_04_08
        '
        Me.lb_Titulo_parte_04_08.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_04_08.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_04_08.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_04_08.Location = New System.Drawing.Point(4, 188)
        Me.lb_Titulo_parte_04_08.Name = "lb_Titulo_parte_04_08"
        Me.lb_Titulo_parte_04_08.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_04_08.TabIndex = 9
        Me.lb_Titulo_parte_04_08.Text = "4. Lugares e instalaciones"
        '
        'lb_Titulo_parte_04_07
        '
        Me.lb_Titulo_parte_04_07.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_04_07.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_04_07.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_04_07.Location = New System.Drawing.Point(4, 160)
        Me.lb_Titulo_parte_04_07.Name = "lb_Titulo_parte_04_07"
        Me.lb_Titulo_parte_04_07.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_04_07.TabIndex = 8
        Me.lb_Titulo_parte_04_07.Text = "3. Medidas a adoptar para conseguir los objetivos"
        '
        'lb_Titulo_parte_04_05
        '
        Me.lb_Titulo_parte_04_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_04_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_04_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_04_05.Location = New System.Drawing.Point(32, 102)
        Me.lb_Titulo_parte_04_05.Name = "lb_Titulo_parte_04_05"
        Me.lb_Titulo_parte_04_05.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_04_05.TabIndex = 7
        Me.lb_Titulo_parte_04_05.Text = "Potencialmente peligrosos y otros"
        '
        'lb_Titulo_parte_04_04
        '
        Me.lb_Titulo_parte_04_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_04_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_04_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_04_04.Location = New System.Drawing.Point(32, 78)
        Me.lb_Titulo_parte_04_04.Name = "lb_Titulo_parte_04_04"
        Me.lb_Titulo_parte_04_04.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_04_04.TabIndex = 6
        Me.lb_Titulo_parte_04_04.Text = "Naturaleza pétrea"
        '
        'lb_Titulo_parte_04_03
        '
        Me.lb_Titulo_parte_04_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_04_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_04_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_04_03.Location = New System.Drawing.Point(32, 54)
        Me.lb_Titulo_parte_04_03.Name = "lb_Titulo_parte_04_03"
        Me.lb_Titulo_parte_04_03.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_04_03.TabIndex = 5
        Me.lb_Titulo_parte_04_03.Text = "Naturaleza no pétrea"
        '
        'lb_Titulo_parte_04_02
        '
        Me.lb_Titulo_parte_04_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_04_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_04_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_04_02.Location = New System.Drawing.Point(32, 30)
        Me.lb_Titulo_parte_04_02.Name = "lb_Titulo_parte_04_02"
        Me.lb_Titulo_parte_04_02.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_04_02.TabIndex = 4
        Me.lb_Titulo_parte_04_02.Text = "Tierras y pétreos de la excavación"
        '
        'lb_Titulo_parte_04_06
        '
        Me.lb_Titulo_parte_04_06.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_04_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_04_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_04_06.Location = New System.Drawing.Point(4, 126)
        Me.lb_Titulo_parte_04_06.Name = "lb_Titulo_parte_04_06"
        Me.lb_Titulo_parte_04_06.Size = New System.Drawing.Size(540, 32)
        Me.lb_Titulo_parte_04_06.TabIndex = 3
        Me.lb_Titulo_parte_04_06.Text = "2. Objetivos específicos de valoración y eliminación"
        '
        'lb_Titulo_parte_04_01
        '
        Me.lb_Titulo_parte_04_01.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_04_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_04_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_04_01.Location = New System.Drawing.Point(4, 8)
        Me.lb_Titulo_parte_04_01.Name = "lb_Titulo_parte_04_01"
        Me.lb_Titulo_parte_04_01.Size = New System.Drawing.Size(540, 24)
        Me.lb_Titulo_parte_04_01.TabIndex = 0
        Me.lb_Titulo_parte_04_01.Text = "1. Previsión de la cantidad de residuos"
        '
        'Panel_Titulo_parte_05
        '
        Me.Panel_Titulo_parte_05.Controls.Add(Me.Label68)
        Me.Panel_Titulo_parte_05.Controls.Add(Me.Label69)
        Me.Panel_Titulo_parte_05.Controls.Add(Me.Label70)
        Me.Panel_Titulo_parte_05.Controls.Add(Me.Label71)
        Me.Panel_Titulo_parte_05.Controls.Add(Me.Panel7)
        Me.Panel_Titulo_parte_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_parte_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Panel_Titulo_parte_05.Location = New System.Drawing.Point(4, 32)
        Me.Panel_Titulo_parte_05.Name = "Panel_Titulo_parte_05"
        Me.Panel_Titulo_parte_05.Size = New System.Drawing.Size(817, 538)
        Me.Panel_Titulo_parte_05.TabIndex = 405
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(684, 119)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(20, 32)
        Me.Label68.TabIndex = 136
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(114, 119)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(20, 40)
        Me.Label69.TabIndex = 135
        '
        'Label70
        '
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(133, 119)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(552, 32)
        Me.Label70.TabIndex = 132
        Me.Label70.Text = "Real Decreto 105/2008"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(129, 71)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(560, 56)
        Me.Label71.TabIndex = 134
        Me.Label71.Text = "Gestión de residuos"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.Controls.Add(Me.lb_Titulo_parte_05_11)
        Me.Panel7.Controls.Add(Me.lb_Titulo_parte_05_10)
        Me.Panel7.Controls.Add(Me.lb_Titulo_parte_05_09)
        Me.Panel7.Controls.Add(Me.lb_Titulo_parte_05_08)
        Me.Panel7.Controls.Add(Me.lb_Titulo_parte_05_07)
        Me.Panel7.Controls.Add(Me.lb_Titulo_parte_05_05)
        Me.Panel7.Controls.Add(Me.lb_Titulo_parte_05_04)
        Me.Panel7.Controls.Add(Me.lb_Titulo_parte_05_03)
        Me.Panel7.Controls.Add(Me.lb_Titulo_parte_05_02)
        Me.Panel7.Controls.Add(Me.lb_Titulo_parte_05_06)
        Me.Panel7.Controls.Add(Me.lb_Titulo_parte_05_01)
        Me.Panel7.Location = New System.Drawing.Point(133, 151)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(552, 349)
        Me.Panel7.TabIndex = 133
        '
        'lb_Titulo_parte_05_11
        '
        Me.lb_Titulo_parte_05_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_05_11.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_05_11.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_05_11.Location = New System.Drawing.Point(4, 272)
        Me.lb_Titulo_parte_05_11.Name = "lb_Titulo_parte_05_11"
        Me.lb_Titulo_parte_05_11.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_05_11.TabIndex = 12
        Me.lb_Titulo_parte_05_11.Text = "7. Procedimiento de revisión"
        '
        'lb_Titulo_parte_05_10
        '
        Me.lb_Titulo_parte_05_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_05_10.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_05_10.ForeColor = System.Drawing.Color.Black
        Me.lb_Titulo_parte_05_10.Location = New System.Drawing.Point(4, 244)
        Me.lb_Titulo_parte_05_10.Name = "lb_Titulo_parte_05_10"
        Me.lb_Titulo_parte_05_10.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_05_10.TabIndex = 11
        Me.lb_Titulo_parte_05_10.Text = "6. Medios de financiación"
        '
        'lb_Titulo_parte_05_09
        '
        Me.lb_Titulo_parte_05_09.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_05_09.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_05_09.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_05_09.Location = New System.Drawing.Point(4, 216)
        Me.lb_Titulo_parte_05_09.Name = "lb_Titulo_parte_05_09"
        Me.lb_Titulo_parte_05_09.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_05_09.TabIndex = 10
        Me.lb_Titulo_parte_05_09.Text = "5. Estimación de costes"
        '
        'lb_Titulo_parte_05_08
        '
        Me.lb_Titulo_parte_05_08.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_05_08.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_05_08.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_05_08.Location = New System.Drawing.Point(4, 188)
        Me.lb_Titulo_parte_05_08.Name = "lb_Titulo_parte_05_08"
        Me.lb_Titulo_parte_05_08.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_05_08.TabIndex = 9
        Me.lb_Titulo_parte_05_08.Text = "4. Lugares e instalaciones"
        '
        'lb_Titulo_parte_05_07
        '
        Me.lb_Titulo_parte_05_07.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_05_07.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_05_07.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_05_07.Location = New System.Drawing.Point(4, 160)
        Me.lb_Titulo_parte_05_07.Name = "lb_Titulo_parte_05_07"
        Me.lb_Titulo_parte_05_07.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_05_07.TabIndex = 8
        Me.lb_Titulo_parte_05_07.Text = "3. Medidas a adoptar para conseguir los objetivos"
        '
        'lb_Titulo_parte_05_05
        '
        Me.lb_Titulo_parte_05_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_05_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_05_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_05_05.Location = New System.Drawing.Point(32, 102)
        Me.lb_Titulo_parte_05_05.Name = "lb_Titulo_parte_05_05"
        Me.lb_Titulo_parte_05_05.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_05_05.TabIndex = 7
        Me.lb_Titulo_parte_05_05.Text = "Potencialmente peligrosos y otros"
        '
        'lb_Titulo_parte_05_04
        '
        Me.lb_Titulo_parte_05_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_05_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_05_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_05_04.Location = New System.Drawing.Point(32, 78)
        Me.lb_Titulo_parte_05_04.Name = "lb_Titulo_parte_05_04"
        Me.lb_Titulo_parte_05_04.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_05_04.TabIndex = 6
        Me.lb_Titulo_parte_05_04.Text = "Naturaleza pétrea"
        '
        'lb_Titulo_parte_05_03
        '
        Me.lb_Titulo_parte_05_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_05_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_05_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_05_03.Location = New System.Drawing.Point(32, 54)
        Me.lb_Titulo_parte_05_03.Name = "lb_Titulo_parte_05_03"
        Me.lb_Titulo_parte_05_03.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_05_03.TabIndex = 5
        Me.lb_Titulo_parte_05_03.Text = "Naturaleza no pétrea"
        '
        'lb_Titulo_parte_05_02
        '
        Me.lb_Titulo_parte_05_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_05_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_05_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_05_02.Location = New System.Drawing.Point(32, 30)
        Me.lb_Titulo_parte_05_02.Name = "lb_Titulo_parte_05_02"
        Me.lb_Titulo_parte_05_02.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_05_02.TabIndex = 4
        Me.lb_Titulo_parte_05_02.Text = "Tierras y pétreos de la excavación"
        '
        'lb_Titulo_parte_05_06
        '
        Me.lb_Titulo_parte_05_06.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_05_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_05_06.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_05_06.Location = New System.Drawing.Point(4, 126)
        Me.lb_Titulo_parte_05_06.Name = "lb_Titulo_parte_05_06"
        Me.lb_Titulo_parte_05_06.Size = New System.Drawing.Size(540, 32)
        Me.lb_Titulo_parte_05_06.TabIndex = 3
        Me.lb_Titulo_parte_05_06.Text = "2. Objetivos específicos de valoración y eliminación"
        '
        'lb_Titulo_parte_05_01
        '
        Me.lb_Titulo_parte_05_01.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_05_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_05_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_05_01.Location = New System.Drawing.Point(4, 8)
        Me.lb_Titulo_parte_05_01.Name = "lb_Titulo_parte_05_01"
        Me.lb_Titulo_parte_05_01.Size = New System.Drawing.Size(540, 24)
        Me.lb_Titulo_parte_05_01.TabIndex = 0
        Me.lb_Titulo_parte_05_01.Text = "1. Previsión de la cantidad de residuos"
        '
        'Panel_Titulo_parte_06
        '
        Me.Panel_Titulo_parte_06.Controls.Add(Me.Label72)
        Me.Panel_Titulo_parte_06.Controls.Add(Me.Label73)
        Me.Panel_Titulo_parte_06.Controls.Add(Me.Label74)
        Me.Panel_Titulo_parte_06.Controls.Add(Me.Label75)
        Me.Panel_Titulo_parte_06.Controls.Add(Me.Panel8)
        Me.Panel_Titulo_parte_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_parte_06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Panel_Titulo_parte_06.Location = New System.Drawing.Point(4, 32)
        Me.Panel_Titulo_parte_06.Name = "Panel_Titulo_parte_06"
        Me.Panel_Titulo_parte_06.Size = New System.Drawing.Size(817, 538)
        Me.Panel_Titulo_parte_06.TabIndex = 406
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(684, 119)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(20, 32)
        Me.Label72.TabIndex = 136
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(114, 119)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(20, 40)
        Me.Label73.TabIndex = 135
        '
        'Label74
        '
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

#End Region

End Class
