Partial Public Class Form_normativa_oblig_cump
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_normativa_oblig_cump))
        Me.Panel_materias = New System.Windows.Forms.Panel
        Me.Ckb_P02_13 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_14 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_15 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_16 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_08 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_09 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_10 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_11 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_12 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_07 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_02 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_03 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_04 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_05 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_06 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_01 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_18 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_17 = New System.Windows.Forms.CheckBox
        Me.Panel_materias2 = New System.Windows.Forms.Panel
        Me.Ckb_P02_36 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_35 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_29 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_30 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_31 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_32 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_24 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_25 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_26 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_27 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_28 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_23 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_19 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_20 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_21 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_22 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_34 = New System.Windows.Forms.CheckBox
        Me.Ckb_P02_33 = New System.Windows.Forms.CheckBox
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.WinButton3 = New System.Windows.Forms.Button
        Me.WinButton2 = New System.Windows.Forms.Button
        Me.WinButton1 = New System.Windows.Forms.Button
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel_Normativa_de_obrigado_cumprimento_02 = New System.Windows.Forms.Panel
        Me.Groupb2 = New controles.Groupb
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Panel_Normativa_de_obrigado_cumprimento_01 = New System.Windows.Forms.Panel
        Me.GBox_P04_01_01 = New controles.Groupb
        Me.Ckb_P01_02 = New System.Windows.Forms.CheckBox
        Me.Ckb_P01_01 = New System.Windows.Forms.CheckBox
        Me.Panel_Normativa_de_obrigado_cumprimento_03 = New System.Windows.Forms.Panel
        Me.Groupb1 = New controles.Groupb
        Me.WinPanel3 = New System.Windows.Forms.Panel
        Me.Ckb_P03_13 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_14 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_15 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_08 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_09 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_10 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_11 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_12 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_07 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_02 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_03 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_04 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_05 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_06 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_01 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_17 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_16 = New System.Windows.Forms.CheckBox
        Me.WinPanel4 = New System.Windows.Forms.Panel
        Me.Ckb_P03_34 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_33 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_26 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_28 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_29 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_30 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_27 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_23 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_24 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_25 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_22 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_18 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_19 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_20 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_21 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_32 = New System.Windows.Forms.CheckBox
        Me.Ckb_P03_31 = New System.Windows.Forms.CheckBox
        Me.Panel_materias.SuspendLayout()
        Me.Panel_materias2.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel_Normativa_de_obrigado_cumprimento_02.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.Panel_Normativa_de_obrigado_cumprimento_01.SuspendLayout()
        Me.GBox_P04_01_01.SuspendLayout()
        Me.Panel_Normativa_de_obrigado_cumprimento_03.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.WinPanel3.SuspendLayout()
        Me.WinPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_materias
        '
        Me.Panel_materias.AutoScroll = True
        Me.Panel_materias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_13)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_14)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_15)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_16)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_08)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_09)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_10)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_11)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_12)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_07)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_02)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_03)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_04)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_05)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_06)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_01)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_18)
        Me.Panel_materias.Controls.Add(Me.Ckb_P02_17)
        Me.Panel_materias.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_materias.Location = New System.Drawing.Point(4, 25)
        Me.Panel_materias.Name = "Panel_materias"
        Me.Panel_materias.Size = New System.Drawing.Size(392, 472)
        Me.Panel_materias.TabIndex = 29
        '
        'Ckb_P02_13
        '
        Me.Ckb_P02_13.Checked = True
        Me.Ckb_P02_13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_13.Location = New System.Drawing.Point(8, 310)
        Me.Ckb_P02_13.Name = "Ckb_P02_13"
        Me.Ckb_P02_13.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_13.TabIndex = 13
        Me.Ckb_P02_13.Tag = "1"
        Me.Ckb_P02_13.Text = "13. Casilleros Postales"
        '
        'Ckb_P02_14
        '
        Me.Ckb_P02_14.Checked = True
        Me.Ckb_P02_14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_14.Location = New System.Drawing.Point(8, 335)
        Me.Ckb_P02_14.Name = "Ckb_P02_14"
        Me.Ckb_P02_14.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_14.TabIndex = 14
        Me.Ckb_P02_14.Tag = "1"
        Me.Ckb_P02_14.Text = "14. Cemento"
        '
        'Ckb_P02_15
        '
        Me.Ckb_P02_15.Checked = True
        Me.Ckb_P02_15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_15.Location = New System.Drawing.Point(8, 360)
        Me.Ckb_P02_15.Name = "Ckb_P02_15"
        Me.Ckb_P02_15.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_15.TabIndex = 15
        Me.Ckb_P02_15.Tag = "1"
        Me.Ckb_P02_15.Text = "15. Cimentaciones"
        '
        'Ckb_P02_16
        '
        Me.Ckb_P02_16.Checked = True
        Me.Ckb_P02_16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_16.Location = New System.Drawing.Point(8, 385)
        Me.Ckb_P02_16.Name = "Ckb_P02_16"
        Me.Ckb_P02_16.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_16.TabIndex = 16
        Me.Ckb_P02_16.Tag = "1"
        Me.Ckb_P02_16.Text = "16. Combustibles"
        '
        'Ckb_P02_08
        '
        Me.Ckb_P02_08.Checked = True
        Me.Ckb_P02_08.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_08.Location = New System.Drawing.Point(8, 185)
        Me.Ckb_P02_08.Name = "Ckb_P02_08"
        Me.Ckb_P02_08.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_08.TabIndex = 8
        Me.Ckb_P02_08.Tag = "1"
        Me.Ckb_P02_08.Text = "8. Barreras Arquitectónicas"
        '
        'Ckb_P02_09
        '
        Me.Ckb_P02_09.Checked = True
        Me.Ckb_P02_09.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_09.Location = New System.Drawing.Point(8, 210)
        Me.Ckb_P02_09.Name = "Ckb_P02_09"
        Me.Ckb_P02_09.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_09.TabIndex = 9
        Me.Ckb_P02_09.Tag = "1"
        Me.Ckb_P02_09.Text = "9. Blindajes"
        '
        'Ckb_P02_10
        '
        Me.Ckb_P02_10.Checked = True
        Me.Ckb_P02_10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_10.Location = New System.Drawing.Point(8, 235)
        Me.Ckb_P02_10.Name = "Ckb_P02_10"
        Me.Ckb_P02_10.Size = New System.Drawing.Size(364, 20)
        Me.Ckb_P02_10.TabIndex = 10
        Me.Ckb_P02_10.Tag = "1"
        Me.Ckb_P02_10.Text = "10. Calefacción, Climatización y Agua Caliente Sanitaria"
        '
        'Ckb_P02_11
        '
        Me.Ckb_P02_11.Checked = True
        Me.Ckb_P02_11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_11.Location = New System.Drawing.Point(8, 260)
        Me.Ckb_P02_11.Name = "Ckb_P02_11"
        Me.Ckb_P02_11.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_11.TabIndex = 11
        Me.Ckb_P02_11.Tag = "1"
        Me.Ckb_P02_11.Text = "11. Cales"
        '
        'Ckb_P02_12
        '
        Me.Ckb_P02_12.Checked = True
        Me.Ckb_P02_12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_12.Location = New System.Drawing.Point(8, 285)
        Me.Ckb_P02_12.Name = "Ckb_P02_12"
        Me.Ckb_P02_12.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_12.TabIndex = 12
        Me.Ckb_P02_12.Tag = "1"
        Me.Ckb_P02_12.Text = "12. Carpintería"
        '
        'Ckb_P02_07
        '
        Me.Ckb_P02_07.Checked = True
        Me.Ckb_P02_07.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_07.Location = New System.Drawing.Point(8, 160)
        Me.Ckb_P02_07.Name = "Ckb_P02_07"
        Me.Ckb_P02_07.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_07.TabIndex = 7
        Me.Ckb_P02_07.Tag = "1"
        Me.Ckb_P02_07.Text = "7. Audiovisuales, Antenas y Telecomunicaciones"
        '
        'Ckb_P02_02
        '
        Me.Ckb_P02_02.Checked = True
        Me.Ckb_P02_02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_02.Location = New System.Drawing.Point(8, 35)
        Me.Ckb_P02_02.Name = "Ckb_P02_02"
        Me.Ckb_P02_02.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_02.TabIndex = 2
        Me.Ckb_P02_02.Tag = "1"
        Me.Ckb_P02_02.Text = "2. Acciones en la Edificación"
        '
        'Ckb_P02_03
        '
        Me.Ckb_P02_03.Checked = True
        Me.Ckb_P02_03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_03.Location = New System.Drawing.Point(8, 60)
        Me.Ckb_P02_03.Name = "Ckb_P02_03"
        Me.Ckb_P02_03.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_03.TabIndex = 3
        Me.Ckb_P02_03.Tag = "1"
        Me.Ckb_P02_03.Text = "3. Actividades Recreativas"
        '
        'Ckb_P02_04
        '
        Me.Ckb_P02_04.Checked = True
        Me.Ckb_P02_04.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_04.Location = New System.Drawing.Point(8, 85)
        Me.Ckb_P02_04.Name = "Ckb_P02_04"
        Me.Ckb_P02_04.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_04.TabIndex = 4
        Me.Ckb_P02_04.Tag = "1"
        Me.Ckb_P02_04.Text = "4. Aislamiento"
        '
        'Ckb_P02_05
        '
        Me.Ckb_P02_05.Checked = True
        Me.Ckb_P02_05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_05.Location = New System.Drawing.Point(8, 110)
        Me.Ckb_P02_05.Name = "Ckb_P02_05"
        Me.Ckb_P02_05.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_05.TabIndex = 5
        Me.Ckb_P02_05.Tag = "1"
        Me.Ckb_P02_05.Text = "5. Aparatos Elevadores"
        '
        'Ckb_P02_06
        '
        Me.Ckb_P02_06.Checked = True
        Me.Ckb_P02_06.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_06.Location = New System.Drawing.Point(8, 135)
        Me.Ckb_P02_06.Name = "Ckb_P02_06"
        Me.Ckb_P02_06.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_06.TabIndex = 6
        Me.Ckb_P02_06.Tag = "1"
        Me.Ckb_P02_06.Text = "6. Aparatos a Presión"
        '
        'Ckb_P02_01
        '
        Me.Ckb_P02_01.Checked = True
        Me.Ckb_P02_01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_01.Location = New System.Drawing.Point(8, 10)
        Me.Ckb_P02_01.Name = "Ckb_P02_01"
        Me.Ckb_P02_01.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_01.TabIndex = 1
        Me.Ckb_P02_01.Tag = "1"
        Me.Ckb_P02_01.Text = "1. Abastecimiento de Agua Vertido y Depuración"
        '
        'Ckb_P02_18
        '
        Me.Ckb_P02_18.Checked = True
        Me.Ckb_P02_18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_18.Location = New System.Drawing.Point(8, 435)
        Me.Ckb_P02_18.Name = "Ckb_P02_18"
        Me.Ckb_P02_18.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_18.TabIndex = 18
        Me.Ckb_P02_18.Tag = "1"
        Me.Ckb_P02_18.Text = "18. Control de Calidad"
        '
        'Ckb_P02_17
        '
        Me.Ckb_P02_17.Checked = True
        Me.Ckb_P02_17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_17.Location = New System.Drawing.Point(8, 410)
        Me.Ckb_P02_17.Name = "Ckb_P02_17"
        Me.Ckb_P02_17.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_17.TabIndex = 17
        Me.Ckb_P02_17.Tag = "1"
        Me.Ckb_P02_17.Text = "17. Consumidores"
        '
        'Panel_materias2
        '
        Me.Panel_materias2.AutoScroll = True
        Me.Panel_materias2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_36)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_35)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_29)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_30)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_31)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_32)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_24)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_25)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_26)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_27)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_28)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_23)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_19)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_20)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_21)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_22)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_34)
        Me.Panel_materias2.Controls.Add(Me.Ckb_P02_33)
        Me.Panel_materias2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_materias2.Location = New System.Drawing.Point(412, 25)
        Me.Panel_materias2.Name = "Panel_materias2"
        Me.Panel_materias2.Size = New System.Drawing.Size(392, 472)
        Me.Panel_materias2.TabIndex = 30
        '
        'Ckb_P02_36
        '
        Me.Ckb_P02_36.Checked = True
        Me.Ckb_P02_36.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_36.Location = New System.Drawing.Point(8, 435)
        Me.Ckb_P02_36.Name = "Ckb_P02_36"
        Me.Ckb_P02_36.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_36.TabIndex = 36
        Me.Ckb_P02_36.Tag = "1"
        Me.Ckb_P02_36.Text = "36. Yeso y Escayola"
        '
        'Ckb_P02_35
        '
        Me.Ckb_P02_35.Checked = True
        Me.Ckb_P02_35.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_35.Location = New System.Drawing.Point(8, 410)
        Me.Ckb_P02_35.Name = "Ckb_P02_35"
        Me.Ckb_P02_35.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_35.TabIndex = 35
        Me.Ckb_P02_35.Tag = "1"
        Me.Ckb_P02_35.Text = "35. Vidriería"
        '
        'Ckb_P02_29
        '
        Me.Ckb_P02_29.Checked = True
        Me.Ckb_P02_29.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_29.Location = New System.Drawing.Point(8, 260)
        Me.Ckb_P02_29.Name = "Ckb_P02_29"
        Me.Ckb_P02_29.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_29.TabIndex = 29
        Me.Ckb_P02_29.Tag = "1"
        Me.Ckb_P02_29.Text = "29. Instalaciones Especiales"
        '
        'Ckb_P02_30
        '
        Me.Ckb_P02_30.Checked = True
        Me.Ckb_P02_30.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_30.Location = New System.Drawing.Point(8, 285)
        Me.Ckb_P02_30.Name = "Ckb_P02_30"
        Me.Ckb_P02_30.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_30.TabIndex = 30
        Me.Ckb_P02_30.Tag = "1"
        Me.Ckb_P02_30.Text = "30. Medio Ambiente e Impacto Ambiental"
        '
        'Ckb_P02_31
        '
        Me.Ckb_P02_31.Checked = True
        Me.Ckb_P02_31.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_31.Location = New System.Drawing.Point(8, 310)
        Me.Ckb_P02_31.Name = "Ckb_P02_31"
        Me.Ckb_P02_31.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_31.TabIndex = 31
        Me.Ckb_P02_31.Tag = "1"
        Me.Ckb_P02_31.Text = "31. Protección contra Incendios"
        '
        'Ckb_P02_32
        '
        Me.Ckb_P02_32.Checked = True
        Me.Ckb_P02_32.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_32.Location = New System.Drawing.Point(8, 335)
        Me.Ckb_P02_32.Name = "Ckb_P02_32"
        Me.Ckb_P02_32.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_32.TabIndex = 32
        Me.Ckb_P02_32.Tag = "1"
        Me.Ckb_P02_32.Text = "32. Proyectos"
        '
        'Ckb_P02_24
        '
        Me.Ckb_P02_24.Checked = True
        Me.Ckb_P02_24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_24.Location = New System.Drawing.Point(8, 135)
        Me.Ckb_P02_24.Name = "Ckb_P02_24"
        Me.Ckb_P02_24.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_24.TabIndex = 24
        Me.Ckb_P02_24.Tag = "1"
        Me.Ckb_P02_24.Text = "24. Estructuras Forjados"
        '
        'Ckb_P02_25
        '
        Me.Ckb_P02_25.Checked = True
        Me.Ckb_P02_25.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_25.Location = New System.Drawing.Point(8, 160)
        Me.Ckb_P02_25.Name = "Ckb_P02_25"
        Me.Ckb_P02_25.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_25.TabIndex = 25
        Me.Ckb_P02_25.Tag = "1"
        Me.Ckb_P02_25.Text = "25. Estructuras de Hormigón"
        '
        'Ckb_P02_26
        '
        Me.Ckb_P02_26.Checked = True
        Me.Ckb_P02_26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_26.Location = New System.Drawing.Point(8, 185)
        Me.Ckb_P02_26.Name = "Ckb_P02_26"
        Me.Ckb_P02_26.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_26.TabIndex = 26
        Me.Ckb_P02_26.Tag = "1"
        Me.Ckb_P02_26.Text = "26. Estructuras de Madera"
        '
        'Ckb_P02_27
        '
        Me.Ckb_P02_27.Checked = True
        Me.Ckb_P02_27.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_27.Location = New System.Drawing.Point(8, 210)
        Me.Ckb_P02_27.Name = "Ckb_P02_27"
        Me.Ckb_P02_27.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_27.TabIndex = 27
        Me.Ckb_P02_27.Tag = "1"
        Me.Ckb_P02_27.Text = "27. Fontanería"
        '
        'Ckb_P02_28
        '
        Me.Ckb_P02_28.Checked = True
        Me.Ckb_P02_28.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_28.Location = New System.Drawing.Point(8, 235)
        Me.Ckb_P02_28.Name = "Ckb_P02_28"
        Me.Ckb_P02_28.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_28.TabIndex = 28
        Me.Ckb_P02_28.Tag = "1"
        Me.Ckb_P02_28.Text = "28. Habitabilidad"
        '
        'Ckb_P02_23
        '
        Me.Ckb_P02_23.Checked = True
        Me.Ckb_P02_23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_23.Location = New System.Drawing.Point(8, 110)
        Me.Ckb_P02_23.Name = "Ckb_P02_23"
        Me.Ckb_P02_23.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_23.TabIndex = 23
        Me.Ckb_P02_23.Tag = "1"
        Me.Ckb_P02_23.Text = "23. Estructuras de Fábrica"
        '
        'Ckb_P02_19
        '
        Me.Ckb_P02_19.Checked = True
        Me.Ckb_P02_19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_19.Location = New System.Drawing.Point(8, 10)
        Me.Ckb_P02_19.Name = "Ckb_P02_19"
        Me.Ckb_P02_19.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_19.TabIndex = 19
        Me.Ckb_P02_19.Tag = "1"
        Me.Ckb_P02_19.Text = "19. Cubiertas e Impermeabilizaciones"
        '
        'Ckb_P02_20
        '
        Me.Ckb_P02_20.Checked = True
        Me.Ckb_P02_20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_20.Location = New System.Drawing.Point(8, 35)
        Me.Ckb_P02_20.Name = "Ckb_P02_20"
        Me.Ckb_P02_20.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_20.TabIndex = 20
        Me.Ckb_P02_20.Tag = "1"
        Me.Ckb_P02_20.Text = "20. Electricidad e Iluminación"
        '
        'Ckb_P02_21
        '
        Me.Ckb_P02_21.Checked = True
        Me.Ckb_P02_21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_21.Location = New System.Drawing.Point(8, 60)
        Me.Ckb_P02_21.Name = "Ckb_P02_21"
        Me.Ckb_P02_21.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_21.TabIndex = 21
        Me.Ckb_P02_21.Tag = "1"
        Me.Ckb_P02_21.Text = "21. Estadística"
        '
        'Ckb_P02_22
        '
        Me.Ckb_P02_22.Checked = True
        Me.Ckb_P02_22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_22.Location = New System.Drawing.Point(8, 85)
        Me.Ckb_P02_22.Name = "Ckb_P02_22"
        Me.Ckb_P02_22.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_22.TabIndex = 22
        Me.Ckb_P02_22.Tag = "1"
        Me.Ckb_P02_22.Text = "22. Estructuras de Acero"
        '
        'Ckb_P02_34
        '
        Me.Ckb_P02_34.Checked = True
        Me.Ckb_P02_34.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_34.Location = New System.Drawing.Point(8, 385)
        Me.Ckb_P02_34.Name = "Ckb_P02_34"
        Me.Ckb_P02_34.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_34.TabIndex = 34
        Me.Ckb_P02_34.Tag = "1"
        Me.Ckb_P02_34.Text = "34. Seguridad, Salud en el Trabajo y Prevención de Riesgos"
        '
        'Ckb_P02_33
        '
        Me.Ckb_P02_33.Checked = True
        Me.Ckb_P02_33.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P02_33.Location = New System.Drawing.Point(8, 360)
        Me.Ckb_P02_33.Name = "Ckb_P02_33"
        Me.Ckb_P02_33.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P02_33.TabIndex = 33
        Me.Ckb_P02_33.Tag = "1"
        Me.Ckb_P02_33.Text = "33. Residuos"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.WinButton3)
        Me.WinRoundPanel1.Controls.Add(Me.WinButton2)
        Me.WinRoundPanel1.Controls.Add(Me.WinButton1)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 62
        '
        'WinButton3
        '
        Me.WinButton3.BackColor = System.Drawing.Color.White
        Me.WinButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton3.Location = New System.Drawing.Point(6, 6)
        Me.WinButton3.Name = "WinButton3"
        Me.WinButton3.Size = New System.Drawing.Size(120, 24)
        Me.WinButton3.TabIndex = 31
        Me.WinButton3.Text = "Finalizar"
        '
        'WinButton2
        '
        Me.WinButton2.BackColor = System.Drawing.Color.White
        Me.WinButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton2.Location = New System.Drawing.Point(130, 6)
        Me.WinButton2.Name = "WinButton2"
        Me.WinButton2.Size = New System.Drawing.Size(120, 24)
        Me.WinButton2.TabIndex = 30
        Me.WinButton2.Text = "Visualizar"
        '
        'WinButton1
        '
        Me.WinButton1.BackColor = System.Drawing.Color.White
        Me.WinButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WinButton1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinButton1.Location = New System.Drawing.Point(254, 6)
        Me.WinButton1.Name = "WinButton1"
        Me.WinButton1.Size = New System.Drawing.Size(120, 24)
        Me.WinButton1.TabIndex = 29
        Me.WinButton1.Text = "&Grabar"
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(4, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(825, 24)
        Me.Label5.TabIndex = 351
        Me.Label5.Text = "Normativa de obrigado cumprimento"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Normativa_de_obrigado_cumprimento_02
        '
        Me.Panel_Normativa_de_obrigado_cumprimento_02.BackColor = System.Drawing.Color.White
        Me.Panel_Normativa_de_obrigado_cumprimento_02.Controls.Add(Me.Groupb2)
        Me.Panel_Normativa_de_obrigado_cumprimento_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Normativa_de_obrigado_cumprimento_02.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Normativa_de_obrigado_cumprimento_02.Name = "Panel_Normativa_de_obrigado_cumprimento_02"
        Me.Panel_Normativa_de_obrigado_cumprimento_02.Size = New System.Drawing.Size(817, 520)
        Me.Panel_Normativa_de_obrigado_cumprimento_02.TabIndex = 380
        '
        'Groupb2
        '
        Me.Groupb2.BackColor = System.Drawing.Color.White
        Me.Groupb2.BorderColor = System.Drawing.Color.Black
        Me.Groupb2.Controls.Add(Me.Panel_materias)
        Me.Groupb2.Controls.Add(Me.Panel_materias2)
        Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb2.Location = New System.Drawing.Point(4, 10)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(809, 502)
        Me.Groupb2.TabIndex = 141
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = " Seleccione las materias utilizadas (CTE Completo)"
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 383
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 382
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.Visible = False
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 1
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 381
        '
        'Panel_Normativa_de_obrigado_cumprimento_01
        '
        Me.Panel_Normativa_de_obrigado_cumprimento_01.BackColor = System.Drawing.Color.White
        Me.Panel_Normativa_de_obrigado_cumprimento_01.Controls.Add(Me.GBox_P04_01_01)
        Me.Panel_Normativa_de_obrigado_cumprimento_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Normativa_de_obrigado_cumprimento_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Normativa_de_obrigado_cumprimento_01.Name = "Panel_Normativa_de_obrigado_cumprimento_01"
        Me.Panel_Normativa_de_obrigado_cumprimento_01.Size = New System.Drawing.Size(817, 520)
        Me.Panel_Normativa_de_obrigado_cumprimento_01.TabIndex = 384
        '
        'GBox_P04_01_01
        '
        Me.GBox_P04_01_01.BackColor = System.Drawing.Color.White
        Me.GBox_P04_01_01.BorderColor = System.Drawing.Color.Black
        Me.GBox_P04_01_01.Controls.Add(Me.Ckb_P01_02)
        Me.GBox_P04_01_01.Controls.Add(Me.Ckb_P01_01)
        Me.GBox_P04_01_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P04_01_01.Location = New System.Drawing.Point(4, 150)
        Me.GBox_P04_01_01.Name = "GBox_P04_01_01"
        Me.GBox_P04_01_01.Size = New System.Drawing.Size(809, 150)
        Me.GBox_P04_01_01.TabIndex = 139
        Me.GBox_P04_01_01.TabStop = False
        Me.GBox_P04_01_01.Text = "¿Que anexo desea utilizar?"
        '
        'Ckb_P01_02
        '
        Me.Ckb_P01_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P01_02.Location = New System.Drawing.Point(160, 100)
        Me.Ckb_P01_02.Name = "Ckb_P01_02"
        Me.Ckb_P01_02.Size = New System.Drawing.Size(500, 25)
        Me.Ckb_P01_02.TabIndex = 1
        Me.Ckb_P01_02.Tag = "1"
        Me.Ckb_P01_02.Text = "NORMATIVA DE OBLIGADO CUMPLIMIENTO (CTE SU_HE_SI)"
        '
        'Ckb_P01_01
        '
        Me.Ckb_P01_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P01_01.Location = New System.Drawing.Point(160, 50)
        Me.Ckb_P01_01.Name = "Ckb_P01_01"
        Me.Ckb_P01_01.Size = New System.Drawing.Size(500, 25)
        Me.Ckb_P01_01.TabIndex = 0
        Me.Ckb_P01_01.Tag = "1"
        Me.Ckb_P01_01.Text = "NORMATIVA DE OBLIGADO CUMPLIMIENTO (CTE COMPLETO)"
        '
        'Panel_Normativa_de_obrigado_cumprimento_03
        '
        Me.Panel_Normativa_de_obrigado_cumprimento_03.BackColor = System.Drawing.Color.White
        Me.Panel_Normativa_de_obrigado_cumprimento_03.Controls.Add(Me.Groupb1)
        Me.Panel_Normativa_de_obrigado_cumprimento_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Normativa_de_obrigado_cumprimento_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Normativa_de_obrigado_cumprimento_03.Name = "Panel_Normativa_de_obrigado_cumprimento_03"
        Me.Panel_Normativa_de_obrigado_cumprimento_03.Size = New System.Drawing.Size(817, 520)
        Me.Panel_Normativa_de_obrigado_cumprimento_03.TabIndex = 385
        '
        'Groupb1
        '
        Me.Groupb1.BackColor = System.Drawing.Color.White
        Me.Groupb1.BorderColor = System.Drawing.Color.Black
        Me.Groupb1.Controls.Add(Me.WinPanel3)
        Me.Groupb1.Controls.Add(Me.WinPanel4)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb1.Location = New System.Drawing.Point(4, 10)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(809, 502)
        Me.Groupb1.TabIndex = 140
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = " Seleccione las materias utilizadas (CTE SU HE SI)"
        '
        'WinPanel3
        '
        Me.WinPanel3.AutoScroll = True
        Me.WinPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_13)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_14)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_15)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_08)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_09)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_10)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_11)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_12)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_07)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_02)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_03)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_04)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_05)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_06)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_01)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_17)
        Me.WinPanel3.Controls.Add(Me.Ckb_P03_16)
        Me.WinPanel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinPanel3.Location = New System.Drawing.Point(5, 25)
        Me.WinPanel3.Name = "WinPanel3"
        Me.WinPanel3.Size = New System.Drawing.Size(392, 472)
        Me.WinPanel3.TabIndex = 29
        '
        'Ckb_P03_13
        '
        Me.Ckb_P03_13.Checked = True
        Me.Ckb_P03_13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_13.Location = New System.Drawing.Point(8, 310)
        Me.Ckb_P03_13.Name = "Ckb_P03_13"
        Me.Ckb_P03_13.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_13.TabIndex = 13
        Me.Ckb_P03_13.Tag = "1"
        Me.Ckb_P03_13.Text = "13. Casilleros Postales"
        '
        'Ckb_P03_14
        '
        Me.Ckb_P03_14.Checked = True
        Me.Ckb_P03_14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_14.Location = New System.Drawing.Point(8, 335)
        Me.Ckb_P03_14.Name = "Ckb_P03_14"
        Me.Ckb_P03_14.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_14.TabIndex = 14
        Me.Ckb_P03_14.Tag = "1"
        Me.Ckb_P03_14.Text = "14. Cemento"
        '
        'Ckb_P03_15
        '
        Me.Ckb_P03_15.Checked = True
        Me.Ckb_P03_15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_15.Location = New System.Drawing.Point(8, 360)
        Me.Ckb_P03_15.Name = "Ckb_P03_15"
        Me.Ckb_P03_15.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_15.TabIndex = 15
        Me.Ckb_P03_15.Tag = "1"
        Me.Ckb_P03_15.Text = "15. Combustibles"
        '
        'Ckb_P03_08
        '
        Me.Ckb_P03_08.Checked = True
        Me.Ckb_P03_08.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_08.Location = New System.Drawing.Point(8, 185)
        Me.Ckb_P03_08.Name = "Ckb_P03_08"
        Me.Ckb_P03_08.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_08.TabIndex = 8
        Me.Ckb_P03_08.Tag = "8"
        Me.Ckb_P03_08.Text = "8. Barreras Arquitectónicas"
        '
        'Ckb_P03_09
        '
        Me.Ckb_P03_09.Checked = True
        Me.Ckb_P03_09.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_09.Location = New System.Drawing.Point(8, 210)
        Me.Ckb_P03_09.Name = "Ckb_P03_09"
        Me.Ckb_P03_09.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_09.TabIndex = 9
        Me.Ckb_P03_09.Tag = "9"
        Me.Ckb_P03_09.Text = "9. Blindajes"
        '
        'Ckb_P03_10
        '
        Me.Ckb_P03_10.Checked = True
        Me.Ckb_P03_10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_10.Location = New System.Drawing.Point(8, 235)
        Me.Ckb_P03_10.Name = "Ckb_P03_10"
        Me.Ckb_P03_10.Size = New System.Drawing.Size(364, 20)
        Me.Ckb_P03_10.TabIndex = 10
        Me.Ckb_P03_10.Tag = "10"
        Me.Ckb_P03_10.Text = "10. Calefacción, Climatización y Agua Caliente Sanitaria"
        '
        'Ckb_P03_11
        '
        Me.Ckb_P03_11.Checked = True
        Me.Ckb_P03_11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_11.Location = New System.Drawing.Point(8, 260)
        Me.Ckb_P03_11.Name = "Ckb_P03_11"
        Me.Ckb_P03_11.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_11.TabIndex = 11
        Me.Ckb_P03_11.Tag = "1"
        Me.Ckb_P03_11.Text = "11. Cales"
        '
        'Ckb_P03_12
        '
        Me.Ckb_P03_12.Checked = True
        Me.Ckb_P03_12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_12.Location = New System.Drawing.Point(8, 285)
        Me.Ckb_P03_12.Name = "Ckb_P03_12"
        Me.Ckb_P03_12.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_12.TabIndex = 12
        Me.Ckb_P03_12.Tag = "1"
        Me.Ckb_P03_12.Text = "12. Carpintería"
        '
        'Ckb_P03_07
        '
        Me.Ckb_P03_07.Checked = True
        Me.Ckb_P03_07.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_07.Location = New System.Drawing.Point(8, 160)
        Me.Ckb_P03_07.Name = "Ckb_P03_07"
        Me.Ckb_P03_07.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_07.TabIndex = 7
        Me.Ckb_P03_07.Tag = "7"
        Me.Ckb_P03_07.Text = "7. Audiovisuales, Antenas y Telecomunicaciones"
        '
        'Ckb_P03_02
        '
        Me.Ckb_P03_02.Checked = True
        Me.Ckb_P03_02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_02.Location = New System.Drawing.Point(8, 35)
        Me.Ckb_P03_02.Name = "Ckb_P03_02"
        Me.Ckb_P03_02.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_02.TabIndex = 2
        Me.Ckb_P03_02.Tag = "2"
        Me.Ckb_P03_02.Text = "2. Acciones en la Edificación"
        '
        'Ckb_P03_03
        '
        Me.Ckb_P03_03.Checked = True
        Me.Ckb_P03_03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_03.Location = New System.Drawing.Point(8, 60)
        Me.Ckb_P03_03.Name = "Ckb_P03_03"
        Me.Ckb_P03_03.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_03.TabIndex = 3
        Me.Ckb_P03_03.Tag = "3"
        Me.Ckb_P03_03.Text = "3. Actividades Recreativas"
        '
        'Ckb_P03_04
        '
        Me.Ckb_P03_04.Checked = True
        Me.Ckb_P03_04.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_04.Location = New System.Drawing.Point(8, 85)
        Me.Ckb_P03_04.Name = "Ckb_P03_04"
        Me.Ckb_P03_04.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_04.TabIndex = 4
        Me.Ckb_P03_04.Tag = "4"
        Me.Ckb_P03_04.Text = "4. Aislamiento"
        '
        'Ckb_P03_05
        '
        Me.Ckb_P03_05.Checked = True
        Me.Ckb_P03_05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_05.Location = New System.Drawing.Point(8, 110)
        Me.Ckb_P03_05.Name = "Ckb_P03_05"
        Me.Ckb_P03_05.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_05.TabIndex = 5
        Me.Ckb_P03_05.Tag = "5"
        Me.Ckb_P03_05.Text = "5. Aparatos Elevadores"
        '
        'Ckb_P03_06
        '
        Me.Ckb_P03_06.Checked = True
        Me.Ckb_P03_06.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_06.Location = New System.Drawing.Point(8, 135)
        Me.Ckb_P03_06.Name = "Ckb_P03_06"
        Me.Ckb_P03_06.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_06.TabIndex = 6
        Me.Ckb_P03_06.Tag = "6"
        Me.Ckb_P03_06.Text = "6. Aparatos a Presión"
        '
        'Ckb_P03_01
        '
        Me.Ckb_P03_01.Checked = True
        Me.Ckb_P03_01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_01.Location = New System.Drawing.Point(8, 10)
        Me.Ckb_P03_01.Name = "Ckb_P03_01"
        Me.Ckb_P03_01.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_01.TabIndex = 1
        Me.Ckb_P03_01.Tag = "1"
        Me.Ckb_P03_01.Text = "1. Abastecimiento de Agua Vertido y Depuración"
        '
        'Ckb_P03_17
        '
        Me.Ckb_P03_17.BackColor = System.Drawing.Color.White
        Me.Ckb_P03_17.Checked = True
        Me.Ckb_P03_17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Ckb_P03_17.Location = New System.Drawing.Point(8, 410)
        Me.Ckb_P03_17.Name = "Ckb_P03_17"
        Me.Ckb_P03_17.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_17.TabIndex = 17
        Me.Ckb_P03_17.Tag = "1"
        Me.Ckb_P03_17.Text = "17. Control de Calidad"
        '
        'Ckb_P03_16
        '
        Me.Ckb_P03_16.BackColor = System.Drawing.Color.White
        Me.Ckb_P03_16.Checked = True
        Me.Ckb_P03_16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Ckb_P03_16.Location = New System.Drawing.Point(8, 385)
        Me.Ckb_P03_16.Name = "Ckb_P03_16"
        Me.Ckb_P03_16.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_16.TabIndex = 16
        Me.Ckb_P03_16.Tag = "1"
        Me.Ckb_P03_16.Text = "16. Consumidores"
        '
        'WinPanel4
        '
        Me.WinPanel4.AutoScroll = True
        Me.WinPanel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_34)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_33)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_26)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_28)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_29)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_30)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_27)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_23)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_24)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_25)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_22)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_18)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_19)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_20)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_21)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_32)
        Me.WinPanel4.Controls.Add(Me.Ckb_P03_31)
        Me.WinPanel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinPanel4.Location = New System.Drawing.Point(412, 25)
        Me.WinPanel4.Name = "WinPanel4"
        Me.WinPanel4.Size = New System.Drawing.Size(392, 472)
        Me.WinPanel4.TabIndex = 30
        '
        'Ckb_P03_34
        '
        Me.Ckb_P03_34.BackColor = System.Drawing.Color.White
        Me.Ckb_P03_34.Checked = True
        Me.Ckb_P03_34.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_34.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Ckb_P03_34.Location = New System.Drawing.Point(8, 410)
        Me.Ckb_P03_34.Name = "Ckb_P03_34"
        Me.Ckb_P03_34.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_34.TabIndex = 34
        Me.Ckb_P03_34.Tag = "1"
        Me.Ckb_P03_34.Text = "34. Yeso y Escayola"
        '
        'Ckb_P03_33
        '
        Me.Ckb_P03_33.BackColor = System.Drawing.Color.White
        Me.Ckb_P03_33.Checked = True
        Me.Ckb_P03_33.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_33.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Ckb_P03_33.Location = New System.Drawing.Point(8, 385)
        Me.Ckb_P03_33.Name = "Ckb_P03_33"
        Me.Ckb_P03_33.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_33.TabIndex = 33
        Me.Ckb_P03_33.Tag = "1"
        Me.Ckb_P03_33.Text = "33. Vidriería"
        '
        'Ckb_P03_26
        '
        Me.Ckb_P03_26.Checked = True
        Me.Ckb_P03_26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_26.Location = New System.Drawing.Point(8, 210)
        Me.Ckb_P03_26.Name = "Ckb_P03_26"
        Me.Ckb_P03_26.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_26.TabIndex = 26
        Me.Ckb_P03_26.Tag = "1"
        Me.Ckb_P03_26.Text = "26. Instalaciones Especiales"
        '
        'Ckb_P03_28
        '
        Me.Ckb_P03_28.Checked = True
        Me.Ckb_P03_28.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_28.Location = New System.Drawing.Point(8, 260)
        Me.Ckb_P03_28.Name = "Ckb_P03_28"
        Me.Ckb_P03_28.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_28.TabIndex = 28
        Me.Ckb_P03_28.Tag = "1"
        Me.Ckb_P03_28.Text = "28. Medio Ambiente e Impacto Ambiental"
        '
        'Ckb_P03_29
        '
        Me.Ckb_P03_29.Checked = True
        Me.Ckb_P03_29.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_29.Location = New System.Drawing.Point(8, 285)
        Me.Ckb_P03_29.Name = "Ckb_P03_29"
        Me.Ckb_P03_29.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_29.TabIndex = 29
        Me.Ckb_P03_29.Tag = "1"
        Me.Ckb_P03_29.Text = "29. Protección contra Incendios"
        '
        'Ckb_P03_30
        '
        Me.Ckb_P03_30.Checked = True
        Me.Ckb_P03_30.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_30.Location = New System.Drawing.Point(8, 310)
        Me.Ckb_P03_30.Name = "Ckb_P03_30"
        Me.Ckb_P03_30.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_30.TabIndex = 30
        Me.Ckb_P03_30.Tag = "1"
        Me.Ckb_P03_30.Text = "30. Proyectos"
        '
        'Ckb_P03_27
        '
        Me.Ckb_P03_27.Checked = True
        Me.Ckb_P03_27.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_27.Location = New System.Drawing.Point(8, 235)
        Me.Ckb_P03_27.Name = "Ckb_P03_27"
        Me.Ckb_P03_27.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_27.TabIndex = 27
        Me.Ckb_P03_27.Tag = "1"
        Me.Ckb_P03_27.Text = "27. Ladrillo y bloque"
        '
        'Ckb_P03_23
        '
        Me.Ckb_P03_23.Checked = True
        Me.Ckb_P03_23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_23.Location = New System.Drawing.Point(8, 135)
        Me.Ckb_P03_23.Name = "Ckb_P03_23"
        Me.Ckb_P03_23.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_23.TabIndex = 23
        Me.Ckb_P03_23.Tag = "1"
        Me.Ckb_P03_23.Text = "23. Estructuras de Hormigón"
        '
        'Ckb_P03_24
        '
        Me.Ckb_P03_24.Checked = True
        Me.Ckb_P03_24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_24.Location = New System.Drawing.Point(8, 160)
        Me.Ckb_P03_24.Name = "Ckb_P03_24"
        Me.Ckb_P03_24.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_24.TabIndex = 24
        Me.Ckb_P03_24.Tag = "1"
        Me.Ckb_P03_24.Text = "24. Fontanería"
        '
        'Ckb_P03_25
        '
        Me.Ckb_P03_25.Checked = True
        Me.Ckb_P03_25.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_25.Location = New System.Drawing.Point(8, 185)
        Me.Ckb_P03_25.Name = "Ckb_P03_25"
        Me.Ckb_P03_25.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_25.TabIndex = 25
        Me.Ckb_P03_25.Tag = "1"
        Me.Ckb_P03_25.Text = "25. Habitabilidad"
        '
        'Ckb_P03_22
        '
        Me.Ckb_P03_22.BackColor = System.Drawing.Color.White
        Me.Ckb_P03_22.Checked = True
        Me.Ckb_P03_22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_22.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Ckb_P03_22.Location = New System.Drawing.Point(8, 110)
        Me.Ckb_P03_22.Name = "Ckb_P03_22"
        Me.Ckb_P03_22.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_22.TabIndex = 22
        Me.Ckb_P03_22.Tag = "1"
        Me.Ckb_P03_22.Text = "22. Estructuras de Forjados"
        '
        'Ckb_P03_18
        '
        Me.Ckb_P03_18.Checked = True
        Me.Ckb_P03_18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_18.Location = New System.Drawing.Point(8, 10)
        Me.Ckb_P03_18.Name = "Ckb_P03_18"
        Me.Ckb_P03_18.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_18.TabIndex = 18
        Me.Ckb_P03_18.Tag = "1"
        Me.Ckb_P03_18.Text = "18. Cubiertas"
        '
        'Ckb_P03_19
        '
        Me.Ckb_P03_19.Checked = True
        Me.Ckb_P03_19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_19.Location = New System.Drawing.Point(8, 35)
        Me.Ckb_P03_19.Name = "Ckb_P03_19"
        Me.Ckb_P03_19.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_19.TabIndex = 19
        Me.Ckb_P03_19.Tag = "1"
        Me.Ckb_P03_19.Text = "19. Electricidad e Iluminación"
        '
        'Ckb_P03_20
        '
        Me.Ckb_P03_20.Checked = True
        Me.Ckb_P03_20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_20.Location = New System.Drawing.Point(8, 60)
        Me.Ckb_P03_20.Name = "Ckb_P03_20"
        Me.Ckb_P03_20.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_20.TabIndex = 20
        Me.Ckb_P03_20.Tag = "1"
        Me.Ckb_P03_20.Text = "20. Estadística"
        '
        'Ckb_P03_21
        '
        Me.Ckb_P03_21.Checked = True
        Me.Ckb_P03_21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_21.Location = New System.Drawing.Point(8, 85)
        Me.Ckb_P03_21.Name = "Ckb_P03_21"
        Me.Ckb_P03_21.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_21.TabIndex = 21
        Me.Ckb_P03_21.Tag = "1"
        Me.Ckb_P03_21.Text = "21. Estructuras de Acero"
        '
        'Ckb_P03_32
        '
        Me.Ckb_P03_32.Checked = True
        Me.Ckb_P03_32.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_32.Location = New System.Drawing.Point(8, 360)
        Me.Ckb_P03_32.Name = "Ckb_P03_32"
        Me.Ckb_P03_32.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_32.TabIndex = 32
        Me.Ckb_P03_32.Tag = "1"
        Me.Ckb_P03_32.Text = "32. Seguridad, Salud en el Trabajo y Prevención de Riesgos"
        '
        'Ckb_P03_31
        '
        Me.Ckb_P03_31.Checked = True
        Me.Ckb_P03_31.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ckb_P03_31.Location = New System.Drawing.Point(8, 335)
        Me.Ckb_P03_31.Name = "Ckb_P03_31"
        Me.Ckb_P03_31.Size = New System.Drawing.Size(360, 20)
        Me.Ckb_P03_31.TabIndex = 31
        Me.Ckb_P03_31.Tag = "1"
        Me.Ckb_P03_31.Text = "31. Residuos"
        '
        'Form_normativa_oblig_cump
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Panel_Normativa_de_obrigado_cumprimento_01)
        Me.Controls.Add(Me.Panel_Normativa_de_obrigado_cumprimento_03)
        Me.Controls.Add(Me.Panel_Normativa_de_obrigado_cumprimento_02)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 25
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_normativa_oblig_cump"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel_materias.ResumeLayout(False)
        Me.Panel_materias2.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel_Normativa_de_obrigado_cumprimento_02.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.Panel_Normativa_de_obrigado_cumprimento_01.ResumeLayout(False)
        Me.GBox_P04_01_01.ResumeLayout(False)
        Me.Panel_Normativa_de_obrigado_cumprimento_03.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.WinPanel3.ResumeLayout(False)
        Me.WinPanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
