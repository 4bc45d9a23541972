<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Proyecto_Basico_datos_finca
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents tb_linde_O As System.Windows.Forms.TextBox
    Friend WithEvents tb_linde_E As System.Windows.Forms.TextBox
    Friend WithEvents tb_linde_S As System.Windows.Forms.TextBox
    Friend WithEvents tb_linde_N As System.Windows.Forms.TextBox
    Friend WithEvents tb_superficie_parcela As System.Windows.Forms.TextBox
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proyecto_Basico_datos_finca))
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.tb_oeste_otros = New System.Windows.Forms.TextBox
        Me.tb_este_otros = New System.Windows.Forms.TextBox
        Me.tb_sur_otros = New System.Windows.Forms.TextBox
        Me.tb_norte_otros = New System.Windows.Forms.TextBox
        Me.ck_oeste_3 = New System.Windows.Forms.CheckBox
        Me.ck_oeste_2 = New System.Windows.Forms.CheckBox
        Me.ck_oeste_1 = New System.Windows.Forms.CheckBox
        Me.ck_este_3 = New System.Windows.Forms.CheckBox
        Me.ck_este_2 = New System.Windows.Forms.CheckBox
        Me.ck_este_1 = New System.Windows.Forms.CheckBox
        Me.ck_sur_3 = New System.Windows.Forms.CheckBox
        Me.ck_sur_2 = New System.Windows.Forms.CheckBox
        Me.ck_sur_1 = New System.Windows.Forms.CheckBox
        Me.ck_norte_3 = New System.Windows.Forms.CheckBox
        Me.ck_norte_2 = New System.Windows.Forms.CheckBox
        Me.ck_norte_1 = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.tb_linde_O = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.tb_linde_E = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.tb_linde_S = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.tb_linde_N = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.tb_superficie_parcela = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Button2 = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TextControl_desc_orientacion = New controles.TextControl_01
        Me.TextControl_desc_topografica = New controles.TextControl_01
        Me.Label12 = New System.Windows.Forms.Label
        Me.ck_informe_geo = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextControl_invisible = New controles.TextControl_01
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(825, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Datos de la parcela o solar"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tb_oeste_otros)
        Me.GroupBox2.Controls.Add(Me.tb_este_otros)
        Me.GroupBox2.Controls.Add(Me.tb_sur_otros)
        Me.GroupBox2.Controls.Add(Me.tb_norte_otros)
        Me.GroupBox2.Controls.Add(Me.ck_oeste_3)
        Me.GroupBox2.Controls.Add(Me.ck_oeste_2)
        Me.GroupBox2.Controls.Add(Me.ck_oeste_1)
        Me.GroupBox2.Controls.Add(Me.ck_este_3)
        Me.GroupBox2.Controls.Add(Me.ck_este_2)
        Me.GroupBox2.Controls.Add(Me.ck_este_1)
        Me.GroupBox2.Controls.Add(Me.ck_sur_3)
        Me.GroupBox2.Controls.Add(Me.ck_sur_2)
        Me.GroupBox2.Controls.Add(Me.ck_sur_1)
        Me.GroupBox2.Controls.Add(Me.ck_norte_3)
        Me.GroupBox2.Controls.Add(Me.ck_norte_2)
        Me.GroupBox2.Controls.Add(Me.ck_norte_1)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.tb_linde_O)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.tb_linde_E)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.tb_linde_S)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.tb_linde_N)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.tb_superficie_parcela)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(768, 480)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos de la parcela o solar"
        '
        'tb_oeste_otros
        '
        Me.tb_oeste_otros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_oeste_otros.Location = New System.Drawing.Point(636, 204)
        Me.tb_oeste_otros.Name = "tb_oeste_otros"
        Me.tb_oeste_otros.Size = New System.Drawing.Size(124, 24)
        Me.tb_oeste_otros.TabIndex = 35
        Me.tb_oeste_otros.Text = ""
        Me.tb_oeste_otros.Visible = False
        '
        'tb_este_otros
        '
        Me.tb_este_otros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_este_otros.Location = New System.Drawing.Point(636, 180)
        Me.tb_este_otros.Name = "tb_este_otros"
        Me.tb_este_otros.Size = New System.Drawing.Size(124, 24)
        Me.tb_este_otros.TabIndex = 34
        Me.tb_este_otros.Text = ""
        Me.tb_este_otros.Visible = False
        '
        'tb_sur_otros
        '
        Me.tb_sur_otros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_sur_otros.Location = New System.Drawing.Point(636, 156)
        Me.tb_sur_otros.Name = "tb_sur_otros"
        Me.tb_sur_otros.Size = New System.Drawing.Size(124, 24)
        Me.tb_sur_otros.TabIndex = 33
        Me.tb_sur_otros.Text = ""
        Me.tb_sur_otros.Visible = False
        '
        'tb_norte_otros
        '
        Me.tb_norte_otros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_norte_otros.Location = New System.Drawing.Point(636, 132)
        Me.tb_norte_otros.Name = "tb_norte_otros"
        Me.tb_norte_otros.Size = New System.Drawing.Size(124, 24)
        Me.tb_norte_otros.TabIndex = 32
        Me.tb_norte_otros.Text = ""
        Me.tb_norte_otros.Visible = False
        '
        'ck_oeste_3
        '
        Me.ck_oeste_3.Location = New System.Drawing.Point(608, 208)
        Me.ck_oeste_3.Name = "ck_oeste_3"
        Me.ck_oeste_3.Size = New System.Drawing.Size(16, 16)
        Me.ck_oeste_3.TabIndex = 31
        '
        'ck_oeste_2
        '
        Me.ck_oeste_2.Location = New System.Drawing.Point(520, 208)
        Me.ck_oeste_2.Name = "ck_oeste_2"
        Me.ck_oeste_2.Size = New System.Drawing.Size(16, 16)
        Me.ck_oeste_2.TabIndex = 30
        '
        'ck_oeste_1
        '
        Me.ck_oeste_1.Location = New System.Drawing.Point(436, 208)
        Me.ck_oeste_1.Name = "ck_oeste_1"
        Me.ck_oeste_1.Size = New System.Drawing.Size(16, 16)
        Me.ck_oeste_1.TabIndex = 29
        '
        'ck_este_3
        '
        Me.ck_este_3.Location = New System.Drawing.Point(608, 184)
        Me.ck_este_3.Name = "ck_este_3"
        Me.ck_este_3.Size = New System.Drawing.Size(16, 16)
        Me.ck_este_3.TabIndex = 28
        '
        'ck_este_2
        '
        Me.ck_este_2.Location = New System.Drawing.Point(520, 184)
        Me.ck_este_2.Name = "ck_este_2"
        Me.ck_este_2.Size = New System.Drawing.Size(16, 16)
        Me.ck_este_2.TabIndex = 27
        '
        'ck_este_1
        '
        Me.ck_este_1.Location = New System.Drawing.Point(436, 184)
        Me.ck_este_1.Name = "ck_este_1"
        Me.ck_este_1.Size = New System.Drawing.Size(16, 16)
        Me.ck_este_1.TabIndex = 26
        '
        'ck_sur_3
        '
        Me.ck_sur_3.Location = New System.Drawing.Point(608, 160)
        Me.ck_sur_3.Name = "ck_sur_3"
        Me.ck_sur_3.Size = New System.Drawing.Size(16, 16)
        Me.ck_sur_3.TabIndex = 25
        '
        'ck_sur_2
        '
        Me.ck_sur_2.Location = New System.Drawing.Point(520, 160)
        Me.ck_sur_2.Name = "ck_sur_2"
        Me.ck_sur_2.Size = New System.Drawing.Size(16, 16)
        Me.ck_sur_2.TabIndex = 24
        '
        'ck_sur_1
        '
        Me.ck_sur_1.Location = New System.Drawing.Point(436, 160)
        Me.ck_sur_1.Name = "ck_sur_1"
        Me.ck_sur_1.Size = New System.Drawing.Size(16, 16)
        Me.ck_sur_1.TabIndex = 23
        '
        'ck_norte_3
        '
        Me.ck_norte_3.Location = New System.Drawing.Point(608, 136)
        Me.ck_norte_3.Name = "ck_norte_3"
        Me.ck_norte_3.Size = New System.Drawing.Size(16, 16)
        Me.ck_norte_3.TabIndex = 22
        '
        'ck_norte_2
        '
        Me.ck_norte_2.Location = New System.Drawing.Point(520, 136)
        Me.ck_norte_2.Name = "ck_norte_2"
        Me.ck_norte_2.Size = New System.Drawing.Size(16, 16)
        Me.ck_norte_2.TabIndex = 21
        '
        'ck_norte_1
        '
        Me.ck_norte_1.Location = New System.Drawing.Point(436, 136)
        Me.ck_norte_1.Name = "ck_norte_1"
        Me.ck_norte_1.Size = New System.Drawing.Size(16, 16)
        Me.ck_norte_1.TabIndex = 20
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(576, 104)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(84, 24)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Otros"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(492, 104)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 24)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = " Escritura de la propiedad"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(408, 104)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(84, 24)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "Propietario"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(428, 84)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(204, 20)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "Datos obtidos por:"
        '
        'tb_linde_O
        '
        Me.tb_linde_O.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_linde_O.Location = New System.Drawing.Point(284, 204)
        Me.tb_linde_O.Name = "tb_linde_O"
        Me.tb_linde_O.Size = New System.Drawing.Size(124, 24)
        Me.tb_linde_O.TabIndex = 15
        Me.tb_linde_O.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(224, 24)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Linde OESTE:"
        '
        'tb_linde_E
        '
        Me.tb_linde_E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_linde_E.Location = New System.Drawing.Point(284, 180)
        Me.tb_linde_E.Name = "tb_linde_E"
        Me.tb_linde_E.Size = New System.Drawing.Size(124, 24)
        Me.tb_linde_E.TabIndex = 13
        Me.tb_linde_E.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 184)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(224, 24)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Linde ESTE:"
        '
        'tb_linde_S
        '
        Me.tb_linde_S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_linde_S.Location = New System.Drawing.Point(284, 156)
        Me.tb_linde_S.Name = "tb_linde_S"
        Me.tb_linde_S.Size = New System.Drawing.Size(124, 24)
        Me.tb_linde_S.TabIndex = 11
        Me.tb_linde_S.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(224, 24)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Linde SUR:"
        '
        'tb_linde_N
        '
        Me.tb_linde_N.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_linde_N.Location = New System.Drawing.Point(284, 132)
        Me.tb_linde_N.Name = "tb_linde_N"
        Me.tb_linde_N.Size = New System.Drawing.Size(124, 24)
        Me.tb_linde_N.TabIndex = 9
        Me.tb_linde_N.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(224, 24)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Linde NORTE:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(208, 16)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Lindes"
        '
        'tb_superficie_parcela
        '
        Me.tb_superficie_parcela.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_superficie_parcela.Location = New System.Drawing.Point(284, 48)
        Me.tb_superficie_parcela.Name = "tb_superficie_parcela"
        Me.tb_superficie_parcela.Size = New System.Drawing.Size(124, 24)
        Me.tb_superficie_parcela.TabIndex = 6
        Me.tb_superficie_parcela.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(268, 24)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "La superficie de la parcela es de (m²):"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Button2)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.Controls.Add(Me.Button3)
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
        Me.WinRoundPanel1.TabIndex = 50
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(6, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 24)
        Me.Button2.TabIndex = 45
        Me.Button2.Text = "Finalizar"
        '
        'btn_grabar_datos
        '
        Me.btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar_datos.Name = "btn_grabar_datos"
        Me.btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar_datos.TabIndex = 42
        Me.btn_grabar_datos.Text = "Grabar datos"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(130, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 24)
        Me.Button3.TabIndex = 44
        Me.Button3.Text = "Visualizar"
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 2
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 307
        '
        'LinkLabel_siguiente
        '
        Me.LinkLabel_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_siguiente.Location = New System.Drawing.Point(150, 596)
        Me.LinkLabel_siguiente.Name = "LinkLabel_siguiente"
        Me.LinkLabel_siguiente.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_siguiente.TabIndex = 309
        Me.LinkLabel_siguiente.TabStop = True
        Me.LinkLabel_siguiente.Text = "Siguiente"
        Me.LinkLabel_siguiente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel_anterior
        '
        Me.LinkLabel_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LinkLabel_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel_anterior.Location = New System.Drawing.Point(14, 596)
        Me.LinkLabel_anterior.Name = "LinkLabel_anterior"
        Me.LinkLabel_anterior.Size = New System.Drawing.Size(112, 16)
        Me.LinkLabel_anterior.TabIndex = 308
        Me.LinkLabel_anterior.TabStop = True
        Me.LinkLabel_anterior.Text = "Anterior"
        Me.LinkLabel_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(818, 520)
        Me.Panel2.TabIndex = 312
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TextControl_desc_orientacion)
        Me.Panel3.Controls.Add(Me.TextControl_desc_topografica)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.ck_informe_geo)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.TextControl_invisible)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.Location = New System.Drawing.Point(8, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(818, 520)
        Me.Panel3.TabIndex = 313
        '
        'TextControl_desc_orientacion
        '
        Me.TextControl_desc_orientacion.Location = New System.Drawing.Point(16, 312)
        Me.TextControl_desc_orientacion.Name = "TextControl_desc_orientacion"
        Me.TextControl_desc_orientacion.Size = New System.Drawing.Size(728, 128)
        Me.TextControl_desc_orientacion.TabIndex = 27
        '
        'TextControl_desc_topografica
        '
        Me.TextControl_desc_topografica.Location = New System.Drawing.Point(16, 64)
        Me.TextControl_desc_topografica.Name = "TextControl_desc_topografica"
        Me.TextControl_desc_topografica.Size = New System.Drawing.Size(728, 128)
        Me.TextControl_desc_topografica.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 280)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(272, 24)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Descripción de la orientación de la parcela"
        '
        'ck_informe_geo
        '
        Me.ck_informe_geo.Location = New System.Drawing.Point(16, 224)
        Me.ck_informe_geo.Name = "ck_informe_geo"
        Me.ck_informe_geo.Size = New System.Drawing.Size(224, 24)
        Me.ck_informe_geo.TabIndex = 23
        Me.ck_informe_geo.Text = "Existe informe geotécnico"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(224, 24)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Descripción topográfica"
        '
        'TextControl_invisible
        '
        Me.TextControl_invisible.Location = New System.Drawing.Point(32, 320)
        Me.TextControl_invisible.Name = "TextControl_invisible"
        Me.TextControl_invisible.Size = New System.Drawing.Size(696, 112)
        Me.TextControl_invisible.TabIndex = 28
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'Form_Proyecto_Basico_datos_finca
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.LinkLabel_siguiente)
        Me.Controls.Add(Me.LinkLabel_anterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 13
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proyecto_Basico_datos_finca"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_Estudio_Previo_def_trabajo"
        Me.GroupBox2.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ck_informe_geo As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ck_norte_3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_norte_2 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_norte_1 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_sur_1 As System.Windows.Forms.CheckBox
    Friend WithEvents tb_oeste_otros As System.Windows.Forms.TextBox
    Friend WithEvents tb_este_otros As System.Windows.Forms.TextBox
    Friend WithEvents tb_sur_otros As System.Windows.Forms.TextBox
    Friend WithEvents tb_norte_otros As System.Windows.Forms.TextBox
    Friend WithEvents ck_oeste_3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_oeste_2 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_oeste_1 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_este_3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_este_2 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_este_1 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_sur_3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_sur_2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextControl_desc_topografica As controles.TextControl_01
    Friend WithEvents TextControl_desc_orientacion As controles.TextControl_01
    Friend WithEvents TextControl_invisible As controles.TextControl_01
End Class
