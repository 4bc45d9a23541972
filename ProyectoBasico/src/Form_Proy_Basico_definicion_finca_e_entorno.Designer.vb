<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Proy_Basico_definicion_finca_e_entorno
    Inherits formulario_resx.form_resx

    'Form overrides dispose to clean up the component list.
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

    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Pnl_01 As System.Windows.Forms.Panel
    Friend WithEvents Pnl_02 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Pnl_03 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Pnl_05 As System.Windows.Forms.Panel
    Friend WithEvents Pnl_04 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Pnl_07 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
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
    Friend WithEvents ck_sur_1 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_norte_3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_norte_2 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_norte_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tb_linde_O As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tb_linde_E As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tb_linde_S As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tb_linde_N As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tb_superficie_parcela As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Groupb40 As controles.Groupb
    Friend WithEvents Groupb3 As controles.Groupb
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Radio_02_No As controles.control_radio_flat
    Friend WithEvents Radio_01_Si As controles.control_radio_flat
    Friend WithEvents Pnl_08_invisible As System.Windows.Forms.Panel
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    Friend WithEvents Btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents TextControl_03 As controles.TextControl_01
    Friend WithEvents TextControl_07 As controles.TextControl_01
    Friend WithEvents TextControl_02 As controles.TextControl_01
    Friend WithEvents TextControl_05 As controles.TextControl_01
    Friend WithEvents TextControl_04 As controles.TextControl_01
    Friend WithEvents TextControl_01 As controles.TextControl_01
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proy_Basico_definicion_finca_e_entorno))
        Me.Label1 = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.Btn_rematar = New System.Windows.Forms.Button
        Me.btn_grabar_datos = New System.Windows.Forms.Button
        Me.Btn_visualizar = New System.Windows.Forms.Button
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.LinkLabel_siguiente = New System.Windows.Forms.LinkLabel
        Me.LinkLabel_anterior = New System.Windows.Forms.LinkLabel
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Pnl_01 = New System.Windows.Forms.Panel
        Me.TextControl_01 = New controles.TextControl_01
        Me.Label83 = New System.Windows.Forms.Label
        Me.Pnl_02 = New System.Windows.Forms.Panel
        Me.TextControl_02 = New controles.TextControl_01
        Me.Label2 = New System.Windows.Forms.Label
        Me.Pnl_03 = New System.Windows.Forms.Panel
        Me.TextControl_03 = New controles.TextControl_01
        Me.Label3 = New System.Windows.Forms.Label
        Me.Pnl_05 = New System.Windows.Forms.Panel
        Me.Groupb3 = New controles.Groupb
        Me.Label12 = New System.Windows.Forms.Label
        Me.Radio_01_Si = New controles.control_radio_flat
        Me.Radio_02_No = New controles.control_radio_flat
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextControl_05 = New controles.TextControl_01
        Me.Pnl_04 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextControl_04 = New controles.TextControl_01
        Me.Pnl_07 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.tb_superficie_parcela = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Groupb40 = New controles.Groupb
        Me.TextControl_07 = New controles.TextControl_01
        Me.Label8 = New System.Windows.Forms.Label
        Me.tb_linde_N = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.tb_linde_O = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.ck_norte_1 = New System.Windows.Forms.CheckBox
        Me.ck_norte_2 = New System.Windows.Forms.CheckBox
        Me.ck_norte_3 = New System.Windows.Forms.CheckBox
        Me.ck_sur_1 = New System.Windows.Forms.CheckBox
        Me.ck_sur_2 = New System.Windows.Forms.CheckBox
        Me.ck_sur_3 = New System.Windows.Forms.CheckBox
        Me.ck_este_1 = New System.Windows.Forms.CheckBox
        Me.ck_este_2 = New System.Windows.Forms.CheckBox
        Me.ck_este_3 = New System.Windows.Forms.CheckBox
        Me.ck_oeste_1 = New System.Windows.Forms.CheckBox
        Me.ck_oeste_2 = New System.Windows.Forms.CheckBox
        Me.ck_oeste_3 = New System.Windows.Forms.CheckBox
        Me.tb_norte_otros = New System.Windows.Forms.TextBox
        Me.tb_sur_otros = New System.Windows.Forms.TextBox
        Me.tb_este_otros = New System.Windows.Forms.TextBox
        Me.tb_oeste_otros = New System.Windows.Forms.TextBox
        Me.tb_linde_E = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.tb_linde_S = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Pnl_08_invisible = New System.Windows.Forms.Panel
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.WinRoundPanel1.SuspendLayout()
        Me.Pnl_01.SuspendLayout()
        Me.Pnl_02.SuspendLayout()
        Me.Pnl_03.SuspendLayout()
        Me.Pnl_05.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.Pnl_04.SuspendLayout()
        Me.Pnl_07.SuspendLayout()
        Me.Groupb40.SuspendLayout()
        Me.Pnl_08_invisible.SuspendLayout()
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
        Me.Label1.Text = "Datos de la finca y entorno físico"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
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
        Me.WinRoundPanel1.TabIndex = 50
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
        Me.progressCaracteristicas.PasosTotales = 6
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
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'Pnl_01
        '
        Me.Pnl_01.Controls.Add(Me.TextControl_01)
        Me.Pnl_01.Controls.Add(Me.Label83)
        Me.Pnl_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_01.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_01.Name = "Pnl_01"
        Me.Pnl_01.Size = New System.Drawing.Size(817, 520)
        Me.Pnl_01.TabIndex = 20
        '
        'TextControl_01
        '
        Me.TextControl_01.Location = New System.Drawing.Point(16, 88)
        Me.TextControl_01.Name = "TextControl_01"
        Me.TextControl_01.Size = New System.Drawing.Size(783, 400)
        Me.TextControl_01.TabIndex = 21
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.White
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(16, 8)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(783, 40)
        Me.Label83.TabIndex = 128
        Me.Label83.Text = "Situación"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_02
        '
        Me.Pnl_02.Controls.Add(Me.TextControl_02)
        Me.Pnl_02.Controls.Add(Me.Label2)
        Me.Pnl_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_02.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_02.Name = "Pnl_02"
        Me.Pnl_02.Size = New System.Drawing.Size(817, 520)
        Me.Pnl_02.TabIndex = 14
        '
        'TextControl_02
        '
        Me.TextControl_02.Location = New System.Drawing.Point(16, 88)
        Me.TextControl_02.Name = "TextControl_02"
        Me.TextControl_02.Size = New System.Drawing.Size(783, 400)
        Me.TextControl_02.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(783, 40)
        Me.Label2.TabIndex = 128
        Me.Label2.Text = "Forma"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_03
        '
        Me.Pnl_03.Controls.Add(Me.TextControl_03)
        Me.Pnl_03.Controls.Add(Me.Label3)
        Me.Pnl_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_03.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_03.Name = "Pnl_03"
        Me.Pnl_03.Size = New System.Drawing.Size(817, 520)
        Me.Pnl_03.TabIndex = 10
        '
        'TextControl_03
        '
        Me.TextControl_03.Location = New System.Drawing.Point(16, 88)
        Me.TextControl_03.Name = "TextControl_03"
        Me.TextControl_03.Size = New System.Drawing.Size(783, 400)
        Me.TextControl_03.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(16, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(783, 40)
        Me.Label3.TabIndex = 128
        Me.Label3.Text = "Orientación"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_05
        '
        Me.Pnl_05.Controls.Add(Me.Groupb3)
        Me.Pnl_05.Controls.Add(Me.Label4)
        Me.Pnl_05.Controls.Add(Me.TextControl_05)
        Me.Pnl_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_05.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_05.Name = "Pnl_05"
        Me.Pnl_05.Size = New System.Drawing.Size(817, 520)
        Me.Pnl_05.TabIndex = 16
        '
        'Groupb3
        '
        Me.Groupb3.BorderColor = System.Drawing.Color.Black
        Me.Groupb3.Controls.Add(Me.Label12)
        Me.Groupb3.Controls.Add(Me.Radio_01_Si)
        Me.Groupb3.Controls.Add(Me.Radio_02_No)
        Me.Groupb3.Location = New System.Drawing.Point(45, 64)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(725, 79)
        Me.Groupb3.TabIndex = 316
        Me.Groupb3.TabStop = False
        Me.Groupb3.Text = Nothing
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(560, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "¿Existe informe geotécnico?"
        '
        'Radio_01_Si
        '
        Me.Radio_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_01_Si.Name = "Radio_01_Si"
        Me.Radio_01_Si.Size = New System.Drawing.Size(240, 20)
        Me.Radio_01_Si.TabIndex = 3
        Me.Radio_01_Si.Tag = "1"
        Me.Radio_01_Si.Text = "Si"
        '
        'Radio_02_No
        '
        Me.Radio_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_02_No.Checked = True
        Me.Radio_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_02_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_02_No.Location = New System.Drawing.Point(16, 47)
        Me.Radio_02_No.Name = "Radio_02_No"
        Me.Radio_02_No.Size = New System.Drawing.Size(232, 20)
        Me.Radio_02_No.TabIndex = 2
        Me.Radio_02_No.TabStop = True
        Me.Radio_02_No.Tag = "2"
        Me.Radio_02_No.Text = "No"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(45, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(725, 40)
        Me.Label4.TabIndex = 128
        Me.Label4.Text = "Topografía"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextControl_05
        '
        Me.TextControl_05.Location = New System.Drawing.Point(45, 160)
        Me.TextControl_05.Name = "TextControl_05"
        Me.TextControl_05.Size = New System.Drawing.Size(725, 350)
        Me.TextControl_05.TabIndex = 17
        '
        'Pnl_04
        '
        Me.Pnl_04.Controls.Add(Me.Label5)
        Me.Pnl_04.Controls.Add(Me.TextControl_04)
        Me.Pnl_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_04.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_04.Name = "Pnl_04"
        Me.Pnl_04.Size = New System.Drawing.Size(817, 520)
        Me.Pnl_04.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(783, 40)
        Me.Label5.TabIndex = 128
        Me.Label5.Text = "Superficie"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextControl_04
        '
        Me.TextControl_04.Location = New System.Drawing.Point(16, 88)
        Me.TextControl_04.Name = "TextControl_04"
        Me.TextControl_04.Size = New System.Drawing.Size(783, 400)
        Me.TextControl_04.TabIndex = 19
        '
        'Pnl_07
        '
        Me.Pnl_07.Controls.Add(Me.Label7)
        Me.Pnl_07.Controls.Add(Me.tb_superficie_parcela)
        Me.Pnl_07.Controls.Add(Me.Label17)
        Me.Pnl_07.Controls.Add(Me.Groupb40)
        Me.Pnl_07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_07.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_07.Name = "Pnl_07"
        Me.Pnl_07.Size = New System.Drawing.Size(817, 520)
        Me.Pnl_07.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(15, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(783, 40)
        Me.Label7.TabIndex = 128
        Me.Label7.Text = "Lindes"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_superficie_parcela
        '
        Me.tb_superficie_parcela.AutoSize = False
        Me.tb_superficie_parcela.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_superficie_parcela.Location = New System.Drawing.Point(304, 72)
        Me.tb_superficie_parcela.Name = "tb_superficie_parcela"
        Me.tb_superficie_parcela.Size = New System.Drawing.Size(124, 20)
        Me.tb_superficie_parcela.TabIndex = 6
        Me.tb_superficie_parcela.Tag = "18"
        Me.tb_superficie_parcela.Text = ""
        Me.tb_superficie_parcela.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(16, 72)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(288, 20)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "La superficie de la parcela es de (m²):"
        '
        'Groupb40
        '
        Me.Groupb40.BorderColor = System.Drawing.Color.Black
        Me.Groupb40.Controls.Add(Me.TextControl_07)
        Me.Groupb40.Controls.Add(Me.Label8)
        Me.Groupb40.Controls.Add(Me.tb_linde_N)
        Me.Groupb40.Controls.Add(Me.Label11)
        Me.Groupb40.Controls.Add(Me.Label10)
        Me.Groupb40.Controls.Add(Me.tb_linde_O)
        Me.Groupb40.Controls.Add(Me.Label14)
        Me.Groupb40.Controls.Add(Me.Label15)
        Me.Groupb40.Controls.Add(Me.Label16)
        Me.Groupb40.Controls.Add(Me.ck_norte_1)
        Me.Groupb40.Controls.Add(Me.ck_norte_2)
        Me.Groupb40.Controls.Add(Me.ck_norte_3)
        Me.Groupb40.Controls.Add(Me.ck_sur_1)
        Me.Groupb40.Controls.Add(Me.ck_sur_2)
        Me.Groupb40.Controls.Add(Me.ck_sur_3)
        Me.Groupb40.Controls.Add(Me.ck_este_1)
        Me.Groupb40.Controls.Add(Me.ck_este_2)
        Me.Groupb40.Controls.Add(Me.ck_este_3)
        Me.Groupb40.Controls.Add(Me.ck_oeste_1)
        Me.Groupb40.Controls.Add(Me.ck_oeste_2)
        Me.Groupb40.Controls.Add(Me.ck_oeste_3)
        Me.Groupb40.Controls.Add(Me.tb_norte_otros)
        Me.Groupb40.Controls.Add(Me.tb_sur_otros)
        Me.Groupb40.Controls.Add(Me.tb_este_otros)
        Me.Groupb40.Controls.Add(Me.tb_oeste_otros)
        Me.Groupb40.Controls.Add(Me.tb_linde_E)
        Me.Groupb40.Controls.Add(Me.Label9)
        Me.Groupb40.Controls.Add(Me.tb_linde_S)
        Me.Groupb40.Controls.Add(Me.Label13)
        Me.Groupb40.Controls.Add(Me.TextBox6)
        Me.Groupb40.Controls.Add(Me.TextBox5)
        Me.Groupb40.Controls.Add(Me.TextBox7)
        Me.Groupb40.Controls.Add(Me.TextBox4)
        Me.Groupb40.Controls.Add(Me.TextBox3)
        Me.Groupb40.Controls.Add(Me.TextBox2)
        Me.Groupb40.Controls.Add(Me.TextBox1)
        Me.Groupb40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb40.Location = New System.Drawing.Point(16, 104)
        Me.Groupb40.Name = "Groupb40"
        Me.Groupb40.Size = New System.Drawing.Size(784, 392)
        Me.Groupb40.TabIndex = 316
        Me.Groupb40.TabStop = False
        Me.Groupb40.Text = "Lindes"
        '
        'TextControl_07
        '
        Me.TextControl_07.Location = New System.Drawing.Point(16, 208)
        Me.TextControl_07.Name = "TextControl_07"
        Me.TextControl_07.Size = New System.Drawing.Size(744, 168)
        Me.TextControl_07.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(24, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(224, 20)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Linde SUR:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_linde_N
        '
        Me.tb_linde_N.AutoSize = False
        Me.tb_linde_N.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_linde_N.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_linde_N.Location = New System.Drawing.Point(288, 88)
        Me.tb_linde_N.Name = "tb_linde_N"
        Me.tb_linde_N.Size = New System.Drawing.Size(124, 20)
        Me.tb_linde_N.TabIndex = 9
        Me.tb_linde_N.Tag = "19"
        Me.tb_linde_N.Text = ""
        Me.tb_linde_N.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(24, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(224, 20)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Linde NORTE:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(24, 160)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(224, 20)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Linde OESTE:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_linde_O
        '
        Me.tb_linde_O.AutoSize = False
        Me.tb_linde_O.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_linde_O.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_linde_O.Location = New System.Drawing.Point(288, 160)
        Me.tb_linde_O.Name = "tb_linde_O"
        Me.tb_linde_O.Size = New System.Drawing.Size(124, 20)
        Me.tb_linde_O.TabIndex = 15
        Me.tb_linde_O.Tag = "22"
        Me.tb_linde_O.Text = ""
        Me.tb_linde_O.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(408, 55)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(84, 24)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "Propietario"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(488, 55)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 24)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = " Escritura de la propiedad"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(576, 55)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(84, 24)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Otros"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ck_norte_1
        '
        Me.ck_norte_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_norte_1.Location = New System.Drawing.Point(440, 90)
        Me.ck_norte_1.Name = "ck_norte_1"
        Me.ck_norte_1.Size = New System.Drawing.Size(16, 16)
        Me.ck_norte_1.TabIndex = 20
        Me.ck_norte_1.Tag = "2"
        Me.ck_norte_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ck_norte_2
        '
        Me.ck_norte_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_norte_2.Location = New System.Drawing.Point(520, 90)
        Me.ck_norte_2.Name = "ck_norte_2"
        Me.ck_norte_2.Size = New System.Drawing.Size(16, 16)
        Me.ck_norte_2.TabIndex = 21
        Me.ck_norte_2.Tag = "2"
        '
        'ck_norte_3
        '
        Me.ck_norte_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_norte_3.Location = New System.Drawing.Point(608, 90)
        Me.ck_norte_3.Name = "ck_norte_3"
        Me.ck_norte_3.Size = New System.Drawing.Size(16, 16)
        Me.ck_norte_3.TabIndex = 22
        Me.ck_norte_3.Tag = "3"
        '
        'ck_sur_1
        '
        Me.ck_sur_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_sur_1.Location = New System.Drawing.Point(440, 114)
        Me.ck_sur_1.Name = "ck_sur_1"
        Me.ck_sur_1.Size = New System.Drawing.Size(16, 16)
        Me.ck_sur_1.TabIndex = 23
        Me.ck_sur_1.Tag = "4"
        '
        'ck_sur_2
        '
        Me.ck_sur_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_sur_2.Location = New System.Drawing.Point(520, 114)
        Me.ck_sur_2.Name = "ck_sur_2"
        Me.ck_sur_2.Size = New System.Drawing.Size(16, 16)
        Me.ck_sur_2.TabIndex = 24
        Me.ck_sur_2.Tag = "5"
        '
        'ck_sur_3
        '
        Me.ck_sur_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_sur_3.Location = New System.Drawing.Point(608, 114)
        Me.ck_sur_3.Name = "ck_sur_3"
        Me.ck_sur_3.Size = New System.Drawing.Size(16, 16)
        Me.ck_sur_3.TabIndex = 25
        Me.ck_sur_3.Tag = "6"
        '
        'ck_este_1
        '
        Me.ck_este_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_este_1.Location = New System.Drawing.Point(440, 138)
        Me.ck_este_1.Name = "ck_este_1"
        Me.ck_este_1.Size = New System.Drawing.Size(16, 16)
        Me.ck_este_1.TabIndex = 26
        Me.ck_este_1.Tag = "7"
        '
        'ck_este_2
        '
        Me.ck_este_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_este_2.Location = New System.Drawing.Point(520, 138)
        Me.ck_este_2.Name = "ck_este_2"
        Me.ck_este_2.Size = New System.Drawing.Size(16, 16)
        Me.ck_este_2.TabIndex = 27
        Me.ck_este_2.Tag = "8"
        '
        'ck_este_3
        '
        Me.ck_este_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_este_3.Location = New System.Drawing.Point(608, 138)
        Me.ck_este_3.Name = "ck_este_3"
        Me.ck_este_3.Size = New System.Drawing.Size(16, 16)
        Me.ck_este_3.TabIndex = 28
        Me.ck_este_3.Tag = "9"
        '
        'ck_oeste_1
        '
        Me.ck_oeste_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_oeste_1.Location = New System.Drawing.Point(440, 162)
        Me.ck_oeste_1.Name = "ck_oeste_1"
        Me.ck_oeste_1.Size = New System.Drawing.Size(16, 16)
        Me.ck_oeste_1.TabIndex = 29
        Me.ck_oeste_1.Tag = "10"
        '
        'ck_oeste_2
        '
        Me.ck_oeste_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_oeste_2.Location = New System.Drawing.Point(520, 162)
        Me.ck_oeste_2.Name = "ck_oeste_2"
        Me.ck_oeste_2.Size = New System.Drawing.Size(16, 16)
        Me.ck_oeste_2.TabIndex = 30
        Me.ck_oeste_2.Tag = "12"
        '
        'ck_oeste_3
        '
        Me.ck_oeste_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ck_oeste_3.Location = New System.Drawing.Point(608, 162)
        Me.ck_oeste_3.Name = "ck_oeste_3"
        Me.ck_oeste_3.Size = New System.Drawing.Size(16, 16)
        Me.ck_oeste_3.TabIndex = 31
        Me.ck_oeste_3.Tag = "13"
        '
        'tb_norte_otros
        '
        Me.tb_norte_otros.AutoSize = False
        Me.tb_norte_otros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_norte_otros.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_norte_otros.Location = New System.Drawing.Point(640, 88)
        Me.tb_norte_otros.Name = "tb_norte_otros"
        Me.tb_norte_otros.Size = New System.Drawing.Size(124, 20)
        Me.tb_norte_otros.TabIndex = 32
        Me.tb_norte_otros.Tag = "14"
        Me.tb_norte_otros.Text = ""
        Me.tb_norte_otros.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tb_norte_otros.Visible = False
        '
        'tb_sur_otros
        '
        Me.tb_sur_otros.AutoSize = False
        Me.tb_sur_otros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_sur_otros.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_sur_otros.Location = New System.Drawing.Point(640, 112)
        Me.tb_sur_otros.Name = "tb_sur_otros"
        Me.tb_sur_otros.Size = New System.Drawing.Size(124, 20)
        Me.tb_sur_otros.TabIndex = 33
        Me.tb_sur_otros.Tag = "15"
        Me.tb_sur_otros.Text = ""
        Me.tb_sur_otros.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tb_sur_otros.Visible = False
        '
        'tb_este_otros
        '
        Me.tb_este_otros.AutoSize = False
        Me.tb_este_otros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_este_otros.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_este_otros.Location = New System.Drawing.Point(640, 136)
        Me.tb_este_otros.Name = "tb_este_otros"
        Me.tb_este_otros.Size = New System.Drawing.Size(124, 20)
        Me.tb_este_otros.TabIndex = 34
        Me.tb_este_otros.Tag = "16"
        Me.tb_este_otros.Text = ""
        Me.tb_este_otros.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tb_este_otros.Visible = False
        '
        'tb_oeste_otros
        '
        Me.tb_oeste_otros.AutoSize = False
        Me.tb_oeste_otros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_oeste_otros.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_oeste_otros.Location = New System.Drawing.Point(640, 160)
        Me.tb_oeste_otros.Name = "tb_oeste_otros"
        Me.tb_oeste_otros.Size = New System.Drawing.Size(124, 20)
        Me.tb_oeste_otros.TabIndex = 35
        Me.tb_oeste_otros.Tag = "17"
        Me.tb_oeste_otros.Text = ""
        Me.tb_oeste_otros.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tb_oeste_otros.Visible = False
        '
        'tb_linde_E
        '
        Me.tb_linde_E.AutoSize = False
        Me.tb_linde_E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_linde_E.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_linde_E.Location = New System.Drawing.Point(288, 136)
        Me.tb_linde_E.Name = "tb_linde_E"
        Me.tb_linde_E.Size = New System.Drawing.Size(124, 20)
        Me.tb_linde_E.TabIndex = 13
        Me.tb_linde_E.Tag = "21"
        Me.tb_linde_E.Text = ""
        Me.tb_linde_E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(24, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(224, 20)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Linde ESTE:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb_linde_S
        '
        Me.tb_linde_S.AutoSize = False
        Me.tb_linde_S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_linde_S.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_linde_S.Location = New System.Drawing.Point(288, 112)
        Me.tb_linde_S.Name = "tb_linde_S"
        Me.tb_linde_S.Size = New System.Drawing.Size(124, 20)
        Me.tb_linde_S.TabIndex = 11
        Me.tb_linde_S.Tag = "20"
        Me.tb_linde_S.Text = ""
        Me.tb_linde_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(416, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(216, 20)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "Datos obtidos por:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox6
        '
        Me.TextBox6.AutoSize = False
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(288, 112)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(124, 20)
        Me.TextBox6.TabIndex = 11
        Me.TextBox6.Text = ""
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.AutoSize = False
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(288, 136)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(124, 20)
        Me.TextBox5.TabIndex = 13
        Me.TextBox5.Text = ""
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.AutoSize = False
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(288, 160)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(124, 20)
        Me.TextBox7.TabIndex = 15
        Me.TextBox7.Text = ""
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.AutoSize = False
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(640, 160)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(124, 20)
        Me.TextBox4.TabIndex = 35
        Me.TextBox4.Text = ""
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox4.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.AutoSize = False
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(640, 136)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(124, 20)
        Me.TextBox3.TabIndex = 34
        Me.TextBox3.Text = ""
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox3.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.AutoSize = False
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(640, 112)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(124, 20)
        Me.TextBox2.TabIndex = 33
        Me.TextBox2.Text = ""
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox2.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.AutoSize = False
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(640, 88)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(124, 20)
        Me.TextBox1.TabIndex = 32
        Me.TextBox1.Text = ""
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox1.Visible = False
        '
        'Pnl_08_invisible
        '
        Me.Pnl_08_invisible.Controls.Add(Me.TextControl_08_invisible)
        Me.Pnl_08_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_08_invisible.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_08_invisible.Name = "Pnl_08_invisible"
        Me.Pnl_08_invisible.Size = New System.Drawing.Size(817, 520)
        Me.Pnl_08_invisible.TabIndex = 367
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(8, 56)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(783, 400)
        Me.TextControl_08_invisible.TabIndex = 0
        '
        'Form_Proy_Basico_definicion_finca_e_entorno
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
        Me.Controls.Add(Me.Pnl_05)
        Me.Controls.Add(Me.Pnl_04)
        Me.Controls.Add(Me.Pnl_03)
        Me.Controls.Add(Me.Pnl_02)
        Me.Controls.Add(Me.Pnl_01)
        Me.Controls.Add(Me.Pnl_08_invisible)
        Me.Controls.Add(Me.Pnl_07)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 68
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proy_Basico_definicion_finca_e_entorno"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_Estudio_Previo_def_trabajo"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Pnl_01.ResumeLayout(False)
        Me.Pnl_02.ResumeLayout(False)
        Me.Pnl_03.ResumeLayout(False)
        Me.Pnl_05.ResumeLayout(False)
        Me.Groupb3.ResumeLayout(False)
        Me.Pnl_04.ResumeLayout(False)
        Me.Pnl_07.ResumeLayout(False)
        Me.Groupb40.ResumeLayout(False)
        Me.Pnl_08_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
