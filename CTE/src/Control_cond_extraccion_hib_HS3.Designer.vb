<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_cond_extraccion_hib_HS3
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Control_cond_extraccion_hib_HS3))
        Me.Lbl_nome_zona_de_risco_especial = New System.Windows.Forms.Label
        Me.pnl_principal = New System.Windows.Forms.Panel
        Me.Lkl_Eliminar = New System.Windows.Forms.LinkLabel
        Me.Lkl_Engadir = New System.Windows.Forms.LinkLabel
        Me.Control_advertencia_1 = New controles.control_advertencia
        Me.Panel_01 = New System.Windows.Forms.Panel
        Me.TransPanel_02 = New controles.TransPanel(Me.components)
        Me.Lkl_07 = New System.Windows.Forms.LinkLabel
        Me.Control_ir_a_01 = New controles.Control_ir_a
        Me.Txt_05 = New System.Windows.Forms.TextBox
        Me.Txt_04 = New System.Windows.Forms.TextBox
        Me.Txt_03 = New System.Windows.Forms.TextBox
        Me.Txt_02 = New System.Windows.Forms.TextBox
        Me.Txt_01 = New System.Windows.Forms.TextBox
        Me.ccf_03 = New controles.control_combo_flat
        Me.TPanel_P01_01 = New controles.TransPanel(Me.components)
        Me.Groupb30 = New controles.Groupb
        Me.TPanel_P01_01_01 = New controles.TransPanel(Me.components)
        Me.Groupb31 = New controles.Groupb
        Me.Control_advertencia_02 = New controles.control_advertencia
        Me.Label24 = New System.Windows.Forms.Label
        Me.Radio_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_01_Si_01_No = New controles.control_radio_flat
        Me.Radio_01_Si = New controles.control_radio_flat
        Me.Radio_01_No = New controles.control_radio_flat
        Me.Label25 = New System.Windows.Forms.Label
        Me.Lkl_06 = New System.Windows.Forms.LinkLabel
        Me.Lkl_04 = New System.Windows.Forms.LinkLabel
        Me.Lkl_02 = New System.Windows.Forms.LinkLabel
        Me.Lkl_01 = New System.Windows.Forms.LinkLabel
        Me.Lkl_05 = New System.Windows.Forms.LinkLabel
        Me.Lkl_03 = New System.Windows.Forms.LinkLabel
        Me.ToolTip_01 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_01.SuspendLayout()
        Me.TransPanel_02.SuspendLayout()
        Me.TPanel_P01_01.SuspendLayout()
        Me.Groupb30.SuspendLayout()
        Me.TPanel_P01_01_01.SuspendLayout()
        Me.Groupb31.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_nome_zona_de_risco_especial
        '
        Me.Lbl_nome_zona_de_risco_especial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_nome_zona_de_risco_especial.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_nome_zona_de_risco_especial.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_nome_zona_de_risco_especial.ForeColor = System.Drawing.Color.Black
        Me.Lbl_nome_zona_de_risco_especial.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_nome_zona_de_risco_especial.Name = "Lbl_nome_zona_de_risco_especial"
        Me.Lbl_nome_zona_de_risco_especial.Size = New System.Drawing.Size(336, 30)
        Me.Lbl_nome_zona_de_risco_especial.TabIndex = 0
        Me.Lbl_nome_zona_de_risco_especial.Text = "Nombre del tramo"
        Me.Lbl_nome_zona_de_risco_especial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_principal
        '
        Me.pnl_principal.AutoScroll = True
        Me.pnl_principal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_principal.Location = New System.Drawing.Point(0, 35)
        Me.pnl_principal.Name = "pnl_principal"
        Me.pnl_principal.Size = New System.Drawing.Size(336, 338)
        Me.pnl_principal.TabIndex = 2
        '
        'Lkl_Eliminar
        '
        Me.Lkl_Eliminar.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Lkl_Eliminar.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Image = CType(resources.GetObject("Lkl_Eliminar.Image"), System.Drawing.Image)
        Me.Lkl_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Eliminar.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Eliminar.Location = New System.Drawing.Point(252, 380)
        Me.Lkl_Eliminar.Name = "Lkl_Eliminar"
        Me.Lkl_Eliminar.Size = New System.Drawing.Size(80, 16)
        Me.Lkl_Eliminar.TabIndex = 82
        Me.Lkl_Eliminar.TabStop = True
        Me.Lkl_Eliminar.Text = "Eliminar"
        Me.Lkl_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lkl_Engadir
        '
        Me.Lkl_Engadir.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Lkl_Engadir.ForeColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Image = CType(resources.GetObject("Lkl_Engadir.Image"), System.Drawing.Image)
        Me.Lkl_Engadir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_Engadir.LinkColor = System.Drawing.Color.Black
        Me.Lkl_Engadir.Location = New System.Drawing.Point(164, 380)
        Me.Lkl_Engadir.Name = "Lkl_Engadir"
        Me.Lkl_Engadir.Size = New System.Drawing.Size(72, 16)
        Me.Lkl_Engadir.TabIndex = 81
        Me.Lkl_Engadir.TabStop = True
        Me.Lkl_Engadir.Text = "Añadir "
        Me.Lkl_Engadir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Control_advertencia_1
        '
        Me.Control_advertencia_1.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Control_advertencia_1.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Control_advertencia_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_1.Location = New System.Drawing.Point(394, 203)
        Me.Control_advertencia_1.mensaxe = "ADVERTENCIA: ""No se cumple las condiciones mínimas de resistencia al fuego de las zonas de riesgo especial ""."
        Me.Control_advertencia_1.Name = "Control_advertencia_1"
        Me.Control_advertencia_1.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_1.TabIndex = 98
        Me.Control_advertencia_1.Visible = False
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.White
        Me.Panel_01.Controls.Add(Me.Lkl_Engadir)
        Me.Panel_01.Controls.Add(Me.Lbl_nome_zona_de_risco_especial)
        Me.Panel_01.Controls.Add(Me.pnl_principal)
        Me.Panel_01.Controls.Add(Me.Lkl_Eliminar)
        Me.Panel_01.Location = New System.Drawing.Point(2, 0)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(336, 402)
        Me.Panel_01.TabIndex = 99
        '
        'TransPanel_02
        '
        Me.TransPanel_02.Alto_fijo = 372
        Me.TransPanel_02.Ancho_fijo = 424
        Me.TransPanel_02.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TransPanel_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel_02.Controls.Add(Me.Lkl_07)
        Me.TransPanel_02.Controls.Add(Me.Control_ir_a_01)
        Me.TransPanel_02.Controls.Add(Me.Txt_05)
        Me.TransPanel_02.Controls.Add(Me.Txt_04)
        Me.TransPanel_02.Controls.Add(Me.Txt_03)
        Me.TransPanel_02.Controls.Add(Me.Txt_02)
        Me.TransPanel_02.Controls.Add(Me.Txt_01)
        Me.TransPanel_02.Controls.Add(Me.ccf_03)
        Me.TransPanel_02.Controls.Add(Me.TPanel_P01_01)
        Me.TransPanel_02.Controls.Add(Me.Lkl_06)
        Me.TransPanel_02.Controls.Add(Me.Lkl_04)
        Me.TransPanel_02.Controls.Add(Me.Lkl_02)
        Me.TransPanel_02.Controls.Add(Me.Lkl_01)
        Me.TransPanel_02.Controls.Add(Me.Lkl_05)
        Me.TransPanel_02.Controls.Add(Me.Lkl_03)
        Me.TransPanel_02.Controls.Add(Me.Control_advertencia_1)
        Me.TransPanel_02.DATO10 = Nothing
        Me.TransPanel_02.DATO11 = Nothing
        Me.TransPanel_02.DATO11a = Nothing
        Me.TransPanel_02.DATO12 = Nothing
        Me.TransPanel_02.DATO3 = Nothing
        Me.TransPanel_02.DATO8 = Nothing
        Me.TransPanel_02.DATO9 = Nothing
        Me.TransPanel_02.Location = New System.Drawing.Point(360, 0)
        Me.TransPanel_02.Name = "TransPanel_02"
        Me.TransPanel_02.Size = New System.Drawing.Size(424, 372)
        Me.TransPanel_02.TabIndex = 100
        Me.TransPanel_02.Visible = False
        '
        'Lkl_07
        '
        Me.Lkl_07.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Lkl_07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lkl_07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_07.LinkArea = New System.Windows.Forms.LinkArea(0, 59)
        Me.Lkl_07.LinkColor = System.Drawing.Color.Black
        Me.Lkl_07.Location = New System.Drawing.Point(-1, -1)
        Me.Lkl_07.Name = "Lkl_07"
        Me.Lkl_07.Size = New System.Drawing.Size(424, 30)
        Me.Lkl_07.TabIndex = 346
        Me.Lkl_07.TabStop = True
        Me.Lkl_07.Text = "Cálculo de Conductos de extracción para ventilación híbrida"
        Me.Lkl_07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_ir_a_01
        '
        Me.Control_ir_a_01.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Control_ir_a_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Control_ir_a_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_01.Location = New System.Drawing.Point(394, 72)
        Me.Control_ir_a_01.Name = "Control_ir_a_01"
        Me.Control_ir_a_01.Size = New System.Drawing.Size(32, 24)
        Me.Control_ir_a_01.TabIndex = 345
        Me.ToolTip_01.SetToolTip(Me.Control_ir_a_01, "Pulse sobre la imagen, para modificar la zona térmica")
        '
        'Txt_05
        '
        Me.Txt_05.AutoSize = False
        Me.Txt_05.BackColor = System.Drawing.Color.White
        Me.Txt_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_05.Location = New System.Drawing.Point(228, 205)
        Me.Txt_05.Name = "Txt_05"
        Me.Txt_05.Size = New System.Drawing.Size(164, 20)
        Me.Txt_05.TabIndex = 112
        Me.Txt_05.Text = ""
        Me.Txt_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_04
        '
        Me.Txt_04.AutoSize = False
        Me.Txt_04.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Txt_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_04.Location = New System.Drawing.Point(228, 171)
        Me.Txt_04.Name = "Txt_04"
        Me.Txt_04.ReadOnly = True
        Me.Txt_04.Size = New System.Drawing.Size(164, 20)
        Me.Txt_04.TabIndex = 110
        Me.Txt_04.Text = ""
        Me.Txt_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_03
        '
        Me.Txt_03.AutoSize = False
        Me.Txt_03.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Txt_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_03.Location = New System.Drawing.Point(228, 143)
        Me.Txt_03.Name = "Txt_03"
        Me.Txt_03.ReadOnly = True
        Me.Txt_03.Size = New System.Drawing.Size(164, 20)
        Me.Txt_03.TabIndex = 109
        Me.Txt_03.Text = ""
        Me.Txt_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_02
        '
        Me.Txt_02.AutoSize = False
        Me.Txt_02.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Txt_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_02.Location = New System.Drawing.Point(228, 75)
        Me.Txt_02.Name = "Txt_02"
        Me.Txt_02.ReadOnly = True
        Me.Txt_02.Size = New System.Drawing.Size(164, 20)
        Me.Txt_02.TabIndex = 107
        Me.Txt_02.Text = ""
        Me.Txt_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_01
        '
        Me.Txt_01.AutoSize = False
        Me.Txt_01.BackColor = System.Drawing.Color.White
        Me.Txt_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_01.Location = New System.Drawing.Point(228, 47)
        Me.Txt_01.Name = "Txt_01"
        Me.Txt_01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_01.Size = New System.Drawing.Size(164, 20)
        Me.Txt_01.TabIndex = 104
        Me.Txt_01.Text = ""
        Me.Txt_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ccf_03
        '
        Me.ccf_03.BorderColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.ccf_03.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_03.DropDownWidth = 164
        Me.ccf_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccf_03.ItemHeight = 14
        Me.ccf_03.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", ">8"})
        Me.ccf_03.Location = New System.Drawing.Point(228, 108)
        Me.ccf_03.MaxDropDownItems = 12
        Me.ccf_03.Name = "ccf_03"
        Me.ccf_03.Size = New System.Drawing.Size(164, 22)
        Me.ccf_03.TabIndex = 100
        '
        'TPanel_P01_01
        '
        Me.TPanel_P01_01.Alto_fijo = 135
        Me.TPanel_P01_01.Ancho_fijo = 390
        Me.TPanel_P01_01.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TPanel_P01_01.Controls.Add(Me.Groupb30)
        Me.TPanel_P01_01.DATO10 = Nothing
        Me.TPanel_P01_01.DATO11 = Nothing
        Me.TPanel_P01_01.DATO11a = Nothing
        Me.TPanel_P01_01.DATO12 = Nothing
        Me.TPanel_P01_01.DATO3 = Nothing
        Me.TPanel_P01_01.DATO8 = Nothing
        Me.TPanel_P01_01.DATO9 = Nothing
        Me.TPanel_P01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P01_01.Location = New System.Drawing.Point(4, 234)
        Me.TPanel_P01_01.Name = "TPanel_P01_01"
        Me.TPanel_P01_01.Size = New System.Drawing.Size(390, 135)
        Me.TPanel_P01_01.TabIndex = 190
        '
        'Groupb30
        '
        Me.Groupb30.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Groupb30.BorderColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Groupb30.Controls.Add(Me.TPanel_P01_01_01)
        Me.Groupb30.Controls.Add(Me.Radio_01_Si)
        Me.Groupb30.Controls.Add(Me.Radio_01_No)
        Me.Groupb30.Controls.Add(Me.Label25)
        Me.Groupb30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb30.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb30.Name = "Groupb30"
        Me.Groupb30.Size = New System.Drawing.Size(391, 144)
        Me.Groupb30.TabIndex = 166
        Me.Groupb30.TabStop = False
        Me.Groupb30.Text = Nothing
        '
        'TPanel_P01_01_01
        '
        Me.TPanel_P01_01_01.Alto_fijo = 71
        Me.TPanel_P01_01_01.Ancho_fijo = 358
        Me.TPanel_P01_01_01.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.TPanel_P01_01_01.Controls.Add(Me.Groupb31)
        Me.TPanel_P01_01_01.DATO10 = Nothing
        Me.TPanel_P01_01_01.DATO11 = Nothing
        Me.TPanel_P01_01_01.DATO11a = Nothing
        Me.TPanel_P01_01_01.DATO12 = Nothing
        Me.TPanel_P01_01_01.DATO3 = Nothing
        Me.TPanel_P01_01_01.DATO8 = Nothing
        Me.TPanel_P01_01_01.DATO9 = Nothing
        Me.TPanel_P01_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P01_01_01.Location = New System.Drawing.Point(18, 50)
        Me.TPanel_P01_01_01.Name = "TPanel_P01_01_01"
        Me.TPanel_P01_01_01.Size = New System.Drawing.Size(358, 71)
        Me.TPanel_P01_01_01.TabIndex = 171
        Me.TPanel_P01_01_01.Visible = False
        '
        'Groupb31
        '
        Me.Groupb31.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Groupb31.BorderColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Groupb31.Controls.Add(Me.Control_advertencia_02)
        Me.Groupb31.Controls.Add(Me.Label24)
        Me.Groupb31.Controls.Add(Me.Radio_01_Si_01_Si)
        Me.Groupb31.Controls.Add(Me.Radio_01_Si_01_No)
        Me.Groupb31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb31.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb31.Name = "Groupb31"
        Me.Groupb31.Size = New System.Drawing.Size(360, 80)
        Me.Groupb31.TabIndex = 166
        Me.Groupb31.TabStop = False
        Me.Groupb31.Text = Nothing
        '
        'Control_advertencia_02
        '
        Me.Control_advertencia_02.BackColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Control_advertencia_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Control_advertencia_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_02.Location = New System.Drawing.Point(332, 54)
        Me.Control_advertencia_02.mensaxe = "ADVERTENCIA: ""La sección de cada ramal tiene que ser, como mínimo, igual a la mitad de la del conducto colectivo al que vierte""."
        Me.Control_advertencia_02.Name = "Control_advertencia_02"
        Me.Control_advertencia_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_02.TabIndex = 75
        Me.Control_advertencia_02.Visible = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(328, 30)
        Me.Label24.TabIndex = 73
        Me.Label24.Text = "¿La sección de cada ramal será, como mínimo, igual a la mitad de la del conducto colectivo al que vierte?"
        '
        'Radio_01_Si_01_Si
        '
        Me.Radio_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.Radio_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_Si_01_Si.Checked = True
        Me.Radio_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_Si_01_Si.Location = New System.Drawing.Point(16, 42)
        Me.Radio_01_Si_01_Si.Name = "Radio_01_Si_01_Si"
        Me.Radio_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_01_Si_01_Si.TabIndex = 0
        Me.Radio_01_Si_01_Si.TabStop = True
        Me.Radio_01_Si_01_Si.Tag = ""
        Me.Radio_01_Si_01_Si.Text = "Si"
        '
        'Radio_01_Si_01_No
        '
        Me.Radio_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.Radio_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_Si_01_No.Location = New System.Drawing.Point(16, 58)
        Me.Radio_01_Si_01_No.Name = "Radio_01_Si_01_No"
        Me.Radio_01_Si_01_No.sAdvertencia = "Control_advertencia_02"
        Me.Radio_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_01_Si_01_No.TabIndex = 1
        Me.Radio_01_Si_01_No.Tag = ""
        Me.Radio_01_Si_01_No.Text = "No"
        '
        'Radio_01_Si
        '
        Me.Radio_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.Radio_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_01_Si.Name = "Radio_01_Si"
        Me.Radio_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_01_Si.sPanel = "TPanel_P01_01_01"
        Me.Radio_01_Si.TabIndex = 0
        Me.Radio_01_Si.Tag = ""
        Me.Radio_01_Si.Text = "Si"
        '
        'Radio_01_No
        '
        Me.Radio_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(46, Byte), CType(94, Byte), CType(124, Byte))
        Me.Radio_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_No.Checked = True
        Me.Radio_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_No.Location = New System.Drawing.Point(16, 122)
        Me.Radio_01_No.Name = "Radio_01_No"
        Me.Radio_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_01_No.TabIndex = 1
        Me.Radio_01_No.TabStop = True
        Me.Radio_01_No.Tag = ""
        Me.Radio_01_No.Text = "No"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(342, 16)
        Me.Label25.TabIndex = 73
        Me.Label25.Text = "¿Es un ramal que vierte a un conducto colectivo?"
        '
        'Lkl_06
        '
        Me.Lkl_06.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Lkl_06.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_06.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_06.LinkColor = System.Drawing.Color.Black
        Me.Lkl_06.Location = New System.Drawing.Point(4, 198)
        Me.Lkl_06.Name = "Lkl_06"
        Me.Lkl_06.Size = New System.Drawing.Size(224, 34)
        Me.Lkl_06.TabIndex = 111
        Me.Lkl_06.Text = "Sección de los conductos de extracción de proyecto (cm²):"
        Me.Lkl_06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_04
        '
        Me.Lkl_04.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Lkl_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_04.LinkArea = New System.Windows.Forms.LinkArea(0, 15)
        Me.Lkl_04.LinkColor = System.Drawing.Color.Black
        Me.Lkl_04.Location = New System.Drawing.Point(4, 142)
        Me.Lkl_04.Name = "Lkl_04"
        Me.Lkl_04.Size = New System.Drawing.Size(224, 22)
        Me.Lkl_04.TabIndex = 108
        Me.Lkl_04.TabStop = True
        Me.Lkl_04.Text = "Clases de tiro:"
        Me.Lkl_04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_02
        '
        Me.Lkl_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Lkl_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_02.LinkArea = New System.Windows.Forms.LinkArea(0, 12)
        Me.Lkl_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_02.Location = New System.Drawing.Point(4, 74)
        Me.Lkl_02.Name = "Lkl_02"
        Me.Lkl_02.Size = New System.Drawing.Size(224, 22)
        Me.Lkl_02.TabIndex = 106
        Me.Lkl_02.TabStop = True
        Me.Lkl_02.Text = "Zona térmica:"
        Me.Lkl_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_01
        '
        Me.Lkl_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Lkl_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_01.LinkArea = New System.Windows.Forms.LinkArea(0, 53)
        Me.Lkl_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_01.Location = New System.Drawing.Point(4, 40)
        Me.Lkl_01.Name = "Lkl_01"
        Me.Lkl_01.Size = New System.Drawing.Size(224, 34)
        Me.Lkl_01.TabIndex = 103
        Me.Lkl_01.TabStop = True
        Me.Lkl_01.Text = "Caudal de aire en el tramo del conducto en l/s (Qvt):"
        Me.Lkl_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_05
        '
        Me.Lkl_05.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Lkl_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_05.LinkArea = New System.Windows.Forms.LinkArea(0, 74)
        Me.Lkl_05.LinkColor = System.Drawing.Color.Black
        Me.Lkl_05.Location = New System.Drawing.Point(4, 164)
        Me.Lkl_05.Name = "Lkl_05"
        Me.Lkl_05.Size = New System.Drawing.Size(224, 34)
        Me.Lkl_05.TabIndex = 101
        Me.Lkl_05.TabStop = True
        Me.Lkl_05.Text = "Sección de los conductos de extracción mínima según HS3 (cm²) (HS3 4.2.1):"
        Me.Lkl_05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_03
        '
        Me.Lkl_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Lkl_03.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lkl_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_03.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_03.Location = New System.Drawing.Point(4, 96)
        Me.Lkl_03.Name = "Lkl_03"
        Me.Lkl_03.Size = New System.Drawing.Size(224, 46)
        Me.Lkl_03.TabIndex = 99
        Me.Lkl_03.Text = "Número de plantas existentes entre la más baja que vierte al conducto y la última, ambas incluidas:"
        Me.Lkl_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip_01
        '
        Me.ToolTip_01.AutoPopDelay = 5000
        Me.ToolTip_01.InitialDelay = 500
        Me.ToolTip_01.ReshowDelay = 1
        '
        'Control_cond_extraccion_hib_HS3
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel_01)
        Me.Controls.Add(Me.TransPanel_02)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_cond_extraccion_hib_HS3"
        Me.Size = New System.Drawing.Size(786, 404)
        Me.Panel_01.ResumeLayout(False)
        Me.TransPanel_02.ResumeLayout(False)
        Me.TPanel_P01_01.ResumeLayout(False)
        Me.Groupb30.ResumeLayout(False)
        Me.TPanel_P01_01_01.ResumeLayout(False)
        Me.Groupb31.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_nome_zona_de_risco_especial As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia_1 As controles.control_advertencia
    Friend WithEvents TransPanel_02 As controles.TransPanel
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Lkl_Eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Engadir As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_01 As System.Windows.Forms.TextBox
    Friend WithEvents Lkl_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_02 As System.Windows.Forms.TextBox
    Friend WithEvents Lkl_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_04 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_05 As System.Windows.Forms.LinkLabel
    Friend WithEvents ccf_03 As controles.control_combo_flat
    Friend WithEvents Lkl_06 As System.Windows.Forms.LinkLabel
    Friend WithEvents TPanel_P01_01 As controles.TransPanel
    Friend WithEvents Groupb30 As controles.Groupb
    Friend WithEvents TPanel_P01_01_01 As controles.TransPanel
    Friend WithEvents Groupb31 As controles.Groupb
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents pnl_principal As System.Windows.Forms.Panel
    Friend WithEvents Control_advertencia_02 As controles.control_advertencia
    Friend WithEvents Radio_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_01_No As controles.control_radio_flat
    Friend WithEvents Control_ir_a_01 As controles.Control_ir_a
    Friend WithEvents Txt_04 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_03 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_05 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip_01 As System.Windows.Forms.ToolTip
    Friend WithEvents Lkl_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_07 As System.Windows.Forms.LinkLabel
End Class
