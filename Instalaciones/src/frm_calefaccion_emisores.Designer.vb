<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_calefaccion_emisores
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_emisor As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents btn_aceptar As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lb_w As System.Windows.Forms.Label
    Friend WithEvents lb_exp As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pnl_marca As System.Windows.Forms.Panel
    Friend WithEvents pnl_roca As System.Windows.Forms.Panel
    Friend WithEvents pnl_usuario As System.Windows.Forms.Panel
    Friend WithEvents Lbl_usuario_nome_radiador As System.Windows.Forms.Label
    Public WithEvents ccf_usuario_nome_radiador As controles.control_combo_flat
    Friend WithEvents gbx_datos_radiador As controles.Groupb
    Friend WithEvents txt_w_h As System.Windows.Forms.TextBox
    Friend WithEvents lbl_w_h As System.Windows.Forms.Label
    Friend WithEvents LinkLabel_Eliminar_aparato As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Anhadir_Aparato As System.Windows.Forms.LinkLabel
    Friend WithEvents txt_a As System.Windows.Forms.TextBox
    Friend WithEvents txt_capacidad As System.Windows.Forms.TextBox
    Friend WithEvents txt_b As System.Windows.Forms.TextBox
    Friend WithEvents txt_c As System.Windows.Forms.TextBox
    Friend WithEvents txt_d As System.Windows.Forms.TextBox
    Friend WithEvents txt_peso As System.Windows.Forms.TextBox
    Friend WithEvents txt_w_elemento As System.Windows.Forms.TextBox
    Friend WithEvents txt_exponente As System.Windows.Forms.TextBox
    Public WithEvents ccf_marcas As controles.control_combo_flat
    Public WithEvents ccf_roca_serie As controles.control_combo_flat
    Public WithEvents ccf_roca_modelo_radiador As controles.control_combo_flat
    Friend WithEvents pnl_vacio As System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_calefaccion_emisores))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox_emisor = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.btn_aceptar = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt_a = New System.Windows.Forms.TextBox
        Me.txt_capacidad = New System.Windows.Forms.TextBox
        Me.txt_b = New System.Windows.Forms.TextBox
        Me.txt_c = New System.Windows.Forms.TextBox
        Me.txt_d = New System.Windows.Forms.TextBox
        Me.txt_peso = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txt_w_elemento = New System.Windows.Forms.TextBox
        Me.lb_w = New System.Windows.Forms.Label
        Me.txt_exponente = New System.Windows.Forms.TextBox
        Me.lb_exp = New System.Windows.Forms.Label
        Me.ccf_marcas = New controles.control_combo_flat
        Me.ccf_roca_serie = New controles.control_combo_flat
        Me.ccf_roca_modelo_radiador = New controles.control_combo_flat
        Me.Label10 = New System.Windows.Forms.Label
        Me.pnl_marca = New System.Windows.Forms.Panel
        Me.pnl_roca = New System.Windows.Forms.Panel
        Me.pnl_usuario = New System.Windows.Forms.Panel
        Me.LinkLabel_Eliminar_aparato = New System.Windows.Forms.LinkLabel
        Me.gbx_datos_radiador = New controles.Groupb
        Me.txt_w_h = New System.Windows.Forms.TextBox
        Me.lbl_w_h = New System.Windows.Forms.Label
        Me.Lbl_usuario_nome_radiador = New System.Windows.Forms.Label
        Me.ccf_usuario_nome_radiador = New controles.control_combo_flat
        Me.LinkLabel_Anhadir_Aparato = New System.Windows.Forms.LinkLabel
        Me.pnl_vacio = New System.Windows.Forms.Panel
        Me.WinRoundPanel1.SuspendLayout()
        Me.pnl_marca.SuspendLayout()
        Me.pnl_roca.SuspendLayout()
        Me.pnl_usuario.SuspendLayout()
        Me.gbx_datos_radiador.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Label1.Location = New System.Drawing.Point(240, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Emisores"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(208, 20)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Seleccione marca"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(284, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(208, 20)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Seleccione serie"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox_emisor
        '
        Me.PictureBox_emisor.Location = New System.Drawing.Point(24, 100)
        Me.PictureBox_emisor.Name = "PictureBox_emisor"
        Me.PictureBox_emisor.Size = New System.Drawing.Size(236, 208)
        Me.PictureBox_emisor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_emisor.TabIndex = 20
        Me.PictureBox_emisor.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Label3.Location = New System.Drawing.Point(24, 316)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 23)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Caracteristicas"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_aceptar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(162, 183, 201)
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(572, 502)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(116, 40)
        Me.WinRoundPanel1.TabIndex = 266
        '
        'btn_aceptar
        '
        Me.btn_aceptar.BackColor = System.Drawing.Color.White
        Me.btn_aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_aceptar.Location = New System.Drawing.Point(8, 8)
        Me.btn_aceptar.Name = "btn_aceptar"
        Me.btn_aceptar.Size = New System.Drawing.Size(100, 24)
        Me.btn_aceptar.TabIndex = 1
        Me.btn_aceptar.Text = "Aceptar"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(296, 72)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(382, 248)
        Me.PictureBox1.TabIndex = 267
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(28, 352)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.TabIndex = 268
        Me.Label4.Text = "Cota A (mm):"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(28, 376)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.TabIndex = 270
        Me.Label5.Text = "Cota B (mm):"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(28, 400)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.TabIndex = 272
        Me.Label6.Text = "Cota C (mm):"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(28, 424)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.TabIndex = 274
        Me.Label8.Text = "Cota D (mm):"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(256, 352)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 20)
        Me.Label9.TabIndex = 276
        Me.Label9.Text = "Capacidad agua:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_a
        '
        Me.txt_a.BackColor = System.Drawing.Color.White
        Me.txt_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_a.Location = New System.Drawing.Point(132, 352)
        Me.txt_a.Name = "txt_a"
        Me.txt_a.ReadOnly = True
        Me.txt_a.TabIndex = 277
        Me.txt_a.Text = ""
        '
        'txt_capacidad
        '
        Me.txt_capacidad.BackColor = System.Drawing.Color.White
        Me.txt_capacidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_capacidad.Location = New System.Drawing.Point(372, 352)
        Me.txt_capacidad.Name = "txt_capacidad"
        Me.txt_capacidad.ReadOnly = True
        Me.txt_capacidad.TabIndex = 278
        Me.txt_capacidad.Text = ""
        '
        'txt_b
        '
        Me.txt_b.BackColor = System.Drawing.Color.White
        Me.txt_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_b.Location = New System.Drawing.Point(132, 376)
        Me.txt_b.Name = "txt_b"
        Me.txt_b.ReadOnly = True
        Me.txt_b.TabIndex = 279
        Me.txt_b.Text = ""
        '
        'txt_c
        '
        Me.txt_c.BackColor = System.Drawing.Color.White
        Me.txt_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_c.Location = New System.Drawing.Point(132, 400)
        Me.txt_c.Name = "txt_c"
        Me.txt_c.ReadOnly = True
        Me.txt_c.TabIndex = 280
        Me.txt_c.Text = ""
        '
        'txt_d
        '
        Me.txt_d.BackColor = System.Drawing.Color.White
        Me.txt_d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_d.Location = New System.Drawing.Point(132, 424)
        Me.txt_d.Name = "txt_d"
        Me.txt_d.ReadOnly = True
        Me.txt_d.TabIndex = 281
        Me.txt_d.Text = ""
        '
        'txt_peso
        '
        Me.txt_peso.BackColor = System.Drawing.Color.White
        Me.txt_peso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_peso.Location = New System.Drawing.Point(372, 376)
        Me.txt_peso.Name = "txt_peso"
        Me.txt_peso.ReadOnly = True
        Me.txt_peso.TabIndex = 283
        Me.txt_peso.Text = ""
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(256, 376)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 20)
        Me.Label16.TabIndex = 282
        Me.Label16.Text = "Peso aproximado:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_w_elemento
        '
        Me.txt_w_elemento.BackColor = System.Drawing.Color.White
        Me.txt_w_elemento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_w_elemento.Location = New System.Drawing.Point(372, 400)
        Me.txt_w_elemento.Name = "txt_w_elemento"
        Me.txt_w_elemento.ReadOnly = True
        Me.txt_w_elemento.TabIndex = 285
        Me.txt_w_elemento.Text = ""
        '
        'lb_w
        '
        Me.lb_w.BackColor = System.Drawing.Color.Transparent
        Me.lb_w.Location = New System.Drawing.Point(256, 400)
        Me.lb_w.Name = "lb_w"
        Me.lb_w.Size = New System.Drawing.Size(112, 20)
        Me.lb_w.TabIndex = 284
        Me.lb_w.Text = "W/h por elemento :"
        Me.lb_w.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_exponente
        '
        Me.txt_exponente.BackColor = System.Drawing.Color.White
        Me.txt_exponente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_exponente.Location = New System.Drawing.Point(372, 424)
        Me.txt_exponente.Name = "txt_exponente"
        Me.txt_exponente.ReadOnly = True
        Me.txt_exponente.TabIndex = 287
        Me.txt_exponente.Text = ""
        '
        'lb_exp
        '
        Me.lb_exp.BackColor = System.Drawing.Color.Transparent
        Me.lb_exp.Location = New System.Drawing.Point(256, 424)
        Me.lb_exp.Name = "lb_exp"
        Me.lb_exp.Size = New System.Drawing.Size(112, 36)
        Me.lb_exp.TabIndex = 286
        Me.lb_exp.Text = "Exponente ""n"" de la carga caracteristicas:"
        Me.lb_exp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ccf_marcas
        '
        Me.ccf_marcas.BorderColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.ccf_marcas.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_marcas.Location = New System.Drawing.Point(16, 32)
        Me.ccf_marcas.Name = "ccf_marcas"
        Me.ccf_marcas.Size = New System.Drawing.Size(212, 21)
        Me.ccf_marcas.TabIndex = 288
        '
        'ccf_roca_serie
        '
        Me.ccf_roca_serie.BorderColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.ccf_roca_serie.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_roca_serie.Location = New System.Drawing.Point(284, 32)
        Me.ccf_roca_serie.Name = "ccf_roca_serie"
        Me.ccf_roca_serie.Size = New System.Drawing.Size(260, 21)
        Me.ccf_roca_serie.TabIndex = 289
        '
        'ccf_roca_modelo_radiador
        '
        Me.ccf_roca_modelo_radiador.BorderColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.ccf_roca_modelo_radiador.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_roca_modelo_radiador.Location = New System.Drawing.Point(16, 76)
        Me.ccf_roca_modelo_radiador.Name = "ccf_roca_modelo_radiador"
        Me.ccf_roca_modelo_radiador.Size = New System.Drawing.Size(212, 21)
        Me.ccf_roca_modelo_radiador.TabIndex = 290
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(208, 20)
        Me.Label10.TabIndex = 289
        Me.Label10.Text = "Seleccione modelo"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_marca
        '
        Me.pnl_marca.Controls.Add(Me.Label7)
        Me.pnl_marca.Controls.Add(Me.ccf_marcas)
        Me.pnl_marca.Location = New System.Drawing.Point(15, 30)
        Me.pnl_marca.Name = "pnl_marca"
        Me.pnl_marca.Size = New System.Drawing.Size(269, 58)
        Me.pnl_marca.TabIndex = 291
        '
        'pnl_roca
        '
        Me.pnl_roca.Controls.Add(Me.Label2)
        Me.pnl_roca.Controls.Add(Me.PictureBox_emisor)
        Me.pnl_roca.Controls.Add(Me.Label3)
        Me.pnl_roca.Controls.Add(Me.PictureBox1)
        Me.pnl_roca.Controls.Add(Me.Label4)
        Me.pnl_roca.Controls.Add(Me.Label5)
        Me.pnl_roca.Controls.Add(Me.Label6)
        Me.pnl_roca.Controls.Add(Me.Label8)
        Me.pnl_roca.Controls.Add(Me.Label9)
        Me.pnl_roca.Controls.Add(Me.txt_a)
        Me.pnl_roca.Controls.Add(Me.txt_capacidad)
        Me.pnl_roca.Controls.Add(Me.txt_b)
        Me.pnl_roca.Controls.Add(Me.txt_c)
        Me.pnl_roca.Controls.Add(Me.txt_d)
        Me.pnl_roca.Controls.Add(Me.txt_peso)
        Me.pnl_roca.Controls.Add(Me.Label16)
        Me.pnl_roca.Controls.Add(Me.txt_w_elemento)
        Me.pnl_roca.Controls.Add(Me.lb_w)
        Me.pnl_roca.Controls.Add(Me.txt_exponente)
        Me.pnl_roca.Controls.Add(Me.lb_exp)
        Me.pnl_roca.Controls.Add(Me.ccf_roca_serie)
        Me.pnl_roca.Controls.Add(Me.ccf_roca_modelo_radiador)
        Me.pnl_roca.Controls.Add(Me.Label10)
        Me.pnl_roca.Location = New System.Drawing.Point(15, 30)
        Me.pnl_roca.Name = "pnl_roca"
        Me.pnl_roca.Size = New System.Drawing.Size(696, 468)
        Me.pnl_roca.TabIndex = 292
        '
        'pnl_usuario
        '
        Me.pnl_usuario.Controls.Add(Me.LinkLabel_Eliminar_aparato)
        Me.pnl_usuario.Controls.Add(Me.gbx_datos_radiador)
        Me.pnl_usuario.Controls.Add(Me.Lbl_usuario_nome_radiador)
        Me.pnl_usuario.Controls.Add(Me.ccf_usuario_nome_radiador)
        Me.pnl_usuario.Controls.Add(Me.LinkLabel_Anhadir_Aparato)
        Me.pnl_usuario.Location = New System.Drawing.Point(15, 30)
        Me.pnl_usuario.Name = "pnl_usuario"
        Me.pnl_usuario.Size = New System.Drawing.Size(696, 208)
        Me.pnl_usuario.TabIndex = 293
        '
        'LinkLabel_Eliminar_aparato
        '
        Me.LinkLabel_Eliminar_aparato.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Eliminar_aparato.LinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.LinkLabel_Eliminar_aparato.Location = New System.Drawing.Point(348, 172)
        Me.LinkLabel_Eliminar_aparato.Name = "LinkLabel_Eliminar_aparato"
        Me.LinkLabel_Eliminar_aparato.Size = New System.Drawing.Size(88, 16)
        Me.LinkLabel_Eliminar_aparato.TabIndex = 294
        Me.LinkLabel_Eliminar_aparato.TabStop = True
        Me.LinkLabel_Eliminar_aparato.Text = "Eliminar"
        Me.LinkLabel_Eliminar_aparato.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbx_datos_radiador
        '
        Me.gbx_datos_radiador.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.gbx_datos_radiador.Controls.Add(Me.txt_w_h)
        Me.gbx_datos_radiador.Controls.Add(Me.lbl_w_h)
        Me.gbx_datos_radiador.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbx_datos_radiador.ForeColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.gbx_datos_radiador.Location = New System.Drawing.Point(30, 76)
        Me.gbx_datos_radiador.Name = "gbx_datos_radiador"
        Me.gbx_datos_radiador.Size = New System.Drawing.Size(408, 68)
        Me.gbx_datos_radiador.TabIndex = 292
        Me.gbx_datos_radiador.TabStop = False
        Me.gbx_datos_radiador.Text = "Datos radiador"
        '
        'txt_w_h
        '
        Me.txt_w_h.BackColor = System.Drawing.Color.White
        Me.txt_w_h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_w_h.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_w_h.ForeColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.txt_w_h.Location = New System.Drawing.Point(152, 30)
        Me.txt_w_h.Name = "txt_w_h"
        Me.txt_w_h.ReadOnly = True
        Me.txt_w_h.Size = New System.Drawing.Size(96, 23)
        Me.txt_w_h.TabIndex = 7
        Me.txt_w_h.Text = ""
        Me.txt_w_h.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_w_h
        '
        Me.lbl_w_h.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_w_h.Location = New System.Drawing.Point(16, 30)
        Me.lbl_w_h.Name = "lbl_w_h"
        Me.lbl_w_h.Size = New System.Drawing.Size(136, 24)
        Me.lbl_w_h.TabIndex = 6
        Me.lbl_w_h.Text = "W/h radiador:"
        Me.lbl_w_h.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_usuario_nome_radiador
        '
        Me.Lbl_usuario_nome_radiador.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_usuario_nome_radiador.Location = New System.Drawing.Point(284, 12)
        Me.Lbl_usuario_nome_radiador.Name = "Lbl_usuario_nome_radiador"
        Me.Lbl_usuario_nome_radiador.Size = New System.Drawing.Size(208, 20)
        Me.Lbl_usuario_nome_radiador.TabIndex = 290
        Me.Lbl_usuario_nome_radiador.Text = "Seleccione radiador"
        Me.Lbl_usuario_nome_radiador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ccf_usuario_nome_radiador
        '
        Me.ccf_usuario_nome_radiador.BorderColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.ccf_usuario_nome_radiador.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_usuario_nome_radiador.Location = New System.Drawing.Point(284, 32)
        Me.ccf_usuario_nome_radiador.Name = "ccf_usuario_nome_radiador"
        Me.ccf_usuario_nome_radiador.Size = New System.Drawing.Size(260, 21)
        Me.ccf_usuario_nome_radiador.TabIndex = 291
        '
        'LinkLabel_Anhadir_Aparato
        '
        Me.LinkLabel_Anhadir_Aparato.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Anhadir_Aparato.LinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.LinkLabel_Anhadir_Aparato.Location = New System.Drawing.Point(244, 172)
        Me.LinkLabel_Anhadir_Aparato.Name = "LinkLabel_Anhadir_Aparato"
        Me.LinkLabel_Anhadir_Aparato.Size = New System.Drawing.Size(72, 16)
        Me.LinkLabel_Anhadir_Aparato.TabIndex = 293
        Me.LinkLabel_Anhadir_Aparato.TabStop = True
        Me.LinkLabel_Anhadir_Aparato.Text = "Añadir "
        Me.LinkLabel_Anhadir_Aparato.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnl_vacio
        '
        Me.pnl_vacio.Location = New System.Drawing.Point(15, 30)
        Me.pnl_vacio.Name = "pnl_vacio"
        Me.pnl_vacio.Size = New System.Drawing.Size(696, 468)
        Me.pnl_vacio.TabIndex = 294
        '
        'frm_calefaccion_emisores
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(718, 544)
        Me.Controls.Add(Me.pnl_marca)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.pnl_usuario)
        Me.Controls.Add(Me.pnl_roca)
        Me.Controls.Add(Me.pnl_vacio)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(724, 576)
        Me.Name = "frm_calefaccion_emisores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Emisores"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.pnl_marca.ResumeLayout(False)
        Me.pnl_roca.ResumeLayout(False)
        Me.pnl_usuario.ResumeLayout(False)
        Me.gbx_datos_radiador.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
