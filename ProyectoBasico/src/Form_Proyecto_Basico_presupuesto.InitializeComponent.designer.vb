Partial Public Class Form_Proyecto_Basico_presupuesto
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proyecto_Basico_presupuesto))
    Me.progressCaracteristicas = New controles.BarraProgreso
    Me.LinkLabelSig = New System.Windows.Forms.LinkLabel
    Me.LinkLabelAnt = New System.Windows.Forms.LinkLabel
    Me.Pnl_01 = New System.Windows.Forms.Panel
    Me.tb4 = New System.Windows.Forms.TextBox
    Me.Label5 = New System.Windows.Forms.Label
    Me.lb_edif = New System.Windows.Forms.Label
    Me.Label1 = New System.Windows.Forms.Label
    Me.Label73 = New System.Windows.Forms.Label
    Me.tb34 = New System.Windows.Forms.TextBox
    Me.Label43 = New System.Windows.Forms.Label
    Me.tb42 = New System.Windows.Forms.TextBox
    Me.Label48 = New System.Windows.Forms.Label
    Me.Label49 = New System.Windows.Forms.Label
    Me.tb36 = New System.Windows.Forms.TextBox
    Me.Label59 = New System.Windows.Forms.Label
    Me.Label60 = New System.Windows.Forms.Label
    Me.tb43 = New System.Windows.Forms.TextBox
    Me.Label61 = New System.Windows.Forms.Label
    Me.tb41 = New System.Windows.Forms.TextBox
    Me.Label62 = New System.Windows.Forms.Label
    Me.tb40 = New System.Windows.Forms.TextBox
    Me.Label63 = New System.Windows.Forms.Label
    Me.Label64 = New System.Windows.Forms.Label
    Me.tb39 = New System.Windows.Forms.TextBox
    Me.Label65 = New System.Windows.Forms.Label
    Me.tb38 = New System.Windows.Forms.TextBox
    Me.Label66 = New System.Windows.Forms.Label
    Me.tb37 = New System.Windows.Forms.TextBox
    Me.Label67 = New System.Windows.Forms.Label
    Me.tb35 = New System.Windows.Forms.TextBox
    Me.Label68 = New System.Windows.Forms.Label
    Me.Label69 = New System.Windows.Forms.Label
    Me.tb33 = New System.Windows.Forms.TextBox
    Me.Label70 = New System.Windows.Forms.Label
    Me.tb32 = New System.Windows.Forms.TextBox
    Me.Label71 = New System.Windows.Forms.Label
    Me.Label72 = New System.Windows.Forms.Label
    Me.tb16 = New System.Windows.Forms.TextBox
    Me.tb31 = New System.Windows.Forms.TextBox
    Me.Label37 = New System.Windows.Forms.Label
    Me.tb30 = New System.Windows.Forms.TextBox
    Me.Label38 = New System.Windows.Forms.Label
    Me.tb29 = New System.Windows.Forms.TextBox
    Me.Label35 = New System.Windows.Forms.Label
    Me.tb28 = New System.Windows.Forms.TextBox
    Me.Label36 = New System.Windows.Forms.Label
    Me.tb27 = New System.Windows.Forms.TextBox
    Me.Label30 = New System.Windows.Forms.Label
    Me.tb26 = New System.Windows.Forms.TextBox
    Me.Label31 = New System.Windows.Forms.Label
    Me.tb25 = New System.Windows.Forms.TextBox
    Me.Label32 = New System.Windows.Forms.Label
    Me.tb24 = New System.Windows.Forms.TextBox
    Me.Label33 = New System.Windows.Forms.Label
    Me.Label34 = New System.Windows.Forms.Label
    Me.tb23 = New System.Windows.Forms.TextBox
    Me.Label29 = New System.Windows.Forms.Label
    Me.tb22 = New System.Windows.Forms.TextBox
    Me.Label27 = New System.Windows.Forms.Label
    Me.tb21 = New System.Windows.Forms.TextBox
    Me.Label28 = New System.Windows.Forms.Label
    Me.tb20 = New System.Windows.Forms.TextBox
    Me.Label2 = New System.Windows.Forms.Label
    Me.tb19 = New System.Windows.Forms.TextBox
    Me.Label4 = New System.Windows.Forms.Label
    Me.tb18 = New System.Windows.Forms.TextBox
    Me.Label22 = New System.Windows.Forms.Label
    Me.tb17 = New System.Windows.Forms.TextBox
    Me.Label23 = New System.Windows.Forms.Label
    Me.Label24 = New System.Windows.Forms.Label
    Me.tb15 = New System.Windows.Forms.TextBox
    Me.Label25 = New System.Windows.Forms.Label
    Me.Label26 = New System.Windows.Forms.Label
    Me.tb14 = New System.Windows.Forms.TextBox
    Me.Label15 = New System.Windows.Forms.Label
    Me.tb13 = New System.Windows.Forms.TextBox
    Me.Label16 = New System.Windows.Forms.Label
    Me.tb12 = New System.Windows.Forms.TextBox
    Me.Label17 = New System.Windows.Forms.Label
    Me.tb11 = New System.Windows.Forms.TextBox
    Me.Label18 = New System.Windows.Forms.Label
    Me.tb10 = New System.Windows.Forms.TextBox
    Me.Label19 = New System.Windows.Forms.Label
    Me.tb9 = New System.Windows.Forms.TextBox
    Me.Label20 = New System.Windows.Forms.Label
    Me.Label21 = New System.Windows.Forms.Label
    Me.tb7 = New System.Windows.Forms.TextBox
    Me.Label13 = New System.Windows.Forms.Label
    Me.tb8 = New System.Windows.Forms.TextBox
    Me.Label14 = New System.Windows.Forms.Label
    Me.tb5 = New System.Windows.Forms.TextBox
    Me.Label11 = New System.Windows.Forms.Label
    Me.tb6 = New System.Windows.Forms.TextBox
    Me.Label12 = New System.Windows.Forms.Label
    Me.tb3 = New System.Windows.Forms.TextBox
    Me.Label8 = New System.Windows.Forms.Label
    Me.Label9 = New System.Windows.Forms.Label
    Me.Label10 = New System.Windows.Forms.Label
    Me.tb2 = New System.Windows.Forms.TextBox
    Me.Label3 = New System.Windows.Forms.Label
    Me.tb1 = New System.Windows.Forms.TextBox
    Me.Label7 = New System.Windows.Forms.Label
    Me.Label6 = New System.Windows.Forms.Label
    Me.Pnl_02 = New System.Windows.Forms.Panel
    Me.Label50 = New System.Windows.Forms.Label
    Me.lb_urb = New System.Windows.Forms.Label
    Me.Label77 = New System.Windows.Forms.Label
    Me.tb61 = New System.Windows.Forms.TextBox
    Me.Label74 = New System.Windows.Forms.Label
    Me.tb60 = New System.Windows.Forms.TextBox
    Me.Label75 = New System.Windows.Forms.Label
    Me.Label76 = New System.Windows.Forms.Label
    Me.tb59 = New System.Windows.Forms.TextBox
    Me.Label108 = New System.Windows.Forms.Label
    Me.tb58 = New System.Windows.Forms.TextBox
    Me.Label109 = New System.Windows.Forms.Label
    Me.Label110 = New System.Windows.Forms.Label
    Me.tb57 = New System.Windows.Forms.TextBox
    Me.Label103 = New System.Windows.Forms.Label
    Me.tb56 = New System.Windows.Forms.TextBox
    Me.Label104 = New System.Windows.Forms.Label
    Me.tb55 = New System.Windows.Forms.TextBox
    Me.Label105 = New System.Windows.Forms.Label
    Me.tb54 = New System.Windows.Forms.TextBox
    Me.Label106 = New System.Windows.Forms.Label
    Me.Label107 = New System.Windows.Forms.Label
    Me.tb53 = New System.Windows.Forms.TextBox
    Me.Label102 = New System.Windows.Forms.Label
    Me.tb52 = New System.Windows.Forms.TextBox
    Me.Label98 = New System.Windows.Forms.Label
    Me.tb51 = New System.Windows.Forms.TextBox
    Me.Label99 = New System.Windows.Forms.Label
    Me.tb50 = New System.Windows.Forms.TextBox
    Me.Label100 = New System.Windows.Forms.Label
    Me.Label101 = New System.Windows.Forms.Label
    Me.tb49 = New System.Windows.Forms.TextBox
    Me.Label94 = New System.Windows.Forms.Label
    Me.tb48 = New System.Windows.Forms.TextBox
    Me.Label95 = New System.Windows.Forms.Label
    Me.tb47 = New System.Windows.Forms.TextBox
    Me.Label96 = New System.Windows.Forms.Label
    Me.Label97 = New System.Windows.Forms.Label
    Me.tb46 = New System.Windows.Forms.TextBox
    Me.Label93 = New System.Windows.Forms.Label
    Me.tb45 = New System.Windows.Forms.TextBox
    Me.Label89 = New System.Windows.Forms.Label
    Me.tb44 = New System.Windows.Forms.TextBox
    Me.Label90 = New System.Windows.Forms.Label
    Me.Label91 = New System.Windows.Forms.Label
    Me.Label92 = New System.Windows.Forms.Label
    Me.btn_grabar_datos = New System.Windows.Forms.Button
    Me.Button4 = New System.Windows.Forms.Button
    Me.Pnl_04 = New System.Windows.Forms.Panel
    Me.tb_bi = New controles.Textbox_num
    Me.tb_gg = New controles.Textbox_num
    Me.tb_iva = New controles.Textbox_num
    Me.Button2 = New System.Windows.Forms.Button
    Me.Button1 = New System.Windows.Forms.Button
    Me.Label55 = New System.Windows.Forms.Label
    Me.Label54 = New System.Windows.Forms.Label
    Me.Label53 = New System.Windows.Forms.Label
    Me.Label52 = New System.Windows.Forms.Label
    Me.Label51 = New System.Windows.Forms.Label
    Me.lb_Pec = New System.Windows.Forms.Label
    Me.lb_iva = New System.Windows.Forms.Label
    Me.lb_gg = New System.Windows.Forms.Label
    Me.lb_bi = New System.Windows.Forms.Label
    Me.lb_pem = New System.Windows.Forms.Label
    Me.Label47 = New System.Windows.Forms.Label
    Me.Label46 = New System.Windows.Forms.Label
    Me.Label45 = New System.Windows.Forms.Label
    Me.Label44 = New System.Windows.Forms.Label
    Me.tb_iva_ = New System.Windows.Forms.TextBox
    Me.tb_gg_ = New System.Windows.Forms.TextBox
    Me.tb_bi_ = New System.Windows.Forms.TextBox
    Me.Label42 = New System.Windows.Forms.Label
    Me.Label41 = New System.Windows.Forms.Label
    Me.Label40 = New System.Windows.Forms.Label
    Me.Label39 = New System.Windows.Forms.Label
    Me.WinRoundPanel1 = New controles.PanelRedondeado
    Me.Button3 = New System.Windows.Forms.Button
    Me.Label56 = New System.Windows.Forms.Label
    Me.lbl_titulo = New System.Windows.Forms.Label
    Me.Pnl_03 = New System.Windows.Forms.Panel
    Me.tb62 = New System.Windows.Forms.TextBox
    Me.Label57 = New System.Windows.Forms.Label
    Me.Label_Total_cc_ss = New System.Windows.Forms.Label
    Me.Label78 = New System.Windows.Forms.Label
    Me.tb63 = New System.Windows.Forms.TextBox
    Me.Label122 = New System.Windows.Forms.Label
    Me.Label123 = New System.Windows.Forms.Label
    Me.Label125 = New System.Windows.Forms.Label
    Me.Pnl_01.SuspendLayout()
    Me.Pnl_02.SuspendLayout()
    Me.Pnl_04.SuspendLayout()
    Me.WinRoundPanel1.SuspendLayout()
    Me.Pnl_03.SuspendLayout()
    Me.SuspendLayout()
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
    Me.progressCaracteristicas.PasosTotales = 4
    Me.progressCaracteristicas.PosicionActual = 1
    Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
    Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
    Me.progressCaracteristicas.TabIndex = 37
    '
    'LinkLabelSig
    '
    Me.LinkLabelSig.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.LinkLabelSig.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
    Me.LinkLabelSig.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.LinkLabelSig.Location = New System.Drawing.Point(150, 596)
    Me.LinkLabelSig.Name = "LinkLabelSig"
    Me.LinkLabelSig.Size = New System.Drawing.Size(112, 16)
    Me.LinkLabelSig.TabIndex = 39
    Me.LinkLabelSig.TabStop = True
    Me.LinkLabelSig.Text = "Siguiente"
    Me.LinkLabelSig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'LinkLabelAnt
    '
    Me.LinkLabelAnt.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.LinkLabelAnt.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
    Me.LinkLabelAnt.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.LinkLabelAnt.Location = New System.Drawing.Point(12, 596)
    Me.LinkLabelAnt.Name = "LinkLabelAnt"
    Me.LinkLabelAnt.Size = New System.Drawing.Size(112, 16)
    Me.LinkLabelAnt.TabIndex = 38
    Me.LinkLabelAnt.TabStop = True
    Me.LinkLabelAnt.Text = "Anterior"
    Me.LinkLabelAnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Pnl_01
    '
    Me.Pnl_01.Controls.Add(Me.tb4)
    Me.Pnl_01.Controls.Add(Me.Label5)
    Me.Pnl_01.Controls.Add(Me.lb_edif)
    Me.Pnl_01.Controls.Add(Me.Label1)
    Me.Pnl_01.Controls.Add(Me.Label73)
    Me.Pnl_01.Controls.Add(Me.tb34)
    Me.Pnl_01.Controls.Add(Me.Label43)
    Me.Pnl_01.Controls.Add(Me.tb42)
    Me.Pnl_01.Controls.Add(Me.Label48)
    Me.Pnl_01.Controls.Add(Me.Label49)
    Me.Pnl_01.Controls.Add(Me.tb36)
    Me.Pnl_01.Controls.Add(Me.Label59)
    Me.Pnl_01.Controls.Add(Me.Label60)
    Me.Pnl_01.Controls.Add(Me.tb43)
    Me.Pnl_01.Controls.Add(Me.Label61)
    Me.Pnl_01.Controls.Add(Me.tb41)
    Me.Pnl_01.Controls.Add(Me.Label62)
    Me.Pnl_01.Controls.Add(Me.tb40)
    Me.Pnl_01.Controls.Add(Me.Label63)
    Me.Pnl_01.Controls.Add(Me.Label64)
    Me.Pnl_01.Controls.Add(Me.tb39)
    Me.Pnl_01.Controls.Add(Me.Label65)
    Me.Pnl_01.Controls.Add(Me.tb38)
    Me.Pnl_01.Controls.Add(Me.Label66)
    Me.Pnl_01.Controls.Add(Me.tb37)
    Me.Pnl_01.Controls.Add(Me.Label67)
    Me.Pnl_01.Controls.Add(Me.tb35)
    Me.Pnl_01.Controls.Add(Me.Label68)
    Me.Pnl_01.Controls.Add(Me.Label69)
    Me.Pnl_01.Controls.Add(Me.tb33)
    Me.Pnl_01.Controls.Add(Me.Label70)
    Me.Pnl_01.Controls.Add(Me.tb32)
    Me.Pnl_01.Controls.Add(Me.Label71)
    Me.Pnl_01.Controls.Add(Me.Label72)
    Me.Pnl_01.Controls.Add(Me.tb16)
    Me.Pnl_01.Controls.Add(Me.tb31)
    Me.Pnl_01.Controls.Add(Me.Label37)
    Me.Pnl_01.Controls.Add(Me.tb30)
    Me.Pnl_01.Controls.Add(Me.Label38)
    Me.Pnl_01.Controls.Add(Me.tb29)
    Me.Pnl_01.Controls.Add(Me.Label35)
    Me.Pnl_01.Controls.Add(Me.tb28)
    Me.Pnl_01.Controls.Add(Me.Label36)
    Me.Pnl_01.Controls.Add(Me.tb27)
    Me.Pnl_01.Controls.Add(Me.Label30)
    Me.Pnl_01.Controls.Add(Me.tb26)
    Me.Pnl_01.Controls.Add(Me.Label31)
    Me.Pnl_01.Controls.Add(Me.tb25)
    Me.Pnl_01.Controls.Add(Me.Label32)
    Me.Pnl_01.Controls.Add(Me.tb24)
    Me.Pnl_01.Controls.Add(Me.Label33)
    Me.Pnl_01.Controls.Add(Me.Label34)
    Me.Pnl_01.Controls.Add(Me.tb23)
    Me.Pnl_01.Controls.Add(Me.Label29)
    Me.Pnl_01.Controls.Add(Me.tb22)
    Me.Pnl_01.Controls.Add(Me.Label27)
    Me.Pnl_01.Controls.Add(Me.tb21)
    Me.Pnl_01.Controls.Add(Me.Label28)
    Me.Pnl_01.Controls.Add(Me.tb20)
    Me.Pnl_01.Controls.Add(Me.Label2)
    Me.Pnl_01.Controls.Add(Me.tb19)
    Me.Pnl_01.Controls.Add(Me.Label4)
    Me.Pnl_01.Controls.Add(Me.tb18)
    Me.Pnl_01.Controls.Add(Me.Label22)
    Me.Pnl_01.Controls.Add(Me.tb17)
    Me.Pnl_01.Controls.Add(Me.Label23)
    Me.Pnl_01.Controls.Add(Me.Label24)
    Me.Pnl_01.Controls.Add(Me.tb15)
    Me.Pnl_01.Controls.Add(Me.Label25)
    Me.Pnl_01.Controls.Add(Me.Label26)
    Me.Pnl_01.Controls.Add(Me.tb14)
    Me.Pnl_01.Controls.Add(Me.Label15)
    Me.Pnl_01.Controls.Add(Me.tb13)
    Me.Pnl_01.Controls.Add(Me.Label16)
    Me.Pnl_01.Controls.Add(Me.tb12)
    Me.Pnl_01.Controls.Add(Me.Label17)
    Me.Pnl_01.Controls.Add(Me.tb11)
    Me.Pnl_01.Controls.Add(Me.Label18)
    Me.Pnl_01.Controls.Add(Me.tb10)
    Me.Pnl_01.Controls.Add(Me.Label19)
    Me.Pnl_01.Controls.Add(Me.tb9)
    Me.Pnl_01.Controls.Add(Me.Label20)
    Me.Pnl_01.Controls.Add(Me.Label21)
    Me.Pnl_01.Controls.Add(Me.tb7)
    Me.Pnl_01.Controls.Add(Me.Label13)
    Me.Pnl_01.Controls.Add(Me.tb8)
    Me.Pnl_01.Controls.Add(Me.Label14)
    Me.Pnl_01.Controls.Add(Me.tb5)
    Me.Pnl_01.Controls.Add(Me.Label11)
    Me.Pnl_01.Controls.Add(Me.tb6)
    Me.Pnl_01.Controls.Add(Me.Label12)
    Me.Pnl_01.Controls.Add(Me.tb3)
    Me.Pnl_01.Controls.Add(Me.Label8)
    Me.Pnl_01.Controls.Add(Me.Label9)
    Me.Pnl_01.Controls.Add(Me.Label10)
    Me.Pnl_01.Controls.Add(Me.tb2)
    Me.Pnl_01.Controls.Add(Me.Label3)
    Me.Pnl_01.Controls.Add(Me.tb1)
    Me.Pnl_01.Controls.Add(Me.Label7)
    Me.Pnl_01.Controls.Add(Me.Label6)
    Me.Pnl_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.Pnl_01.Location = New System.Drawing.Point(8, 24)
    Me.Pnl_01.Name = "Pnl_01"
    Me.Pnl_01.Size = New System.Drawing.Size(800, 542)
    Me.Pnl_01.TabIndex = 40
    '
    'tb4
    '
    Me.tb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb4.Location = New System.Drawing.Point(414, 78)
    Me.tb4.Name = "tb4"
    Me.tb4.Size = New System.Drawing.Size(104, 20)
    Me.tb4.TabIndex = 4
    Me.tb4.Text = ""
    '
    'Label5
    '
    Me.Label5.Location = New System.Drawing.Point(728, 522)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(32, 20)
    Me.Label5.TabIndex = 146
    Me.Label5.Text = "€"
    '
    'lb_edif
    '
    Me.lb_edif.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.lb_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lb_edif.Location = New System.Drawing.Point(592, 522)
    Me.lb_edif.Name = "lb_edif"
    Me.lb_edif.Size = New System.Drawing.Size(136, 20)
    Me.lb_edif.TabIndex = 200
    Me.lb_edif.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.White
    Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.Black
    Me.Label1.Location = New System.Drawing.Point(0, 0)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(784, 16)
    Me.Label1.TabIndex = 144
    Me.Label1.Text = "Edificación"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label73
    '
    Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label73.Location = New System.Drawing.Point(446, 524)
    Me.Label73.Name = "Label73"
    Me.Label73.Size = New System.Drawing.Size(144, 16)
    Me.Label73.TabIndex = 142
    Me.Label73.Text = "Total Edificación"
    '
    'tb34
    '
    Me.tb34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb34.Location = New System.Drawing.Point(150, 398)
    Me.tb34.Name = "tb34"
    Me.tb34.Size = New System.Drawing.Size(104, 20)
    Me.tb34.TabIndex = 34
    Me.tb34.Text = ""
    '
    'Label43
    '
    Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label43.Location = New System.Drawing.Point(0, 504)
    Me.Label43.Name = "Label43"
    Me.Label43.Size = New System.Drawing.Size(784, 16)
    Me.Label43.TabIndex = 141
    Me.Label43.Text = "SEÑALIZACIÓN Y EQUIPAMIENTO"
    '
    'tb42
    '
    Me.tb42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb42.Location = New System.Drawing.Point(680, 478)
    Me.tb42.Name = "tb42"
    Me.tb42.Size = New System.Drawing.Size(104, 20)
    Me.tb42.TabIndex = 42
    Me.tb42.Text = ""
    '
    'Label48
    '
    Me.Label48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label48.Location = New System.Drawing.Point(530, 478)
    Me.Label48.Name = "Label48"
    Me.Label48.Size = New System.Drawing.Size(150, 20)
    Me.Label48.TabIndex = 139
    Me.Label48.Text = "Techos"
    Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label49
    '
    Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label49.Location = New System.Drawing.Point(0, 420)
    Me.Label49.Name = "Label49"
    Me.Label49.Size = New System.Drawing.Size(784, 16)
    Me.Label49.TabIndex = 138
    Me.Label49.Text = "CUBIERTAS"
    '
    'tb36
    '
    Me.tb36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb36.Location = New System.Drawing.Point(680, 398)
    Me.tb36.Name = "tb36"
    Me.tb36.Size = New System.Drawing.Size(104, 20)
    Me.tb36.TabIndex = 36
    Me.tb36.Text = ""
    '
    'Label59
    '
    Me.Label59.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label59.Location = New System.Drawing.Point(530, 398)
    Me.Label59.Name = "Label59"
    Me.Label59.Size = New System.Drawing.Size(150, 20)
    Me.Label59.TabIndex = 136
    Me.Label59.Text = "Termoacústicas"
    Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label60
    '
    Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label60.Location = New System.Drawing.Point(0, 380)
    Me.Label60.Name = "Label60"
    Me.Label60.Size = New System.Drawing.Size(784, 16)
    Me.Label60.TabIndex = 135
    Me.Label60.Text = "AISLAMIENTO E IMPERMEABILIZACIÓN"
    '
    'tb43
    '
    Me.tb43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb43.Location = New System.Drawing.Point(150, 522)
    Me.tb43.Name = "tb43"
    Me.tb43.Size = New System.Drawing.Size(104, 20)
    Me.tb43.TabIndex = 43
    Me.tb43.Text = ""
    '
    'Label61
    '
    Me.Label61.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label61.Location = New System.Drawing.Point(0, 522)
    Me.Label61.Name = "Label61"
    Me.Label61.Size = New System.Drawing.Size(150, 20)
    Me.Label61.TabIndex = 133
    Me.Label61.Text = "Indicadores"
    Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb41
    '
    Me.tb41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb41.Location = New System.Drawing.Point(414, 478)
    Me.tb41.Name = "tb41"
    Me.tb41.Size = New System.Drawing.Size(104, 20)
    Me.tb41.TabIndex = 41
    Me.tb41.Text = ""
    '
    'Label62
    '
    Me.Label62.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label62.Location = New System.Drawing.Point(264, 478)
    Me.Label62.Name = "Label62"
    Me.Label62.Size = New System.Drawing.Size(150, 20)
    Me.Label62.TabIndex = 131
    Me.Label62.Text = "Suelos y escaleras"
    Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb40
    '
    Me.tb40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb40.Location = New System.Drawing.Point(150, 478)
    Me.tb40.Name = "tb40"
    Me.tb40.Size = New System.Drawing.Size(104, 20)
    Me.tb40.TabIndex = 40
    Me.tb40.Text = ""
    '
    'Label63
    '
    Me.Label63.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label63.Location = New System.Drawing.Point(0, 478)
    Me.Label63.Name = "Label63"
    Me.Label63.Size = New System.Drawing.Size(150, 20)
    Me.Label63.TabIndex = 129
    Me.Label63.Text = "Paramentos"
    Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label64
    '
    Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label64.Location = New System.Drawing.Point(0, 460)
    Me.Label64.Name = "Label64"
    Me.Label64.Size = New System.Drawing.Size(784, 16)
    Me.Label64.TabIndex = 128
    Me.Label64.Text = "REVESTIMIENTOS"
    '
    'tb39
    '
    Me.tb39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb39.Location = New System.Drawing.Point(680, 438)
    Me.tb39.Name = "tb39"
    Me.tb39.Size = New System.Drawing.Size(104, 20)
    Me.tb39.TabIndex = 39
    Me.tb39.Text = ""
    '
    'Label65
    '
    Me.Label65.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label65.Location = New System.Drawing.Point(530, 438)
    Me.Label65.Name = "Label65"
    Me.Label65.Size = New System.Drawing.Size(150, 20)
    Me.Label65.TabIndex = 126
    Me.Label65.Text = "Tejados"
    Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb38
    '
    Me.tb38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb38.Location = New System.Drawing.Point(414, 438)
    Me.tb38.Name = "tb38"
    Me.tb38.Size = New System.Drawing.Size(104, 20)
    Me.tb38.TabIndex = 38
    Me.tb38.Text = ""
    '
    'Label66
    '
    Me.Label66.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label66.Location = New System.Drawing.Point(264, 438)
    Me.Label66.Name = "Label66"
    Me.Label66.Size = New System.Drawing.Size(150, 20)
    Me.Label66.TabIndex = 124
    Me.Label66.Text = "Lucernarios"
    Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb37
    '
    Me.tb37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb37.Location = New System.Drawing.Point(150, 438)
    Me.tb37.Name = "tb37"
    Me.tb37.Size = New System.Drawing.Size(104, 20)
    Me.tb37.TabIndex = 37
    Me.tb37.Text = ""
    '
    'Label67
    '
    Me.Label67.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label67.Location = New System.Drawing.Point(0, 438)
    Me.Label67.Name = "Label67"
    Me.Label67.Size = New System.Drawing.Size(150, 20)
    Me.Label67.TabIndex = 122
    Me.Label67.Text = "Azoteas"
    Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb35
    '
    Me.tb35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb35.Location = New System.Drawing.Point(414, 398)
    Me.tb35.Name = "tb35"
    Me.tb35.Size = New System.Drawing.Size(104, 20)
    Me.tb35.TabIndex = 35
    Me.tb35.Text = ""
    '
    'Label68
    '
    Me.Label68.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label68.Location = New System.Drawing.Point(264, 398)
    Me.Label68.Name = "Label68"
    Me.Label68.Size = New System.Drawing.Size(150, 20)
    Me.Label68.TabIndex = 120
    Me.Label68.Text = "Impermeabilización"
    Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label69
    '
    Me.Label69.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label69.Location = New System.Drawing.Point(0, 398)
    Me.Label69.Name = "Label69"
    Me.Label69.Size = New System.Drawing.Size(150, 20)
    Me.Label69.TabIndex = 118
    Me.Label69.Text = "Antifuego"
    Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb33
    '
    Me.tb33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb33.Location = New System.Drawing.Point(414, 358)
    Me.tb33.Name = "tb33"
    Me.tb33.Size = New System.Drawing.Size(104, 20)
    Me.tb33.TabIndex = 33
    Me.tb33.Text = ""
    '
    'Label70
    '
    Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label70.Location = New System.Drawing.Point(264, 358)
    Me.Label70.Name = "Label70"
    Me.Label70.Size = New System.Drawing.Size(150, 20)
    Me.Label70.TabIndex = 116
    Me.Label70.Text = "Plegables"
    Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb32
    '
    Me.tb32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb32.Location = New System.Drawing.Point(150, 358)
    Me.tb32.Name = "tb32"
    Me.tb32.Size = New System.Drawing.Size(104, 20)
    Me.tb32.TabIndex = 32
    Me.tb32.Text = ""
    '
    'Label71
    '
    Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label71.Location = New System.Drawing.Point(0, 358)
    Me.Label71.Name = "Label71"
    Me.Label71.Size = New System.Drawing.Size(150, 20)
    Me.Label71.TabIndex = 114
    Me.Label71.Text = "Fijas"
    Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label72
    '
    Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label72.Location = New System.Drawing.Point(0, 340)
    Me.Label72.Name = "Label72"
    Me.Label72.Size = New System.Drawing.Size(784, 16)
    Me.Label72.TabIndex = 113
    Me.Label72.Text = "ESCALERAS"
    '
    'tb16
    '
    Me.tb16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb16.Location = New System.Drawing.Point(414, 198)
    Me.tb16.Name = "tb16"
    Me.tb16.Size = New System.Drawing.Size(104, 20)
    Me.tb16.TabIndex = 16
    Me.tb16.Text = ""
    '
    'tb31
    '
    Me.tb31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb31.Location = New System.Drawing.Point(414, 318)
    Me.tb31.Name = "tb31"
    Me.tb31.Size = New System.Drawing.Size(104, 20)
    Me.tb31.TabIndex = 31
    Me.tb31.Text = ""
    '
    'Label37
    '
    Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label37.Location = New System.Drawing.Point(264, 318)
    Me.Label37.Name = "Label37"
    Me.Label37.Size = New System.Drawing.Size(150, 20)
    Me.Label37.TabIndex = 110
    Me.Label37.Text = "Transporte"
    Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb30
    '
    Me.tb30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb30.Location = New System.Drawing.Point(150, 318)
    Me.tb30.Name = "tb30"
    Me.tb30.Size = New System.Drawing.Size(104, 20)
    Me.tb30.TabIndex = 30
    Me.tb30.Text = ""
    '
    'Label38
    '
    Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label38.Location = New System.Drawing.Point(0, 318)
    Me.Label38.Name = "Label38"
    Me.Label38.Size = New System.Drawing.Size(150, 20)
    Me.Label38.TabIndex = 108
    Me.Label38.Text = "Salubridad"
    Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb29
    '
    Me.tb29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb29.Location = New System.Drawing.Point(680, 298)
    Me.tb29.Name = "tb29"
    Me.tb29.Size = New System.Drawing.Size(104, 20)
    Me.tb29.TabIndex = 29
    Me.tb29.Text = ""
    '
    'Label35
    '
    Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label35.Location = New System.Drawing.Point(530, 298)
    Me.Label35.Name = "Label35"
    Me.Label35.Size = New System.Drawing.Size(150, 20)
    Me.Label35.TabIndex = 106
    Me.Label35.Text = "Protección"
    Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb28
    '
    Me.tb28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb28.Location = New System.Drawing.Point(414, 298)
    Me.tb28.Name = "tb28"
    Me.tb28.Size = New System.Drawing.Size(104, 20)
    Me.tb28.TabIndex = 28
    Me.tb28.Text = ""
    '
    'Label36
    '
    Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label36.Location = New System.Drawing.Point(264, 298)
    Me.Label36.Name = "Label36"
    Me.Label36.Size = New System.Drawing.Size(150, 20)
    Me.Label36.TabIndex = 104
    Me.Label36.Text = "Gas"
    Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb27
    '
    Me.tb27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb27.Location = New System.Drawing.Point(150, 298)
    Me.tb27.Name = "tb27"
    Me.tb27.Size = New System.Drawing.Size(104, 20)
    Me.tb27.TabIndex = 27
    Me.tb27.Text = ""
    '
    'Label30
    '
    Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label30.Location = New System.Drawing.Point(0, 298)
    Me.Label30.Name = "Label30"
    Me.Label30.Size = New System.Drawing.Size(150, 20)
    Me.Label30.TabIndex = 102
    Me.Label30.Text = "Fontanería"
    Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb26
    '
    Me.tb26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb26.Location = New System.Drawing.Point(680, 278)
    Me.tb26.Name = "tb26"
    Me.tb26.Size = New System.Drawing.Size(104, 20)
    Me.tb26.TabIndex = 26
    Me.tb26.Text = ""
    '
    'Label31
    '
    Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label31.Location = New System.Drawing.Point(530, 278)
    Me.Label31.Name = "Label31"
    Me.Label31.Size = New System.Drawing.Size(150, 20)
    Me.Label31.TabIndex = 100
    Me.Label31.Text = "Electricidade"
    Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb25
    '
    Me.tb25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb25.Location = New System.Drawing.Point(414, 278)
    Me.tb25.Name = "tb25"
    Me.tb25.Size = New System.Drawing.Size(104, 20)
    Me.tb25.TabIndex = 25
    Me.tb25.Text = ""
    '
    'Label32
    '
    Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label32.Location = New System.Drawing.Point(264, 278)
    Me.Label32.Name = "Label32"
    Me.Label32.Size = New System.Drawing.Size(150, 20)
    Me.Label32.TabIndex = 98
    Me.Label32.Text = "Climatización"
    Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb24
    '
    Me.tb24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb24.Location = New System.Drawing.Point(150, 278)
    Me.tb24.Name = "tb24"
    Me.tb24.Size = New System.Drawing.Size(104, 20)
    Me.tb24.TabIndex = 24
    Me.tb24.Text = ""
    '
    'Label33
    '
    Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label33.Location = New System.Drawing.Point(0, 278)
    Me.Label33.Name = "Label33"
    Me.Label33.Size = New System.Drawing.Size(150, 20)
    Me.Label33.TabIndex = 96
    Me.Label33.Text = "Audiovisuales"
    Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label34
    '
    Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label34.Location = New System.Drawing.Point(0, 260)
    Me.Label34.Name = "Label34"
    Me.Label34.Size = New System.Drawing.Size(784, 16)
    Me.Label34.TabIndex = 95
    Me.Label34.Text = "INSTALACIONES"
    '
    'tb23
    '
    Me.tb23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb23.Location = New System.Drawing.Point(680, 238)
    Me.tb23.Name = "tb23"
    Me.tb23.Size = New System.Drawing.Size(104, 20)
    Me.tb23.TabIndex = 23
    Me.tb23.Text = ""
    '
    'Label29
    '
    Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label29.Location = New System.Drawing.Point(530, 238)
    Me.Label29.Name = "Label29"
    Me.Label29.Size = New System.Drawing.Size(150, 20)
    Me.Label29.TabIndex = 93
    Me.Label29.Text = "Ventanas. Carpintería"
    Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb22
    '
    Me.tb22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb22.Location = New System.Drawing.Point(414, 238)
    Me.tb22.Name = "tb22"
    Me.tb22.Size = New System.Drawing.Size(104, 20)
    Me.tb22.TabIndex = 22
    Me.tb22.Text = ""
    '
    'Label27
    '
    Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label27.Location = New System.Drawing.Point(264, 238)
    Me.Label27.Name = "Label27"
    Me.Label27.Size = New System.Drawing.Size(150, 20)
    Me.Label27.TabIndex = 91
    Me.Label27.Text = "Tabiques y tableros"
    Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb21
    '
    Me.tb21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb21.Location = New System.Drawing.Point(150, 238)
    Me.tb21.Name = "tb21"
    Me.tb21.Size = New System.Drawing.Size(104, 20)
    Me.tb21.TabIndex = 21
    Me.tb21.Text = ""
    '
    'Label28
    '
    Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label28.Location = New System.Drawing.Point(0, 238)
    Me.Label28.Name = "Label28"
    Me.Label28.Size = New System.Drawing.Size(150, 20)
    Me.Label28.TabIndex = 89
    Me.Label28.Text = "Acabados"
    Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb20
    '
    Me.tb20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb20.Location = New System.Drawing.Point(680, 218)
    Me.tb20.Name = "tb20"
    Me.tb20.Size = New System.Drawing.Size(104, 20)
    Me.tb20.TabIndex = 20
    Me.tb20.Text = ""
    '
    'Label2
    '
    Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(530, 218)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(150, 20)
    Me.Label2.TabIndex = 87
    Me.Label2.Text = "Puertas. Carpintería"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb19
    '
    Me.tb19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb19.Location = New System.Drawing.Point(414, 218)
    Me.tb19.Name = "tb19"
    Me.tb19.Size = New System.Drawing.Size(104, 20)
    Me.tb19.TabIndex = 19
    Me.tb19.Text = ""
    '
    'Label4
    '
    Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(264, 218)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(150, 20)
    Me.Label4.TabIndex = 85
    Me.Label4.Text = "Biombos. Carpintería"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb18
    '
    Me.tb18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb18.Location = New System.Drawing.Point(150, 218)
    Me.tb18.Name = "tb18"
    Me.tb18.Size = New System.Drawing.Size(104, 20)
    Me.tb18.TabIndex = 18
    Me.tb18.Text = ""
    '
    'Label22
    '
    Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label22.Location = New System.Drawing.Point(0, 218)
    Me.Label22.Name = "Label22"
    Me.Label22.Size = New System.Drawing.Size(150, 20)
    Me.Label22.TabIndex = 83
    Me.Label22.Text = "Prefabricadas"
    Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb17
    '
    Me.tb17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb17.Location = New System.Drawing.Point(680, 198)
    Me.tb17.Name = "tb17"
    Me.tb17.Size = New System.Drawing.Size(104, 20)
    Me.tb17.TabIndex = 17
    Me.tb17.Text = ""
    '
    'Label23
    '
    Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label23.Location = New System.Drawing.Point(530, 198)
    Me.Label23.Name = "Label23"
    Me.Label23.Size = New System.Drawing.Size(150, 20)
    Me.Label23.TabIndex = 81
    Me.Label23.Text = "Fábricas"
    Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label24
    '
    Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label24.Location = New System.Drawing.Point(264, 198)
    Me.Label24.Name = "Label24"
    Me.Label24.Size = New System.Drawing.Size(150, 20)
    Me.Label24.TabIndex = 79
    Me.Label24.Text = "Defensas"
    Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb15
    '
    Me.tb15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb15.Location = New System.Drawing.Point(150, 198)
    Me.tb15.Name = "tb15"
    Me.tb15.Size = New System.Drawing.Size(104, 20)
    Me.tb15.TabIndex = 15
    Me.tb15.Text = ""
    '
    'Label25
    '
    Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label25.Location = New System.Drawing.Point(0, 198)
    Me.Label25.Name = "Label25"
    Me.Label25.Size = New System.Drawing.Size(150, 20)
    Me.Label25.TabIndex = 77
    Me.Label25.Text = "Acristalamiento"
    Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label26
    '
    Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label26.Location = New System.Drawing.Point(0, 180)
    Me.Label26.Name = "Label26"
    Me.Label26.Size = New System.Drawing.Size(784, 16)
    Me.Label26.TabIndex = 76
    Me.Label26.Text = "FACHADAS Y PARTICIONES"
    '
    'tb14
    '
    Me.tb14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb14.Location = New System.Drawing.Point(680, 158)
    Me.tb14.Name = "tb14"
    Me.tb14.Size = New System.Drawing.Size(104, 20)
    Me.tb14.TabIndex = 14
    Me.tb14.Text = ""
    '
    'Label15
    '
    Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label15.Location = New System.Drawing.Point(530, 158)
    Me.Label15.Name = "Label15"
    Me.Label15.Size = New System.Drawing.Size(150, 20)
    Me.Label15.TabIndex = 55
    Me.Label15.Text = "Madera"
    Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb13
    '
    Me.tb13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb13.Location = New System.Drawing.Point(414, 158)
    Me.tb13.Name = "tb13"
    Me.tb13.Size = New System.Drawing.Size(104, 20)
    Me.tb13.TabIndex = 13
    Me.tb13.Text = ""
    '
    'Label16
    '
    Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label16.Location = New System.Drawing.Point(264, 158)
    Me.Label16.Name = "Label16"
    Me.Label16.Size = New System.Drawing.Size(150, 20)
    Me.Label16.TabIndex = 53
    Me.Label16.Text = "Hormigón prefabricado"
    Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb12
    '
    Me.tb12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb12.Location = New System.Drawing.Point(150, 158)
    Me.tb12.Name = "tb12"
    Me.tb12.Size = New System.Drawing.Size(104, 20)
    Me.tb12.TabIndex = 12
    Me.tb12.Text = ""
    '
    'Label17
    '
    Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label17.Location = New System.Drawing.Point(0, 158)
    Me.Label17.Name = "Label17"
    Me.Label17.Size = New System.Drawing.Size(150, 20)
    Me.Label17.TabIndex = 51
    Me.Label17.Text = "Hormigón armado"
    Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb11
    '
    Me.tb11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb11.Location = New System.Drawing.Point(680, 138)
    Me.tb11.Name = "tb11"
    Me.tb11.Size = New System.Drawing.Size(104, 20)
    Me.tb11.TabIndex = 11
    Me.tb11.Text = ""
    '
    'Label18
    '
    Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label18.Location = New System.Drawing.Point(530, 138)
    Me.Label18.Name = "Label18"
    Me.Label18.Size = New System.Drawing.Size(150, 20)
    Me.Label18.TabIndex = 49
    Me.Label18.Text = "Fábricas"
    Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb10
    '
    Me.tb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb10.Location = New System.Drawing.Point(414, 138)
    Me.tb10.Name = "tb10"
    Me.tb10.Size = New System.Drawing.Size(104, 20)
    Me.tb10.TabIndex = 10
    Me.tb10.Text = ""
    '
    'Label19
    '
    Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label19.Location = New System.Drawing.Point(264, 138)
    Me.Label19.Name = "Label19"
    Me.Label19.Size = New System.Drawing.Size(150, 20)
    Me.Label19.TabIndex = 47
    Me.Label19.Text = "Encofrados"
    Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb9
    '
    Me.tb9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb9.Location = New System.Drawing.Point(150, 138)
    Me.tb9.Name = "tb9"
    Me.tb9.Size = New System.Drawing.Size(104, 20)
    Me.tb9.TabIndex = 9
    Me.tb9.Text = ""
    '
    'Label20
    '
    Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label20.Location = New System.Drawing.Point(0, 138)
    Me.Label20.Name = "Label20"
    Me.Label20.Size = New System.Drawing.Size(150, 20)
    Me.Label20.TabIndex = 45
    Me.Label20.Text = "Acero"
    Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label21
    '
    Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label21.Location = New System.Drawing.Point(0, 120)
    Me.Label21.Name = "Label21"
    Me.Label21.Size = New System.Drawing.Size(784, 16)
    Me.Label21.TabIndex = 44
    Me.Label21.Text = "ESTRUCTURAS"
    '
    'tb7
    '
    Me.tb7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb7.Location = New System.Drawing.Point(414, 98)
    Me.tb7.Name = "tb7"
    Me.tb7.Size = New System.Drawing.Size(104, 20)
    Me.tb7.TabIndex = 7
    Me.tb7.Text = ""
    '
    'Label13
    '
    Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label13.Location = New System.Drawing.Point(530, 98)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(150, 20)
    Me.Label13.TabIndex = 42
    Me.Label13.Text = "Superficiais"
    Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb8
    '
    Me.tb8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb8.Location = New System.Drawing.Point(680, 98)
    Me.tb8.Name = "tb8"
    Me.tb8.Size = New System.Drawing.Size(104, 20)
    Me.tb8.TabIndex = 8
    Me.tb8.Text = ""
    '
    'Label14
    '
    Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label14.Location = New System.Drawing.Point(264, 98)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(150, 20)
    Me.Label14.TabIndex = 40
    Me.Label14.Text = "Encepados"
    Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb5
    '
    Me.tb5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb5.Location = New System.Drawing.Point(680, 78)
    Me.tb5.Name = "tb5"
    Me.tb5.Size = New System.Drawing.Size(104, 20)
    Me.tb5.TabIndex = 5
    Me.tb5.Text = ""
    '
    'Label11
    '
    Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label11.Location = New System.Drawing.Point(0, 98)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(150, 20)
    Me.Label11.TabIndex = 38
    Me.Label11.Text = "Pilotes"
    Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb6
    '
    Me.tb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb6.Location = New System.Drawing.Point(150, 98)
    Me.tb6.Name = "tb6"
    Me.tb6.Size = New System.Drawing.Size(104, 20)
    Me.tb6.TabIndex = 6
    Me.tb6.Text = ""
    '
    'Label12
    '
    Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label12.Location = New System.Drawing.Point(530, 78)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(150, 20)
    Me.Label12.TabIndex = 36
    Me.Label12.Text = "Movimientos de tierras"
    Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb3
    '
    Me.tb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb3.Location = New System.Drawing.Point(150, 78)
    Me.tb3.Name = "tb3"
    Me.tb3.Size = New System.Drawing.Size(104, 20)
    Me.tb3.TabIndex = 3
    Me.tb3.Text = ""
    '
    'Label8
    '
    Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.Location = New System.Drawing.Point(264, 78)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(150, 20)
    Me.Label8.TabIndex = 34
    Me.Label8.Text = "Drenajes"
    Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label9
    '
    Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label9.Location = New System.Drawing.Point(0, 78)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(150, 20)
    Me.Label9.TabIndex = 32
    Me.Label9.Text = "Contenciones"
    Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label10
    '
    Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label10.Location = New System.Drawing.Point(0, 60)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(784, 16)
    Me.Label10.TabIndex = 31
    Me.Label10.Text = "ACONDICIONAMENTO E CIMENTACIÓNS"
    '
    'tb2
    '
    Me.tb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb2.Location = New System.Drawing.Point(414, 38)
    Me.tb2.Name = "tb2"
    Me.tb2.Size = New System.Drawing.Size(104, 20)
    Me.tb2.TabIndex = 2
    Me.tb2.Text = ""
    '
    'Label3
    '
    Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(264, 38)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(150, 20)
    Me.Label3.TabIndex = 29
    Me.Label3.Text = "Derribos y demoliciones"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb1
    '
    Me.tb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb1.Location = New System.Drawing.Point(150, 38)
    Me.tb1.Name = "tb1"
    Me.tb1.Size = New System.Drawing.Size(104, 20)
    Me.tb1.TabIndex = 1
    Me.tb1.Text = ""
    '
    'Label7
    '
    Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.Location = New System.Drawing.Point(0, 38)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(150, 20)
    Me.Label7.TabIndex = 27
    Me.Label7.Text = "Consolidaciones"
    Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label6
    '
    Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.Location = New System.Drawing.Point(0, 20)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(784, 16)
    Me.Label6.TabIndex = 26
    Me.Label6.Text = "ACTUACIÓNS PREVIAS"
    '
    'Pnl_02
    '
    Me.Pnl_02.Controls.Add(Me.Label50)
    Me.Pnl_02.Controls.Add(Me.lb_urb)
    Me.Pnl_02.Controls.Add(Me.Label77)
    Me.Pnl_02.Controls.Add(Me.tb61)
    Me.Pnl_02.Controls.Add(Me.Label74)
    Me.Pnl_02.Controls.Add(Me.tb60)
    Me.Pnl_02.Controls.Add(Me.Label75)
    Me.Pnl_02.Controls.Add(Me.Label76)
    Me.Pnl_02.Controls.Add(Me.tb59)
    Me.Pnl_02.Controls.Add(Me.Label108)
    Me.Pnl_02.Controls.Add(Me.tb58)
    Me.Pnl_02.Controls.Add(Me.Label109)
    Me.Pnl_02.Controls.Add(Me.Label110)
    Me.Pnl_02.Controls.Add(Me.tb57)
    Me.Pnl_02.Controls.Add(Me.Label103)
    Me.Pnl_02.Controls.Add(Me.tb56)
    Me.Pnl_02.Controls.Add(Me.Label104)
    Me.Pnl_02.Controls.Add(Me.tb55)
    Me.Pnl_02.Controls.Add(Me.Label105)
    Me.Pnl_02.Controls.Add(Me.tb54)
    Me.Pnl_02.Controls.Add(Me.Label106)
    Me.Pnl_02.Controls.Add(Me.Label107)
    Me.Pnl_02.Controls.Add(Me.tb53)
    Me.Pnl_02.Controls.Add(Me.Label102)
    Me.Pnl_02.Controls.Add(Me.tb52)
    Me.Pnl_02.Controls.Add(Me.Label98)
    Me.Pnl_02.Controls.Add(Me.tb51)
    Me.Pnl_02.Controls.Add(Me.Label99)
    Me.Pnl_02.Controls.Add(Me.tb50)
    Me.Pnl_02.Controls.Add(Me.Label100)
    Me.Pnl_02.Controls.Add(Me.Label101)
    Me.Pnl_02.Controls.Add(Me.tb49)
    Me.Pnl_02.Controls.Add(Me.Label94)
    Me.Pnl_02.Controls.Add(Me.tb48)
    Me.Pnl_02.Controls.Add(Me.Label95)
    Me.Pnl_02.Controls.Add(Me.tb47)
    Me.Pnl_02.Controls.Add(Me.Label96)
    Me.Pnl_02.Controls.Add(Me.Label97)
    Me.Pnl_02.Controls.Add(Me.tb46)
    Me.Pnl_02.Controls.Add(Me.Label93)
    Me.Pnl_02.Controls.Add(Me.tb45)
    Me.Pnl_02.Controls.Add(Me.Label89)
    Me.Pnl_02.Controls.Add(Me.tb44)
    Me.Pnl_02.Controls.Add(Me.Label90)
    Me.Pnl_02.Controls.Add(Me.Label91)
    Me.Pnl_02.Controls.Add(Me.Label92)
    Me.Pnl_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.Pnl_02.Location = New System.Drawing.Point(8, 24)
    Me.Pnl_02.Name = "Pnl_02"
    Me.Pnl_02.Size = New System.Drawing.Size(800, 542)
    Me.Pnl_02.TabIndex = 41
    '
    'Label50
    '
    Me.Label50.Location = New System.Drawing.Point(744, 480)
    Me.Label50.Name = "Label50"
    Me.Label50.Size = New System.Drawing.Size(32, 20)
    Me.Label50.TabIndex = 150
    Me.Label50.Text = "€"
    '
    'lb_urb
    '
    Me.lb_urb.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.lb_urb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lb_urb.Location = New System.Drawing.Point(576, 480)
    Me.lb_urb.Name = "lb_urb"
    Me.lb_urb.Size = New System.Drawing.Size(168, 20)
    Me.lb_urb.TabIndex = 149
    Me.lb_urb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label77
    '
    Me.Label77.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label77.Location = New System.Drawing.Point(408, 484)
    Me.Label77.Name = "Label77"
    Me.Label77.Size = New System.Drawing.Size(144, 16)
    Me.Label77.TabIndex = 147
    Me.Label77.Text = "Total Urbanización"
    '
    'tb61
    '
    Me.tb61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb61.Location = New System.Drawing.Point(416, 350)
    Me.tb61.Name = "tb61"
    Me.tb61.Size = New System.Drawing.Size(104, 20)
    Me.tb61.TabIndex = 61
    Me.tb61.Text = ""
    '
    'Label74
    '
    Me.Label74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label74.Location = New System.Drawing.Point(264, 350)
    Me.Label74.Name = "Label74"
    Me.Label74.Size = New System.Drawing.Size(150, 20)
    Me.Label74.TabIndex = 145
    Me.Label74.Text = "Señalización y balizamiento"
    Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb60
    '
    Me.tb60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb60.Location = New System.Drawing.Point(150, 350)
    Me.tb60.Name = "tb60"
    Me.tb60.Size = New System.Drawing.Size(104, 20)
    Me.tb60.TabIndex = 60
    Me.tb60.Text = ""
    '
    'Label75
    '
    Me.Label75.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label75.Location = New System.Drawing.Point(0, 350)
    Me.Label75.Name = "Label75"
    Me.Label75.Size = New System.Drawing.Size(150, 20)
    Me.Label75.TabIndex = 143
    Me.Label75.Text = "Mobiliario urbano"
    Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label76
    '
    Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label76.Location = New System.Drawing.Point(0, 332)
    Me.Label76.Name = "Label76"
    Me.Label76.Size = New System.Drawing.Size(784, 16)
    Me.Label76.TabIndex = 142
    Me.Label76.Text = "SEÑALIZACIÓN Y EQUIPAMIENTOS"
    '
    'tb59
    '
    Me.tb59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb59.Location = New System.Drawing.Point(416, 294)
    Me.tb59.Name = "tb59"
    Me.tb59.Size = New System.Drawing.Size(104, 20)
    Me.tb59.TabIndex = 59
    Me.tb59.Text = ""
    '
    'Label108
    '
    Me.Label108.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label108.Location = New System.Drawing.Point(264, 294)
    Me.Label108.Name = "Label108"
    Me.Label108.Size = New System.Drawing.Size(150, 20)
    Me.Label108.TabIndex = 140
    Me.Label108.Text = "Viales"
    Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb58
    '
    Me.tb58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb58.Location = New System.Drawing.Point(150, 294)
    Me.tb58.Name = "tb58"
    Me.tb58.Size = New System.Drawing.Size(104, 20)
    Me.tb58.TabIndex = 58
    Me.tb58.Text = ""
    '
    'Label109
    '
    Me.Label109.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label109.Location = New System.Drawing.Point(0, 294)
    Me.Label109.Name = "Label109"
    Me.Label109.Size = New System.Drawing.Size(150, 20)
    Me.Label109.TabIndex = 138
    Me.Label109.Text = "Peatonales"
    Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label110
    '
    Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label110.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label110.Location = New System.Drawing.Point(0, 276)
    Me.Label110.Name = "Label110"
    Me.Label110.Size = New System.Drawing.Size(784, 16)
    Me.Label110.TabIndex = 137
    Me.Label110.Text = "FIRMES Y PAVIMENTOS"
    '
    'tb57
    '
    Me.tb57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb57.Location = New System.Drawing.Point(150, 246)
    Me.tb57.Name = "tb57"
    Me.tb57.Size = New System.Drawing.Size(104, 20)
    Me.tb57.TabIndex = 57
    Me.tb57.Text = ""
    '
    'Label103
    '
    Me.Label103.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label103.Location = New System.Drawing.Point(0, 246)
    Me.Label103.Name = "Label103"
    Me.Label103.Size = New System.Drawing.Size(150, 20)
    Me.Label103.TabIndex = 135
    Me.Label103.Text = "Formación del cesped"
    Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb56
    '
    Me.tb56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb56.Location = New System.Drawing.Point(680, 226)
    Me.tb56.Name = "tb56"
    Me.tb56.Size = New System.Drawing.Size(104, 20)
    Me.tb56.TabIndex = 56
    Me.tb56.Text = ""
    '
    'Label104
    '
    Me.Label104.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label104.Location = New System.Drawing.Point(530, 226)
    Me.Label104.Name = "Label104"
    Me.Label104.Size = New System.Drawing.Size(150, 20)
    Me.Label104.TabIndex = 133
    Me.Label104.Text = "Plantación"
    Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb55
    '
    Me.tb55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb55.Location = New System.Drawing.Point(416, 226)
    Me.tb55.Name = "tb55"
    Me.tb55.Size = New System.Drawing.Size(104, 20)
    Me.tb55.TabIndex = 55
    Me.tb55.Text = ""
    '
    'Label105
    '
    Me.Label105.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label105.Location = New System.Drawing.Point(264, 226)
    Me.Label105.Name = "Label105"
    Me.Label105.Size = New System.Drawing.Size(160, 20)
    Me.Label105.TabIndex = 131
    Me.Label105.Text = "Operación de postimplantación"
    Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb54
    '
    Me.tb54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb54.Location = New System.Drawing.Point(150, 226)
    Me.tb54.Name = "tb54"
    Me.tb54.Size = New System.Drawing.Size(104, 20)
    Me.tb54.TabIndex = 54
    Me.tb54.Text = ""
    '
    'Label106
    '
    Me.Label106.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label106.Location = New System.Drawing.Point(0, 226)
    Me.Label106.Name = "Label106"
    Me.Label106.Size = New System.Drawing.Size(150, 20)
    Me.Label106.TabIndex = 129
    Me.Label106.Text = "Acondicionamiento del suelo"
    Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label107
    '
    Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label107.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label107.Location = New System.Drawing.Point(0, 208)
    Me.Label107.Name = "Label107"
    Me.Label107.Size = New System.Drawing.Size(784, 16)
    Me.Label107.TabIndex = 128
    Me.Label107.Text = "JARDINERÍA"
    '
    'tb53
    '
    Me.tb53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb53.Location = New System.Drawing.Point(150, 178)
    Me.tb53.Name = "tb53"
    Me.tb53.Size = New System.Drawing.Size(104, 20)
    Me.tb53.TabIndex = 53
    Me.tb53.Text = ""
    '
    'Label102
    '
    Me.Label102.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label102.Location = New System.Drawing.Point(0, 178)
    Me.Label102.Name = "Label102"
    Me.Label102.Size = New System.Drawing.Size(150, 20)
    Me.Label102.TabIndex = 126
    Me.Label102.Text = "Saneamiento"
    Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb52
    '
    Me.tb52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb52.Location = New System.Drawing.Point(680, 158)
    Me.tb52.Name = "tb52"
    Me.tb52.Size = New System.Drawing.Size(104, 20)
    Me.tb52.TabIndex = 52
    Me.tb52.Text = ""
    '
    'Label98
    '
    Me.Label98.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label98.Location = New System.Drawing.Point(530, 158)
    Me.Label98.Name = "Label98"
    Me.Label98.Size = New System.Drawing.Size(150, 20)
    Me.Label98.TabIndex = 124
    Me.Label98.Text = "Abastecimiento"
    Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb51
    '
    Me.tb51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb51.Location = New System.Drawing.Point(416, 158)
    Me.tb51.Name = "tb51"
    Me.tb51.Size = New System.Drawing.Size(104, 20)
    Me.tb51.TabIndex = 51
    Me.tb51.Text = ""
    '
    'Label99
    '
    Me.Label99.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label99.Location = New System.Drawing.Point(264, 158)
    Me.Label99.Name = "Label99"
    Me.Label99.Size = New System.Drawing.Size(150, 20)
    Me.Label99.TabIndex = 122
    Me.Label99.Text = "Electricidad"
    Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb50
    '
    Me.tb50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb50.Location = New System.Drawing.Point(150, 158)
    Me.tb50.Name = "tb50"
    Me.tb50.Size = New System.Drawing.Size(104, 20)
    Me.tb50.TabIndex = 50
    Me.tb50.Text = ""
    '
    'Label100
    '
    Me.Label100.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label100.Location = New System.Drawing.Point(0, 158)
    Me.Label100.Name = "Label100"
    Me.Label100.Size = New System.Drawing.Size(150, 20)
    Me.Label100.TabIndex = 120
    Me.Label100.Text = "Audiovisuales"
    Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label101
    '
    Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label101.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label101.Location = New System.Drawing.Point(0, 140)
    Me.Label101.Name = "Label101"
    Me.Label101.Size = New System.Drawing.Size(784, 16)
    Me.Label101.TabIndex = 119
    Me.Label101.Text = "INSTALACIONES"
    '
    'tb49
    '
    Me.tb49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb49.Location = New System.Drawing.Point(680, 94)
    Me.tb49.Name = "tb49"
    Me.tb49.Size = New System.Drawing.Size(104, 20)
    Me.tb49.TabIndex = 49
    Me.tb49.Text = ""
    '
    'Label94
    '
    Me.Label94.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label94.Location = New System.Drawing.Point(530, 94)
    Me.Label94.Name = "Label94"
    Me.Label94.Size = New System.Drawing.Size(150, 20)
    Me.Label94.TabIndex = 117
    Me.Label94.Text = "Estructuras metálicas"
    Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb48
    '
    Me.tb48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb48.Location = New System.Drawing.Point(416, 94)
    Me.tb48.Name = "tb48"
    Me.tb48.Size = New System.Drawing.Size(104, 20)
    Me.tb48.TabIndex = 48
    Me.tb48.Text = ""
    '
    'Label95
    '
    Me.Label95.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label95.Location = New System.Drawing.Point(264, 94)
    Me.Label95.Name = "Label95"
    Me.Label95.Size = New System.Drawing.Size(150, 20)
    Me.Label95.TabIndex = 115
    Me.Label95.Text = "Juntas e impermeabilización"
    Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb47
    '
    Me.tb47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb47.Location = New System.Drawing.Point(150, 94)
    Me.tb47.Name = "tb47"
    Me.tb47.Size = New System.Drawing.Size(104, 20)
    Me.tb47.TabIndex = 47
    Me.tb47.Text = ""
    '
    'Label96
    '
    Me.Label96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label96.Location = New System.Drawing.Point(0, 94)
    Me.Label96.Name = "Label96"
    Me.Label96.Size = New System.Drawing.Size(150, 20)
    Me.Label96.TabIndex = 113
    Me.Label96.Text = "Estructuras de hormigón"
    Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label97
    '
    Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label97.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label97.Location = New System.Drawing.Point(0, 76)
    Me.Label97.Name = "Label97"
    Me.Label97.Size = New System.Drawing.Size(784, 16)
    Me.Label97.TabIndex = 112
    Me.Label97.Text = "ESTRUCTURAS"
    '
    'tb46
    '
    Me.tb46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb46.Location = New System.Drawing.Point(680, 38)
    Me.tb46.Name = "tb46"
    Me.tb46.Size = New System.Drawing.Size(104, 20)
    Me.tb46.TabIndex = 46
    Me.tb46.Text = ""
    '
    'Label93
    '
    Me.Label93.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label93.Location = New System.Drawing.Point(530, 38)
    Me.Label93.Name = "Label93"
    Me.Label93.Size = New System.Drawing.Size(150, 20)
    Me.Label93.TabIndex = 110
    Me.Label93.Text = "Saneamiento"
    Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb45
    '
    Me.tb45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb45.Location = New System.Drawing.Point(416, 38)
    Me.tb45.Name = "tb45"
    Me.tb45.Size = New System.Drawing.Size(104, 20)
    Me.tb45.TabIndex = 45
    Me.tb45.Text = ""
    '
    'Label89
    '
    Me.Label89.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label89.Location = New System.Drawing.Point(264, 38)
    Me.Label89.Name = "Label89"
    Me.Label89.Size = New System.Drawing.Size(150, 20)
    Me.Label89.TabIndex = 81
    Me.Label89.Text = "Movimientos de tierras"
    Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'tb44
    '
    Me.tb44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb44.Location = New System.Drawing.Point(150, 38)
    Me.tb44.Name = "tb44"
    Me.tb44.Size = New System.Drawing.Size(104, 20)
    Me.tb44.TabIndex = 44
    Me.tb44.Text = ""
    '
    'Label90
    '
    Me.Label90.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label90.Location = New System.Drawing.Point(0, 38)
    Me.Label90.Name = "Label90"
    Me.Label90.Size = New System.Drawing.Size(150, 20)
    Me.Label90.TabIndex = 79
    Me.Label90.Text = "Contenciones"
    Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label91
    '
    Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label91.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label91.Location = New System.Drawing.Point(0, 20)
    Me.Label91.Name = "Label91"
    Me.Label91.Size = New System.Drawing.Size(784, 16)
    Me.Label91.TabIndex = 78
    Me.Label91.Text = "ACONDICIONAMIENTOS Y CONTENCIONES"
    '
    'Label92
    '
    Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label92.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label92.Location = New System.Drawing.Point(0, 0)
    Me.Label92.Name = "Label92"
    Me.Label92.Size = New System.Drawing.Size(784, 16)
    Me.Label92.TabIndex = 77
    Me.Label92.Text = "Urbanización"
    '
    'btn_grabar_datos
    '
    Me.btn_grabar_datos.BackColor = System.Drawing.Color.White
    Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
    Me.btn_grabar_datos.Name = "btn_grabar_datos"
    Me.btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
    Me.btn_grabar_datos.TabIndex = 151
    Me.btn_grabar_datos.Text = "Grabar datos"
    '
    'Button4
    '
    Me.Button4.BackColor = System.Drawing.Color.White
    Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button4.Location = New System.Drawing.Point(130, 6)
    Me.Button4.Name = "Button4"
    Me.Button4.Size = New System.Drawing.Size(120, 24)
    Me.Button4.TabIndex = 152
    Me.Button4.Text = "Visualizar"
    '
    'Pnl_04
    '
    Me.Pnl_04.Controls.Add(Me.tb_bi)
    Me.Pnl_04.Controls.Add(Me.tb_gg)
    Me.Pnl_04.Controls.Add(Me.tb_iva)
    Me.Pnl_04.Controls.Add(Me.Button2)
    Me.Pnl_04.Controls.Add(Me.Button1)
    Me.Pnl_04.Controls.Add(Me.Label55)
    Me.Pnl_04.Controls.Add(Me.Label54)
    Me.Pnl_04.Controls.Add(Me.Label53)
    Me.Pnl_04.Controls.Add(Me.Label52)
    Me.Pnl_04.Controls.Add(Me.Label51)
    Me.Pnl_04.Controls.Add(Me.lb_Pec)
    Me.Pnl_04.Controls.Add(Me.lb_iva)
    Me.Pnl_04.Controls.Add(Me.lb_gg)
    Me.Pnl_04.Controls.Add(Me.lb_bi)
    Me.Pnl_04.Controls.Add(Me.lb_pem)
    Me.Pnl_04.Controls.Add(Me.Label47)
    Me.Pnl_04.Controls.Add(Me.Label46)
    Me.Pnl_04.Controls.Add(Me.Label45)
    Me.Pnl_04.Controls.Add(Me.Label44)
    Me.Pnl_04.Controls.Add(Me.tb_iva_)
    Me.Pnl_04.Controls.Add(Me.tb_gg_)
    Me.Pnl_04.Controls.Add(Me.tb_bi_)
    Me.Pnl_04.Controls.Add(Me.Label42)
    Me.Pnl_04.Controls.Add(Me.Label41)
    Me.Pnl_04.Controls.Add(Me.Label40)
    Me.Pnl_04.Controls.Add(Me.Label39)
    Me.Pnl_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.Pnl_04.Location = New System.Drawing.Point(8, 24)
    Me.Pnl_04.Name = "Pnl_04"
    Me.Pnl_04.Size = New System.Drawing.Size(800, 542)
    Me.Pnl_04.TabIndex = 42
    '
    'tb_bi
    '
    Me.tb_bi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb_bi.Location = New System.Drawing.Point(224, 128)
    Me.tb_bi.Name = "tb_bi"
    Me.tb_bi.TabIndex = 179
    Me.tb_bi.Text = "6"
    Me.tb_bi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'tb_gg
    '
    Me.tb_gg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb_gg.Location = New System.Drawing.Point(224, 88)
    Me.tb_gg.Name = "tb_gg"
    Me.tb_gg.TabIndex = 178
    Me.tb_gg.Text = "13"
    Me.tb_gg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'tb_iva
    '
    Me.tb_iva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb_iva.Location = New System.Drawing.Point(224, 192)
    Me.tb_iva.Name = "tb_iva"
    Me.tb_iva.TabIndex = 177
    Me.tb_iva.Text = "16"
    Me.tb_iva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Button2
    '
    Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button2.Location = New System.Drawing.Point(680, 264)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(96, 24)
    Me.Button2.TabIndex = 176
    Me.Button2.Text = "Ajustar PEC"
    '
    'Button1
    '
    Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button1.Location = New System.Drawing.Point(680, 48)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(96, 24)
    Me.Button1.TabIndex = 175
    Me.Button1.Text = "Ajustar PEM"
    '
    'Label55
    '
    Me.Label55.Location = New System.Drawing.Point(640, 196)
    Me.Label55.Name = "Label55"
    Me.Label55.Size = New System.Drawing.Size(32, 20)
    Me.Label55.TabIndex = 174
    Me.Label55.Text = "€"
    '
    'Label54
    '
    Me.Label54.Location = New System.Drawing.Point(640, 92)
    Me.Label54.Name = "Label54"
    Me.Label54.Size = New System.Drawing.Size(32, 20)
    Me.Label54.TabIndex = 173
    Me.Label54.Text = "€"
    '
    'Label53
    '
    Me.Label53.Location = New System.Drawing.Point(640, 132)
    Me.Label53.Name = "Label53"
    Me.Label53.Size = New System.Drawing.Size(32, 20)
    Me.Label53.TabIndex = 172
    Me.Label53.Text = "€"
    '
    'Label52
    '
    Me.Label52.Location = New System.Drawing.Point(640, 268)
    Me.Label52.Name = "Label52"
    Me.Label52.Size = New System.Drawing.Size(32, 20)
    Me.Label52.TabIndex = 171
    Me.Label52.Text = "€"
    '
    'Label51
    '
    Me.Label51.Location = New System.Drawing.Point(640, 53)
    Me.Label51.Name = "Label51"
    Me.Label51.Size = New System.Drawing.Size(32, 20)
    Me.Label51.TabIndex = 170
    Me.Label51.Text = "€"
    '
    'lb_Pec
    '
    Me.lb_Pec.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.lb_Pec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lb_Pec.Location = New System.Drawing.Point(384, 264)
    Me.lb_Pec.Name = "lb_Pec"
    Me.lb_Pec.Size = New System.Drawing.Size(248, 24)
    Me.lb_Pec.TabIndex = 169
    Me.lb_Pec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lb_iva
    '
    Me.lb_iva.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.lb_iva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lb_iva.Location = New System.Drawing.Point(384, 192)
    Me.lb_iva.Name = "lb_iva"
    Me.lb_iva.Size = New System.Drawing.Size(248, 24)
    Me.lb_iva.TabIndex = 168
    Me.lb_iva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lb_gg
    '
    Me.lb_gg.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.lb_gg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lb_gg.Location = New System.Drawing.Point(384, 88)
    Me.lb_gg.Name = "lb_gg"
    Me.lb_gg.Size = New System.Drawing.Size(248, 24)
    Me.lb_gg.TabIndex = 167
    Me.lb_gg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lb_bi
    '
    Me.lb_bi.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.lb_bi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lb_bi.Location = New System.Drawing.Point(384, 128)
    Me.lb_bi.Name = "lb_bi"
    Me.lb_bi.Size = New System.Drawing.Size(248, 24)
    Me.lb_bi.TabIndex = 166
    Me.lb_bi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lb_pem
    '
    Me.lb_pem.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.lb_pem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lb_pem.Location = New System.Drawing.Point(384, 48)
    Me.lb_pem.Name = "lb_pem"
    Me.lb_pem.Size = New System.Drawing.Size(248, 24)
    Me.lb_pem.TabIndex = 165
    Me.lb_pem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label47
    '
    Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label47.Location = New System.Drawing.Point(24, 272)
    Me.Label47.Name = "Label47"
    Me.Label47.Size = New System.Drawing.Size(144, 16)
    Me.Label47.TabIndex = 163
    Me.Label47.Text = "TOTAL"
    Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label46
    '
    Me.Label46.Location = New System.Drawing.Point(336, 92)
    Me.Label46.Name = "Label46"
    Me.Label46.Size = New System.Drawing.Size(40, 16)
    Me.Label46.TabIndex = 162
    Me.Label46.Text = "% ="
    '
    'Label45
    '
    Me.Label45.Location = New System.Drawing.Point(336, 132)
    Me.Label45.Name = "Label45"
    Me.Label45.Size = New System.Drawing.Size(40, 16)
    Me.Label45.TabIndex = 161
    Me.Label45.Text = "% ="
    '
    'Label44
    '
    Me.Label44.Location = New System.Drawing.Point(336, 196)
    Me.Label44.Name = "Label44"
    Me.Label44.Size = New System.Drawing.Size(40, 16)
    Me.Label44.TabIndex = 160
    Me.Label44.Text = "% ="
    '
    'tb_iva_
    '
    Me.tb_iva_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb_iva_.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb_iva_.Location = New System.Drawing.Point(416, 352)
    Me.tb_iva_.Name = "tb_iva_"
    Me.tb_iva_.Size = New System.Drawing.Size(56, 22)
    Me.tb_iva_.TabIndex = 159
    Me.tb_iva_.Text = "16"
    Me.tb_iva_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.tb_iva_.Visible = False
    '
    'tb_gg_
    '
    Me.tb_gg_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb_gg_.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb_gg_.Location = New System.Drawing.Point(416, 392)
    Me.tb_gg_.Name = "tb_gg_"
    Me.tb_gg_.Size = New System.Drawing.Size(56, 22)
    Me.tb_gg_.TabIndex = 158
    Me.tb_gg_.Text = "13"
    Me.tb_gg_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.tb_gg_.Visible = False
    '
    'tb_bi_
    '
    Me.tb_bi_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb_bi_.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb_bi_.Location = New System.Drawing.Point(416, 432)
    Me.tb_bi_.Name = "tb_bi_"
    Me.tb_bi_.Size = New System.Drawing.Size(56, 22)
    Me.tb_bi_.TabIndex = 157
    Me.tb_bi_.Text = "6"
    Me.tb_bi_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.tb_bi_.Visible = False
    '
    'Label42
    '
    Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label42.Location = New System.Drawing.Point(24, 196)
    Me.Label42.Name = "Label42"
    Me.Label42.Size = New System.Drawing.Size(144, 16)
    Me.Label42.TabIndex = 155
    Me.Label42.Text = "I.V.A."
    Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label41
    '
    Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label41.Location = New System.Drawing.Point(24, 92)
    Me.Label41.Name = "Label41"
    Me.Label41.Size = New System.Drawing.Size(144, 16)
    Me.Label41.TabIndex = 153
    Me.Label41.Text = "Gastos Generales"
    Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label40
    '
    Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label40.Location = New System.Drawing.Point(24, 132)
    Me.Label40.Name = "Label40"
    Me.Label40.Size = New System.Drawing.Size(144, 16)
    Me.Label40.TabIndex = 151
    Me.Label40.Text = "Beneficio Industrial"
    Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label39
    '
    Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label39.Location = New System.Drawing.Point(24, 56)
    Me.Label39.Name = "Label39"
    Me.Label39.Size = New System.Drawing.Size(336, 16)
    Me.Label39.TabIndex = 149
    Me.Label39.Text = "Total Presupuesto de  Ejecución Material (P.E.M.)"
    Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'WinRoundPanel1
    '
    Me.WinRoundPanel1.AnchoBorde = 1
    Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
    Me.WinRoundPanel1.Controls.Add(Me.Button3)
    Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
    Me.WinRoundPanel1.Controls.Add(Me.Button4)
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
    Me.WinRoundPanel1.TabIndex = 155
    '
    'Button3
    '
    Me.Button3.BackColor = System.Drawing.Color.White
    Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button3.Location = New System.Drawing.Point(6, 6)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(120, 24)
    Me.Button3.TabIndex = 46
    Me.Button3.Text = "Finalizar"
    '
    'Label56
    '
    Me.Label56.Image = CType(resources.GetObject("Label56.Image"), System.Drawing.Image)
    Me.Label56.Location = New System.Drawing.Point(705, 5)
    Me.Label56.Name = "Label56"
    Me.Label56.Size = New System.Drawing.Size(120, 16)
    Me.Label56.TabIndex = 156
    '
    'lbl_titulo
    '
    Me.lbl_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.lbl_titulo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
    Me.lbl_titulo.ForeColor = System.Drawing.Color.White
    Me.lbl_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.lbl_titulo.Location = New System.Drawing.Point(4, 4)
    Me.lbl_titulo.Name = "lbl_titulo"
    Me.lbl_titulo.Size = New System.Drawing.Size(825, 18)
    Me.lbl_titulo.TabIndex = 336
    Me.lbl_titulo.Text = "Orzamento"
    Me.lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Pnl_03
    '
    Me.Pnl_03.Controls.Add(Me.tb62)
    Me.Pnl_03.Controls.Add(Me.Label57)
    Me.Pnl_03.Controls.Add(Me.Label_Total_cc_ss)
    Me.Pnl_03.Controls.Add(Me.Label78)
    Me.Pnl_03.Controls.Add(Me.tb63)
    Me.Pnl_03.Controls.Add(Me.Label122)
    Me.Pnl_03.Controls.Add(Me.Label123)
    Me.Pnl_03.Controls.Add(Me.Label125)
    Me.Pnl_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.Pnl_03.Location = New System.Drawing.Point(8, 24)
    Me.Pnl_03.Name = "Pnl_03"
    Me.Pnl_03.Size = New System.Drawing.Size(800, 542)
    Me.Pnl_03.TabIndex = 337
    '
    'tb62
    '
    Me.tb62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb62.Location = New System.Drawing.Point(184, 76)
    Me.tb62.Name = "tb62"
    Me.tb62.Size = New System.Drawing.Size(104, 20)
    Me.tb62.TabIndex = 44
    Me.tb62.Text = ""
    '
    'Label57
    '
    Me.Label57.Location = New System.Drawing.Point(744, 480)
    Me.Label57.Name = "Label57"
    Me.Label57.Size = New System.Drawing.Size(32, 20)
    Me.Label57.TabIndex = 150
    Me.Label57.Text = "€"
    '
    'Label_Total_cc_ss
    '
    Me.Label_Total_cc_ss.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Label_Total_cc_ss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label_Total_cc_ss.Location = New System.Drawing.Point(576, 480)
    Me.Label_Total_cc_ss.Name = "Label_Total_cc_ss"
    Me.Label_Total_cc_ss.Size = New System.Drawing.Size(168, 20)
    Me.Label_Total_cc_ss.TabIndex = 149
    Me.Label_Total_cc_ss.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label78
    '
    Me.Label78.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label78.Location = New System.Drawing.Point(248, 484)
    Me.Label78.Name = "Label78"
    Me.Label78.Size = New System.Drawing.Size(304, 16)
    Me.Label78.TabIndex = 147
    Me.Label78.Text = "Total Control de calidad y seguridad y salud"
    '
    'tb63
    '
    Me.tb63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.tb63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tb63.Location = New System.Drawing.Point(184, 132)
    Me.tb63.Name = "tb63"
    Me.tb63.Size = New System.Drawing.Size(104, 20)
    Me.tb63.TabIndex = 45
    Me.tb63.Text = ""
    '
    'Label122
    '
    Me.Label122.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label122.Location = New System.Drawing.Point(24, 76)
    Me.Label122.Name = "Label122"
    Me.Label122.Size = New System.Drawing.Size(168, 20)
    Me.Label122.TabIndex = 81
    Me.Label122.Text = "Control de calidad"
    Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label123
    '
    Me.Label123.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label123.Location = New System.Drawing.Point(24, 132)
    Me.Label123.Name = "Label123"
    Me.Label123.Size = New System.Drawing.Size(160, 20)
    Me.Label123.TabIndex = 79
    Me.Label123.Text = "Seguridad y salud"
    Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label125
    '
    Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label125.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label125.Location = New System.Drawing.Point(8, 16)
    Me.Label125.Name = "Label125"
    Me.Label125.Size = New System.Drawing.Size(776, 20)
    Me.Label125.TabIndex = 77
    Me.Label125.Text = "Control de calidad y seguridad y salud"
    '
    'Form_Proyecto_Basico_presupuesto
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(833, 632)
    Me.Controls.Add(Me.Label56)
    Me.Controls.Add(Me.lbl_titulo)
    Me.Controls.Add(Me.WinRoundPanel1)
    Me.Controls.Add(Me.progressCaracteristicas)
    Me.Controls.Add(Me.LinkLabelSig)
    Me.Controls.Add(Me.LinkLabelAnt)
    Me.Controls.Add(Me.Pnl_01)
    Me.Controls.Add(Me.Pnl_02)
    Me.Controls.Add(Me.Pnl_03)
    Me.Controls.Add(Me.Pnl_04)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Id_Form = 21
    Me.Location = New System.Drawing.Point(100, 186)
    Me.Name = "Form_Proyecto_Basico_presupuesto"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    Me.Text = "Form_Estudio_Previo_datos_finca"
    Me.Pnl_01.ResumeLayout(False)
    Me.Pnl_02.ResumeLayout(False)
    Me.Pnl_04.ResumeLayout(False)
    Me.WinRoundPanel1.ResumeLayout(False)
    Me.Pnl_03.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
End Class
