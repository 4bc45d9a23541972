<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_normativa_oblig_cump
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents WinButton3 As System.Windows.Forms.Button
    Friend WithEvents WinButton2 As System.Windows.Forms.Button
    Friend WithEvents WinButton1 As System.Windows.Forms.Button
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Panel_Normativa_de_obrigado_cumprimento_02 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Normativa_de_obrigado_cumprimento_01 As System.Windows.Forms.Panel
    Friend WithEvents Ckb_P01_01 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_P01_02 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_Normativa_de_obrigado_cumprimento_03 As System.Windows.Forms.Panel
    Friend WithEvents GBox_P04_01_01 As controles.Groupb
    Friend WithEvents Groupb2 As controles.Groupb
    Friend WithEvents Panel_Normativa_de_obrigado_cumprimento_04 As System.Windows.Forms.Panel
    Friend WithEvents Groupb3 As controles.Groupb
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1_NOC_Nacional As System.Windows.Forms.Panel
    Friend WithEvents Panel2_NOC_Nacional As System.Windows.Forms.Panel
    Friend WithEvents Panel1_NOC_Autonomico As System.Windows.Forms.Panel
    Friend WithEvents Panel2_NOC_Autonomico As System.Windows.Forms.Panel
    Friend WithEvents Ckb_P01_03 As System.Windows.Forms.CheckBox
    Friend WithEvents GB_NOC_Autonomica As controles.Groupb
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_normativa_oblig_cump))
        Me.Panel1_NOC_Nacional = New System.Windows.Forms.Panel()
        Me.Panel2_NOC_Nacional = New System.Windows.Forms.Panel()
        Me.WinRoundPanel1 = New controles.PanelRedondeado()
        Me.WinButton3 = New System.Windows.Forms.Button()
        Me.WinButton2 = New System.Windows.Forms.Button()
        Me.WinButton1 = New System.Windows.Forms.Button()
        Me.lb_cierra_form = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel_Normativa_de_obrigado_cumprimento_02 = New System.Windows.Forms.Panel()
        Me.Groupb2 = New controles.Groupb()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel()
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel()
        Me.progressCaracteristicas = New controles.BarraProgreso()
        Me.Panel_Normativa_de_obrigado_cumprimento_01 = New System.Windows.Forms.Panel()
        Me.GBox_P04_01_01 = New controles.Groupb()
        Me.Ckb_P01_03 = New System.Windows.Forms.CheckBox()
        Me.Ckb_P01_02 = New System.Windows.Forms.CheckBox()
        Me.Ckb_P01_01 = New System.Windows.Forms.CheckBox()
        Me.Panel_Normativa_de_obrigado_cumprimento_03 = New System.Windows.Forms.Panel()
        Me.GB_NOC_Autonomica = New controles.Groupb()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1_NOC_Autonomico = New System.Windows.Forms.Panel()
        Me.Panel2_NOC_Autonomico = New System.Windows.Forms.Panel()
        Me.Panel_Normativa_de_obrigado_cumprimento_04 = New System.Windows.Forms.Panel()
        Me.Groupb3 = New controles.Groupb()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel_Normativa_de_obrigado_cumprimento_02.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.Panel_Normativa_de_obrigado_cumprimento_01.SuspendLayout()
        Me.GBox_P04_01_01.SuspendLayout()
        Me.Panel_Normativa_de_obrigado_cumprimento_03.SuspendLayout()
        Me.GB_NOC_Autonomica.SuspendLayout()
        Me.Panel_Normativa_de_obrigado_cumprimento_04.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1_NOC_Nacional
        '
        Me.Panel1_NOC_Nacional.AutoScroll = True
        Me.Panel1_NOC_Nacional.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1_NOC_Nacional.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1_NOC_Nacional.Location = New System.Drawing.Point(4, 40)
        Me.Panel1_NOC_Nacional.Name = "Panel1_NOC_Nacional"
        Me.Panel1_NOC_Nacional.Size = New System.Drawing.Size(392, 464)
        Me.Panel1_NOC_Nacional.TabIndex = 29
        '
        'Panel2_NOC_Nacional
        '
        Me.Panel2_NOC_Nacional.AutoScroll = True
        Me.Panel2_NOC_Nacional.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2_NOC_Nacional.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2_NOC_Nacional.Location = New System.Drawing.Point(412, 40)
        Me.Panel2_NOC_Nacional.Name = "Panel2_NOC_Nacional"
        Me.Panel2_NOC_Nacional.Size = New System.Drawing.Size(392, 464)
        Me.Panel2_NOC_Nacional.TabIndex = 30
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
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Panel_Normativa_de_obrigado_cumprimento_02.Size = New System.Drawing.Size(818, 520)
        Me.Panel_Normativa_de_obrigado_cumprimento_02.TabIndex = 380
        '
        'Groupb2
        '
        Me.Groupb2.BackColor = System.Drawing.Color.White
        Me.Groupb2.BorderColor = System.Drawing.Color.Black
        Me.Groupb2.Controls.Add(Me.Panel1_NOC_Nacional)
        Me.Groupb2.Controls.Add(Me.Panel2_NOC_Nacional)
        Me.Groupb2.Controls.Add(Me.Label3)
        Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb2.Location = New System.Drawing.Point(4, 0)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(809, 512)
        Me.Groupb2.TabIndex = 141
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = "N.O.C. Nacional"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(324, 20)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = " Seleccione las materias utilizadas "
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
        Me.Panel_Normativa_de_obrigado_cumprimento_01.Size = New System.Drawing.Size(818, 520)
        Me.Panel_Normativa_de_obrigado_cumprimento_01.TabIndex = 384
        '
        'GBox_P04_01_01
        '
        Me.GBox_P04_01_01.BackColor = System.Drawing.Color.White
        Me.GBox_P04_01_01.BorderColor = System.Drawing.Color.Black
        Me.GBox_P04_01_01.Controls.Add(Me.Ckb_P01_03)
        Me.GBox_P04_01_01.Controls.Add(Me.Ckb_P01_02)
        Me.GBox_P04_01_01.Controls.Add(Me.Ckb_P01_01)
        Me.GBox_P04_01_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P04_01_01.Location = New System.Drawing.Point(4, 120)
        Me.GBox_P04_01_01.Name = "GBox_P04_01_01"
        Me.GBox_P04_01_01.Size = New System.Drawing.Size(809, 256)
        Me.GBox_P04_01_01.TabIndex = 139
        Me.GBox_P04_01_01.TabStop = False
        Me.GBox_P04_01_01.Text = "¿Que anexo desea incorporar?"
        '
        'Ckb_P01_03
        '
        Me.Ckb_P01_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P01_03.Location = New System.Drawing.Point(160, 128)
        Me.Ckb_P01_03.Name = "Ckb_P01_03"
        Me.Ckb_P01_03.Size = New System.Drawing.Size(500, 25)
        Me.Ckb_P01_03.TabIndex = 2
        Me.Ckb_P01_03.Tag = "1"
        Me.Ckb_P01_03.Text = "Normativa de referencia del CTE"
        '
        'Ckb_P01_02
        '
        Me.Ckb_P01_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P01_02.Location = New System.Drawing.Point(160, 88)
        Me.Ckb_P01_02.Name = "Ckb_P01_02"
        Me.Ckb_P01_02.Size = New System.Drawing.Size(500, 25)
        Me.Ckb_P01_02.TabIndex = 1
        Me.Ckb_P01_02.Tag = "1"
        Me.Ckb_P01_02.Text = "Normativa de obligado cumplimiento en Asturias"
        '
        'Ckb_P01_01
        '
        Me.Ckb_P01_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P01_01.Location = New System.Drawing.Point(160, 50)
        Me.Ckb_P01_01.Name = "Ckb_P01_01"
        Me.Ckb_P01_01.Size = New System.Drawing.Size(500, 25)
        Me.Ckb_P01_01.TabIndex = 0
        Me.Ckb_P01_01.Tag = "1"
        Me.Ckb_P01_01.Text = "Normativa de obligado cumplimiento nacional"
        '
        'Panel_Normativa_de_obrigado_cumprimento_03
        '
        Me.Panel_Normativa_de_obrigado_cumprimento_03.BackColor = System.Drawing.Color.White
        Me.Panel_Normativa_de_obrigado_cumprimento_03.Controls.Add(Me.GB_NOC_Autonomica)
        Me.Panel_Normativa_de_obrigado_cumprimento_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Normativa_de_obrigado_cumprimento_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Normativa_de_obrigado_cumprimento_03.Name = "Panel_Normativa_de_obrigado_cumprimento_03"
        Me.Panel_Normativa_de_obrigado_cumprimento_03.Size = New System.Drawing.Size(818, 520)
        Me.Panel_Normativa_de_obrigado_cumprimento_03.TabIndex = 385
        '
        'GB_NOC_Autonomica
        '
        Me.GB_NOC_Autonomica.BackColor = System.Drawing.Color.White
        Me.GB_NOC_Autonomica.BorderColor = System.Drawing.Color.Black
        Me.GB_NOC_Autonomica.Controls.Add(Me.Label2)
        Me.GB_NOC_Autonomica.Controls.Add(Me.Panel1_NOC_Autonomico)
        Me.GB_NOC_Autonomica.Controls.Add(Me.Panel2_NOC_Autonomico)
        Me.GB_NOC_Autonomica.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_NOC_Autonomica.Location = New System.Drawing.Point(4, 10)
        Me.GB_NOC_Autonomica.Name = "GB_NOC_Autonomica"
        Me.GB_NOC_Autonomica.Size = New System.Drawing.Size(809, 502)
        Me.GB_NOC_Autonomica.TabIndex = 140
        Me.GB_NOC_Autonomica.TabStop = False
        Me.GB_NOC_Autonomica.Text = "N.O.C.  de Asturias"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(4, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(324, 20)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = " Seleccione las materias utilizadas "
        '
        'Panel1_NOC_Autonomico
        '
        Me.Panel1_NOC_Autonomico.AutoScroll = True
        Me.Panel1_NOC_Autonomico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1_NOC_Autonomico.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1_NOC_Autonomico.Location = New System.Drawing.Point(5, 48)
        Me.Panel1_NOC_Autonomico.Name = "Panel1_NOC_Autonomico"
        Me.Panel1_NOC_Autonomico.Size = New System.Drawing.Size(392, 448)
        Me.Panel1_NOC_Autonomico.TabIndex = 29
        '
        'Panel2_NOC_Autonomico
        '
        Me.Panel2_NOC_Autonomico.AutoScroll = True
        Me.Panel2_NOC_Autonomico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2_NOC_Autonomico.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2_NOC_Autonomico.Location = New System.Drawing.Point(412, 48)
        Me.Panel2_NOC_Autonomico.Name = "Panel2_NOC_Autonomico"
        Me.Panel2_NOC_Autonomico.Size = New System.Drawing.Size(392, 448)
        Me.Panel2_NOC_Autonomico.TabIndex = 30
        '
        'Panel_Normativa_de_obrigado_cumprimento_04
        '
        Me.Panel_Normativa_de_obrigado_cumprimento_04.BackColor = System.Drawing.Color.White
        Me.Panel_Normativa_de_obrigado_cumprimento_04.Controls.Add(Me.Groupb3)
        Me.Panel_Normativa_de_obrigado_cumprimento_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Normativa_de_obrigado_cumprimento_04.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Normativa_de_obrigado_cumprimento_04.Name = "Panel_Normativa_de_obrigado_cumprimento_04"
        Me.Panel_Normativa_de_obrigado_cumprimento_04.Size = New System.Drawing.Size(818, 520)
        Me.Panel_Normativa_de_obrigado_cumprimento_04.TabIndex = 386
        '
        'Groupb3
        '
        Me.Groupb3.BackColor = System.Drawing.Color.White
        Me.Groupb3.BorderColor = System.Drawing.Color.Black
        Me.Groupb3.Controls.Add(Me.Label1)
        Me.Groupb3.Controls.Add(Me.Panel2)
        Me.Groupb3.Controls.Add(Me.Panel3)
        Me.Groupb3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb3.Location = New System.Drawing.Point(4, 10)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(809, 502)
        Me.Groupb3.TabIndex = 140
        Me.Groupb3.TabStop = False
        Me.Groupb3.Text = "Normas de referencia del CTE"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(324, 20)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = " Seleccione las materias utilizadas "
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(5, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(392, 448)
        Me.Panel2.TabIndex = 29
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 182)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(356, 23)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Normas incluídas en el DB-SI-INCENDIO"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 154)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(356, 23)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Normas incluídas en el DB-SE-MADERA"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 126)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(356, 23)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Normas incluídas en el DB-SE-FÁBRICA"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(356, 23)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Normas incluídas en el DB-SE-CIMIENTOS"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(356, 23)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Normas incluídas en el DB-SE-ACERO"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(356, 23)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Normas incluídas en el DB-HS"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(356, 23)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Normas incluídas en el DB-HE"
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.Location = New System.Drawing.Point(412, 48)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(392, 448)
        Me.Panel3.TabIndex = 30
        '
        'Form_normativa_oblig_cump
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Panel_Normativa_de_obrigado_cumprimento_04)
        Me.Controls.Add(Me.Panel_Normativa_de_obrigado_cumprimento_02)
        Me.Controls.Add(Me.Panel_Normativa_de_obrigado_cumprimento_03)
        Me.Controls.Add(Me.Panel_Normativa_de_obrigado_cumprimento_01)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 25
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_normativa_oblig_cump"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel_Normativa_de_obrigado_cumprimento_02.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.Panel_Normativa_de_obrigado_cumprimento_01.ResumeLayout(False)
        Me.GBox_P04_01_01.ResumeLayout(False)
        Me.Panel_Normativa_de_obrigado_cumprimento_03.ResumeLayout(False)
        Me.GB_NOC_Autonomica.ResumeLayout(False)
        Me.Panel_Normativa_de_obrigado_cumprimento_04.ResumeLayout(False)
        Me.Groupb3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
