Partial Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()

        ' 
        'Control_interrogacion_P28_01
        ' 
        Me.Control_interrogacion_P28_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P28_01.Location = New System.Drawing.Point(762, 2)
        Me.Control_interrogacion_P28_01.mensaxe = "La resistencia al fuego suficiente de un suelo es la que resulte al considerarlo " & _
            "como techo del sector de incendio situado bajo dicho suelo."
        Me.Control_interrogacion_P28_01.Name = "Control_interrogacion_P28_01"
        Me.Control_interrogacion_P28_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_interrogacion_P28_01.TabIndex = 27
        '
        'Ccf_P28_03_Resistencia_01
        '
        Me.Ccf_P28_03_Resistencia_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P28_03_Resistencia_01.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P28_03_Resistencia_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P28_03_Resistencia_01.Location = New System.Drawing.Point(510, 107)
        Me.Ccf_P28_03_Resistencia_01.Name = "Ccf_P28_03_Resistencia_01"
        Me.Ccf_P28_03_Resistencia_01.Size = New System.Drawing.Size(236, 22)
        Me.Ccf_P28_03_Resistencia_01.TabIndex = 3
        Me.Ccf_P28_03_Resistencia_01.Tag = ""
        '
        'Lbl_P28_05
        '
        Me.Lbl_P28_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P28_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P28_05.Location = New System.Drawing.Point(509, 67)
        Me.Lbl_P28_05.Name = "Lbl_P28_05"
        Me.Lbl_P28_05.Size = New System.Drawing.Size(240, 32)
        Me.Lbl_P28_05.TabIndex = 16
        Me.Lbl_P28_05.Text = "Resistencia al fuego suficiente de los elementos estructurales"
        Me.Lbl_P28_05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_P28_04
        '
        Me.Lbl_P28_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P28_04.Location = New System.Drawing.Point(8, 67)
        Me.Lbl_P28_04.Name = "Lbl_P28_04"
        Me.Lbl_P28_04.Size = New System.Drawing.Size(502, 32)
        Me.Lbl_P28_04.TabIndex = 14
        Me.Lbl_P28_04.Text = "Situación"
        Me.Lbl_P28_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_P28_03
        '
        Me.Lbl_P28_03.Location = New System.Drawing.Point(8, 32)
        Me.Lbl_P28_03.Name = "Lbl_P28_03"
        Me.Lbl_P28_03.Size = New System.Drawing.Size(54, 20)
        Me.Lbl_P28_03.TabIndex = 12
        Me.Lbl_P28_03.Text = "Uso:"
        Me.Lbl_P28_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_P28_01A
        '
        Me.Control_advertencia_P28_01A.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P28_01A.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P28_01A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P28_01A.Location = New System.Drawing.Point(763, 107)
        Me.Control_advertencia_P28_01A.mensaxe = "ADVERTENCI: ""No se cumple la resistencia al fuego suficiente de los elementos es" & _
            "tructurales""."
        Me.Control_advertencia_P28_01A.Name = "Control_advertencia_P28_01A"
        Me.Control_advertencia_P28_01A.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P28_01A.TabIndex = 149
        '
        'Pnl_Jus_Inc_Res_Ele_Met_P28
        '
        Me.Pnl_Jus_Inc_Res_Ele_Met_P28.BackColor = System.Drawing.Color.White
        Me.Pnl_Jus_Inc_Res_Ele_Met_P28.BorderColor = System.Drawing.Color.Black
        Me.Pnl_Jus_Inc_Res_Ele_Met_P28.Controls.Add(Me.Lkl_P29_01)
        Me.Pnl_Jus_Inc_Res_Ele_Met_P28.Controls.Add(Me.Lbl_P28_02)
        Me.Pnl_Jus_Inc_Res_Ele_Met_P28.Controls.Add(Me.Radio_P28_01_Taboa_3_1_e_3_2)
        Me.Pnl_Jus_Inc_Res_Ele_Met_P28.Controls.Add(Me.Radio_P28_02_tempo_equivalente)
        Me.Pnl_Jus_Inc_Res_Ele_Met_P28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Res_Ele_Met_P28.Location = New System.Drawing.Point(8, 20)
        Me.Pnl_Jus_Inc_Res_Ele_Met_P28.Name = "Pnl_Jus_Inc_Res_Ele_Met_P28"
        Me.Pnl_Jus_Inc_Res_Ele_Met_P28.Size = New System.Drawing.Size(380, 120)
        Me.Pnl_Jus_Inc_Res_Ele_Met_P28.TabIndex = 165
        Me.Pnl_Jus_Inc_Res_Ele_Met_P28.TabStop = False
        Me.Pnl_Jus_Inc_Res_Ele_Met_P28.Text = Nothing
        '
        'Lkl_P29_01
        '
        Me.Lkl_P29_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P29_01.Location = New System.Drawing.Point(30, 50)
        Me.Lkl_P29_01.Name = "Lkl_P29_01"
        Me.Lkl_P29_01.Size = New System.Drawing.Size(320, 20)
        Me.Lkl_P29_01.TabIndex = 145
        Me.Lkl_P29_01.TabStop = True
        Me.Lkl_P29_01.Text = "Utilizando las tablas 3.1 y 3.2"
        Me.Lkl_P29_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_P28_02
        '
        Me.Lbl_P28_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P28_02.Name = "Lbl_P28_02"
        Me.Lbl_P28_02.Size = New System.Drawing.Size(330, 32)
        Me.Lbl_P28_02.TabIndex = 142
        Me.Lbl_P28_02.Text = "¿Qué método de justificación de la resistencia al fuego de los elementos estructu" & _
            "rales desea utilizar?"
        '
        'Radio_P28_01_Taboa_3_1_e_3_2
        '
        Me.Radio_P28_01_Taboa_3_1_e_3_2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Taboa_3_1_e_3_2.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Taboa_3_1_e_3_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Taboa_3_1_e_3_2.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P28_01_Taboa_3_1_e_3_2.Name = "Radio_P28_01_Taboa_3_1_e_3_2"
        Me.Radio_P28_01_Taboa_3_1_e_3_2.Size = New System.Drawing.Size(320, 17)
        Me.Radio_P28_01_Taboa_3_1_e_3_2.TabIndex = 0
        Me.Radio_P28_01_Taboa_3_1_e_3_2.Tag = "1"
        Me.Radio_P28_01_Taboa_3_1_e_3_2.Text = "              jkhkjhlkjh"
        '
        'Radio_P28_02_tempo_equivalente
        '
        Me.Radio_P28_02_tempo_equivalente.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_02_tempo_equivalente.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_02_tempo_equivalente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_02_tempo_equivalente.Location = New System.Drawing.Point(16, 75)
        Me.Radio_P28_02_tempo_equivalente.Name = "Radio_P28_02_tempo_equivalente"
        Me.Radio_P28_02_tempo_equivalente.Size = New System.Drawing.Size(344, 17)
        Me.Radio_P28_02_tempo_equivalente.TabIndex = 1
        Me.Radio_P28_02_tempo_equivalente.Tag = "2"
        Me.Radio_P28_02_tempo_equivalente.Text = "Calculando el tiempo equivalente de exposición al fuego."
        '
        'Pnl_Jus_Inc_Res_Ele_Met_Scs
        '
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.Alto_fijo = 112
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.Ancho_fijo = VALOR_INTERROGACION_1
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.BackColor = System.Drawing.Color.White
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.Controls.Add(Me.Ctrl_listado_sectores)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.DATO10 = Nothing
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.DATO11 = Nothing
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.DATO11a = Nothing
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.DATO12 = Nothing
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.DATO3 = Nothing
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.DATO8 = Nothing
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.DATO9 = Nothing
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.Location = New System.Drawing.Point(450, 28)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.Name = "Pnl_Jus_Inc_Res_Ele_Met_Scs"
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.Size = New System.Drawing.Size(VALOR_INTERROGACION_1, 112)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Scs.TabIndex = 144
        '
        'Ctrl_listado_sectores
        '
        Me.Ctrl_listado_sectores.BackColor = System.Drawing.Color.White
        Me.Ctrl_listado_sectores.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_listado_sectores.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Ctrl_listado_sectores.Location = New System.Drawing.Point(-1, -1)
        Me.Ctrl_listado_sectores.Name = "Ctrl_listado_sectores"
        Me.Ctrl_listado_sectores.Seleccionar_sector = -1
        Me.Ctrl_listado_sectores.Size = New System.Drawing.Size(VALOR_INTERROGACION_1, 112)
        Me.Ctrl_listado_sectores.TabIndex = 0
        '
        'Txt_P28_09_Tem_Equ_Exp_lume_DB_SI
        '
        Me.Txt_P28_09_Tem_Equ_Exp_lume_DB_SI.AutoSize = False
        Me.Txt_P28_09_Tem_Equ_Exp_lume_DB_SI.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P28_09_Tem_Equ_Exp_lume_DB_SI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P28_09_Tem_Equ_Exp_lume_DB_SI.Location = New System.Drawing.Point(664, VALOR_INTERROGACION_4_1_1)
        Me.Txt_P28_09_Tem_Equ_Exp_lume_DB_SI.Name = "Txt_P28_09_Tem_Equ_Exp_lume_DB_SI"
        Me.Txt_P28_09_Tem_Equ_Exp_lume_DB_SI.ReadOnly = True
        Me.Txt_P28_09_Tem_Equ_Exp_lume_DB_SI.Size = New System.Drawing.Size(90, 20)
        Me.Txt_P28_09_Tem_Equ_Exp_lume_DB_SI.TabIndex = 147
        Me.Txt_P28_09_Tem_Equ_Exp_lume_DB_SI.Text = ""
        '
        'Lbl_P28_19_tempo_equivalente_DB_SI
        '
        Me.Lbl_P28_19_tempo_equivalente_DB_SI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P28_19_tempo_equivalente_DB_SI.Location = New System.Drawing.Point(224, VALOR_INTERROGACION_4_1_1)
        Me.Lbl_P28_19_tempo_equivalente_DB_SI.Name = "Lbl_P28_19_tempo_equivalente_DB_SI"
        Me.Lbl_P28_19_tempo_equivalente_DB_SI.Size = New System.Drawing.Size(440, 16)
        Me.Lbl_P28_19_tempo_equivalente_DB_SI.TabIndex = 146
        Me.Lbl_P28_19_tempo_equivalente_DB_SI.Text = "Tiempo equivalente mínimo de exposición al fuego según DB-SI:"
        Me.Lbl_P28_19_tempo_equivalente_DB_SI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_P28_02
        '
        Me.Control_advertencia_P28_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P28_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P28_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P28_02.Location = New System.Drawing.Point(760, 414)
        Me.Control_advertencia_P28_02.mensaxe = "El tiempo equivalente de exposición al fuego de proyecto debe ser superior al que" & _
            " marca el DB-SI)."
        Me.Control_advertencia_P28_02.Name = "Control_advertencia_P28_02"
        Me.Control_advertencia_P28_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P28_02.TabIndex = 151
        '
        'Txt_P28_10_Tem_Equ_Exp_lume_proxecto
        '
        Me.Txt_P28_10_Tem_Equ_Exp_lume_proxecto.AutoSize = False
        Me.Txt_P28_10_Tem_Equ_Exp_lume_proxecto.BackColor = System.Drawing.Color.White
        Me.Txt_P28_10_Tem_Equ_Exp_lume_proxecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P28_10_Tem_Equ_Exp_lume_proxecto.Location = New System.Drawing.Point(664, 416)
        Me.Txt_P28_10_Tem_Equ_Exp_lume_proxecto.Name = "Txt_P28_10_Tem_Equ_Exp_lume_proxecto"
        Me.Txt_P28_10_Tem_Equ_Exp_lume_proxecto.Size = New System.Drawing.Size(90, 20)
        Me.Txt_P28_10_Tem_Equ_Exp_lume_proxecto.TabIndex = 16
        Me.Txt_P28_10_Tem_Equ_Exp_lume_proxecto.Text = ""
        '
        'Lbl_P28_20_tempo_equivalente_proxecto
        '
        Me.Lbl_P28_20_tempo_equivalente_proxecto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P28_20_tempo_equivalente_proxecto.Location = New System.Drawing.Point(224, 416)
        Me.Lbl_P28_20_tempo_equivalente_proxecto.Name = "Lbl_P28_20_tempo_equivalente_proxecto"
        Me.Lbl_P28_20_tempo_equivalente_proxecto.Size = New System.Drawing.Size(440, 16)
        Me.Lbl_P28_20_tempo_equivalente_proxecto.TabIndex = 149
        Me.Lbl_P28_20_tempo_equivalente_proxecto.Text = "Tiempo equivalente de exposición al fuego del proyecto:"
        Me.Lbl_P28_20_tempo_equivalente_proxecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pnl_Jus_Inc_Res_Ele_Met_Cal_P29
        '
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Alto_fijo = VALOR_MENSAXE_ADVERTENCIA_RESISTENCIA_FOGO_PORTA
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Ancho_fijo = 785
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.AutoScroll = True
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Txt_P28_07_altura_promedio_dos_ocos_verticais)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Label80)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Cbx_P28_03_Ext_automatica)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Cbx_P28_02_Ala_Aut_Incendios)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Cbx_P28_01_Det_automatica)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Txt_P28_08_Den_Car_lume)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Txt_P28_07_Sup_sector)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Control_informacion_p28_02)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Control_interrogacion2)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Lbl_P28_18)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Ccf_P28_09_Alt_evacuacion)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Lbl_P28_17)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Lbl_P28_16)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Ccf_P28_07_Actividade)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Lbl_P28_15)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Lbl_P28_14)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Ccf_P28_05_Mat_incendiado)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Lbl_P28_13)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Ccf_P28_04_Mat_sec_transversal)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Lbl_P28_12)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Txt_P28_06_Sup_Tot_envolvente)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Lbl_P28_11)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Txt_P28_05_Alt_H)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Lbl_P28_10)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Txt_P28_04_Sup_Con_solo)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Lbl_P28_09)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Txt_P28_03_Sup_Abe_Teito)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Lbl_P28_08)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Txt_P28_02_Sup_Abe_fachada)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Lbl_P28_07)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Txt_P28_01_Coe_conversion)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Controls.Add(Me.Lbl_P28_06)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.DATO10 = Nothing
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.DATO11 = Nothing
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.DATO11a = Nothing
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.DATO12 = Nothing
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.DATO3 = Nothing
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.DATO8 = Nothing
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.DATO9 = Nothing
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Location = New System.Drawing.Point(8, 152)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Name = "Pnl_Jus_Inc_Res_Ele_Met_Cal_P29"
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Size = New System.Drawing.Size(792, 220)
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.TabIndex = 145
        Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Visible = False
        '
        'Txt_P28_07_altura_promedio_dos_ocos_verticais
        '
        Me.Txt_P28_07_altura_promedio_dos_ocos_verticais.AutoSize = False
        Me.Txt_P28_07_altura_promedio_dos_ocos_verticais.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P28_07_altura_promedio_dos_ocos_verticais.Location = New System.Drawing.Point(410, 192)
        Me.Txt_P28_07_altura_promedio_dos_ocos_verticais.Name = "Txt_P28_07_altura_promedio_dos_ocos_verticais"
        Me.Txt_P28_07_altura_promedio_dos_ocos_verticais.Size = New System.Drawing.Size(120, 20)
        Me.Txt_P28_07_altura_promedio_dos_ocos_verticais.TabIndex = 7
        Me.Txt_P28_07_altura_promedio_dos_ocos_verticais.Tag = ""
        Me.Txt_P28_07_altura_promedio_dos_ocos_verticais.Text = ""
        Me.Txt_P28_07_altura_promedio_dos_ocos_verticais.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(8, 194)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(400, 16)
        Me.Label80.TabIndex = 146
        Me.Label80.Text = "Altura promedio de los huecos verticales (m)"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cbx_P28_03_Ext_automatica
        '
        Me.Cbx_P28_03_Ext_automatica.Location = New System.Drawing.Point(50, 454)
        Me.Cbx_P28_03_Ext_automatica.Name = "Cbx_P28_03_Ext_automatica"
        Me.Cbx_P28_03_Ext_automatica.Size = New System.Drawing.Size(280, 16)
        Me.Cbx_P28_03_Ext_automatica.TabIndex = NUMERO_DE_PANEIS_ESTATICOS
        Me.Cbx_P28_03_Ext_automatica.Tag = ""
        Me.Cbx_P28_03_Ext_automatica.Text = "Extinción automática"
        '
        'Cbx_P28_02_Ala_Aut_Incendios
        '
        Me.Cbx_P28_02_Ala_Aut_Incendios.Location = New System.Drawing.Point(50, 434)
        Me.Cbx_P28_02_Ala_Aut_Incendios.Name = "Cbx_P28_02_Ala_Aut_Incendios"
        Me.Cbx_P28_02_Ala_Aut_Incendios.Size = New System.Drawing.Size(280, 16)
        Me.Cbx_P28_02_Ala_Aut_Incendios.TabIndex = 14
        Me.Cbx_P28_02_Ala_Aut_Incendios.Tag = ""
        Me.Cbx_P28_02_Ala_Aut_Incendios.Text = "Alarma automática de incendios"
        '
        'Cbx_P28_01_Det_automatica
        '
        Me.Cbx_P28_01_Det_automatica.Location = New System.Drawing.Point(50, 414)
        Me.Cbx_P28_01_Det_automatica.Name = "Cbx_P28_01_Det_automatica"
        Me.Cbx_P28_01_Det_automatica.Size = New System.Drawing.Size(280, 16)
        Me.Cbx_P28_01_Det_automatica.TabIndex = 13
        Me.Cbx_P28_01_Det_automatica.Tag = ""
        Me.Cbx_P28_01_Det_automatica.Text = "Detección automática"
        '
        'Txt_P28_08_Den_Car_lume
        '
        Me.Txt_P28_08_Den_Car_lume.AutoSize = False
        Me.Txt_P28_08_Den_Car_lume.BackColor = System.Drawing.Color.White
        Me.Txt_P28_08_Den_Car_lume.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P28_08_Den_Car_lume.Location = New System.Drawing.Point(410, 248)
        Me.Txt_P28_08_Den_Car_lume.Name = "Txt_P28_08_Den_Car_lume"
        Me.Txt_P28_08_Den_Car_lume.Size = New System.Drawing.Size(120, 20)
        Me.Txt_P28_08_Den_Car_lume.TabIndex = 8
        Me.Txt_P28_08_Den_Car_lume.Tag = ""
        Me.Txt_P28_08_Den_Car_lume.Text = ""
        Me.Txt_P28_08_Den_Car_lume.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_P28_07_Sup_sector
        '
        Me.Txt_P28_07_Sup_sector.AutoSize = False
        Me.Txt_P28_07_Sup_sector.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P28_07_Sup_sector.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P28_07_Sup_sector.Location = New System.Drawing.Point(410, 220)
        Me.Txt_P28_07_Sup_sector.Name = "Txt_P28_07_Sup_sector"
        Me.Txt_P28_07_Sup_sector.ReadOnly = True
        Me.Txt_P28_07_Sup_sector.Size = New System.Drawing.Size(120, 20)
        Me.Txt_P28_07_Sup_sector.TabIndex = 12
        Me.Txt_P28_07_Sup_sector.Tag = ""
        Me.Txt_P28_07_Sup_sector.Text = ""
        Me.Txt_P28_07_Sup_sector.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Control_informacion_p28_02
        '
        Me.Control_informacion_p28_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_p28_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_p28_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_p28_02.Location = New System.Drawing.Point(540, 247)
        Me.Control_informacion_p28_02.Name = "Control_informacion_p28_02"
        Me.Control_informacion_p28_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_p28_02.TabIndex = 145
        '
        'Control_interrogacion2
        '
        Me.Control_interrogacion2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion2.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion2.Location = New System.Drawing.Point(540, 2)
        Me.Control_interrogacion2.mensaxe = "Puede tomarse igual a 0,07. El anejo F de la norma UNE EN 1991-1-2:2004"
        Me.Control_interrogacion2.Name = "Control_interrogacion2"
        Me.Control_interrogacion2.Size = New System.Drawing.Size(25, 25)
        Me.Control_interrogacion2.TabIndex = 26
        '
        'Lbl_P28_18
        '
        Me.Lbl_P28_18.Location = New System.Drawing.Point(8, 250)
        Me.Lbl_P28_18.Name = "Lbl_P28_18"
        Me.Lbl_P28_18.Size = New System.Drawing.Size(400, 16)
        Me.Lbl_P28_18.TabIndex = 24
        Me.Lbl_P28_18.Text = "Densidad de cargar de fuego:"
        Me.Lbl_P28_18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P28_09_Alt_evacuacion
        '
        Me.Ccf_P28_09_Alt_evacuacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P28_09_Alt_evacuacion.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P28_09_Alt_evacuacion.Location = New System.Drawing.Point(410, 360)
        Me.Ccf_P28_09_Alt_evacuacion.Name = "Ccf_P28_09_Alt_evacuacion"
        Me.Ccf_P28_09_Alt_evacuacion.Size = New System.Drawing.Size(325, 24)
        Me.Ccf_P28_09_Alt_evacuacion.TabIndex = 12
        Me.Ccf_P28_09_Alt_evacuacion.Tag = ""
        '
        'Lbl_P28_17
        '
        Me.Lbl_P28_17.Location = New System.Drawing.Point(8, 362)
        Me.Lbl_P28_17.Name = "Lbl_P28_17"
        Me.Lbl_P28_17.Size = New System.Drawing.Size(VALOR_INTERROGACION_4_1_1, 16)
        Me.Lbl_P28_17.TabIndex = 22
        Me.Lbl_P28_17.Text = "Altura de evacuación:"
        Me.Lbl_P28_17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_P28_16
        '
        Me.Lbl_P28_16.Location = New System.Drawing.Point(8, VALOR_MENSAXE_ADVERTENCIA_P20_03)
        Me.Lbl_P28_16.Name = "Lbl_P28_16"
        Me.Lbl_P28_16.Size = New System.Drawing.Size(VALOR_INTERROGACION_4_1_1, 16)
        Me.Lbl_P28_16.TabIndex = 20
        Me.Lbl_P28_16.Text = "Las medidas activas voluntarias existentes:"
        Me.Lbl_P28_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P28_07_Actividade
        '
        Me.Ccf_P28_07_Actividade.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P28_07_Actividade.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P28_07_Actividade.Location = New System.Drawing.Point(410, 332)
        Me.Ccf_P28_07_Actividade.Name = "Ccf_P28_07_Actividade"
        Me.Ccf_P28_07_Actividade.Size = New System.Drawing.Size(325, 24)
        Me.Ccf_P28_07_Actividade.TabIndex = 11
        Me.Ccf_P28_07_Actividade.Tag = ""
        '
        'Lbl_P28_15
        '
        Me.Lbl_P28_15.Location = New System.Drawing.Point(8, 334)
        Me.Lbl_P28_15.Name = "Lbl_P28_15"
        Me.Lbl_P28_15.Size = New System.Drawing.Size(VALOR_INTERROGACION_4_1_1, 16)
        Me.Lbl_P28_15.TabIndex = 18
        Me.Lbl_P28_15.Text = "Actividad:"
        Me.Lbl_P28_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_P28_14
        '
        Me.Lbl_P28_14.Location = New System.Drawing.Point(8, 222)
        Me.Lbl_P28_14.Name = "Lbl_P28_14"
        Me.Lbl_P28_14.Size = New System.Drawing.Size(VALOR_INTERROGACION_4_1_6, 16)
        Me.Lbl_P28_14.TabIndex = 16
        Me.Lbl_P28_14.Text = "Superficie del sector:"
        Me.Lbl_P28_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P28_05_Mat_incendiado
        '
        Me.Ccf_P28_05_Mat_incendiado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P28_05_Mat_incendiado.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P28_05_Mat_incendiado.Location = New System.Drawing.Point(410, 304)
        Me.Ccf_P28_05_Mat_incendiado.Name = "Ccf_P28_05_Mat_incendiado"
        Me.Ccf_P28_05_Mat_incendiado.Size = New System.Drawing.Size(325, 24)
        Me.Ccf_P28_05_Mat_incendiado.TabIndex = 10
        Me.Ccf_P28_05_Mat_incendiado.Tag = ""
        '
        'Lbl_P28_13
        '
        Me.Lbl_P28_13.Location = New System.Drawing.Point(8, 306)
        Me.Lbl_P28_13.Name = "Lbl_P28_13"
        Me.Lbl_P28_13.Size = New System.Drawing.Size(VALOR_INTERROGACION_4_1_6, 16)
        Me.Lbl_P28_13.TabIndex = 14
        Me.Lbl_P28_13.Text = "Material incendiado:"
        Me.Lbl_P28_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P28_04_Mat_sec_transversal
        '
        Me.Ccf_P28_04_Mat_sec_transversal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P28_04_Mat_sec_transversal.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P28_04_Mat_sec_transversal.Location = New System.Drawing.Point(410, 276)
        Me.Ccf_P28_04_Mat_sec_transversal.Name = "Ccf_P28_04_Mat_sec_transversal"
        Me.Ccf_P28_04_Mat_sec_transversal.Size = New System.Drawing.Size(325, 24)
        Me.Ccf_P28_04_Mat_sec_transversal.TabIndex = 9
        Me.Ccf_P28_04_Mat_sec_transversal.Tag = ""
        '
        'Lbl_P28_12
        '
        Me.Lbl_P28_12.Location = New System.Drawing.Point(8, 278)
        Me.Lbl_P28_12.Name = "Lbl_P28_12"
        Me.Lbl_P28_12.Size = New System.Drawing.Size(400, 16)
        Me.Lbl_P28_12.TabIndex = 12
        Me.Lbl_P28_12.Text = "Material de la sección transversal:"
        Me.Lbl_P28_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_P28_06_Sup_Tot_envolvente
        '
        Me.Txt_P28_06_Sup_Tot_envolvente.AutoSize = False
        Me.Txt_P28_06_Sup_Tot_envolvente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P28_06_Sup_Tot_envolvente.Location = New System.Drawing.Point(410, 156)
        Me.Txt_P28_06_Sup_Tot_envolvente.Name = "Txt_P28_06_Sup_Tot_envolvente"
        Me.Txt_P28_06_Sup_Tot_envolvente.Size = New System.Drawing.Size(120, 20)
        Me.Txt_P28_06_Sup_Tot_envolvente.TabIndex = 6
        Me.Txt_P28_06_Sup_Tot_envolvente.Tag = ""
        Me.Txt_P28_06_Sup_Tot_envolvente.Text = ""
        Me.Txt_P28_06_Sup_Tot_envolvente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_P28_11
        '
        Me.Lbl_P28_11.Location = New System.Drawing.Point(8, 150)
        Me.Lbl_P28_11.Name = "Lbl_P28_11"
        Me.Lbl_P28_11.Size = New System.Drawing.Size(400, 32)
        Me.Lbl_P28_11.TabIndex = 10
        Me.Lbl_P28_11.Text = "Superficie total de la envolvente del sector (paredes, suelo y techo), incluyendo" & _
            " aberturas (m²):"
        Me.Lbl_P28_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_P28_05_Alt_H
        '
        Me.Txt_P28_05_Alt_H.AutoSize = False
        Me.Txt_P28_05_Alt_H.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P28_05_Alt_H.Location = New System.Drawing.Point(410, 120)
        Me.Txt_P28_05_Alt_H.Name = "Txt_P28_05_Alt_H"
        Me.Txt_P28_05_Alt_H.Size = New System.Drawing.Size(120, 20)
        Me.Txt_P28_05_Alt_H.TabIndex = 5
        Me.Txt_P28_05_Alt_H.Tag = ""
        Me.Txt_P28_05_Alt_H.Text = ""
        Me.Txt_P28_05_Alt_H.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_P28_10
        '
        Me.Lbl_P28_10.Location = New System.Drawing.Point(8, 122)
        Me.Lbl_P28_10.Name = "Lbl_P28_10"
        Me.Lbl_P28_10.Size = New System.Drawing.Size(400, 16)
        Me.Lbl_P28_10.TabIndex = 8
        Me.Lbl_P28_10.Text = "Altura H del sector de incendio (m):"
        Me.Lbl_P28_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_P28_04_Sup_Con_solo
        '
        Me.Txt_P28_04_Sup_Con_solo.AutoSize = False
        Me.Txt_P28_04_Sup_Con_solo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P28_04_Sup_Con_solo.Location = New System.Drawing.Point(410, 92)
        Me.Txt_P28_04_Sup_Con_solo.Name = "Txt_P28_04_Sup_Con_solo"
        Me.Txt_P28_04_Sup_Con_solo.Size = New System.Drawing.Size(120, 20)
        Me.Txt_P28_04_Sup_Con_solo.TabIndex = 4
        Me.Txt_P28_04_Sup_Con_solo.Tag = ""
        Me.Txt_P28_04_Sup_Con_solo.Text = ""
        Me.Txt_P28_04_Sup_Con_solo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_P28_09
        '
        Me.Lbl_P28_09.Location = New System.Drawing.Point(8, 94)
        Me.Lbl_P28_09.Name = "Lbl_P28_09"
        Me.Lbl_P28_09.Size = New System.Drawing.Size(400, 16)
        Me.Lbl_P28_09.TabIndex = 6
        Me.Lbl_P28_09.Text = "Superficie construida del suelo del sector (m²):"
        Me.Lbl_P28_09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_P28_03_Sup_Abe_Teito
        '
        Me.Txt_P28_03_Sup_Abe_Teito.AutoSize = False
        Me.Txt_P28_03_Sup_Abe_Teito.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P28_03_Sup_Abe_Teito.Location = New System.Drawing.Point(410, 64)
        Me.Txt_P28_03_Sup_Abe_Teito.Name = "Txt_P28_03_Sup_Abe_Teito"
        Me.Txt_P28_03_Sup_Abe_Teito.Size = New System.Drawing.Size(120, 20)
        Me.Txt_P28_03_Sup_Abe_Teito.TabIndex = 3
        Me.Txt_P28_03_Sup_Abe_Teito.Tag = ""
        Me.Txt_P28_03_Sup_Abe_Teito.Text = ""
        Me.Txt_P28_03_Sup_Abe_Teito.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_P28_08
        '
        Me.Lbl_P28_08.Location = New System.Drawing.Point(8, 66)
        Me.Lbl_P28_08.Name = "Lbl_P28_08"
        Me.Lbl_P28_08.Size = New System.Drawing.Size(400, 16)
        Me.Lbl_P28_08.TabIndex = 4
        Me.Lbl_P28_08.Text = "Superficie de las aberturas en el techo (m²):"
        Me.Lbl_P28_08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_P28_02_Sup_Abe_fachada
        '
        Me.Txt_P28_02_Sup_Abe_fachada.AutoSize = False
        Me.Txt_P28_02_Sup_Abe_fachada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P28_02_Sup_Abe_fachada.Location = New System.Drawing.Point(410, 36)
        Me.Txt_P28_02_Sup_Abe_fachada.Name = "Txt_P28_02_Sup_Abe_fachada"
        Me.Txt_P28_02_Sup_Abe_fachada.Size = New System.Drawing.Size(120, 20)
        Me.Txt_P28_02_Sup_Abe_fachada.TabIndex = 2
        Me.Txt_P28_02_Sup_Abe_fachada.Tag = ""
        Me.Txt_P28_02_Sup_Abe_fachada.Text = ""
        Me.Txt_P28_02_Sup_Abe_fachada.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_P28_07
        '
        Me.Lbl_P28_07.Location = New System.Drawing.Point(8, 38)
        Me.Lbl_P28_07.Name = "Lbl_P28_07"
        Me.Lbl_P28_07.Size = New System.Drawing.Size(400, 16)
        Me.Lbl_P28_07.TabIndex = 2
        Me.Lbl_P28_07.Text = "Superficie de las aberturas de la fachada (m²):"
        Me.Lbl_P28_07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_P28_01_Coe_conversion
        '
        Me.Txt_P28_01_Coe_conversion.AutoSize = False
        Me.Txt_P28_01_Coe_conversion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P28_01_Coe_conversion.Location = New System.Drawing.Point(410, 6)
        Me.Txt_P28_01_Coe_conversion.Name = "Txt_P28_01_Coe_conversion"
        Me.Txt_P28_01_Coe_conversion.Size = New System.Drawing.Size(120, 20)
        Me.Txt_P28_01_Coe_conversion.TabIndex = 1
        Me.Txt_P28_01_Coe_conversion.Tag = ""
        Me.Txt_P28_01_Coe_conversion.Text = ""
        Me.Txt_P28_01_Coe_conversion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_P28_06
        '
        Me.Lbl_P28_06.Location = New System.Drawing.Point(8, 8)
        Me.Lbl_P28_06.Name = "Lbl_P28_06"
        Me.Lbl_P28_06.Size = New System.Drawing.Size(400, 16)
        Me.Lbl_P28_06.TabIndex = 0
        Me.Lbl_P28_06.Text = "Coeficiente de conversión:"
        Me.Lbl_P28_06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.White
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(5, 8)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(807, 40)
        Me.Label94.TabIndex = 28
        Me.Label94.Text = "Elementos estructurales principales (artículo 3). Sección SI 6 Resistencia al fue" & _
            "go de la estructura"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.White
        Me.Panel32.Controls.Add(Me.Groupb101)
        Me.Panel32.Controls.Add(Me.Label79)
        Me.Panel32.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel32.ForeColor = System.Drawing.Color.Black
        Me.Panel32.Location = New System.Drawing.Point(8, 32)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(817, 520)
        Me.Panel32.TabIndex = 371
        '
        'Groupb101
        '
        Me.Groupb101.BackColor = System.Drawing.Color.White
        Me.Groupb101.BorderColor = System.Drawing.Color.Black
        Me.Groupb101.Controls.Add(Me.Pnl_Jus_Inc_Res_Ane_P31)
        Me.Groupb101.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb101.Location = New System.Drawing.Point(4, 60)
        Me.Groupb101.Name = "Groupb101"
        Me.Groupb101.Size = New System.Drawing.Size(809, 456)
        Me.Groupb101.TabIndex = 171
        Me.Groupb101.TabStop = False
        Me.Groupb101.Text = Nothing
        '
        'Pnl_Jus_Inc_Res_Ane_P31
        '
        Me.Pnl_Jus_Inc_Res_Ane_P31.BackColor = System.Drawing.Color.White
        Me.Pnl_Jus_Inc_Res_Ane_P31.BorderColor = System.Drawing.Color.Black
        Me.Pnl_Jus_Inc_Res_Ane_P31.Controls.Add(Me.Radio_P31_03_Si)
        Me.Pnl_Jus_Inc_Res_Ane_P31.Controls.Add(Me.Radio_P31_03_No)
        Me.Pnl_Jus_Inc_Res_Ane_P31.Controls.Add(Me.Lkl_P32_01)
        Me.Pnl_Jus_Inc_Res_Ane_P31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Res_Ane_P31.Location = New System.Drawing.Point(8, 20)
        Me.Pnl_Jus_Inc_Res_Ane_P31.Name = "Pnl_Jus_Inc_Res_Ane_P31"
        Me.Pnl_Jus_Inc_Res_Ane_P31.Size = New System.Drawing.Size(380, 76)
        Me.Pnl_Jus_Inc_Res_Ane_P31.TabIndex = 165
        Me.Pnl_Jus_Inc_Res_Ane_P31.TabStop = False
        Me.Pnl_Jus_Inc_Res_Ane_P31.Text = Nothing
        '
        'Radio_P31_03_Si
        '
        Me.Radio_P31_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_03_Si.Checked = True
        Me.Radio_P31_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_03_Si.Location = New System.Drawing.Point(16, 34)
        Me.Radio_P31_03_Si.Name = "Radio_P31_03_Si"
        Me.Radio_P31_03_Si.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P31_03_Si.TabIndex = 0
        Me.Radio_P31_03_Si.TabStop = True
        Me.Radio_P31_03_Si.Tag = "1"
        Me.Radio_P31_03_Si.Text = "Si"
        '
        'Radio_P31_03_No
        '
        Me.Radio_P31_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_03_No.Location = New System.Drawing.Point(16, 51)
        Me.Radio_P31_03_No.Name = "Radio_P31_03_No"
        Me.Radio_P31_03_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P31_03_No.TabIndex = 1
        Me.Radio_P31_03_No.Tag = "2"
        Me.Radio_P31_03_No.Text = "No"
        '
        'Lkl_P32_01
        '
        Me.Lkl_P32_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P32_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_P32_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P32_01.Location = New System.Drawing.Point(8, 12)
        Me.Lkl_P32_01.Name = "Lkl_P32_01"
        Me.Lkl_P32_01.Size = New System.Drawing.Size(368, 16)
        Me.Lkl_P32_01.TabIndex = 166
        Me.Lkl_P32_01.TabStop = True
        Me.Lkl_P32_01.Text = "¿Desea incorporar a la memoria el anexo de Terminología?"
        Me.Lkl_P32_01.VisitedLinkColor = System.Drawing.Color.Black
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.White
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(5, 8)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(807, 40)
        Me.Label79.TabIndex = 28
        Me.Label79.Text = "Anexo SI A Terminología."
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel02_A
        '
        Me.Panel02_A.Controls.Add(Me.Groupb102)
        Me.Panel02_A.Controls.Add(Me.Label96)
        Me.Panel02_A.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel02_A.Location = New System.Drawing.Point(8, 32)
        Me.Panel02_A.Name = "Panel02_A"
        Me.Panel02_A.Size = New System.Drawing.Size(817, 520)
        Me.Panel02_A.TabIndex = 373
        '
        'Groupb102
        '
        Me.Groupb102.BackColor = System.Drawing.Color.White
        Me.Groupb102.BorderColor = System.Drawing.Color.Black
        End Sub

    End Class
