Option Strict Off
Option Explicit On
Partial Public Class frm_ficha_acustica
    Inherits formulario_resx.form_resx
#Region "Código generado por el Diseñador de Windows Forms "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_ficha_acustica))
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LBox_id5 = New System.Windows.Forms.ListBox
        Me.LBox_id4 = New System.Windows.Forms.ListBox
        Me.LBox_id3 = New System.Windows.Forms.ListBox
        Me.LBox_id2 = New System.Windows.Forms.ListBox
        Me.LBox_id1 = New System.Windows.Forms.ListBox
        Me.Pictb_Vertical5 = New System.Windows.Forms.PictureBox
        Me.Pictb_Vertical4 = New System.Windows.Forms.PictureBox
        Me.Pictb_Vertical3 = New System.Windows.Forms.PictureBox
        Me.Pictb_Vertical2 = New System.Windows.Forms.PictureBox
        Me.Pictb_Vertical1 = New System.Windows.Forms.PictureBox
        Me.ListBox13 = New System.Windows.Forms.ListBox
        Me.ListBox14 = New System.Windows.Forms.ListBox
        Me.ListBox15 = New System.Windows.Forms.ListBox
        Me.WinLinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.WinLabel4 = New System.Windows.Forms.Label
        Me.WinLinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.ListBox10 = New System.Windows.Forms.ListBox
        Me.ListBox11 = New System.Windows.Forms.ListBox
        Me.ListBox12 = New System.Windows.Forms.ListBox
        Me.WinLinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.WinLabel3 = New System.Windows.Forms.Label
        Me.ListBox9 = New System.Windows.Forms.ListBox
        Me.ListBox8 = New System.Windows.Forms.ListBox
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.ListBox7 = New System.Windows.Forms.ListBox
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.WinLinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.WinLabel8 = New System.Windows.Forms.Label
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.WinLabel7 = New System.Windows.Forms.Label
        Me.WinLabel1 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.WinLinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.WinLabel2 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LBox_idventana = New System.Windows.Forms.ListBox
        Me.LBox_idciega = New System.Windows.Forms.ListBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ListBox_ag_fachadas = New System.Windows.Forms.ListBox
        Me.ListBox_aislamiento_fachada = New System.Windows.Forms.ListBox
        Me.ListBox_sup_fachada = New System.Windows.Forms.ListBox
        Me.Pictb_Fachada1 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.ListBox32 = New System.Windows.Forms.ListBox
        Me.ListBox31 = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.WinLinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel14 = New System.Windows.Forms.LinkLabel
        Me.WinLabel5 = New System.Windows.Forms.Label
        Me.ListBox20 = New System.Windows.Forms.ListBox
        Me.ListBox21 = New System.Windows.Forms.ListBox
        Me.ListBox17 = New System.Windows.Forms.ListBox
        Me.ListBox18 = New System.Windows.Forms.ListBox
        Me.ListBox16 = New System.Windows.Forms.ListBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.LBox_id8 = New System.Windows.Forms.ListBox
        Me.LBox_id7 = New System.Windows.Forms.ListBox
        Me.LBox_id6 = New System.Windows.Forms.ListBox
        Me.Pictb_Horizontal3 = New System.Windows.Forms.PictureBox
        Me.Pictb_Horizontal2 = New System.Windows.Forms.PictureBox
        Me.Pictb_Horizontal1 = New System.Windows.Forms.PictureBox
        Me.WinLinkLabel21 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel22 = New System.Windows.Forms.LinkLabel
        Me.WinLabel10 = New System.Windows.Forms.Label
        Me.ListBox28 = New System.Windows.Forms.ListBox
        Me.ListBox29 = New System.Windows.Forms.ListBox
        Me.ListBox30 = New System.Windows.Forms.ListBox
        Me.WinLinkLabel17 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel18 = New System.Windows.Forms.LinkLabel
        Me.WinLabel9 = New System.Windows.Forms.Label
        Me.ListBox22 = New System.Windows.Forms.ListBox
        Me.ListBox23 = New System.Windows.Forms.ListBox
        Me.ListBox24 = New System.Windows.Forms.ListBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.WinLinkLabel19 = New System.Windows.Forms.LinkLabel
        Me.WinLinkLabel20 = New System.Windows.Forms.LinkLabel
        Me.WinLabel6 = New System.Windows.Forms.Label
        Me.ListBox25 = New System.Windows.Forms.ListBox
        Me.ListBox26 = New System.Windows.Forms.ListBox
        Me.ListBox27 = New System.Windows.Forms.ListBox
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Btn_rematar = New System.Windows.Forms.Button
        Me.Btn_grabar_datos = New System.Windows.Forms.Button
        Me.Btn_visualizar = New System.Windows.Forms.Button
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Label_Tipo = New System.Windows.Forms.Label
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label16 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.TextControl_invisible = New controles.TextControl_01
        Me.Panel_invisible = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.Panel_invisible.SuspendLayout()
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
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 1
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 14
        Me.progressCaracteristicas.Visible = False
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 16
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_seguinte.Visible = False
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 15
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_anterior.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LBox_id5)
        Me.Panel1.Controls.Add(Me.LBox_id4)
        Me.Panel1.Controls.Add(Me.LBox_id3)
        Me.Panel1.Controls.Add(Me.LBox_id2)
        Me.Panel1.Controls.Add(Me.LBox_id1)
        Me.Panel1.Controls.Add(Me.Pictb_Vertical5)
        Me.Panel1.Controls.Add(Me.Pictb_Vertical4)
        Me.Panel1.Controls.Add(Me.Pictb_Vertical3)
        Me.Panel1.Controls.Add(Me.Pictb_Vertical2)
        Me.Panel1.Controls.Add(Me.Pictb_Vertical1)
        Me.Panel1.Controls.Add(Me.ListBox13)
        Me.Panel1.Controls.Add(Me.ListBox14)
        Me.Panel1.Controls.Add(Me.ListBox15)
        Me.Panel1.Controls.Add(Me.WinLinkLabel9)
        Me.Panel1.Controls.Add(Me.WinLinkLabel10)
        Me.Panel1.Controls.Add(Me.WinLabel4)
        Me.Panel1.Controls.Add(Me.WinLinkLabel5)
        Me.Panel1.Controls.Add(Me.WinLinkLabel6)
        Me.Panel1.Controls.Add(Me.ListBox10)
        Me.Panel1.Controls.Add(Me.ListBox11)
        Me.Panel1.Controls.Add(Me.ListBox12)
        Me.Panel1.Controls.Add(Me.WinLinkLabel3)
        Me.Panel1.Controls.Add(Me.WinLinkLabel4)
        Me.Panel1.Controls.Add(Me.WinLabel3)
        Me.Panel1.Controls.Add(Me.ListBox9)
        Me.Panel1.Controls.Add(Me.ListBox8)
        Me.Panel1.Controls.Add(Me.ListBox6)
        Me.Panel1.Controls.Add(Me.ListBox7)
        Me.Panel1.Controls.Add(Me.ListBox5)
        Me.Panel1.Controls.Add(Me.WinLinkLabel7)
        Me.Panel1.Controls.Add(Me.WinLinkLabel8)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.WinLabel8)
        Me.Panel1.Controls.Add(Me.ListBox3)
        Me.Panel1.Controls.Add(Me.ListBox4)
        Me.Panel1.Controls.Add(Me.WinLabel7)
        Me.Panel1.Controls.Add(Me.WinLabel1)
        Me.Panel1.Controls.Add(Me.ListBox2)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.WinLinkLabel2)
        Me.Panel1.Controls.Add(Me.WinLinkLabel1)
        Me.Panel1.Controls.Add(Me.WinLabel2)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(816, 504)
        Me.Panel1.TabIndex = 17
        '
        'LBox_id5
        '
        Me.LBox_id5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBox_id5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBox_id5.ItemHeight = 16
        Me.LBox_id5.Location = New System.Drawing.Point(0, 432)
        Me.LBox_id5.Name = "LBox_id5"
        Me.LBox_id5.Size = New System.Drawing.Size(64, 50)
        Me.LBox_id5.TabIndex = 119
        Me.LBox_id5.Visible = False
        '
        'LBox_id4
        '
        Me.LBox_id4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBox_id4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBox_id4.ItemHeight = 16
        Me.LBox_id4.Location = New System.Drawing.Point(0, 328)
        Me.LBox_id4.Name = "LBox_id4"
        Me.LBox_id4.Size = New System.Drawing.Size(64, 66)
        Me.LBox_id4.TabIndex = 118
        Me.LBox_id4.Visible = False
        '
        'LBox_id3
        '
        Me.LBox_id3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBox_id3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBox_id3.ItemHeight = 16
        Me.LBox_id3.Location = New System.Drawing.Point(0, 216)
        Me.LBox_id3.Name = "LBox_id3"
        Me.LBox_id3.Size = New System.Drawing.Size(64, 66)
        Me.LBox_id3.TabIndex = 117
        Me.LBox_id3.Visible = False
        '
        'LBox_id2
        '
        Me.LBox_id2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBox_id2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBox_id2.ItemHeight = 16
        Me.LBox_id2.Location = New System.Drawing.Point(0, 136)
        Me.LBox_id2.Name = "LBox_id2"
        Me.LBox_id2.Size = New System.Drawing.Size(64, 34)
        Me.LBox_id2.TabIndex = 116
        Me.LBox_id2.Visible = False
        '
        'LBox_id1
        '
        Me.LBox_id1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBox_id1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBox_id1.ItemHeight = 16
        Me.LBox_id1.Location = New System.Drawing.Point(0, 80)
        Me.LBox_id1.Name = "LBox_id1"
        Me.LBox_id1.Size = New System.Drawing.Size(64, 34)
        Me.LBox_id1.TabIndex = 115
        Me.LBox_id1.Visible = False
        '
        'Pictb_Vertical5
        '
        Me.Pictb_Vertical5.Image = CType(resources.GetObject("Pictb_Vertical5.Image"), System.Drawing.Image)
        Me.Pictb_Vertical5.Location = New System.Drawing.Point(712, 440)
        Me.Pictb_Vertical5.Name = "Pictb_Vertical5"
        Me.Pictb_Vertical5.Size = New System.Drawing.Size(24, 24)
        Me.Pictb_Vertical5.TabIndex = 114
        Me.Pictb_Vertical5.TabStop = False
        Me.Pictb_Vertical5.Visible = False
        '
        'Pictb_Vertical4
        '
        Me.Pictb_Vertical4.Image = CType(resources.GetObject("Pictb_Vertical4.Image"), System.Drawing.Image)
        Me.Pictb_Vertical4.Location = New System.Drawing.Point(712, 336)
        Me.Pictb_Vertical4.Name = "Pictb_Vertical4"
        Me.Pictb_Vertical4.Size = New System.Drawing.Size(24, 24)
        Me.Pictb_Vertical4.TabIndex = 113
        Me.Pictb_Vertical4.TabStop = False
        Me.Pictb_Vertical4.Visible = False
        '
        'Pictb_Vertical3
        '
        Me.Pictb_Vertical3.Image = CType(resources.GetObject("Pictb_Vertical3.Image"), System.Drawing.Image)
        Me.Pictb_Vertical3.Location = New System.Drawing.Point(712, 224)
        Me.Pictb_Vertical3.Name = "Pictb_Vertical3"
        Me.Pictb_Vertical3.Size = New System.Drawing.Size(24, 24)
        Me.Pictb_Vertical3.TabIndex = 112
        Me.Pictb_Vertical3.TabStop = False
        Me.Pictb_Vertical3.Visible = False
        '
        'Pictb_Vertical2
        '
        Me.Pictb_Vertical2.Image = CType(resources.GetObject("Pictb_Vertical2.Image"), System.Drawing.Image)
        Me.Pictb_Vertical2.Location = New System.Drawing.Point(712, 136)
        Me.Pictb_Vertical2.Name = "Pictb_Vertical2"
        Me.Pictb_Vertical2.Size = New System.Drawing.Size(24, 24)
        Me.Pictb_Vertical2.TabIndex = 111
        Me.Pictb_Vertical2.TabStop = False
        Me.Pictb_Vertical2.Visible = False
        '
        'Pictb_Vertical1
        '
        Me.Pictb_Vertical1.Image = CType(resources.GetObject("Pictb_Vertical1.Image"), System.Drawing.Image)
        Me.Pictb_Vertical1.Location = New System.Drawing.Point(712, 88)
        Me.Pictb_Vertical1.Name = "Pictb_Vertical1"
        Me.Pictb_Vertical1.Size = New System.Drawing.Size(24, 24)
        Me.Pictb_Vertical1.TabIndex = 110
        Me.Pictb_Vertical1.TabStop = False
        Me.Pictb_Vertical1.Visible = False
        '
        'ListBox13
        '
        Me.ListBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox13.ItemHeight = 16
        Me.ListBox13.Location = New System.Drawing.Point(72, 432)
        Me.ListBox13.Name = "ListBox13"
        Me.ListBox13.Size = New System.Drawing.Size(456, 50)
        Me.ListBox13.TabIndex = 96
        '
        'ListBox14
        '
        Me.ListBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox14.ItemHeight = 16
        Me.ListBox14.Location = New System.Drawing.Point(536, 432)
        Me.ListBox14.Name = "ListBox14"
        Me.ListBox14.Size = New System.Drawing.Size(72, 50)
        Me.ListBox14.TabIndex = 95
        '
        'ListBox15
        '
        Me.ListBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox15.ItemHeight = 16
        Me.ListBox15.Location = New System.Drawing.Point(624, 432)
        Me.ListBox15.Name = "ListBox15"
        Me.ListBox15.Size = New System.Drawing.Size(72, 50)
        Me.ListBox15.TabIndex = 94
        '
        'WinLinkLabel9
        '
        Me.WinLinkLabel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel9.Location = New System.Drawing.Point(416, 408)
        Me.WinLinkLabel9.Name = "WinLinkLabel9"
        Me.WinLinkLabel9.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel9.TabIndex = 93
        Me.WinLinkLabel9.TabStop = True
        Me.WinLinkLabel9.Text = "Añadir"
        '
        'WinLinkLabel10
        '
        Me.WinLinkLabel10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel10.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel10.Location = New System.Drawing.Point(480, 408)
        Me.WinLinkLabel10.Name = "WinLinkLabel10"
        Me.WinLinkLabel10.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel10.TabIndex = 92
        Me.WinLinkLabel10.TabStop = True
        Me.WinLinkLabel10.Text = "Eliminar"
        '
        'WinLabel4
        '
        Me.WinLabel4.BackColor = System.Drawing.Color.White
        Me.WinLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel4.Location = New System.Drawing.Point(56, 408)
        Me.WinLabel4.Name = "WinLabel4"
        Me.WinLabel4.Size = New System.Drawing.Size(344, 16)
        Me.WinLabel4.TabIndex = 91
        Me.WinLabel4.Text = "Paredes separadoras de salas de máquinas"
        '
        'WinLinkLabel5
        '
        Me.WinLinkLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel5.Location = New System.Drawing.Point(416, 192)
        Me.WinLinkLabel5.Name = "WinLinkLabel5"
        Me.WinLinkLabel5.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel5.TabIndex = 90
        Me.WinLinkLabel5.TabStop = True
        Me.WinLinkLabel5.Text = "Añadir"
        '
        'WinLinkLabel6
        '
        Me.WinLinkLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel6.Location = New System.Drawing.Point(480, 192)
        Me.WinLinkLabel6.Name = "WinLinkLabel6"
        Me.WinLinkLabel6.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel6.TabIndex = 89
        Me.WinLinkLabel6.TabStop = True
        Me.WinLinkLabel6.Text = "Eliminar"
        '
        'ListBox10
        '
        Me.ListBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox10.ItemHeight = 16
        Me.ListBox10.Location = New System.Drawing.Point(72, 328)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(456, 66)
        Me.ListBox10.TabIndex = 88
        '
        'ListBox11
        '
        Me.ListBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox11.ItemHeight = 16
        Me.ListBox11.Location = New System.Drawing.Point(536, 328)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(72, 66)
        Me.ListBox11.TabIndex = 87
        '
        'ListBox12
        '
        Me.ListBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox12.ItemHeight = 16
        Me.ListBox12.Location = New System.Drawing.Point(624, 328)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.Size = New System.Drawing.Size(72, 66)
        Me.ListBox12.TabIndex = 86
        '
        'WinLinkLabel3
        '
        Me.WinLinkLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel3.Location = New System.Drawing.Point(416, 120)
        Me.WinLinkLabel3.Name = "WinLinkLabel3"
        Me.WinLinkLabel3.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel3.TabIndex = 85
        Me.WinLinkLabel3.TabStop = True
        Me.WinLinkLabel3.Text = "Añadir"
        '
        'WinLinkLabel4
        '
        Me.WinLinkLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel4.Location = New System.Drawing.Point(480, 120)
        Me.WinLinkLabel4.Name = "WinLinkLabel4"
        Me.WinLinkLabel4.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel4.TabIndex = 84
        Me.WinLinkLabel4.TabStop = True
        Me.WinLinkLabel4.Text = "Eliminar"
        '
        'WinLabel3
        '
        Me.WinLabel3.BackColor = System.Drawing.Color.White
        Me.WinLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel3.Location = New System.Drawing.Point(56, 304)
        Me.WinLabel3.Name = "WinLabel3"
        Me.WinLabel3.Size = New System.Drawing.Size(344, 16)
        Me.WinLabel3.TabIndex = 83
        Me.WinLabel3.Text = "Paredes separadoras  de zonas comunes interiores"
        '
        'ListBox9
        '
        Me.ListBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox9.ItemHeight = 16
        Me.ListBox9.Location = New System.Drawing.Point(624, 216)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(70, 66)
        Me.ListBox9.TabIndex = 82
        '
        'ListBox8
        '
        Me.ListBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox8.ItemHeight = 16
        Me.ListBox8.Location = New System.Drawing.Point(536, 216)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(72, 66)
        Me.ListBox8.TabIndex = 81
        '
        'ListBox6
        '
        Me.ListBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox6.ItemHeight = 16
        Me.ListBox6.Location = New System.Drawing.Point(624, 136)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(72, 34)
        Me.ListBox6.TabIndex = 80
        '
        'ListBox7
        '
        Me.ListBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox7.ItemHeight = 16
        Me.ListBox7.Location = New System.Drawing.Point(72, 216)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(456, 66)
        Me.ListBox7.TabIndex = 79
        '
        'ListBox5
        '
        Me.ListBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox5.ItemHeight = 16
        Me.ListBox5.Location = New System.Drawing.Point(624, 80)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(72, 34)
        Me.ListBox5.TabIndex = 78
        '
        'WinLinkLabel7
        '
        Me.WinLinkLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel7.Location = New System.Drawing.Point(416, 304)
        Me.WinLinkLabel7.Name = "WinLinkLabel7"
        Me.WinLinkLabel7.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel7.TabIndex = 77
        Me.WinLinkLabel7.TabStop = True
        Me.WinLinkLabel7.Text = "Añadir"
        '
        'WinLinkLabel8
        '
        Me.WinLinkLabel8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel8.Location = New System.Drawing.Point(480, 304)
        Me.WinLinkLabel8.Name = "WinLinkLabel8"
        Me.WinLinkLabel8.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel8.TabIndex = 76
        Me.WinLinkLabel8.TabStop = True
        Me.WinLinkLabel8.Text = "Eliminar"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(624, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 32)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "Aislamiento en dBA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(536, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 32)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Masa m en kg/m²"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'WinLabel8
        '
        Me.WinLabel8.BackColor = System.Drawing.Color.White
        Me.WinLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel8.Location = New System.Drawing.Point(56, 184)
        Me.WinLabel8.Name = "WinLabel8"
        Me.WinLabel8.Size = New System.Drawing.Size(344, 32)
        Me.WinLabel8.TabIndex = 73
        Me.WinLabel8.Text = "Paredes separadoras de propiedades o usuarios distintos"
        '
        'ListBox3
        '
        Me.ListBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox3.ItemHeight = 16
        Me.ListBox3.Location = New System.Drawing.Point(536, 80)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(72, 34)
        Me.ListBox3.TabIndex = 72
        '
        'ListBox4
        '
        Me.ListBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox4.ItemHeight = 16
        Me.ListBox4.Location = New System.Drawing.Point(536, 136)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(72, 34)
        Me.ListBox4.TabIndex = 71
        '
        'WinLabel7
        '
        Me.WinLabel7.BackColor = System.Drawing.Color.White
        Me.WinLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel7.Location = New System.Drawing.Point(56, 40)
        Me.WinLabel7.Name = "WinLabel7"
        Me.WinLabel7.Size = New System.Drawing.Size(288, 16)
        Me.WinLabel7.TabIndex = 70
        Me.WinLabel7.Text = "Particiones interiores"
        '
        'WinLabel1
        '
        Me.WinLabel1.BackColor = System.Drawing.Color.White
        Me.WinLabel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel1.Location = New System.Drawing.Point(72, 120)
        Me.WinLabel1.Name = "WinLabel1"
        Me.WinLabel1.Size = New System.Drawing.Size(288, 16)
        Me.WinLabel1.TabIndex = 69
        Me.WinLabel1.Text = "Entre áreas de uso distinto"
        '
        'ListBox2
        '
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Location = New System.Drawing.Point(72, 136)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(456, 34)
        Me.ListBox2.TabIndex = 68
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(72, 80)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(456, 34)
        Me.ListBox1.TabIndex = 64
        '
        'WinLinkLabel2
        '
        Me.WinLinkLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel2.Location = New System.Drawing.Point(480, 56)
        Me.WinLinkLabel2.Name = "WinLinkLabel2"
        Me.WinLinkLabel2.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel2.TabIndex = 44
        Me.WinLinkLabel2.TabStop = True
        Me.WinLinkLabel2.Text = "Eliminar"
        '
        'WinLinkLabel1
        '
        Me.WinLinkLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel1.Location = New System.Drawing.Point(416, 56)
        Me.WinLinkLabel1.Name = "WinLinkLabel1"
        Me.WinLinkLabel1.Size = New System.Drawing.Size(48, 16)
        Me.WinLinkLabel1.TabIndex = 43
        Me.WinLinkLabel1.TabStop = True
        Me.WinLinkLabel1.Text = "Añadir"
        '
        'WinLabel2
        '
        Me.WinLabel2.BackColor = System.Drawing.Color.White
        Me.WinLabel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel2.Location = New System.Drawing.Point(72, 64)
        Me.WinLabel2.Name = "WinLabel2"
        Me.WinLabel2.Size = New System.Drawing.Size(288, 16)
        Me.WinLabel2.TabIndex = 37
        Me.WinLabel2.Text = "Entre áreas de igual uso"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LBox_idventana)
        Me.Panel2.Controls.Add(Me.LBox_idciega)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.ListBox_ag_fachadas)
        Me.Panel2.Controls.Add(Me.ListBox_aislamiento_fachada)
        Me.Panel2.Controls.Add(Me.ListBox_sup_fachada)
        Me.Panel2.Controls.Add(Me.Pictb_Fachada1)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.ListBox32)
        Me.Panel2.Controls.Add(Me.ListBox31)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.WinLinkLabel13)
        Me.Panel2.Controls.Add(Me.WinLinkLabel14)
        Me.Panel2.Controls.Add(Me.WinLabel5)
        Me.Panel2.Controls.Add(Me.ListBox20)
        Me.Panel2.Controls.Add(Me.ListBox21)
        Me.Panel2.Controls.Add(Me.ListBox17)
        Me.Panel2.Controls.Add(Me.ListBox18)
        Me.Panel2.Controls.Add(Me.ListBox16)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(816, 504)
        Me.Panel2.TabIndex = 18
        '
        'LBox_idventana
        '
        Me.LBox_idventana.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBox_idventana.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBox_idventana.ItemHeight = 16
        Me.LBox_idventana.Location = New System.Drawing.Point(728, 368)
        Me.LBox_idventana.Name = "LBox_idventana"
        Me.LBox_idventana.Size = New System.Drawing.Size(136, 50)
        Me.LBox_idventana.TabIndex = 121
        Me.LBox_idventana.Visible = False
        '
        'LBox_idciega
        '
        Me.LBox_idciega.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBox_idciega.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBox_idciega.ItemHeight = 16
        Me.LBox_idciega.Location = New System.Drawing.Point(728, 312)
        Me.LBox_idciega.Name = "LBox_idciega"
        Me.LBox_idciega.Size = New System.Drawing.Size(136, 50)
        Me.LBox_idciega.TabIndex = 120
        Me.LBox_idciega.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(664, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 24)
        Me.Label8.TabIndex = 113
        Me.Label8.Text = "Ag"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ListBox_ag_fachadas
        '
        Me.ListBox_ag_fachadas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox_ag_fachadas.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_ag_fachadas.ItemHeight = 16
        Me.ListBox_ag_fachadas.Location = New System.Drawing.Point(664, 80)
        Me.ListBox_ag_fachadas.Name = "ListBox_ag_fachadas"
        Me.ListBox_ag_fachadas.Size = New System.Drawing.Size(56, 418)
        Me.ListBox_ag_fachadas.TabIndex = 112
        '
        'ListBox_aislamiento_fachada
        '
        Me.ListBox_aislamiento_fachada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox_aislamiento_fachada.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_aislamiento_fachada.ItemHeight = 16
        Me.ListBox_aislamiento_fachada.Location = New System.Drawing.Point(728, 184)
        Me.ListBox_aislamiento_fachada.Name = "ListBox_aislamiento_fachada"
        Me.ListBox_aislamiento_fachada.Size = New System.Drawing.Size(112, 50)
        Me.ListBox_aislamiento_fachada.TabIndex = 111
        Me.ListBox_aislamiento_fachada.Visible = False
        '
        'ListBox_sup_fachada
        '
        Me.ListBox_sup_fachada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox_sup_fachada.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_sup_fachada.ItemHeight = 16
        Me.ListBox_sup_fachada.Location = New System.Drawing.Point(728, 120)
        Me.ListBox_sup_fachada.Name = "ListBox_sup_fachada"
        Me.ListBox_sup_fachada.Size = New System.Drawing.Size(112, 50)
        Me.ListBox_sup_fachada.TabIndex = 110
        Me.ListBox_sup_fachada.Visible = False
        '
        'Pictb_Fachada1
        '
        Me.Pictb_Fachada1.Image = CType(resources.GetObject("Pictb_Fachada1.Image"), System.Drawing.Image)
        Me.Pictb_Fachada1.Location = New System.Drawing.Point(728, 80)
        Me.Pictb_Fachada1.Name = "Pictb_Fachada1"
        Me.Pictb_Fachada1.Size = New System.Drawing.Size(24, 24)
        Me.Pictb_Fachada1.TabIndex = 109
        Me.Pictb_Fachada1.TabStop = False
        Me.Pictb_Fachada1.Visible = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(400, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 32)
        Me.Label13.TabIndex = 108
        Me.Label13.Text = "Superficie(m²)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(576, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 32)
        Me.Label14.TabIndex = 107
        Me.Label14.Text = "Aislamiento en dBA"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(488, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 32)
        Me.Label15.TabIndex = 106
        Me.Label15.Text = "Espesor ( mm)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(136, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 32)
        Me.Label9.TabIndex = 105
        Me.Label9.Text = "Superficie(m²)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 24)
        Me.Label10.TabIndex = 104
        Me.Label10.Text = "Nombre"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ListBox32
        '
        Me.ListBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox32.ItemHeight = 16
        Me.ListBox32.Location = New System.Drawing.Point(400, 80)
        Me.ListBox32.Name = "ListBox32"
        Me.ListBox32.Size = New System.Drawing.Size(80, 418)
        Me.ListBox32.TabIndex = 103
        '
        'ListBox31
        '
        Me.ListBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox31.ItemHeight = 16
        Me.ListBox31.Location = New System.Drawing.Point(136, 80)
        Me.ListBox31.Name = "ListBox31"
        Me.ListBox31.Size = New System.Drawing.Size(80, 418)
        Me.ListBox31.TabIndex = 102
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(312, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 32)
        Me.Label5.TabIndex = 99
        Me.Label5.Text = "Aislamiento en dBA"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(224, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 32)
        Me.Label6.TabIndex = 98
        Me.Label6.Text = "Masa m en kg/m²"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(400, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(256, 16)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "Ventanas"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(136, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(256, 16)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "Parte ciega"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinLinkLabel13
        '
        Me.WinLinkLabel13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel13.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel13.Location = New System.Drawing.Point(648, 16)
        Me.WinLinkLabel13.Name = "WinLinkLabel13"
        Me.WinLinkLabel13.Size = New System.Drawing.Size(56, 16)
        Me.WinLinkLabel13.TabIndex = 93
        Me.WinLinkLabel13.TabStop = True
        Me.WinLinkLabel13.Text = "Añadir"
        Me.WinLinkLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinLinkLabel14
        '
        Me.WinLinkLabel14.BackColor = System.Drawing.Color.White
        Me.WinLinkLabel14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel14.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel14.Location = New System.Drawing.Point(704, 16)
        Me.WinLinkLabel14.Name = "WinLinkLabel14"
        Me.WinLinkLabel14.Size = New System.Drawing.Size(56, 16)
        Me.WinLinkLabel14.TabIndex = 92
        Me.WinLinkLabel14.TabStop = True
        Me.WinLinkLabel14.Text = "Eliminar"
        Me.WinLinkLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinLabel5
        '
        Me.WinLabel5.BackColor = System.Drawing.Color.White
        Me.WinLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel5.Location = New System.Drawing.Point(8, 16)
        Me.WinLabel5.Name = "WinLabel5"
        Me.WinLabel5.Size = New System.Drawing.Size(152, 16)
        Me.WinLabel5.TabIndex = 91
        Me.WinLabel5.Text = "Fachadas"
        '
        'ListBox20
        '
        Me.ListBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox20.ItemHeight = 16
        Me.ListBox20.Location = New System.Drawing.Point(488, 80)
        Me.ListBox20.Name = "ListBox20"
        Me.ListBox20.Size = New System.Drawing.Size(80, 418)
        Me.ListBox20.TabIndex = 86
        '
        'ListBox21
        '
        Me.ListBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox21.ItemHeight = 16
        Me.ListBox21.Location = New System.Drawing.Point(576, 80)
        Me.ListBox21.Name = "ListBox21"
        Me.ListBox21.Size = New System.Drawing.Size(80, 418)
        Me.ListBox21.TabIndex = 85
        '
        'ListBox17
        '
        Me.ListBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox17.ItemHeight = 16
        Me.ListBox17.Location = New System.Drawing.Point(224, 80)
        Me.ListBox17.Name = "ListBox17"
        Me.ListBox17.Size = New System.Drawing.Size(80, 418)
        Me.ListBox17.TabIndex = 84
        '
        'ListBox18
        '
        Me.ListBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox18.ItemHeight = 16
        Me.ListBox18.Location = New System.Drawing.Point(312, 80)
        Me.ListBox18.Name = "ListBox18"
        Me.ListBox18.Size = New System.Drawing.Size(80, 418)
        Me.ListBox18.TabIndex = 83
        '
        'ListBox16
        '
        Me.ListBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox16.ItemHeight = 16
        Me.ListBox16.Location = New System.Drawing.Point(8, 80)
        Me.ListBox16.Name = "ListBox16"
        Me.ListBox16.Size = New System.Drawing.Size(120, 418)
        Me.ListBox16.TabIndex = 65
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.LBox_id8)
        Me.Panel3.Controls.Add(Me.LBox_id7)
        Me.Panel3.Controls.Add(Me.LBox_id6)
        Me.Panel3.Controls.Add(Me.Pictb_Horizontal3)
        Me.Panel3.Controls.Add(Me.Pictb_Horizontal2)
        Me.Panel3.Controls.Add(Me.Pictb_Horizontal1)
        Me.Panel3.Controls.Add(Me.WinLinkLabel21)
        Me.Panel3.Controls.Add(Me.WinLinkLabel22)
        Me.Panel3.Controls.Add(Me.WinLabel10)
        Me.Panel3.Controls.Add(Me.ListBox28)
        Me.Panel3.Controls.Add(Me.ListBox29)
        Me.Panel3.Controls.Add(Me.ListBox30)
        Me.Panel3.Controls.Add(Me.WinLinkLabel17)
        Me.Panel3.Controls.Add(Me.WinLinkLabel18)
        Me.Panel3.Controls.Add(Me.WinLabel9)
        Me.Panel3.Controls.Add(Me.ListBox22)
        Me.Panel3.Controls.Add(Me.ListBox23)
        Me.Panel3.Controls.Add(Me.ListBox24)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.WinLinkLabel19)
        Me.Panel3.Controls.Add(Me.WinLinkLabel20)
        Me.Panel3.Controls.Add(Me.WinLabel6)
        Me.Panel3.Controls.Add(Me.ListBox25)
        Me.Panel3.Controls.Add(Me.ListBox26)
        Me.Panel3.Controls.Add(Me.ListBox27)
        Me.Panel3.Location = New System.Drawing.Point(8, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(816, 504)
        Me.Panel3.TabIndex = 19
        '
        'LBox_id8
        '
        Me.LBox_id8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBox_id8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBox_id8.ItemHeight = 16
        Me.LBox_id8.Location = New System.Drawing.Point(0, 328)
        Me.LBox_id8.Name = "LBox_id8"
        Me.LBox_id8.Size = New System.Drawing.Size(40, 50)
        Me.LBox_id8.TabIndex = 122
        Me.LBox_id8.Visible = False
        '
        'LBox_id7
        '
        Me.LBox_id7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBox_id7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBox_id7.ItemHeight = 16
        Me.LBox_id7.Location = New System.Drawing.Point(0, 192)
        Me.LBox_id7.Name = "LBox_id7"
        Me.LBox_id7.Size = New System.Drawing.Size(40, 50)
        Me.LBox_id7.TabIndex = 121
        Me.LBox_id7.Visible = False
        '
        'LBox_id6
        '
        Me.LBox_id6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBox_id6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBox_id6.ItemHeight = 16
        Me.LBox_id6.Location = New System.Drawing.Point(0, 88)
        Me.LBox_id6.Name = "LBox_id6"
        Me.LBox_id6.Size = New System.Drawing.Size(40, 50)
        Me.LBox_id6.TabIndex = 120
        Me.LBox_id6.Visible = False
        '
        'Pictb_Horizontal3
        '
        Me.Pictb_Horizontal3.Image = CType(resources.GetObject("Pictb_Horizontal3.Image"), System.Drawing.Image)
        Me.Pictb_Horizontal3.Location = New System.Drawing.Point(728, 336)
        Me.Pictb_Horizontal3.Name = "Pictb_Horizontal3"
        Me.Pictb_Horizontal3.Size = New System.Drawing.Size(24, 24)
        Me.Pictb_Horizontal3.TabIndex = 114
        Me.Pictb_Horizontal3.TabStop = False
        Me.Pictb_Horizontal3.Visible = False
        '
        'Pictb_Horizontal2
        '
        Me.Pictb_Horizontal2.Image = CType(resources.GetObject("Pictb_Horizontal2.Image"), System.Drawing.Image)
        Me.Pictb_Horizontal2.Location = New System.Drawing.Point(728, 200)
        Me.Pictb_Horizontal2.Name = "Pictb_Horizontal2"
        Me.Pictb_Horizontal2.Size = New System.Drawing.Size(24, 24)
        Me.Pictb_Horizontal2.TabIndex = 113
        Me.Pictb_Horizontal2.TabStop = False
        Me.Pictb_Horizontal2.Visible = False
        '
        'Pictb_Horizontal1
        '
        Me.Pictb_Horizontal1.Image = CType(resources.GetObject("Pictb_Horizontal1.Image"), System.Drawing.Image)
        Me.Pictb_Horizontal1.Location = New System.Drawing.Point(728, 96)
        Me.Pictb_Horizontal1.Name = "Pictb_Horizontal1"
        Me.Pictb_Horizontal1.Size = New System.Drawing.Size(24, 24)
        Me.Pictb_Horizontal1.TabIndex = 112
        Me.Pictb_Horizontal1.TabStop = False
        Me.Pictb_Horizontal1.Visible = False
        '
        'WinLinkLabel21
        '
        Me.WinLinkLabel21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel21.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel21.Location = New System.Drawing.Point(368, 304)
        Me.WinLinkLabel21.Name = "WinLinkLabel21"
        Me.WinLinkLabel21.Size = New System.Drawing.Size(80, 16)
        Me.WinLinkLabel21.TabIndex = 111
        Me.WinLinkLabel21.TabStop = True
        Me.WinLinkLabel21.Text = "Añadir"
        Me.WinLinkLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinLinkLabel22
        '
        Me.WinLinkLabel22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel22.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel22.Location = New System.Drawing.Point(448, 304)
        Me.WinLinkLabel22.Name = "WinLinkLabel22"
        Me.WinLinkLabel22.Size = New System.Drawing.Size(80, 16)
        Me.WinLinkLabel22.TabIndex = 110
        Me.WinLinkLabel22.TabStop = True
        Me.WinLinkLabel22.Text = "Eliminar"
        Me.WinLinkLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinLabel10
        '
        Me.WinLabel10.BackColor = System.Drawing.Color.White
        Me.WinLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel10.Location = New System.Drawing.Point(48, 288)
        Me.WinLabel10.Name = "WinLabel10"
        Me.WinLabel10.Size = New System.Drawing.Size(264, 32)
        Me.WinLabel10.TabIndex = 109
        Me.WinLabel10.Text = "Elementos horizontales separados de salas de máquinas"
        '
        'ListBox28
        '
        Me.ListBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox28.ItemHeight = 16
        Me.ListBox28.Location = New System.Drawing.Point(48, 328)
        Me.ListBox28.Name = "ListBox28"
        Me.ListBox28.Size = New System.Drawing.Size(480, 50)
        Me.ListBox28.TabIndex = 108
        '
        'ListBox29
        '
        Me.ListBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox29.ItemHeight = 16
        Me.ListBox29.Location = New System.Drawing.Point(536, 328)
        Me.ListBox29.Name = "ListBox29"
        Me.ListBox29.Size = New System.Drawing.Size(88, 50)
        Me.ListBox29.TabIndex = 107
        '
        'ListBox30
        '
        Me.ListBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox30.ItemHeight = 16
        Me.ListBox30.Location = New System.Drawing.Point(632, 328)
        Me.ListBox30.Name = "ListBox30"
        Me.ListBox30.Size = New System.Drawing.Size(88, 50)
        Me.ListBox30.TabIndex = 106
        '
        'WinLinkLabel17
        '
        Me.WinLinkLabel17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel17.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel17.Location = New System.Drawing.Point(368, 64)
        Me.WinLinkLabel17.Name = "WinLinkLabel17"
        Me.WinLinkLabel17.Size = New System.Drawing.Size(80, 16)
        Me.WinLinkLabel17.TabIndex = 105
        Me.WinLinkLabel17.TabStop = True
        Me.WinLinkLabel17.Text = "Añadir"
        Me.WinLinkLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinLinkLabel18
        '
        Me.WinLinkLabel18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel18.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel18.Location = New System.Drawing.Point(448, 64)
        Me.WinLinkLabel18.Name = "WinLinkLabel18"
        Me.WinLinkLabel18.Size = New System.Drawing.Size(80, 16)
        Me.WinLinkLabel18.TabIndex = 104
        Me.WinLinkLabel18.TabStop = True
        Me.WinLinkLabel18.Text = "Eliminar"
        Me.WinLinkLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinLabel9
        '
        Me.WinLabel9.BackColor = System.Drawing.Color.White
        Me.WinLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel9.Location = New System.Drawing.Point(48, 168)
        Me.WinLabel9.Name = "WinLabel9"
        Me.WinLabel9.Size = New System.Drawing.Size(264, 16)
        Me.WinLabel9.TabIndex = 103
        Me.WinLabel9.Text = "Cubiertas"
        '
        'ListBox22
        '
        Me.ListBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox22.ItemHeight = 16
        Me.ListBox22.Location = New System.Drawing.Point(48, 88)
        Me.ListBox22.Name = "ListBox22"
        Me.ListBox22.Size = New System.Drawing.Size(480, 50)
        Me.ListBox22.TabIndex = 102
        '
        'ListBox23
        '
        Me.ListBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox23.ItemHeight = 16
        Me.ListBox23.Location = New System.Drawing.Point(536, 88)
        Me.ListBox23.Name = "ListBox23"
        Me.ListBox23.Size = New System.Drawing.Size(88, 50)
        Me.ListBox23.TabIndex = 101
        '
        'ListBox24
        '
        Me.ListBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox24.ItemHeight = 16
        Me.ListBox24.Location = New System.Drawing.Point(632, 88)
        Me.ListBox24.Name = "ListBox24"
        Me.ListBox24.Size = New System.Drawing.Size(88, 50)
        Me.ListBox24.TabIndex = 100
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(632, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 40)
        Me.Label11.TabIndex = 99
        Me.Label11.Text = "Aislamiento en dBA"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(536, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 40)
        Me.Label12.TabIndex = 98
        Me.Label12.Text = "Masa m en kg/m²"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'WinLinkLabel19
        '
        Me.WinLinkLabel19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel19.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel19.Location = New System.Drawing.Point(368, 168)
        Me.WinLinkLabel19.Name = "WinLinkLabel19"
        Me.WinLinkLabel19.Size = New System.Drawing.Size(80, 16)
        Me.WinLinkLabel19.TabIndex = 93
        Me.WinLinkLabel19.TabStop = True
        Me.WinLinkLabel19.Text = "Añadir"
        Me.WinLinkLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinLinkLabel20
        '
        Me.WinLinkLabel20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLinkLabel20.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WinLinkLabel20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLinkLabel20.Location = New System.Drawing.Point(448, 168)
        Me.WinLinkLabel20.Name = "WinLinkLabel20"
        Me.WinLinkLabel20.Size = New System.Drawing.Size(80, 16)
        Me.WinLinkLabel20.TabIndex = 92
        Me.WinLinkLabel20.TabStop = True
        Me.WinLinkLabel20.Text = "Eliminar"
        Me.WinLinkLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinLabel6
        '
        Me.WinLabel6.BackColor = System.Drawing.Color.White
        Me.WinLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel6.Location = New System.Drawing.Point(48, 64)
        Me.WinLabel6.Name = "WinLabel6"
        Me.WinLabel6.Size = New System.Drawing.Size(264, 16)
        Me.WinLabel6.TabIndex = 91
        Me.WinLabel6.Text = "Elementos horizontales de separación"
        '
        'ListBox25
        '
        Me.ListBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox25.ItemHeight = 16
        Me.ListBox25.Location = New System.Drawing.Point(48, 192)
        Me.ListBox25.Name = "ListBox25"
        Me.ListBox25.Size = New System.Drawing.Size(480, 50)
        Me.ListBox25.TabIndex = 84
        '
        'ListBox26
        '
        Me.ListBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox26.ItemHeight = 16
        Me.ListBox26.Location = New System.Drawing.Point(536, 192)
        Me.ListBox26.Name = "ListBox26"
        Me.ListBox26.Size = New System.Drawing.Size(88, 50)
        Me.ListBox26.TabIndex = 83
        '
        'ListBox27
        '
        Me.ListBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox27.ItemHeight = 16
        Me.ListBox27.Location = New System.Drawing.Point(632, 192)
        Me.ListBox27.Name = "ListBox27"
        Me.ListBox27.Size = New System.Drawing.Size(88, 50)
        Me.ListBox27.TabIndex = 65
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_grabar_datos)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_visualizar)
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
        Me.WinRoundPanel1.TabIndex = 119
        '
        'Btn_rematar
        '
        Me.Btn_rematar.BackColor = System.Drawing.Color.White
        Me.Btn_rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_rematar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_rematar.Name = "Btn_rematar"
        Me.Btn_rematar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_rematar.TabIndex = 45
        Me.Btn_rematar.Text = "Finalizar"
        '
        'Btn_grabar_datos
        '
        Me.Btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.Btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
        Me.Btn_grabar_datos.Name = "Btn_grabar_datos"
        Me.Btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.Btn_grabar_datos.TabIndex = 42
        Me.Btn_grabar_datos.Text = "grabar datos"
        '
        'Btn_visualizar
        '
        Me.Btn_visualizar.BackColor = System.Drawing.Color.White
        Me.Btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.Btn_visualizar.Name = "Btn_visualizar"
        Me.Btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_visualizar.TabIndex = 44
        Me.Btn_visualizar.Text = "Visualizar"
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(688, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 353
        '
        'Label_Tipo
        '
        Me.Label_Tipo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label_Tipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Tipo.ForeColor = System.Drawing.Color.White
        Me.Label_Tipo.Location = New System.Drawing.Point(8, 8)
        Me.Label_Tipo.Name = "Label_Tipo"
        Me.Label_Tipo.Size = New System.Drawing.Size(808, 24)
        Me.Label_Tipo.TabIndex = 352
        Me.Label_Tipo.Text = "Justificación Norma Acústica"
        Me.Label_Tipo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.TPanel)
        Me.Panel0.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel0.Location = New System.Drawing.Point(8, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(816, 504)
        Me.Panel0.TabIndex = 10
        Me.Panel0.Tag = "11"
        '
        'TPanel
        '
        Me.TPanel.Alto_fijo = 384
        Me.TPanel.Ancho_fijo = 725
        Me.TPanel.Controls.Add(Me.TextControl_011)
        Me.TPanel.DATO10 = Nothing
        Me.TPanel.DATO11 = Nothing
        Me.TPanel.DATO11a = Nothing
        Me.TPanel.DATO12 = Nothing
        Me.TPanel.DATO3 = Nothing
        Me.TPanel.DATO8 = Nothing
        Me.TPanel.DATO9 = Nothing
        Me.TPanel.Location = New System.Drawing.Point(45, 120)
        Me.TPanel.Name = "TPanel"
        Me.TPanel.Size = New System.Drawing.Size(725, 384)
        Me.TPanel.TabIndex = 319
        Me.TPanel.Visible = False
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 384)
        Me.TextControl_011.TabIndex = 11
        Me.TextControl_011.Tag = ""
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label16)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 24)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 318
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(560, 16)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "¿De que manera desea describir y justificar esta instalación?"
        '
        'Radio_01_asistencia
        '
        Me.Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_asistencia.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_asistencia.Location = New System.Drawing.Point(16, 30)
        Me.Radio_01_asistencia.Name = "Radio_01_asistencia"
        Me.Radio_01_asistencia.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_asistencia.TabIndex = 3
        Me.Radio_01_asistencia.Tag = "1"
        Me.Radio_01_asistencia.Text = "Mediante asistencia del programa"
        '
        'Radio_01_texto
        '
        Me.Radio_01_texto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_texto.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_texto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_texto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_texto.Location = New System.Drawing.Point(16, 47)
        Me.Radio_01_texto.Name = "Radio_01_texto"
        Me.Radio_01_texto.Size = New System.Drawing.Size(656, 20)
        Me.Radio_01_texto.TabIndex = 2
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'TextControl_invisible
        '
        Me.TextControl_invisible.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextControl_invisible.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_invisible.Name = "TextControl_invisible"
        Me.TextControl_invisible.Size = New System.Drawing.Size(725, 384)
        Me.TextControl_invisible.TabIndex = 320
        '
        'Panel_invisible
        '
        Me.Panel_invisible.Controls.Add(Me.TextControl_invisible)
        Me.Panel_invisible.Location = New System.Drawing.Point(54, 128)
        Me.Panel_invisible.Name = "Panel_invisible"
        Me.Panel_invisible.Size = New System.Drawing.Size(725, 384)
        Me.Panel_invisible.TabIndex = 374
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label7.Location = New System.Drawing.Point(200, 550)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(448, 16)
        Me.Label7.TabIndex = 375
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frm_ficha_acustica
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label_Tipo)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Panel_invisible)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 39
        Me.Location = New System.Drawing.Point(100, 193)
        Me.Name = "frm_ficha_acustica"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_ficha_acustica"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.Panel_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
