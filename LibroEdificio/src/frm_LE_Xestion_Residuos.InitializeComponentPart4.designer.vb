Partial Public Class frm_LE_Xestion_Residuos
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()

        Me.lb_Titulo_parte_01_10.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_01_10.Location = New System.Drawing.Point(4, 244)
        Me.lb_Titulo_parte_01_10.Name = "lb_Titulo_parte_01_10"
        Me.lb_Titulo_parte_01_10.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_01_10.TabIndex = 16
        Me.lb_Titulo_parte_01_10.Text = "6. Medios de financiación"
        '
        'lb_Titulo_parte_01_09
        '
        Me.lb_Titulo_parte_01_09.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_01_09.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_01_09.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_01_09.Location = New System.Drawing.Point(4, 216)
        Me.lb_Titulo_parte_01_09.Name = "lb_Titulo_parte_01_09"
        Me.lb_Titulo_parte_01_09.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_01_09.TabIndex = 15
        Me.lb_Titulo_parte_01_09.Text = "5. Estimación de costes"
        '
        'lb_Titulo_parte_01_08
        '
        Me.lb_Titulo_parte_01_08.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_01_08.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_01_08.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_01_08.Location = New System.Drawing.Point(4, 188)
        Me.lb_Titulo_parte_01_08.Name = "lb_Titulo_parte_01_08"
        Me.lb_Titulo_parte_01_08.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_01_08.TabIndex = 14
        Me.lb_Titulo_parte_01_08.Text = "4. Lugares e instalaciones"
        '
        'lb_Titulo_parte_01_07
        '
        Me.lb_Titulo_parte_01_07.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_01_07.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_01_07.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_01_07.Location = New System.Drawing.Point(4, 160)
        Me.lb_Titulo_parte_01_07.Name = "lb_Titulo_parte_01_07"
        Me.lb_Titulo_parte_01_07.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_01_07.TabIndex = 13
        Me.lb_Titulo_parte_01_07.Text = "3. Medidas a adoptar para conseguir los objetivos"
        '
        'lb_Titulo_parte_01_05
        '
        Me.lb_Titulo_parte_01_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_01_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_01_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_01_05.Location = New System.Drawing.Point(32, 102)
        Me.lb_Titulo_parte_01_05.Name = "lb_Titulo_parte_01_05"
        Me.lb_Titulo_parte_01_05.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_01_05.TabIndex = 7
        Me.lb_Titulo_parte_01_05.Text = "Potencialmente peligrosos y otros"
        '
        'lb_Titulo_parte_01_04
        '
        Me.lb_Titulo_parte_01_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_01_04.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_01_04.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_01_04.Location = New System.Drawing.Point(32, 78)
        Me.lb_Titulo_parte_01_04.Name = "lb_Titulo_parte_01_04"
        Me.lb_Titulo_parte_01_04.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_01_04.TabIndex = 6
        Me.lb_Titulo_parte_01_04.Text = "Naturaleza pétrea"
        '
        'lb_Titulo_parte_01_03
        '
        Me.lb_Titulo_parte_01_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_01_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_01_03.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_01_03.Location = New System.Drawing.Point(32, 54)
        Me.lb_Titulo_parte_01_03.Name = "lb_Titulo_parte_01_03"
        Me.lb_Titulo_parte_01_03.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_01_03.TabIndex = 5
        Me.lb_Titulo_parte_01_03.Text = "Naturaleza no pétrea"
        '
        'lb_Titulo_parte_01_02
        '
        Me.lb_Titulo_parte_01_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_01_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_01_02.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_01_02.Location = New System.Drawing.Point(32, 30)
        Me.lb_Titulo_parte_01_02.Name = "lb_Titulo_parte_01_02"
        Me.lb_Titulo_parte_01_02.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_01_02.TabIndex = 4
        Me.lb_Titulo_parte_01_02.Text = "Tierras y pétreos de la excavación"
        '
        'lb_Titulo_parte_01_06
        '
        Me.lb_Titulo_parte_01_06.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_01_06.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_01_06.ForeColor = System.Drawing.Color.Black
        Me.lb_Titulo_parte_01_06.Location = New System.Drawing.Point(4, 126)
        Me.lb_Titulo_parte_01_06.Name = "lb_Titulo_parte_01_06"
        Me.lb_Titulo_parte_01_06.Size = New System.Drawing.Size(540, 32)
        Me.lb_Titulo_parte_01_06.TabIndex = 3
        Me.lb_Titulo_parte_01_06.Text = "2. Objetivos específicos de valoración y eliminación"
        '
        'lb_Titulo_parte_01_01
        '
        Me.lb_Titulo_parte_01_01.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_01_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_01_01.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_01_01.Location = New System.Drawing.Point(4, 8)
        Me.lb_Titulo_parte_01_01.Name = "lb_Titulo_parte_01_01"
        Me.lb_Titulo_parte_01_01.Size = New System.Drawing.Size(540, 24)
        Me.lb_Titulo_parte_01_01.TabIndex = 0
        Me.lb_Titulo_parte_01_01.Text = "1. Previsión de la cantidad de residuos"
        '
        'Panel_03
        '
        Me.Panel_03.Controls.Add(Me.Groupb1)
        Me.Panel_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Panel_03.Location = New System.Drawing.Point(4, 32)
        Me.Panel_03.Name = "Panel_03"
        Me.Panel_03.Size = New System.Drawing.Size(817, 538)
        Me.Panel_03.TabIndex = 391
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.Label10)
        Me.Groupb1.Controls.Add(Me.Label43)
        Me.Groupb1.Controls.Add(Me.Label44)
        Me.Groupb1.Controls.Add(Me.ctrl_MAM_NivII_8)
        Me.Groupb1.Controls.Add(Me.ctrl_MAM_NivII_7)
        Me.Groupb1.Controls.Add(Me.ctrl_MAM_NivII_5)
        Me.Groupb1.Controls.Add(Me.ctrl_MAM_NivII_4)
        Me.Groupb1.Controls.Add(Me.ctrl_MAM_NivII_3)
        Me.Groupb1.Controls.Add(Me.ctrl_MAM_NivII_2)
        Me.Groupb1.Controls.Add(Me.ctrl_MAM_NivII_1)
        Me.Groupb1.Controls.Add(Me.Label11)
        Me.Groupb1.Controls.Add(Me.ctrl_MAM_NivII_6)
        Me.Groupb1.Controls.Add(Me.ctrl_MAM_NivII_14)
        Me.Groupb1.Controls.Add(Me.ctrl_MAM_NivII_13)
        Me.Groupb1.Controls.Add(Me.Label19)
        Me.Groupb1.Controls.Add(Me.ctrl_MAM_NivII_12)
        Me.Groupb1.Controls.Add(Me.ctrl_MAM_NivII_11)
        Me.Groupb1.Controls.Add(Me.ctrl_MAM_NivII_10)
        Me.Groupb1.Controls.Add(Me.ctrl_MAM_NivII_9)
        Me.Groupb1.Controls.Add(Me.Label13)
        Me.Groupb1.Controls.Add(Me.Label14)
        Me.Groupb1.Controls.Add(Me.Label16)
        Me.Groupb1.Controls.Add(Me.Label17)
        Me.Groupb1.Controls.Add(Me.Label18)
        Me.Groupb1.Controls.Add(Me.Label15)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb1.Location = New System.Drawing.Point(8, 0)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(806, 534)
        Me.Groupb1.TabIndex = 0
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = Nothing
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(714, 22)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(72, 28)
        Me.Label43.TabIndex = 58
        Me.Label43.Text = "Volumen (m³)"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(644, 22)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(72, 28)
        Me.Label44.TabIndex = 57
        Me.Label44.Text = "Cantidad (Tn)"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel_05
        '
        Me.Panel_05.Controls.Add(Me.Groupb2)
        Me.Panel_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Panel_05.Location = New System.Drawing.Point(4, 32)
        Me.Panel_05.Name = "Panel_05"
        Me.Panel_05.Size = New System.Drawing.Size(817, 538)
        Me.Panel_05.TabIndex = 392
        '
        'Groupb2
        '
        Me.Groupb2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb2.Controls.Add(Me.Label45)
        Me.Groupb2.Controls.Add(Me.Label46)
        Me.Groupb2.Controls.Add(Me.Label50)
        Me.Groupb2.Controls.Add(Me.Label22)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_23)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_22)
        Me.Groupb2.Controls.Add(Me.Label27)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_31)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_30)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_29)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_28)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_27)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_26)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_25)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_24)
        Me.Groupb2.Controls.Add(Me.Label20)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_37)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_36)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_35)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_34)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_33)
        Me.Groupb2.Controls.Add(Me.ctrl_MAM_NivII_32)
        Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb2.Location = New System.Drawing.Point(12, 4)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(806, 518)
        Me.Groupb2.TabIndex = 0
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = "Identificación de los residuos y estimación de la cantidad que se generará"
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(714, 22)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(72, 28)
        Me.Label45.TabIndex = 55
        Me.Label45.Text = "Volumen (m³)"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label46
        '
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(642, 22)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(72, 28)
        Me.Label46.TabIndex = 38
        Me.Label46.Text = "Cantidad(Tn)"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(16, 22)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(626, 28)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Residuos de construcción y demolición. (continuación)"
        '
        'Panel_info0
        '
        Me.Panel_info0.Controls.Add(Me.Label35)
        Me.Panel_info0.Controls.Add(Me.Rtb_info_inicial)
        Me.Panel_info0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_info0.Location = New System.Drawing.Point(4, 32)
        Me.Panel_info0.Name = "Panel_info0"
        Me.Panel_info0.Size = New System.Drawing.Size(817, 540)
        Me.Panel_info0.TabIndex = 396
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(64, 480)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(632, 23)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Podrá leer en Utilidades>Normativa los documentos completos para más información." & _
        ""
        '
        'Rtb_info_inicial
        '
        Me.Rtb_info_inicial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Rtb_info_inicial.Location = New System.Drawing.Point(66, 22)
        Me.Rtb_info_inicial.Name = "Rtb_info_inicial"
        Me.Rtb_info_inicial.Size = New System.Drawing.Size(680, 458)
        Me.Rtb_info_inicial.TabIndex = 0
        Me.Rtb_info_inicial.Text = ""
        '
        'Panel_aplicacion1
        '
        Me.Panel_aplicacion1.Controls.Add(Me.Gb_P00_01)
        Me.Panel_aplicacion1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_aplicacion1.Location = New System.Drawing.Point(4, 32)
        Me.Panel_aplicacion1.Name = "Panel_aplicacion1"
        Me.Panel_aplicacion1.Size = New System.Drawing.Size(817, 540)
        Me.Panel_aplicacion1.TabIndex = 397
        '
        'Gb_P00_01
        '
        Me.Gb_P00_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_P00_01.Controls.Add(Me.Label48)
        Me.Gb_P00_01.Controls.Add(Me.Control_informacion3)
        Me.Gb_P00_01.Controls.Add(Me.Control_informacion2)
        Me.Gb_P00_01.Controls.Add(Me.Label47)
        Me.Gb_P00_01.Controls.Add(Me.Label39)
        Me.Gb_P00_01.Controls.Add(Me.Control_informacion1)
        Me.Gb_P00_01.Controls.Add(Me.Radio_Aplicacion_Si)
        Me.Gb_P00_01.Controls.Add(Me.Radio_Aplicacion_No)
        Me.Gb_P00_01.Controls.Add(Me.Label37)
        Me.Gb_P00_01.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gb_P00_01.Location = New System.Drawing.Point(24, 32)
        Me.Gb_P00_01.Name = "Gb_P00_01"
        Me.Gb_P00_01.Size = New System.Drawing.Size(776, 344)
        Me.Gb_P00_01.TabIndex = 383
        Me.Gb_P00_01.TabStop = False
        Me.Gb_P00_01.Text = "Producción y gestión de los residuos"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(24, 218)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(304, 23)
        Me.Label48.TabIndex = 388
        Me.Label48.Text = "Pulse en las infos para obtener más información"
        '
        'Control_informacion3
        '
        Me.Control_informacion3.BackColor = System.Drawing.Color.White
        Me.Control_informacion3.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion3.Location = New System.Drawing.Point(22, 286)
        Me.Control_informacion3.Name = "Control_informacion3"
        Me.Control_informacion3.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion3.TabIndex = 387
        '
        'Control_informacion2
        '
        Me.Control_informacion2.BackColor = System.Drawing.Color.White
        Me.Control_informacion2.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion2.Location = New System.Drawing.Point(22, 250)
        Me.Control_informacion2.Name = "Control_informacion2"
        Me.Control_informacion2.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion2.TabIndex = 386
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(58, 282)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(610, 36)
        Me.Label47.TabIndex = 385
        Me.Label47.Text = "Definiciones R.D. 105/2008, de 1 de febrero, por el que se regula la producción y" & _
        " gestión de residuos de la construcción y demolición."
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(58, 254)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(696, 28)
        Me.Label39.TabIndex = 384
        Me.Label39.Text = "Definiciones art. 3 de la ley 10/1998, de 21 de abril, de residuos"
        '
        'Control_informacion1
        '
        Me.Control_informacion1.BackColor = System.Drawing.Color.White
        Me.Control_informacion1.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion1.Location = New System.Drawing.Point(514, 38)
        Me.Control_informacion1.Name = "Control_informacion1"
        Me.Control_informacion1.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion1.TabIndex = 382
        '
        'Radio_Aplicacion_Si
        '
        Me.Radio_Aplicacion_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_Aplicacion_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_Aplicacion_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_Aplicacion_Si.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_Aplicacion_Si.Location = New System.Drawing.Point(28, 70)
        Me.Radio_Aplicacion_Si.Name = "Radio_Aplicacion_Si"
        Me.Radio_Aplicacion_Si.Size = New System.Drawing.Size(358, 23)
        Me.Radio_Aplicacion_Si.TabIndex = 380
        Me.Radio_Aplicacion_Si.Tag = "1"
        Me.Radio_Aplicacion_Si.Text = "Sí"
        '
        'Radio_Aplicacion_No
        '
        Me.Radio_Aplicacion_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_Aplicacion_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_Aplicacion_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_Aplicacion_No.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_Aplicacion_No.Location = New System.Drawing.Point(28, 98)
        Me.Radio_Aplicacion_No.Name = "Radio_Aplicacion_No"
        Me.Radio_Aplicacion_No.Size = New System.Drawing.Size(358, 23)
        Me.Radio_Aplicacion_No.TabIndex = 381
        Me.Radio_Aplicacion_No.Tag = "2"
        Me.Radio_Aplicacion_No.Text = "No"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(18, 40)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(506, 26)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "¿Es de aplicación la justificación de Producción y gestión de residuos?"
        '
        'Panel_10_lugares
        '
        Me.Panel_10_lugares.Controls.Add(Me.Label51)
        Me.Panel_10_lugares.Controls.Add(Me.TextControl_012)
        Me.Panel_10_lugares.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_10_lugares.Location = New System.Drawing.Point(4, 32)
        Me.Panel_10_lugares.Name = "Panel_10_lugares"
        Me.Panel_10_lugares.Size = New System.Drawing.Size(817, 536)
        Me.Panel_10_lugares.TabIndex = 398
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(50, 20)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(316, 23)
        Me.Label51.TabIndex = 1
        Me.Label51.Text = "Lugares e instalaciones"
        '
        'TextControl_012
        '
        Me.TextControl_012.Location = New System.Drawing.Point(50, 50)
        Me.TextControl_012.Name = "TextControl_012"
        Me.TextControl_012.Size = New System.Drawing.Size(712, 472)
        Me.TextControl_012.TabIndex = 0
        '
        'Panel_12_financiacion
        '
        Me.Panel_12_financiacion.Controls.Add(Me.Label52)
        Me.Panel_12_financiacion.Controls.Add(Me.TextControl_013)
        Me.Panel_12_financiacion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_12_financiacion.Location = New System.Drawing.Point(4, 32)
        Me.Panel_12_financiacion.Name = "Panel_12_financiacion"
        Me.Panel_12_financiacion.Size = New System.Drawing.Size(817, 536)
        Me.Panel_12_financiacion.TabIndex = 399
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(50, 20)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(316, 23)
        Me.Label52.TabIndex = 1
        Me.Label52.Text = "Medios de financiación"
        '
        'TextControl_013
        '
        Me.TextControl_013.Location = New System.Drawing.Point(50, 50)
        Me.TextControl_013.Name = "TextControl_013"
        Me.TextControl_013.Size = New System.Drawing.Size(712, 472)
        Me.TextControl_013.TabIndex = 2
        '
        'Panel_11_estimacion
        '
        Me.Panel_11_estimacion.Controls.Add(Me.Groupb6)
        Me.Panel_11_estimacion.Controls.Add(Me.Label53)
        Me.Panel_11_estimacion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_11_estimacion.Location = New System.Drawing.Point(4, 32)
        Me.Panel_11_estimacion.Name = "Panel_11_estimacion"
        Me.Panel_11_estimacion.Size = New System.Drawing.Size(817, 536)
        Me.Panel_11_estimacion.TabIndex = 400
        '
        'Groupb6
        '
        Me.Groupb6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb6.Controls.Add(Me.Control_ir_a1)
        Me.Groupb6.Controls.Add(Me.Label78)
        Me.Groupb6.Controls.Add(Me.lb_EstimacionCoste)
        Me.Groupb6.Controls.Add(Me.Label77)
        Me.Groupb6.Location = New System.Drawing.Point(48, 50)
        Me.Groupb6.Name = "Groupb6"
        Me.Groupb6.Size = New System.Drawing.Size(694, 100)
        Me.Groupb6.TabIndex = 4
        Me.Groupb6.TabStop = False
        Me.Groupb6.Text = "Estimación del coste previsto de la gestión correcta de los residuos de construcc" & _
        "ión y demolición"
        '
        'Control_ir_a1
        '
        Me.Control_ir_a1.BackColor = System.Drawing.Color.White
        Me.Control_ir_a1.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a1.Location = New System.Drawing.Point(212, 40)
        Me.Control_ir_a1.Name = "Control_ir_a1"
        Me.Control_ir_a1.Size = New System.Drawing.Size(28, 28)
        Me.Control_ir_a1.TabIndex = 5
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(248, 46)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(388, 28)
        Me.Label78.TabIndex = 4
        Me.Label78.Text = "Este valor se obtiene del apartado ""Presupuesto"" del Proyecto básico."
        '
        'lb_EstimacionCoste
        '
        Me.lb_EstimacionCoste.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_EstimacionCoste.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_EstimacionCoste.Location = New System.Drawing.Point(8, 42)
        Me.lb_EstimacionCoste.Name = "lb_EstimacionCoste"
        Me.lb_EstimacionCoste.Size = New System.Drawing.Size(158, 23)
        Me.lb_EstimacionCoste.TabIndex = 2
        Me.lb_EstimacionCoste.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(168, 44)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(56, 23)
        Me.Label77.TabIndex = 3
        Me.Label77.Text = "€"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(50, 18)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(316, 23)
        Me.Label53.TabIndex = 1
        Me.Label53.Text = "Estimación de costes"
        '
        'Panel_13_procedimiento
        '
        Me.Panel_13_procedimiento.Controls.Add(Me.TextControl_014)
        Me.Panel_13_procedimiento.Controls.Add(Me.Label55)
        Me.Panel_13_procedimiento.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_13_procedimiento.Location = New System.Drawing.Point(4, 32)
        Me.Panel_13_procedimiento.Name = "Panel_13_procedimiento"
        Me.Panel_13_procedimiento.Size = New System.Drawing.Size(817, 536)
        Me.Panel_13_procedimiento.TabIndex = 401
        '
        'TextControl_014
        '
        Me.TextControl_014.Location = New System.Drawing.Point(50, 50)
        Me.TextControl_014.Name = "TextControl_014"
        Me.TextControl_014.Size = New System.Drawing.Size(712, 472)
        Me.TextControl_014.TabIndex = 2
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(50, 20)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(316, 23)
        Me.Label55.TabIndex = 1
        Me.Label55.Text = "Procedimiento de revisión"
        '
        'Panel_Titulo_parte_02
        '
        Me.Panel_Titulo_parte_02.Controls.Add(Me.Label56)
        Me.Panel_Titulo_parte_02.Controls.Add(Me.Label57)
        Me.Panel_Titulo_parte_02.Controls.Add(Me.Label58)
        Me.Panel_Titulo_parte_02.Controls.Add(Me.Label59)
        Me.Panel_Titulo_parte_02.Controls.Add(Me.Panel4)
        Me.Panel_Titulo_parte_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Titulo_parte_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Panel_Titulo_parte_02.Location = New System.Drawing.Point(4, 32)
        Me.Panel_Titulo_parte_02.Name = "Panel_Titulo_parte_02"
        Me.Panel_Titulo_parte_02.Size = New System.Drawing.Size(817, 538)
        Me.Panel_Titulo_parte_02.TabIndex = 402
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(684, 119)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(20, 32)
        Me.Label56.TabIndex = 136
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(114, 119)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(20, 40)
        Me.Label57.TabIndex = 135
        '
        'Label58
        '
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(133, 119)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(552, 32)
        Me.Label58.TabIndex = 132
        Me.Label58.Text = "Real Decreto 105/2008"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(129, 71)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(560, 56)
        Me.Label59.TabIndex = 134
        Me.Label59.Text = "Gestión de residuos"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.Controls.Add(Me.lb_Titulo_parte_02_11)
        Me.Panel4.Controls.Add(Me.lb_Titulo_parte_02_10)
        Me.Panel4.Controls.Add(Me.lb_Titulo_parte_02_09)
        Me.Panel4.Controls.Add(Me.lb_Titulo_parte_02_08)
        Me.Panel4.Controls.Add(Me.lb_Titulo_parte_02_07)
        Me.Panel4.Controls.Add(Me.lb_Titulo_parte_02_05)
        Me.Panel4.Controls.Add(Me.lb_Titulo_parte_02_04)
        Me.Panel4.Controls.Add(Me.lb_Titulo_parte_02_03)
        Me.Panel4.Controls.Add(Me.lb_Titulo_parte_02_02)
        Me.Panel4.Controls.Add(Me.lb_Titulo_parte_02_06)
        Me.Panel4.Controls.Add(Me.lb_Titulo_parte_02_01)
        Me.Panel4.Location = New System.Drawing.Point(133, 151)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(552, 349)
        Me.Panel4.TabIndex = 133
        '
        'lb_Titulo_parte_02_11
        '
        Me.lb_Titulo_parte_02_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_02_11.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_02_11.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_02_11.Location = New System.Drawing.Point(4, 272)
        Me.lb_Titulo_parte_02_11.Name = "lb_Titulo_parte_02_11"
        Me.lb_Titulo_parte_02_11.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_02_11.TabIndex = 12
        Me.lb_Titulo_parte_02_11.Text = "7. Procedimiento de revisión"
        '
        'lb_Titulo_parte_02_10
        '
        Me.lb_Titulo_parte_02_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_02_10.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_02_10.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_02_10.Location = New System.Drawing.Point(4, 244)
        Me.lb_Titulo_parte_02_10.Name = "lb_Titulo_parte_02_10"
        Me.lb_Titulo_parte_02_10.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_02_10.TabIndex = 11
        Me.lb_Titulo_parte_02_10.Text = "6. Medios de financiación"
        '
        'lb_Titulo_parte_02_09
        '
        Me.lb_Titulo_parte_02_09.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_02_09.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_02_09.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_02_09.Location = New System.Drawing.Point(4, 216)
        Me.lb_Titulo_parte_02_09.Name = "lb_Titulo_parte_02_09"
        Me.lb_Titulo_parte_02_09.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_02_09.TabIndex = 10
        Me.lb_Titulo_parte_02_09.Text = "5. Estimación de costes"
        '
        'lb_Titulo_parte_02_08
        '
        Me.lb_Titulo_parte_02_08.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_02_08.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_02_08.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_02_08.Location = New System.Drawing.Point(4, 188)
        Me.lb_Titulo_parte_02_08.Name = "lb_Titulo_parte_02_08"
        Me.lb_Titulo_parte_02_08.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_02_08.TabIndex = 9
        Me.lb_Titulo_parte_02_08.Text = "4. Lugares e instalaciones"
        '
        'lb_Titulo_parte_02_07
        '
        Me.lb_Titulo_parte_02_07.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_Titulo_parte_02_07.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_02_07.ForeColor = System.Drawing.Color.Black
        Me.lb_Titulo_parte_02_07.Location = New System.Drawing.Point(4, 160)
        Me.lb_Titulo_parte_02_07.Name = "lb_Titulo_parte_02_07"
        Me.lb_Titulo_parte_02_07.Size = New System.Drawing.Size(540, 26)
        Me.lb_Titulo_parte_02_07.TabIndex = 8
        Me.lb_Titulo_parte_02_07.Text = "3. Medidas a adoptar para conseguir los objetivos"
        '
        'lb_Titulo_parte_02_05
        '
        Me.lb_Titulo_parte_02_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_Titulo_parte_02_05.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_parte_02_05.ForeColor = System.Drawing.Color.Gray
        Me.lb_Titulo_parte_02_05.Location = New System.Drawing.Point(32, 102)
        Me.lb_Titulo_parte_02_05.Name = "lb_Titulo_parte_02_05"
        Me.lb_Titulo_parte_02_05.Size = New System.Drawing.Size(512, 24)
        Me.lb_Titulo_parte_02_05.TabIndex = 7

    End Sub

#End Region

End Class
