Partial Public Class frm_LE_Certificacion_Proyecto
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.   
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.ck_viv_acs_1.Size = New System.Drawing.Size(14, 14)
        Me.ck_viv_acs_1.TabIndex = 58
        Me.ck_viv_acs_1.Tag = "10"
        Me.ck_viv_acs_2.Location = New System.Drawing.Point(354, 56)
        Me.ck_viv_acs_2.Name = "ck_viv_acs_2"
        Me.ck_viv_acs_2.Size = New System.Drawing.Size(14, 14)
        Me.ck_viv_acs_2.TabIndex = 57
        Me.ck_viv_acs_2.Tag = "11"
        Me.ck_viv_acs_3.Location = New System.Drawing.Point(368, 56)
        Me.ck_viv_acs_3.Name = "ck_viv_acs_3"
        Me.ck_viv_acs_3.Size = New System.Drawing.Size(14, 14)
        Me.ck_viv_acs_3.TabIndex = 56
        Me.ck_viv_acs_3.Tag = "12"
        Me.ck_viv_ref_1.Location = New System.Drawing.Point(266, 56)
        Me.ck_viv_ref_1.Name = "ck_viv_ref_1"
        Me.ck_viv_ref_1.Size = New System.Drawing.Size(14, 14)
        Me.ck_viv_ref_1.TabIndex = 55
        Me.ck_viv_ref_1.Tag = "7"
        Me.ck_viv_ref_2.Location = New System.Drawing.Point(284, 56)
        Me.ck_viv_ref_2.Name = "ck_viv_ref_2"
        Me.ck_viv_ref_2.Size = New System.Drawing.Size(14, 14)
        Me.ck_viv_ref_2.TabIndex = 54
        Me.ck_viv_ref_2.Tag = "8"
        Me.ck_viv_ref_3.Location = New System.Drawing.Point(298, 56)
        Me.ck_viv_ref_3.Name = "ck_viv_ref_3"
        Me.ck_viv_ref_3.Size = New System.Drawing.Size(14, 14)
        Me.ck_viv_ref_3.TabIndex = 53
        Me.ck_viv_ref_3.Tag = "9"
        Me.ck_viv_cal_2.Location = New System.Drawing.Point(156, 54)
        Me.ck_viv_cal_2.Name = "ck_viv_cal_2"
        Me.ck_viv_cal_2.Size = New System.Drawing.Size(14, 14)
        Me.ck_viv_cal_2.TabIndex = 52
        Me.ck_viv_cal_2.Tag = "1"
        Me.ck_viv_cal_3.Location = New System.Drawing.Point(174, 54)
        Me.ck_viv_cal_3.Name = "ck_viv_cal_3"
        Me.ck_viv_cal_3.Size = New System.Drawing.Size(14, 14)
        Me.ck_viv_cal_3.TabIndex = 51
        Me.ck_viv_cal_3.Tag = "2"
        Me.ck_viv_cal_4.Location = New System.Drawing.Point(190, 54)
        Me.ck_viv_cal_4.Name = "ck_viv_cal_4"
        Me.ck_viv_cal_4.Size = New System.Drawing.Size(14, 14)
        Me.ck_viv_cal_4.TabIndex = 50
        Me.ck_viv_cal_4.Tag = "3"
        Me.ck_viv_cal_5.Location = New System.Drawing.Point(206, 54)
        Me.ck_viv_cal_5.Name = "ck_viv_cal_5"
        Me.ck_viv_cal_5.Size = New System.Drawing.Size(14, 14)
        Me.ck_viv_cal_5.TabIndex = 49
        Me.ck_viv_cal_5.Tag = "4"
        Me.ck_viv_cal_6.Location = New System.Drawing.Point(224, 54)
        Me.ck_viv_cal_6.Name = "ck_viv_cal_6"
        Me.ck_viv_cal_6.Size = New System.Drawing.Size(14, 14)
        Me.ck_viv_cal_6.TabIndex = 48
        Me.ck_viv_cal_6.Tag = "5"
        Me.ck_viv_cal_7.Location = New System.Drawing.Point(238, 54)
        Me.ck_viv_cal_7.Name = "ck_viv_cal_7"
        Me.ck_viv_cal_7.Size = New System.Drawing.Size(14, 14)
        Me.ck_viv_cal_7.TabIndex = 47
        Me.ck_viv_cal_7.Tag = "6"
        Me.ck_viv_cal_1.Location = New System.Drawing.Point(138, 54)
        Me.ck_viv_cal_1.Name = "ck_viv_cal_1"
        Me.ck_viv_cal_1.Size = New System.Drawing.Size(14, 14)
        Me.ck_viv_cal_1.TabIndex = 40
        Me.ck_viv_cal_1.Tag = "0"
        Me.lb_viv_refrigeracion2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_refrigeracion2.Location = New System.Drawing.Point(124, 339)
        Me.lb_viv_refrigeracion2.Name = "lb_viv_refrigeracion2"
        Me.lb_viv_refrigeracion2.Size = New System.Drawing.Size(280, 31)
        Me.lb_viv_refrigeracion2.TabIndex = 11
        Me.lb_viv_refrigeracion2.Text = "Rendimiento del generador Aire/Aire- Aparatos Compactos"
        Me.lb_viv_refrigeracion2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_viv_acs2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_acs2.Location = New System.Drawing.Point(124, 430)
        Me.lb_viv_acs2.Name = "lb_viv_acs2"
        Me.lb_viv_acs2.Size = New System.Drawing.Size(280, 31)
        Me.lb_viv_acs2.TabIndex = 8
        Me.lb_viv_acs2.Text = "Rendimiento de la Caldera con acumulación"
        Me.lb_viv_acs2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_viv_acs1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_acs1.Location = New System.Drawing.Point(124, 400)
        Me.lb_viv_acs1.Name = "lb_viv_acs1"
        Me.lb_viv_acs1.Size = New System.Drawing.Size(280, 31)
        Me.lb_viv_acs1.TabIndex = 9
        Me.lb_viv_acs1.Text = "Rendimiento de la Caldera sin acumulación"
        Me.lb_viv_acs1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(124, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(280, 23)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Compacidad en m"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_viv_calefaccion2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_calefaccion2.Location = New System.Drawing.Point(124, 128)
        Me.lb_viv_calefaccion2.Name = "lb_viv_calefaccion2"
        Me.lb_viv_calefaccion2.Size = New System.Drawing.Size(280, 31)
        Me.lb_viv_calefaccion2.TabIndex = 19
        Me.lb_viv_calefaccion2.Text = "Rendimiento de la Bomba de calor-Aparatos Compactos"
        Me.lb_viv_calefaccion2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_viv_calefaccion3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_calefaccion3.Location = New System.Drawing.Point(124, 158)
        Me.lb_viv_calefaccion3.Name = "lb_viv_calefaccion3"
        Me.lb_viv_calefaccion3.Size = New System.Drawing.Size(280, 31)
        Me.lb_viv_calefaccion3.TabIndex = 18
        Me.lb_viv_calefaccion3.Text = "Rendimiento de la Bomba de calor-Aparatos Conducto Único"
        Me.lb_viv_calefaccion3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_viv_calefaccion4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_calefaccion4.Location = New System.Drawing.Point(124, 188)
        Me.lb_viv_calefaccion4.Name = "lb_viv_calefaccion4"
        Me.lb_viv_calefaccion4.Size = New System.Drawing.Size(280, 31)
        Me.lb_viv_calefaccion4.TabIndex = 17
        Me.lb_viv_calefaccion4.Text = "Rendimiento de la Caldera individual"
        Me.lb_viv_calefaccion4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_viv_acs3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_acs3.Location = New System.Drawing.Point(124, 460)
        Me.lb_viv_acs3.Name = "lb_viv_acs3"
        Me.lb_viv_acs3.Size = New System.Drawing.Size(280, 31)
        Me.lb_viv_acs3.TabIndex = 7
        Me.lb_viv_acs3.Text = "Rendimiento de la Caldera eléctrica efecto Joule"
        Me.lb_viv_acs3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_viv_calefaccion7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_calefaccion7.Location = New System.Drawing.Point(124, 278)
        Me.lb_viv_calefaccion7.Name = "lb_viv_calefaccion7"
        Me.lb_viv_calefaccion7.Size = New System.Drawing.Size(280, 31)
        Me.lb_viv_calefaccion7.TabIndex = 14
        Me.lb_viv_calefaccion7.Text = "Rendimiento de la Caldera eléctrica efecto Joule"
        Me.lb_viv_calefaccion7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_viv_refrigeracion1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_refrigeracion1.Location = New System.Drawing.Point(124, 309)
        Me.lb_viv_refrigeracion1.Name = "lb_viv_refrigeracion1"
        Me.lb_viv_refrigeracion1.Size = New System.Drawing.Size(280, 31)
        Me.lb_viv_refrigeracion1.TabIndex = 12
        Me.lb_viv_refrigeracion1.Text = "Rendimiento del generador Aire/Aire- Aparatos Divididos"
        Me.lb_viv_refrigeracion1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_viv_refrigeracion3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_refrigeracion3.Location = New System.Drawing.Point(124, 369)
        Me.lb_viv_refrigeracion3.Name = "lb_viv_refrigeracion3"
        Me.lb_viv_refrigeracion3.Size = New System.Drawing.Size(280, 31)
        Me.lb_viv_refrigeracion3.TabIndex = 10
        Me.lb_viv_refrigeracion3.Text = "Rendimiento del generador Aire/Aire- Aparatos Conducto Único"
        Me.lb_viv_refrigeracion3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_viv_calefaccion5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_calefaccion5.Location = New System.Drawing.Point(124, 218)
        Me.lb_viv_calefaccion5.Name = "lb_viv_calefaccion5"
        Me.lb_viv_calefaccion5.Size = New System.Drawing.Size(280, 31)
        Me.lb_viv_calefaccion5.TabIndex = 16
        Me.lb_viv_calefaccion5.Text = "Rendimiento de la Caldera individual mixta con acumulación"
        Me.lb_viv_calefaccion5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_viv_refrigeracion_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_viv_refrigeracion_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_refrigeracion_titulo.Location = New System.Drawing.Point(2, 309)
        Me.lb_viv_refrigeracion_titulo.Name = "lb_viv_refrigeracion_titulo"
        Me.lb_viv_refrigeracion_titulo.Size = New System.Drawing.Size(124, 91)
        Me.lb_viv_refrigeracion_titulo.TabIndex = 3
        Me.lb_viv_refrigeracion_titulo.Text = "Instalación de refrigeración"
        Me.lb_viv_refrigeracion_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_viv_calefaccion6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_calefaccion6.Location = New System.Drawing.Point(124, 248)
        Me.lb_viv_calefaccion6.Name = "lb_viv_calefaccion6"
        Me.lb_viv_calefaccion6.Size = New System.Drawing.Size(280, 31)
        Me.lb_viv_calefaccion6.TabIndex = 15
        Me.lb_viv_calefaccion6.Text = "Rendimiento de la Caldera individual mixta sin acumulación"
        Me.lb_viv_calefaccion6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_viv_calefaccion1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_calefaccion1.Location = New System.Drawing.Point(124, 98)
        Me.lb_viv_calefaccion1.Name = "lb_viv_calefaccion1"
        Me.lb_viv_calefaccion1.Size = New System.Drawing.Size(280, 31)
        Me.lb_viv_calefaccion1.TabIndex = 6
        Me.lb_viv_calefaccion1.Text = "Rendimiento de la Bomba de calor-Aparatos Divididos"
        Me.lb_viv_calefaccion1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_viv_acs_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_viv_acs_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_viv_acs_titulo.Location = New System.Drawing.Point(2, 400)
        Me.lb_viv_acs_titulo.Name = "lb_viv_acs_titulo"
        Me.lb_viv_acs_titulo.Size = New System.Drawing.Size(124, 91)
        Me.lb_viv_acs_titulo.TabIndex = 4
        Me.lb_viv_acs_titulo.Text = "Instalación                de ACS"
        Me.lb_viv_acs_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(2, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 211)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Instalación de calefacción"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_Titulo_claseD.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Titulo_claseD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Titulo_claseD.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_claseD.Location = New System.Drawing.Point(402, 16)
        Me.lb_Titulo_claseD.Name = "lb_Titulo_claseD"
        Me.lb_Titulo_claseD.Size = New System.Drawing.Size(218, 32)
        Me.lb_Titulo_claseD.TabIndex = 39
        Me.lb_Titulo_claseD.Text = "Obtención de CLASE D"
        Me.lb_Titulo_claseD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(2, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(123, 28)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "CONCEPTO"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel1_opcion3.Controls.Add(Me.ck_panel3_viv)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_titulo)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_01)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_02)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_03)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_04)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_05)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_06)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_07)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_08)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_09)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_10)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_11)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_12)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_13)
        Me.Panel1_opcion3.Controls.Add(Me.lb_Panel1_opcion3_14)
        Me.Panel1_opcion3.Location = New System.Drawing.Point(618, 8)
        Me.Panel1_opcion3.Name = "Panel1_opcion3"
        Me.Panel1_opcion3.Size = New System.Drawing.Size(100, 486)
        Me.Panel1_opcion3.TabIndex = 37
        Me.ck_panel3_viv.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ck_panel3_viv.Location = New System.Drawing.Point(6, 44)
        Me.ck_panel3_viv.Name = "ck_panel3_viv"
        Me.ck_panel3_viv.Size = New System.Drawing.Size(14, 18)
        Me.ck_panel3_viv.TabIndex = 37
        Me.ck_panel3_viv.Tag = "6"
        Me.ck_panel3_viv.Visible = False
        Me.lb_Panel1_opcion3_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Panel1_opcion3_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_titulo.Location = New System.Drawing.Point(0, 38)
        Me.lb_Panel1_opcion3_titulo.Name = "lb_Panel1_opcion3_titulo"
        Me.lb_Panel1_opcion3_titulo.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion3_titulo.TabIndex = 35
        Me.lb_Panel1_opcion3_titulo.Text = "Opción 3"
        Me.lb_Panel1_opcion3_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion3_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_01.Location = New System.Drawing.Point(0, 68)
        Me.lb_Panel1_opcion3_01.Name = "lb_Panel1_opcion3_01"
        Me.lb_Panel1_opcion3_01.TabIndex = 34
        Me.lb_Panel1_opcion3_01.Text = "c >= 2"
        Me.lb_Panel1_opcion3_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion3_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_02.Location = New System.Drawing.Point(0, 90)
        Me.lb_Panel1_opcion3_02.Name = "lb_Panel1_opcion3_02"
        Me.lb_Panel1_opcion3_02.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_02.TabIndex = 33
        Me.lb_Panel1_opcion3_02.Text = "D"
        Me.lb_Panel1_opcion3_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion3_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_03.Location = New System.Drawing.Point(0, 120)
        Me.lb_Panel1_opcion3_03.Name = "lb_Panel1_opcion3_03"
        Me.lb_Panel1_opcion3_03.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_03.TabIndex = 32
        Me.lb_Panel1_opcion3_03.Text = "C"
        Me.lb_Panel1_opcion3_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion3_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_04.Location = New System.Drawing.Point(0, 150)
        Me.lb_Panel1_opcion3_04.Name = "lb_Panel1_opcion3_04"
        Me.lb_Panel1_opcion3_04.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_04.TabIndex = 31
        Me.lb_Panel1_opcion3_04.Text = "B"
        Me.lb_Panel1_opcion3_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion3_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_05.Location = New System.Drawing.Point(0, 180)
        Me.lb_Panel1_opcion3_05.Name = "lb_Panel1_opcion3_05"
        Me.lb_Panel1_opcion3_05.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_05.TabIndex = 21
        Me.lb_Panel1_opcion3_05.Text = "-"
        Me.lb_Panel1_opcion3_05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion3_06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_06.Location = New System.Drawing.Point(0, 210)
        Me.lb_Panel1_opcion3_06.Name = "lb_Panel1_opcion3_06"
        Me.lb_Panel1_opcion3_06.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_06.TabIndex = 22
        Me.lb_Panel1_opcion3_06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion3_07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_07.Location = New System.Drawing.Point(0, 240)
        Me.lb_Panel1_opcion3_07.Name = "lb_Panel1_opcion3_07"
        Me.lb_Panel1_opcion3_07.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_07.TabIndex = 23
        Me.lb_Panel1_opcion3_07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion3_08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_08.Location = New System.Drawing.Point(0, 270)
        Me.lb_Panel1_opcion3_08.Name = "lb_Panel1_opcion3_08"
        Me.lb_Panel1_opcion3_08.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_08.TabIndex = 24
        Me.lb_Panel1_opcion3_08.Text = "-"
        Me.lb_Panel1_opcion3_08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion3_09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_09.Location = New System.Drawing.Point(0, 300)
        Me.lb_Panel1_opcion3_09.Name = "lb_Panel1_opcion3_09"
        Me.lb_Panel1_opcion3_09.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_09.TabIndex = 25
        Me.lb_Panel1_opcion3_09.Text = "Todos"
        Me.lb_Panel1_opcion3_09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion3_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_10.Location = New System.Drawing.Point(0, 330)
        Me.lb_Panel1_opcion3_10.Name = "lb_Panel1_opcion3_10"
        Me.lb_Panel1_opcion3_10.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_10.TabIndex = 26
        Me.lb_Panel1_opcion3_10.Text = "Todos"
        Me.lb_Panel1_opcion3_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion3_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_11.Location = New System.Drawing.Point(0, 360)
        Me.lb_Panel1_opcion3_11.Name = "lb_Panel1_opcion3_11"
        Me.lb_Panel1_opcion3_11.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_11.TabIndex = 27
        Me.lb_Panel1_opcion3_11.Text = "Todos"
        Me.lb_Panel1_opcion3_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion3_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_12.Location = New System.Drawing.Point(0, 390)
        Me.lb_Panel1_opcion3_12.Name = "lb_Panel1_opcion3_12"
        Me.lb_Panel1_opcion3_12.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_12.TabIndex = 28
        Me.lb_Panel1_opcion3_12.Text = "Todas"
        Me.lb_Panel1_opcion3_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion3_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_13.Location = New System.Drawing.Point(0, 420)
        Me.lb_Panel1_opcion3_13.Name = "lb_Panel1_opcion3_13"
        Me.lb_Panel1_opcion3_13.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_13.TabIndex = 29
        Me.lb_Panel1_opcion3_13.Text = "Todas"
        Me.lb_Panel1_opcion3_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion3_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_14.Location = New System.Drawing.Point(0, 450)
        Me.lb_Panel1_opcion3_14.Name = "lb_Panel1_opcion3_14"
        Me.lb_Panel1_opcion3_14.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_14.TabIndex = 30
        Me.lb_Panel1_opcion3_14.Text = "Todas"
        Me.lb_Panel1_opcion3_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel1_opcion2.Controls.Add(Me.ck_panel2_viv)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_titulo)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_01)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_02)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_03)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_04)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_05)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_06)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_07)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_08)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_09)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_10)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_11)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_12)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_13)
        Me.Panel1_opcion2.Controls.Add(Me.lb_Panel1_opcion2_14)
        Me.Panel1_opcion2.Location = New System.Drawing.Point(500, 8)
        Me.Panel1_opcion2.Name = "Panel1_opcion2"
        Me.Panel1_opcion2.Size = New System.Drawing.Size(120, 486)
        Me.Panel1_opcion2.TabIndex = 36
        Me.ck_panel2_viv.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ck_panel2_viv.Location = New System.Drawing.Point(8, 44)
        Me.ck_panel2_viv.Name = "ck_panel2_viv"
        Me.ck_panel2_viv.Size = New System.Drawing.Size(14, 18)
        Me.ck_panel2_viv.TabIndex = 38
        Me.ck_panel2_viv.Tag = "5"
        Me.ck_panel2_viv.Visible = False
        Me.lb_Panel1_opcion2_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Panel1_opcion2_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_titulo.Location = New System.Drawing.Point(0, 38)
        Me.lb_Panel1_opcion2_titulo.Name = "lb_Panel1_opcion2_titulo"
        Me.lb_Panel1_opcion2_titulo.Size = New System.Drawing.Size(120, 30)
        Me.lb_Panel1_opcion2_titulo.TabIndex = 35
        Me.lb_Panel1_opcion2_titulo.Text = "Opción 2"
        Me.lb_Panel1_opcion2_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion2_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_01.Location = New System.Drawing.Point(0, 68)
        Me.lb_Panel1_opcion2_01.Name = "lb_Panel1_opcion2_01"
        Me.lb_Panel1_opcion2_01.Size = New System.Drawing.Size(120, 23)
        Me.lb_Panel1_opcion2_01.TabIndex = 34
        Me.lb_Panel1_opcion2_01.Text = "c >= 2"
        Me.lb_Panel1_opcion2_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion2_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_02.Location = New System.Drawing.Point(0, 90)
        Me.lb_Panel1_opcion2_02.Name = "lb_Panel1_opcion2_02"
        Me.lb_Panel1_opcion2_02.Size = New System.Drawing.Size(120, 31)
        Me.lb_Panel1_opcion2_02.TabIndex = 33
        Me.lb_Panel1_opcion2_02.Text = "Todos"
        Me.lb_Panel1_opcion2_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion2_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_03.Location = New System.Drawing.Point(0, 120)
        Me.lb_Panel1_opcion2_03.Name = "lb_Panel1_opcion2_03"
        Me.lb_Panel1_opcion2_03.Size = New System.Drawing.Size(120, 31)
        Me.lb_Panel1_opcion2_03.TabIndex = 32
        Me.lb_Panel1_opcion2_03.Text = "Todos"
        Me.lb_Panel1_opcion2_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion2_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_04.Location = New System.Drawing.Point(0, 150)
        Me.lb_Panel1_opcion2_04.Name = "lb_Panel1_opcion2_04"
        Me.lb_Panel1_opcion2_04.Size = New System.Drawing.Size(120, 31)
        Me.lb_Panel1_opcion2_04.TabIndex = 31
        Me.lb_Panel1_opcion2_04.Text = "F"
        Me.lb_Panel1_opcion2_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion2_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_05.Location = New System.Drawing.Point(0, 180)
        Me.lb_Panel1_opcion2_05.Name = "lb_Panel1_opcion2_05"
        Me.lb_Panel1_opcion2_05.Size = New System.Drawing.Size(120, 31)
        Me.lb_Panel1_opcion2_05.TabIndex = 21
        Me.lb_Panel1_opcion2_05.Text = "G.N.             Todas"
        Me.lb_Panel1_opcion2_05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion2_06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_06.Location = New System.Drawing.Point(0, 210)
        Me.lb_Panel1_opcion2_06.Name = "lb_Panel1_opcion2_06"
        Me.lb_Panel1_opcion2_06.Size = New System.Drawing.Size(120, 31)
        Me.lb_Panel1_opcion2_06.TabIndex = 22
        Me.lb_Panel1_opcion2_06.Text = "G.N.             Todas"
        Me.lb_Panel1_opcion2_06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion2_07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_07.Location = New System.Drawing.Point(0, 240)
        Me.lb_Panel1_opcion2_07.Name = "lb_Panel1_opcion2_07"
        Me.lb_Panel1_opcion2_07.Size = New System.Drawing.Size(120, 31)
        Me.lb_Panel1_opcion2_07.TabIndex = 23
        Me.lb_Panel1_opcion2_07.Text = "G.N.             **"
        Me.lb_Panel1_opcion2_07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion2_08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_08.Location = New System.Drawing.Point(0, 270)
        Me.lb_Panel1_opcion2_08.Name = "lb_Panel1_opcion2_08"
        Me.lb_Panel1_opcion2_08.Size = New System.Drawing.Size(120, 31)
        Me.lb_Panel1_opcion2_08.TabIndex = 24
        Me.lb_Panel1_opcion2_08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion2_09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_09.Location = New System.Drawing.Point(0, 300)
        Me.lb_Panel1_opcion2_09.Name = "lb_Panel1_opcion2_09"
        Me.lb_Panel1_opcion2_09.Size = New System.Drawing.Size(120, 31)
        Me.lb_Panel1_opcion2_09.TabIndex = 25
        Me.lb_Panel1_opcion2_09.Text = "D"
        Me.lb_Panel1_opcion2_09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion2_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_10.Location = New System.Drawing.Point(0, 330)
        Me.lb_Panel1_opcion2_10.Name = "lb_Panel1_opcion2_10"
        Me.lb_Panel1_opcion2_10.Size = New System.Drawing.Size(120, 31)
        Me.lb_Panel1_opcion2_10.TabIndex = 26
        Me.lb_Panel1_opcion2_10.Text = "C"
        Me.lb_Panel1_opcion2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion2_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_11.Location = New System.Drawing.Point(0, 360)
        Me.lb_Panel1_opcion2_11.Name = "lb_Panel1_opcion2_11"
        Me.lb_Panel1_opcion2_11.Size = New System.Drawing.Size(120, 31)
        Me.lb_Panel1_opcion2_11.TabIndex = 27
        Me.lb_Panel1_opcion2_11.Text = "A"
        Me.lb_Panel1_opcion2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion2_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_12.Location = New System.Drawing.Point(0, 390)
        Me.lb_Panel1_opcion2_12.Name = "lb_Panel1_opcion2_12"
        Me.lb_Panel1_opcion2_12.Size = New System.Drawing.Size(120, 31)
        Me.lb_Panel1_opcion2_12.TabIndex = 28
        Me.lb_Panel1_opcion2_12.Text = "Todas"
        Me.lb_Panel1_opcion2_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion2_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_13.Location = New System.Drawing.Point(0, 420)
        Me.lb_Panel1_opcion2_13.Name = "lb_Panel1_opcion2_13"
        Me.lb_Panel1_opcion2_13.Size = New System.Drawing.Size(120, 31)
        Me.lb_Panel1_opcion2_13.TabIndex = 29
        Me.lb_Panel1_opcion2_13.Text = "Todas"
        Me.lb_Panel1_opcion2_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion2_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion2_14.Location = New System.Drawing.Point(0, 450)
        Me.lb_Panel1_opcion2_14.Name = "lb_Panel1_opcion2_14"
        Me.lb_Panel1_opcion2_14.Size = New System.Drawing.Size(120, 31)
        Me.lb_Panel1_opcion2_14.TabIndex = 30
        Me.lb_Panel1_opcion2_14.Text = "Todas"
        Me.lb_Panel1_opcion2_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel1_opcion1.Controls.Add(Me.ck_panel1_viv)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_titulo)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_01)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_2)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_3)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_4)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_5)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_6)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_7)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_8)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_9)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_10)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_11)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_12)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_13)
        Me.Panel1_opcion1.Controls.Add(Me.lb_Panel1_opcion1_14)
        Me.Panel1_opcion1.Location = New System.Drawing.Point(402, 8)
        Me.Panel1_opcion1.Name = "Panel1_opcion1"
        Me.Panel1_opcion1.Size = New System.Drawing.Size(100, 486)
        Me.Panel1_opcion1.TabIndex = 35
        Me.ck_panel1_viv.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ck_panel1_viv.Location = New System.Drawing.Point(4, 44)
        Me.ck_panel1_viv.Name = "ck_panel1_viv"
        Me.ck_panel1_viv.Size = New System.Drawing.Size(14, 18)
        Me.ck_panel1_viv.TabIndex = 36
        Me.ck_panel1_viv.Tag = "4"
        Me.ck_panel1_viv.Visible = False
        Me.lb_Panel1_opcion1_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Panel1_opcion1_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_titulo.Location = New System.Drawing.Point(0, 38)
        Me.lb_Panel1_opcion1_titulo.Name = "lb_Panel1_opcion1_titulo"
        Me.lb_Panel1_opcion1_titulo.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion1_titulo.TabIndex = 35
        Me.lb_Panel1_opcion1_titulo.Text = "Opción 1"
        Me.lb_Panel1_opcion1_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion1_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_01.Location = New System.Drawing.Point(0, 68)
        Me.lb_Panel1_opcion1_01.Name = "lb_Panel1_opcion1_01"
        Me.lb_Panel1_opcion1_01.TabIndex = 34
        Me.lb_Panel1_opcion1_01.Text = "c >= 2"
        Me.lb_Panel1_opcion1_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_2.Location = New System.Drawing.Point(0, 90)
        Me.lb_Panel1_opcion1_2.Name = "lb_Panel1_opcion1_2"
        Me.lb_Panel1_opcion1_2.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_2.TabIndex = 33
        Me.lb_Panel1_opcion1_2.Text = "F"
        Me.lb_Panel1_opcion1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_3.Location = New System.Drawing.Point(0, 120)
        Me.lb_Panel1_opcion1_3.Name = "lb_Panel1_opcion1_3"
        Me.lb_Panel1_opcion1_3.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_3.TabIndex = 32
        Me.lb_Panel1_opcion1_3.Text = "F"
        Me.lb_Panel1_opcion1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_4.Location = New System.Drawing.Point(0, 150)
        Me.lb_Panel1_opcion1_4.Name = "lb_Panel1_opcion1_4"
        Me.lb_Panel1_opcion1_4.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_4.TabIndex = 31
        Me.lb_Panel1_opcion1_4.Text = "D"
        Me.lb_Panel1_opcion1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_5.Location = New System.Drawing.Point(0, 180)
        Me.lb_Panel1_opcion1_5.Name = "lb_Panel1_opcion1_5"
        Me.lb_Panel1_opcion1_5.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_5.TabIndex = 21
        Me.lb_Panel1_opcion1_5.Text = "G.N.             ****"
        Me.lb_Panel1_opcion1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_Panel1_opcion1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_6.Location = New System.Drawing.Point(0, 210)
        Me.lb_Panel1_opcion1_6.Name = "lb_Panel1_opcion1_6"
    End Sub

End Class
