Partial Public Class frm_instal_aguaf
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_instal_aguaf))
        Me.WinLabel4 = New System.Windows.Forms.Label()
        Me.LabelMaterial = New System.Windows.Forms.Label()
        Me.LabelDiametro = New System.Windows.Forms.Label()
        Me.LabelProf = New System.Windows.Forms.Label()
        Me.LabelEntidad = New System.Windows.Forms.Label()
        Me.GroupBoxPresion = New System.Windows.Forms.GroupBox()
        Me.TextBoxPresion = New System.Windows.Forms.TextBox()
        Me.GroupBoxValvula = New System.Windows.Forms.GroupBox()
        Me.Panel_presion_necesaria = New System.Windows.Forms.Panel()
        Me.GroupBoxPresionMin = New System.Windows.Forms.GroupBox()
        Me.Panel_presion_suficiente = New System.Windows.Forms.Panel()
        Me.WinLabel10 = New System.Windows.Forms.Label()
        Me.WinLabel9 = New System.Windows.Forms.Label()
        Me.GroupBoxCaudal = New System.Windows.Forms.GroupBox()
        Me.TextboxCaudal = New System.Windows.Forms.TextBox()
        Me.Ins_Agu_Fri_Red_Cau = New System.Windows.Forms.Panel()
        Me.radio_cau_suf = New controles.control_radio_flat()
        Me.radio_cau_ins = New controles.control_radio_flat()
        Me.LabelCaudal = New System.Windows.Forms.Label()
        Me.Ins_Agu_Fri_Red_Cau_Ubi = New controles.Panel_des(Me.components)
        Me.lbl_cau_ins_marca = New System.Windows.Forms.Label()
        Me.txt_cau_ins_stuacion = New System.Windows.Forms.TextBox()
        Me.WinGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel_presion_datos_pres = New System.Windows.Forms.Panel()
        Me.progressCaracteristicas = New controles.BarraProgreso()
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel()
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBoxEntidad = New System.Windows.Forms.TextBox()
        Me.TextBoxProfundidad = New System.Windows.Forms.TextBox()
        Me.TextBoxDiametro = New System.Windows.Forms.TextBox()
        Me.TextBoxMaterial = New System.Windows.Forms.TextBox()
        Me.WinLabel2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel_normativa = New System.Windows.Forms.Panel()
        Me.Panel_caract_agua = New System.Windows.Forms.Panel()
        Me.LabelNorm = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.WinLabel12 = New System.Windows.Forms.Label()
        Me.WinLabel3 = New System.Windows.Forms.Label()
        Me.WinLabel5 = New System.Windows.Forms.Label()
        Me.LabelContador = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Lbl_axuda = New System.Windows.Forms.Label()
        Me.LinkLabel_Eliminar_aparato = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel_Anhadir_Aparato = New System.Windows.Forms.LinkLabel()
        Me.Panel_partes_tuberia = New System.Windows.Forms.Panel()
        Me.Panel_partes_calibre_contador = New System.Windows.Forms.Panel()
        Me.Panel_aparatos = New System.Windows.Forms.Panel()
        Me.WinRoundPanel1 = New controles.PanelRedondeado()
        Me.Btn_rematar = New System.Windows.Forms.Button()
        Me.btn_grabar_datos = New System.Windows.Forms.Button()
        Me.Btn_visualizar = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TextBoxLlave_corte = New System.Windows.Forms.TextBox()
        Me.LabelLlave_corte = New System.Windows.Forms.Label()
        Me.GroupBoxDerivEntrada = New System.Windows.Forms.GroupBox()
        Me.Panel_partes_deriv_entrada = New System.Windows.Forms.Panel()
        Me.GroupBoxDist_tub = New System.Windows.Forms.GroupBox()
        Me.Panel_partes_dist_soportes_tub = New System.Windows.Forms.Panel()
        Me.GroupBoxDistrib_int = New System.Windows.Forms.GroupBox()
        Me.Panel_partes_distrib_int = New System.Windows.Forms.Panel()
        Me.panel5 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxNombre_aparato = New System.Windows.Forms.TextBox()
        Me.TextBoxCaudal_aparato = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel_partes_ultimo = New System.Windows.Forms.Panel()
        Me.LabelJustif_calculo = New System.Windows.Forms.Label()
        Me.WinGroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Ins_Agu_Fri_Cal_Pre = New System.Windows.Forms.Panel()
        Me.radio_pre_otr = New controles.control_radio_flat()
        Me.radio_pre_ins = New controles.control_radio_flat()
        Me.radio_pre_suf = New controles.control_radio_flat()
        Me.Ins_Agu_Fri_Cal_Pre_Gru = New controles.Panel_des(Me.components)
        Me.lbl_pre_capacidade = New System.Windows.Forms.Label()
        Me.txt_pre_capacidade = New System.Windows.Forms.TextBox()
        Me.lbl_pre_modelo = New System.Windows.Forms.Label()
        Me.txt_pre_modelo = New System.Windows.Forms.TextBox()
        Me.lbl_pre_marca = New System.Windows.Forms.Label()
        Me.txt_pre_marca = New System.Windows.Forms.TextBox()
        Me.Ins_Agu_Fri_Cal_Pre_Otr = New controles.Panel_des(Me.components)
        Me.txt_red_otro = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lb_titulo = New System.Windows.Forms.Label()
        Me.lb_cierra_form = New System.Windows.Forms.Label()
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.Lbl_P06_01 = New System.Windows.Forms.Label()
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01()
        Me.Gbx_tipo_justificacion = New controles.Groupb()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Radio_01_asistencia = New controles.control_radio_flat()
        Me.Radio_01_texto = New controles.control_radio_flat()
        Me.Pnl_08_invisible = New System.Windows.Forms.Panel()
        Me.TextControl_08_invisible = New controles.TextControl_01()
        Me.GroupBoxPresion.SuspendLayout()
        Me.GroupBoxValvula.SuspendLayout()
        Me.GroupBoxPresionMin.SuspendLayout()
        Me.GroupBoxCaudal.SuspendLayout()
        Me.Ins_Agu_Fri_Red_Cau.SuspendLayout()
        Me.Ins_Agu_Fri_Red_Cau_Ubi.SuspendLayout()
        Me.WinGroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBoxDerivEntrada.SuspendLayout()
        Me.GroupBoxDist_tub.SuspendLayout()
        Me.GroupBoxDistrib_int.SuspendLayout()
        Me.panel5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.WinGroupBox2.SuspendLayout()
        Me.Ins_Agu_Fri_Cal_Pre.SuspendLayout()
        Me.Ins_Agu_Fri_Cal_Pre_Gru.SuspendLayout()
        Me.Ins_Agu_Fri_Cal_Pre_Otr.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.Pnl_08_invisible.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinLabel4
        '
        Me.WinLabel4.BackColor = System.Drawing.Color.White
        Me.WinLabel4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WinLabel4.Location = New System.Drawing.Point(16, 8)
        Me.WinLabel4.Name = "WinLabel4"
        Me.WinLabel4.Size = New System.Drawing.Size(440, 16)
        Me.WinLabel4.TabIndex = 7
        Me.WinLabel4.Text = "Red urbana de suministro"
        '
        'LabelMaterial
        '
        Me.LabelMaterial.BackColor = System.Drawing.Color.White
        Me.LabelMaterial.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMaterial.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelMaterial.Location = New System.Drawing.Point(24, 40)
        Me.LabelMaterial.Name = "LabelMaterial"
        Me.LabelMaterial.Size = New System.Drawing.Size(80, 16)
        Me.LabelMaterial.TabIndex = 8
        Me.LabelMaterial.Text = "Material"
        '
        'LabelDiametro
        '
        Me.LabelDiametro.BackColor = System.Drawing.Color.White
        Me.LabelDiametro.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDiametro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelDiametro.Location = New System.Drawing.Point(24, 72)
        Me.LabelDiametro.Name = "LabelDiametro"
        Me.LabelDiametro.Size = New System.Drawing.Size(80, 16)
        Me.LabelDiametro.TabIndex = 9
        Me.LabelDiametro.Text = "Diámetro"
        '
        'LabelProf
        '
        Me.LabelProf.BackColor = System.Drawing.Color.White
        Me.LabelProf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelProf.Location = New System.Drawing.Point(416, 40)
        Me.LabelProf.Name = "LabelProf"
        Me.LabelProf.Size = New System.Drawing.Size(104, 16)
        Me.LabelProf.TabIndex = 10
        Me.LabelProf.Text = "Profundidad (cm)"
        '
        'LabelEntidad
        '
        Me.LabelEntidad.BackColor = System.Drawing.Color.White
        Me.LabelEntidad.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEntidad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelEntidad.Location = New System.Drawing.Point(416, 64)
        Me.LabelEntidad.Name = "LabelEntidad"
        Me.LabelEntidad.Size = New System.Drawing.Size(72, 32)
        Me.LabelEntidad.TabIndex = 11
        Me.LabelEntidad.Text = "Entidad propietaria"
        '
        'GroupBoxPresion
        '
        Me.GroupBoxPresion.Controls.Add(Me.TextBoxPresion)
        Me.GroupBoxPresion.Controls.Add(Me.GroupBoxValvula)
        Me.GroupBoxPresion.Controls.Add(Me.GroupBoxPresionMin)
        Me.GroupBoxPresion.Controls.Add(Me.WinLabel10)
        Me.GroupBoxPresion.Controls.Add(Me.WinLabel9)
        Me.GroupBoxPresion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBoxPresion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBoxPresion.Location = New System.Drawing.Point(8, 96)
        Me.GroupBoxPresion.Name = "GroupBoxPresion"
        Me.GroupBoxPresion.Size = New System.Drawing.Size(784, 280)
        Me.GroupBoxPresion.TabIndex = 16
        Me.GroupBoxPresion.TabStop = False
        Me.GroupBoxPresion.Text = "Presión "
        '
        'TextBoxPresion
        '
        Me.TextBoxPresion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxPresion.Location = New System.Drawing.Point(520, 24)
        Me.TextBoxPresion.Name = "TextBoxPresion"
        Me.TextBoxPresion.Size = New System.Drawing.Size(248, 24)
        Me.TextBoxPresion.TabIndex = 7
        Me.TextBoxPresion.Text = ""
        '
        'GroupBoxValvula
        '
        Me.GroupBoxValvula.BackColor = System.Drawing.Color.White
        Me.GroupBoxValvula.Controls.Add(Me.Panel_presion_necesaria)
        Me.GroupBoxValvula.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBoxValvula.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBoxValvula.Location = New System.Drawing.Point(8, 160)
        Me.GroupBoxValvula.Name = "GroupBoxValvula"
        Me.GroupBoxValvula.Size = New System.Drawing.Size(768, 112)
        Me.GroupBoxValvula.TabIndex = 6
        Me.GroupBoxValvula.TabStop = False
        Me.GroupBoxValvula.Text = "Válvula reductora de presión"
        '
        'Panel_presion_necesaria
        '
        Me.Panel_presion_necesaria.AutoScroll = True
        Me.Panel_presion_necesaria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_presion_necesaria.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_presion_necesaria.Location = New System.Drawing.Point(8, 16)
        Me.Panel_presion_necesaria.Name = "Panel_presion_necesaria"
        Me.Panel_presion_necesaria.Size = New System.Drawing.Size(376, 88)
        Me.Panel_presion_necesaria.TabIndex = 2
        '
        'GroupBoxPresionMin
        '
        Me.GroupBoxPresionMin.Controls.Add(Me.Panel_presion_suficiente)
        Me.GroupBoxPresionMin.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBoxPresionMin.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBoxPresionMin.Location = New System.Drawing.Point(8, 64)
        Me.GroupBoxPresionMin.Name = "GroupBoxPresionMin"
        Me.GroupBoxPresionMin.Size = New System.Drawing.Size(768, 96)
        Me.GroupBoxPresionMin.TabIndex = 5
        Me.GroupBoxPresionMin.TabStop = False
        Me.GroupBoxPresionMin.Text = "Presión mínima"
        '
        'Panel_presion_suficiente
        '
        Me.Panel_presion_suficiente.AutoScroll = True
        Me.Panel_presion_suficiente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_presion_suficiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_presion_suficiente.Location = New System.Drawing.Point(8, 16)
        Me.Panel_presion_suficiente.Name = "Panel_presion_suficiente"
        Me.Panel_presion_suficiente.Size = New System.Drawing.Size(376, 64)
        Me.Panel_presion_suficiente.TabIndex = 4
        '
        'WinLabel10
        '
        Me.WinLabel10.BackColor = System.Drawing.Color.White
        Me.WinLabel10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel10.Location = New System.Drawing.Point(8, 48)
        Me.WinLabel10.Name = "WinLabel10"
        Me.WinLabel10.Size = New System.Drawing.Size(208, 16)
        Me.WinLabel10.TabIndex = 4
        Me.WinLabel10.Text = "Cartacterísticas"
        '
        'WinLabel9
        '
        Me.WinLabel9.BackColor = System.Drawing.Color.White
        Me.WinLabel9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel9.Location = New System.Drawing.Point(8, 24)
        Me.WinLabel9.Name = "WinLabel9"
        Me.WinLabel9.Size = New System.Drawing.Size(504, 16)
        Me.WinLabel9.TabIndex = 0
        Me.WinLabel9.Text = "Presión Acometida ( indíquese el valor de presión, en bar , kg/cm2 o m.c.a..)"
        '
        'GroupBoxCaudal
        '
        Me.GroupBoxCaudal.Controls.Add(Me.TextboxCaudal)
        Me.GroupBoxCaudal.Controls.Add(Me.Ins_Agu_Fri_Red_Cau)
        Me.GroupBoxCaudal.Controls.Add(Me.LabelCaudal)
        Me.GroupBoxCaudal.Controls.Add(Me.Ins_Agu_Fri_Red_Cau_Ubi)
        Me.GroupBoxCaudal.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBoxCaudal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBoxCaudal.Location = New System.Drawing.Point(8, 376)
        Me.GroupBoxCaudal.Name = "GroupBoxCaudal"
        Me.GroupBoxCaudal.Size = New System.Drawing.Size(784, 136)
        Me.GroupBoxCaudal.TabIndex = 17
        Me.GroupBoxCaudal.TabStop = False
        Me.GroupBoxCaudal.Text = "Caudal"
        '
        'TextboxCaudal
        '
        Me.TextboxCaudal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextboxCaudal.Location = New System.Drawing.Point(520, 16)
        Me.TextboxCaudal.Name = "TextboxCaudal"
        Me.TextboxCaudal.Size = New System.Drawing.Size(248, 24)
        Me.TextboxCaudal.TabIndex = 6
        Me.TextboxCaudal.Text = ""
        '
        'Ins_Agu_Fri_Red_Cau
        '
        Me.Ins_Agu_Fri_Red_Cau.AutoScroll = True
        Me.Ins_Agu_Fri_Red_Cau.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ins_Agu_Fri_Red_Cau.Controls.Add(Me.radio_cau_suf)
        Me.Ins_Agu_Fri_Red_Cau.Controls.Add(Me.radio_cau_ins)
        Me.Ins_Agu_Fri_Red_Cau.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Ins_Agu_Fri_Red_Cau.Location = New System.Drawing.Point(8, 48)
        Me.Ins_Agu_Fri_Red_Cau.Name = "Ins_Agu_Fri_Red_Cau"
        Me.Ins_Agu_Fri_Red_Cau.Size = New System.Drawing.Size(384, 80)
        Me.Ins_Agu_Fri_Red_Cau.TabIndex = 4
        '
        'radio_cau_suf
        '
        Me.radio_cau_suf.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_cau_suf.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_cau_suf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_cau_suf.Location = New System.Drawing.Point(7, 56)
        Me.radio_cau_suf.Name = "radio_cau_suf"
        Me.radio_cau_suf.Size = New System.Drawing.Size(368, 17)
        Me.radio_cau_suf.TabIndex = 3
        Me.radio_cau_suf.Tag = "2"
        Me.radio_cau_suf.Text = "É suficiente"
        '
        'radio_cau_ins
        '
        Me.radio_cau_ins.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_cau_ins.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_cau_ins.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_cau_ins.Location = New System.Drawing.Point(7, 11)
        Me.radio_cau_ins.Name = "radio_cau_ins"
        Me.radio_cau_ins.Size = New System.Drawing.Size(368, 17)
        Me.radio_cau_ins.TabIndex = 2
        Me.radio_cau_ins.Tag = "1"
        Me.radio_cau_ins.Text = "É insuficiente para abastecer ó edificio"
        '
        'LabelCaudal
        '
        Me.LabelCaudal.BackColor = System.Drawing.Color.White
        Me.LabelCaudal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelCaudal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelCaudal.Location = New System.Drawing.Point(8, 16)
        Me.LabelCaudal.Name = "LabelCaudal"
        Me.LabelCaudal.Size = New System.Drawing.Size(328, 16)
        Me.LabelCaudal.TabIndex = 0
        Me.LabelCaudal.Text = "Caudal disponible ( indíquese valor en m3/h, o l/s)"
        '
        'Ins_Agu_Fri_Red_Cau_Ubi
        '
        Me.Ins_Agu_Fri_Red_Cau_Ubi.Alto_fijo = 80
        Me.Ins_Agu_Fri_Red_Cau_Ubi.Ancho_fijo = 360
        Me.Ins_Agu_Fri_Red_Cau_Ubi.AutoScroll = True
        Me.Ins_Agu_Fri_Red_Cau_Ubi.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Ins_Agu_Fri_Red_Cau_Ubi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ins_Agu_Fri_Red_Cau_Ubi.Controls.Add(Me.lbl_cau_ins_marca)
        Me.Ins_Agu_Fri_Red_Cau_Ubi.Controls.Add(Me.txt_cau_ins_stuacion)
        Me.Ins_Agu_Fri_Red_Cau_Ubi.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Ins_Agu_Fri_Red_Cau_Ubi.Location = New System.Drawing.Point(408, 48)
        Me.Ins_Agu_Fri_Red_Cau_Ubi.Name = "Ins_Agu_Fri_Red_Cau_Ubi"
        Me.Ins_Agu_Fri_Red_Cau_Ubi.Size = New System.Drawing.Size(360, 80)
        Me.Ins_Agu_Fri_Red_Cau_Ubi.TabIndex = 7
        Me.Ins_Agu_Fri_Red_Cau_Ubi.Visible = False
        '
        'lbl_cau_ins_marca
        '
        Me.lbl_cau_ins_marca.Location = New System.Drawing.Point(16, 10)
        Me.lbl_cau_ins_marca.Name = "lbl_cau_ins_marca"
        Me.lbl_cau_ins_marca.Size = New System.Drawing.Size(312, 16)
        Me.lbl_cau_ins_marca.TabIndex = 50
        Me.lbl_cau_ins_marca.Tag = "1"
        Me.lbl_cau_ins_marca.Text = "Situación do grupo de presión"
        '
        'txt_cau_ins_stuacion
        '
        Me.txt_cau_ins_stuacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_cau_ins_stuacion.Location = New System.Drawing.Point(16, 30)
        Me.txt_cau_ins_stuacion.Name = "txt_cau_ins_stuacion"
        Me.txt_cau_ins_stuacion.Size = New System.Drawing.Size(312, 24)
        Me.txt_cau_ins_stuacion.TabIndex = 49
        Me.txt_cau_ins_stuacion.Tag = "1"
        Me.txt_cau_ins_stuacion.Text = ""
        '
        'WinGroupBox1
        '
        Me.WinGroupBox1.Controls.Add(Me.Panel_presion_datos_pres)
        Me.WinGroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.WinGroupBox1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinGroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.WinGroupBox1.Name = "WinGroupBox1"
        Me.WinGroupBox1.Size = New System.Drawing.Size(784, 136)
        Me.WinGroupBox1.TabIndex = 18
        Me.WinGroupBox1.TabStop = False
        Me.WinGroupBox1.Text = "Datos de presión y caudal obtenidos por"
        '
        'Panel_presion_datos_pres
        '
        Me.Panel_presion_datos_pres.AutoScroll = True
        Me.Panel_presion_datos_pres.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_presion_datos_pres.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_presion_datos_pres.Location = New System.Drawing.Point(8, 16)
        Me.Panel_presion_datos_pres.Name = "Panel_presion_datos_pres"
        Me.Panel_presion_datos_pres.Size = New System.Drawing.Size(392, 112)
        Me.Panel_presion_datos_pres.TabIndex = 5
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
        Me.progressCaracteristicas.TabIndex = 34
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 35
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_anterior.Visible = False
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 36
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_seguinte.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBoxEntidad)
        Me.Panel1.Controls.Add(Me.TextBoxProfundidad)
        Me.Panel1.Controls.Add(Me.TextBoxDiametro)
        Me.Panel1.Controls.Add(Me.TextBoxMaterial)
        Me.Panel1.Controls.Add(Me.LabelEntidad)
        Me.Panel1.Controls.Add(Me.LabelProf)
        Me.Panel1.Controls.Add(Me.LabelDiametro)
        Me.Panel1.Controls.Add(Me.LabelMaterial)
        Me.Panel1.Controls.Add(Me.WinLabel4)
        Me.Panel1.Controls.Add(Me.GroupBoxCaudal)
        Me.Panel1.Controls.Add(Me.GroupBoxPresion)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(816, 528)
        Me.Panel1.TabIndex = 37
        '
        'TextBoxEntidad
        '
        Me.TextBoxEntidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEntidad.Location = New System.Drawing.Point(520, 64)
        Me.TextBoxEntidad.Name = "TextBoxEntidad"
        Me.TextBoxEntidad.Size = New System.Drawing.Size(248, 24)
        Me.TextBoxEntidad.TabIndex = 21
        Me.TextBoxEntidad.Text = ""
        '
        'TextBoxProfundidad
        '
        Me.TextBoxProfundidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxProfundidad.Location = New System.Drawing.Point(520, 32)
        Me.TextBoxProfundidad.Name = "TextBoxProfundidad"
        Me.TextBoxProfundidad.Size = New System.Drawing.Size(248, 24)
        Me.TextBoxProfundidad.TabIndex = 20
        Me.TextBoxProfundidad.Text = ""
        '
        'TextBoxDiametro
        '
        Me.TextBoxDiametro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxDiametro.Location = New System.Drawing.Point(120, 64)
        Me.TextBoxDiametro.Name = "TextBoxDiametro"
        Me.TextBoxDiametro.Size = New System.Drawing.Size(288, 24)
        Me.TextBoxDiametro.TabIndex = 19
        Me.TextBoxDiametro.Text = ""
        '
        'TextBoxMaterial
        '
        Me.TextBoxMaterial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMaterial.Location = New System.Drawing.Point(120, 32)
        Me.TextBoxMaterial.Name = "TextBoxMaterial"
        Me.TextBoxMaterial.Size = New System.Drawing.Size(288, 24)
        Me.TextBoxMaterial.TabIndex = 18
        Me.TextBoxMaterial.Text = ""
        '
        'WinLabel2
        '
        Me.WinLabel2.BackColor = System.Drawing.Color.White
        Me.WinLabel2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WinLabel2.Location = New System.Drawing.Point(16, 144)
        Me.WinLabel2.Name = "WinLabel2"
        Me.WinLabel2.Size = New System.Drawing.Size(280, 24)
        Me.WinLabel2.TabIndex = 11
        Me.WinLabel2.Text = "Características del agua"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel_normativa)
        Me.Panel2.Controls.Add(Me.Panel_caract_agua)
        Me.Panel2.Controls.Add(Me.LabelNorm)
        Me.Panel2.Controls.Add(Me.WinGroupBox1)
        Me.Panel2.Controls.Add(Me.WinLabel2)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(816, 528)
        Me.Panel2.TabIndex = 38
        '
        'Panel_normativa
        '
        Me.Panel_normativa.AutoScroll = True
        Me.Panel_normativa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_normativa.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_normativa.Location = New System.Drawing.Point(16, 248)
        Me.Panel_normativa.Name = "Panel_normativa"
        Me.Panel_normativa.Size = New System.Drawing.Size(392, 268)
        Me.Panel_normativa.TabIndex = 27
        '
        'Panel_caract_agua
        '
        Me.Panel_caract_agua.AutoScroll = True
        Me.Panel_caract_agua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_caract_agua.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_caract_agua.Location = New System.Drawing.Point(16, 168)
        Me.Panel_caract_agua.Name = "Panel_caract_agua"
        Me.Panel_caract_agua.Size = New System.Drawing.Size(392, 56)
        Me.Panel_caract_agua.TabIndex = 25
        '
        'LabelNorm
        '
        Me.LabelNorm.BackColor = System.Drawing.Color.White
        Me.LabelNorm.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNorm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelNorm.Location = New System.Drawing.Point(16, 232)
        Me.LabelNorm.Name = "LabelNorm"
        Me.LabelNorm.Size = New System.Drawing.Size(160, 16)
        Me.LabelNorm.TabIndex = 1
        Me.LabelNorm.Text = "Normativa"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(672, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 24)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Caudal(l/s)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(368, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(296, 24)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Ubicación"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(16, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(344, 24)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Aparato sanitario o uso"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinLabel12
        '
        Me.WinLabel12.BackColor = System.Drawing.Color.White
        Me.WinLabel12.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WinLabel12.Location = New System.Drawing.Point(16, 0)
        Me.WinLabel12.Name = "WinLabel12"
        Me.WinLabel12.Size = New System.Drawing.Size(400, 20)
        Me.WinLabel12.TabIndex = 10
        Me.WinLabel12.Text = "Programa previsto y necesidades"
        '
        'WinLabel3
        '
        Me.WinLabel3.BackColor = System.Drawing.Color.White
        Me.WinLabel3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WinLabel3.Location = New System.Drawing.Point(16, 160)
        Me.WinLabel3.Name = "WinLabel3"
        Me.WinLabel3.Size = New System.Drawing.Size(432, 24)
        Me.WinLabel3.TabIndex = 11
        Me.WinLabel3.Text = "Descripción de la  instalación. Partes "
        '
        'WinLabel5
        '
        Me.WinLabel5.BackColor = System.Drawing.Color.White
        Me.WinLabel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WinLabel5.Location = New System.Drawing.Point(16, 352)
        Me.WinLabel5.Name = "WinLabel5"
        Me.WinLabel5.Size = New System.Drawing.Size(184, 16)
        Me.WinLabel5.TabIndex = 7
        Me.WinLabel5.Text = "Tuberia de:"
        '
        'LabelContador
        '
        Me.LabelContador.BackColor = System.Drawing.Color.White
        Me.LabelContador.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelContador.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelContador.Location = New System.Drawing.Point(16, 184)
        Me.LabelContador.Name = "LabelContador"
        Me.LabelContador.Size = New System.Drawing.Size(224, 24)
        Me.LabelContador.TabIndex = 4
        Me.LabelContador.Text = "Calibre del Contador"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Lbl_axuda)
        Me.Panel3.Controls.Add(Me.LinkLabel_Eliminar_aparato)
        Me.Panel3.Controls.Add(Me.LinkLabel_Anhadir_Aparato)
        Me.Panel3.Controls.Add(Me.Panel_partes_tuberia)
        Me.Panel3.Controls.Add(Me.Panel_partes_calibre_contador)
        Me.Panel3.Controls.Add(Me.WinLabel3)
        Me.Panel3.Controls.Add(Me.WinLabel5)
        Me.Panel3.Controls.Add(Me.WinLabel12)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.LabelContador)
        Me.Panel3.Controls.Add(Me.Panel_aparatos)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel3.Location = New System.Drawing.Point(8, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(816, 528)
        Me.Panel3.TabIndex = 39
        '
        'Lbl_axuda
        '
        Me.Lbl_axuda.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_axuda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_axuda.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_axuda.ForeColor = System.Drawing.Color.White
        Me.Lbl_axuda.Image = CType(resources.GetObject("Lbl_axuda.Image"), System.Drawing.Image)
        Me.Lbl_axuda.Location = New System.Drawing.Point(536, 148)
        Me.Lbl_axuda.Name = "Lbl_axuda"
        Me.Lbl_axuda.Size = New System.Drawing.Size(26, 26)
        Me.Lbl_axuda.TabIndex = 348
        Me.Lbl_axuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel_Eliminar_aparato
        '
        Me.LinkLabel_Eliminar_aparato.Enabled = False
        Me.LinkLabel_Eliminar_aparato.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Eliminar_aparato.LinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel_Eliminar_aparato.Location = New System.Drawing.Point(696, 154)
        Me.LinkLabel_Eliminar_aparato.Name = "LinkLabel_Eliminar_aparato"
        Me.LinkLabel_Eliminar_aparato.Size = New System.Drawing.Size(88, 16)
        Me.LinkLabel_Eliminar_aparato.TabIndex = 84
        Me.LinkLabel_Eliminar_aparato.TabStop = True
        Me.LinkLabel_Eliminar_aparato.Text = "Eliminar"
        Me.LinkLabel_Eliminar_aparato.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel_Anhadir_Aparato
        '
        Me.LinkLabel_Anhadir_Aparato.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel_Anhadir_Aparato.LinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel_Anhadir_Aparato.Location = New System.Drawing.Point(592, 154)
        Me.LinkLabel_Anhadir_Aparato.Name = "LinkLabel_Anhadir_Aparato"
        Me.LinkLabel_Anhadir_Aparato.Size = New System.Drawing.Size(72, 16)
        Me.LinkLabel_Anhadir_Aparato.TabIndex = 83
        Me.LinkLabel_Anhadir_Aparato.TabStop = True
        Me.LinkLabel_Anhadir_Aparato.Text = "Añadir "
        Me.LinkLabel_Anhadir_Aparato.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_partes_tuberia
        '
        Me.Panel_partes_tuberia.AutoScroll = True
        Me.Panel_partes_tuberia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_partes_tuberia.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_partes_tuberia.Location = New System.Drawing.Point(16, 368)
        Me.Panel_partes_tuberia.Name = "Panel_partes_tuberia"
        Me.Panel_partes_tuberia.Size = New System.Drawing.Size(408, 152)
        Me.Panel_partes_tuberia.TabIndex = 14
        '
        'Panel_partes_calibre_contador
        '
        Me.Panel_partes_calibre_contador.AutoScroll = True
        Me.Panel_partes_calibre_contador.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_partes_calibre_contador.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_partes_calibre_contador.Location = New System.Drawing.Point(16, 200)
        Me.Panel_partes_calibre_contador.Name = "Panel_partes_calibre_contador"
        Me.Panel_partes_calibre_contador.Size = New System.Drawing.Size(408, 152)
        Me.Panel_partes_calibre_contador.TabIndex = 12
        '
        'Panel_aparatos
        '
        Me.Panel_aparatos.AutoScroll = True
        Me.Panel_aparatos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_aparatos.Location = New System.Drawing.Point(16, 48)
        Me.Panel_aparatos.Name = "Panel_aparatos"
        Me.Panel_aparatos.Size = New System.Drawing.Size(792, 100)
        Me.Panel_aparatos.TabIndex = 82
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
        Me.WinRoundPanel1.TabIndex = 40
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
        Me.btn_grabar_datos.Text = "grabar datos"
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
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.TextBoxLlave_corte)
        Me.Panel4.Controls.Add(Me.LabelLlave_corte)
        Me.Panel4.Controls.Add(Me.GroupBoxDerivEntrada)
        Me.Panel4.Controls.Add(Me.GroupBoxDist_tub)
        Me.Panel4.Controls.Add(Me.GroupBoxDistrib_int)
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel4.Location = New System.Drawing.Point(8, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(816, 528)
        Me.Panel4.TabIndex = 41
        '
        'TextBoxLlave_corte
        '
        Me.TextBoxLlave_corte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxLlave_corte.Location = New System.Drawing.Point(472, 136)
        Me.TextBoxLlave_corte.Name = "TextBoxLlave_corte"
        Me.TextBoxLlave_corte.Size = New System.Drawing.Size(320, 24)
        Me.TextBoxLlave_corte.TabIndex = 37
        Me.TextBoxLlave_corte.Text = ""
        '
        'LabelLlave_corte
        '
        Me.LabelLlave_corte.BackColor = System.Drawing.Color.White
        Me.LabelLlave_corte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelLlave_corte.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LabelLlave_corte.Location = New System.Drawing.Point(8, 136)
        Me.LabelLlave_corte.Name = "LabelLlave_corte"
        Me.LabelLlave_corte.Size = New System.Drawing.Size(208, 16)
        Me.LabelLlave_corte.TabIndex = 35
        Me.LabelLlave_corte.Text = "Situación llave de corte general"
        '
        'GroupBoxDerivEntrada
        '
        Me.GroupBoxDerivEntrada.Controls.Add(Me.Panel_partes_deriv_entrada)
        Me.GroupBoxDerivEntrada.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBoxDerivEntrada.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBoxDerivEntrada.Location = New System.Drawing.Point(8, 24)
        Me.GroupBoxDerivEntrada.Name = "GroupBoxDerivEntrada"
        Me.GroupBoxDerivEntrada.Size = New System.Drawing.Size(784, 104)
        Me.GroupBoxDerivEntrada.TabIndex = 36
        Me.GroupBoxDerivEntrada.TabStop = False
        Me.GroupBoxDerivEntrada.Text = "Derivación de entrada"
        '
        'Panel_partes_deriv_entrada
        '
        Me.Panel_partes_deriv_entrada.AutoScroll = True
        Me.Panel_partes_deriv_entrada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_partes_deriv_entrada.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_partes_deriv_entrada.Location = New System.Drawing.Point(8, 24)
        Me.Panel_partes_deriv_entrada.Name = "Panel_partes_deriv_entrada"
        Me.Panel_partes_deriv_entrada.Size = New System.Drawing.Size(400, 72)
        Me.Panel_partes_deriv_entrada.TabIndex = 16
        '
        'GroupBoxDist_tub
        '
        Me.GroupBoxDist_tub.Controls.Add(Me.Panel_partes_dist_soportes_tub)
        Me.GroupBoxDist_tub.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBoxDist_tub.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBoxDist_tub.Location = New System.Drawing.Point(8, 320)
        Me.GroupBoxDist_tub.Name = "GroupBoxDist_tub"
        Me.GroupBoxDist_tub.Size = New System.Drawing.Size(784, 88)
        Me.GroupBoxDist_tub.TabIndex = 34
        Me.GroupBoxDist_tub.TabStop = False
        Me.GroupBoxDist_tub.Text = "Distancias entre soportes de tuberías"
        '
        'Panel_partes_dist_soportes_tub
        '
        Me.Panel_partes_dist_soportes_tub.AutoScroll = True
        Me.Panel_partes_dist_soportes_tub.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_partes_dist_soportes_tub.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_partes_dist_soportes_tub.Location = New System.Drawing.Point(8, 16)
        Me.Panel_partes_dist_soportes_tub.Name = "Panel_partes_dist_soportes_tub"
        Me.Panel_partes_dist_soportes_tub.Size = New System.Drawing.Size(400, 64)
        Me.Panel_partes_dist_soportes_tub.TabIndex = 20
        '
        'GroupBoxDistrib_int
        '
        Me.GroupBoxDistrib_int.Controls.Add(Me.Panel_partes_distrib_int)
        Me.GroupBoxDistrib_int.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBoxDistrib_int.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBoxDistrib_int.Location = New System.Drawing.Point(8, 168)
        Me.GroupBoxDistrib_int.Name = "GroupBoxDistrib_int"
        Me.GroupBoxDistrib_int.Size = New System.Drawing.Size(784, 152)
        Me.GroupBoxDistrib_int.TabIndex = 33
        Me.GroupBoxDistrib_int.TabStop = False
        Me.GroupBoxDistrib_int.Text = "Distribución interior"
        '
        'Panel_partes_distrib_int
        '
        Me.Panel_partes_distrib_int.AutoScroll = True
        Me.Panel_partes_distrib_int.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_partes_distrib_int.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_partes_distrib_int.Location = New System.Drawing.Point(8, 24)
        Me.Panel_partes_distrib_int.Name = "Panel_partes_distrib_int"
        Me.Panel_partes_distrib_int.Size = New System.Drawing.Size(400, 120)
        Me.Panel_partes_distrib_int.TabIndex = 18
        '
        'panel5
        '
        Me.panel5.Controls.Add(Me.GroupBox2)
        Me.panel5.Controls.Add(Me.GroupBox1)
        Me.panel5.Controls.Add(Me.LabelJustif_calculo)
        Me.panel5.Controls.Add(Me.WinGroupBox2)
        Me.panel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.panel5.Location = New System.Drawing.Point(8, 32)
        Me.panel5.Name = "panel5"
        Me.panel5.Size = New System.Drawing.Size(816, 528)
        Me.panel5.TabIndex = 45
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TextBoxNombre_aparato)
        Me.GroupBox2.Controls.Add(Me.TextBoxCaudal_aparato)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 184)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(784, 88)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Caudales en aparatos no definidos "
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(432, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 16)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Caudal (l/s)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(192, 16)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "Tipo de aparato"
        '
        'TextBoxNombre_aparato
        '
        Me.TextBoxNombre_aparato.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxNombre_aparato.Location = New System.Drawing.Point(16, 48)
        Me.TextBoxNombre_aparato.Name = "TextBoxNombre_aparato"
        Me.TextBoxNombre_aparato.Size = New System.Drawing.Size(312, 24)
        Me.TextBoxNombre_aparato.TabIndex = 44
        Me.TextBoxNombre_aparato.Text = ""
        '
        'TextBoxCaudal_aparato
        '
        Me.TextBoxCaudal_aparato.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxCaudal_aparato.Location = New System.Drawing.Point(432, 48)
        Me.TextBoxCaudal_aparato.Name = "TextBoxCaudal_aparato"
        Me.TextBoxCaudal_aparato.Size = New System.Drawing.Size(312, 24)
        Me.TextBoxCaudal_aparato.TabIndex = 43
        Me.TextBoxCaudal_aparato.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel_partes_ultimo)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(784, 136)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        '
        'Panel_partes_ultimo
        '
        Me.Panel_partes_ultimo.AutoScroll = True
        Me.Panel_partes_ultimo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_partes_ultimo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_partes_ultimo.Location = New System.Drawing.Point(8, 16)
        Me.Panel_partes_ultimo.Name = "Panel_partes_ultimo"
        Me.Panel_partes_ultimo.Size = New System.Drawing.Size(400, 112)
        Me.Panel_partes_ultimo.TabIndex = 14
        '
        'LabelJustif_calculo
        '
        Me.LabelJustif_calculo.BackColor = System.Drawing.Color.White
        Me.LabelJustif_calculo.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJustif_calculo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelJustif_calculo.Location = New System.Drawing.Point(8, 152)
        Me.LabelJustif_calculo.Name = "LabelJustif_calculo"
        Me.LabelJustif_calculo.Size = New System.Drawing.Size(392, 24)
        Me.LabelJustif_calculo.TabIndex = 35
        Me.LabelJustif_calculo.Text = "Justificación del cálculo y dimensionado"
        '
        'WinGroupBox2
        '
        Me.WinGroupBox2.Controls.Add(Me.Ins_Agu_Fri_Cal_Pre)
        Me.WinGroupBox2.Controls.Add(Me.Ins_Agu_Fri_Cal_Pre_Gru)
        Me.WinGroupBox2.Controls.Add(Me.Ins_Agu_Fri_Cal_Pre_Otr)
        Me.WinGroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.WinGroupBox2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinGroupBox2.Location = New System.Drawing.Point(8, 288)
        Me.WinGroupBox2.Name = "WinGroupBox2"
        Me.WinGroupBox2.Size = New System.Drawing.Size(784, 208)
        Me.WinGroupBox2.TabIndex = 34
        Me.WinGroupBox2.TabStop = False
        Me.WinGroupBox2.Text = "Presión en la acometida"
        '
        'Ins_Agu_Fri_Cal_Pre
        '
        Me.Ins_Agu_Fri_Cal_Pre.AutoScroll = True
        Me.Ins_Agu_Fri_Cal_Pre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ins_Agu_Fri_Cal_Pre.Controls.Add(Me.radio_pre_otr)
        Me.Ins_Agu_Fri_Cal_Pre.Controls.Add(Me.radio_pre_ins)
        Me.Ins_Agu_Fri_Cal_Pre.Controls.Add(Me.radio_pre_suf)
        Me.Ins_Agu_Fri_Cal_Pre.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Ins_Agu_Fri_Cal_Pre.Location = New System.Drawing.Point(8, 24)
        Me.Ins_Agu_Fri_Cal_Pre.Name = "Ins_Agu_Fri_Cal_Pre"
        Me.Ins_Agu_Fri_Cal_Pre.Size = New System.Drawing.Size(400, 176)
        Me.Ins_Agu_Fri_Cal_Pre.TabIndex = 16
        '
        'radio_pre_otr
        '
        Me.radio_pre_otr.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_pre_otr.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_pre_otr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_pre_otr.Location = New System.Drawing.Point(16, 58)
        Me.radio_pre_otr.Name = "radio_pre_otr"
        Me.radio_pre_otr.Size = New System.Drawing.Size(368, 17)
        Me.radio_pre_otr.TabIndex = 2
        Me.radio_pre_otr.Tag = "3"
        Me.radio_pre_otr.Text = "Outros"
        '
        'radio_pre_ins
        '
        Me.radio_pre_ins.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_pre_ins.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_pre_ins.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_pre_ins.Location = New System.Drawing.Point(16, 34)
        Me.radio_pre_ins.Name = "radio_pre_ins"
        Me.radio_pre_ins.Size = New System.Drawing.Size(368, 17)
        Me.radio_pre_ins.TabIndex = 1
        Me.radio_pre_ins.Tag = "2"
        Me.radio_pre_ins.Text = "É insuficiente, proxectándose un grupo de presión"
        '
        'radio_pre_suf
        '
        Me.radio_pre_suf.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_pre_suf.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_pre_suf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_pre_suf.Location = New System.Drawing.Point(16, 10)
        Me.radio_pre_suf.Name = "radio_pre_suf"
        Me.radio_pre_suf.Size = New System.Drawing.Size(368, 17)
        Me.radio_pre_suf.TabIndex = 0
        Me.radio_pre_suf.Tag = "1"
        Me.radio_pre_suf.Text = "É suficiente para abastecer ó edificio"
        '
        'Ins_Agu_Fri_Cal_Pre_Gru
        '
        Me.Ins_Agu_Fri_Cal_Pre_Gru.Alto_fijo = 176
        Me.Ins_Agu_Fri_Cal_Pre_Gru.Ancho_fijo = 352
        Me.Ins_Agu_Fri_Cal_Pre_Gru.AutoScroll = True
        Me.Ins_Agu_Fri_Cal_Pre_Gru.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Ins_Agu_Fri_Cal_Pre_Gru.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ins_Agu_Fri_Cal_Pre_Gru.Controls.Add(Me.lbl_pre_capacidade)
        Me.Ins_Agu_Fri_Cal_Pre_Gru.Controls.Add(Me.txt_pre_capacidade)
        Me.Ins_Agu_Fri_Cal_Pre_Gru.Controls.Add(Me.lbl_pre_modelo)
        Me.Ins_Agu_Fri_Cal_Pre_Gru.Controls.Add(Me.txt_pre_modelo)
        Me.Ins_Agu_Fri_Cal_Pre_Gru.Controls.Add(Me.lbl_pre_marca)
        Me.Ins_Agu_Fri_Cal_Pre_Gru.Controls.Add(Me.txt_pre_marca)
        Me.Ins_Agu_Fri_Cal_Pre_Gru.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Ins_Agu_Fri_Cal_Pre_Gru.Location = New System.Drawing.Point(424, 24)
        Me.Ins_Agu_Fri_Cal_Pre_Gru.Name = "Ins_Agu_Fri_Cal_Pre_Gru"
        Me.Ins_Agu_Fri_Cal_Pre_Gru.Size = New System.Drawing.Size(352, 176)
        Me.Ins_Agu_Fri_Cal_Pre_Gru.TabIndex = 17
        Me.Ins_Agu_Fri_Cal_Pre_Gru.Visible = False
        '
        'lbl_pre_capacidade
        '
        Me.lbl_pre_capacidade.Location = New System.Drawing.Point(16, 106)
        Me.lbl_pre_capacidade.Name = "lbl_pre_capacidade"
        Me.lbl_pre_capacidade.Size = New System.Drawing.Size(312, 32)
        Me.lbl_pre_capacidade.TabIndex = 52
        Me.lbl_pre_capacidade.Tag = "3"
        Me.lbl_pre_capacidade.Text = "Capacidade do depósito previo para regular el caudal"
        '
        'txt_pre_capacidade
        '
        Me.txt_pre_capacidade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pre_capacidade.Location = New System.Drawing.Point(16, 140)
        Me.txt_pre_capacidade.Name = "txt_pre_capacidade"
        Me.txt_pre_capacidade.Size = New System.Drawing.Size(312, 24)
        Me.txt_pre_capacidade.TabIndex = 51
        Me.txt_pre_capacidade.Tag = "3"
        Me.txt_pre_capacidade.Text = ""
        '
        'lbl_pre_modelo
        '
        Me.lbl_pre_modelo.Location = New System.Drawing.Point(16, 58)
        Me.lbl_pre_modelo.Name = "lbl_pre_modelo"
        Me.lbl_pre_modelo.Size = New System.Drawing.Size(312, 16)
        Me.lbl_pre_modelo.TabIndex = 50
        Me.lbl_pre_modelo.Tag = "2"
        Me.lbl_pre_modelo.Text = "Modelo"
        '
        'txt_pre_modelo
        '
        Me.txt_pre_modelo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pre_modelo.Location = New System.Drawing.Point(16, 78)
        Me.txt_pre_modelo.Name = "txt_pre_modelo"
        Me.txt_pre_modelo.Size = New System.Drawing.Size(312, 24)
        Me.txt_pre_modelo.TabIndex = 49
        Me.txt_pre_modelo.Tag = "2"
        Me.txt_pre_modelo.Text = ""
        '
        'lbl_pre_marca
        '
        Me.lbl_pre_marca.Location = New System.Drawing.Point(16, 10)
        Me.lbl_pre_marca.Name = "lbl_pre_marca"
        Me.lbl_pre_marca.Size = New System.Drawing.Size(312, 16)
        Me.lbl_pre_marca.TabIndex = 48
        Me.lbl_pre_marca.Tag = "1"
        Me.lbl_pre_marca.Text = "Marca"
        '
        'txt_pre_marca
        '
        Me.txt_pre_marca.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pre_marca.Location = New System.Drawing.Point(16, 28)
        Me.txt_pre_marca.Name = "txt_pre_marca"
        Me.txt_pre_marca.Size = New System.Drawing.Size(312, 24)
        Me.txt_pre_marca.TabIndex = 47
        Me.txt_pre_marca.Tag = "1"
        Me.txt_pre_marca.Text = ""
        '
        'Ins_Agu_Fri_Cal_Pre_Otr
        '
        Me.Ins_Agu_Fri_Cal_Pre_Otr.Alto_fijo = 152
        Me.Ins_Agu_Fri_Cal_Pre_Otr.Ancho_fijo = 352
        Me.Ins_Agu_Fri_Cal_Pre_Otr.AutoScroll = True
        Me.Ins_Agu_Fri_Cal_Pre_Otr.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Ins_Agu_Fri_Cal_Pre_Otr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ins_Agu_Fri_Cal_Pre_Otr.Controls.Add(Me.txt_red_otro)
        Me.Ins_Agu_Fri_Cal_Pre_Otr.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Ins_Agu_Fri_Cal_Pre_Otr.Location = New System.Drawing.Point(424, 24)
        Me.Ins_Agu_Fri_Cal_Pre_Otr.Name = "Ins_Agu_Fri_Cal_Pre_Otr"
        Me.Ins_Agu_Fri_Cal_Pre_Otr.Size = New System.Drawing.Size(352, 152)
        Me.Ins_Agu_Fri_Cal_Pre_Otr.TabIndex = 18
        Me.Ins_Agu_Fri_Cal_Pre_Otr.Visible = False
        '
        'txt_red_otro
        '
        Me.txt_red_otro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_red_otro.Location = New System.Drawing.Point(16, 30)
        Me.txt_red_otro.Name = "txt_red_otro"
        Me.txt_red_otro.Size = New System.Drawing.Size(312, 24)
        Me.txt_red_otro.TabIndex = 49
        Me.txt_red_otro.Tag = "1"
        Me.txt_red_otro.Text = ""
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lb_titulo.TabIndex = 334
        Me.lb_titulo.Text = "Memoria de instalación de auga fría"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 339
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.Lbl_P06_01)
        Me.Panel0.Controls.Add(Me.TPanel)
        Me.Panel0.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel0.Location = New System.Drawing.Point(8, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(816, 528)
        Me.Panel0.TabIndex = 10
        '
        'Lbl_P06_01
        '
        Me.Lbl_P06_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P06_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P06_01.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P06_01.Location = New System.Drawing.Point(45, 8)
        Me.Lbl_P06_01.Name = "Lbl_P06_01"
        Me.Lbl_P06_01.Size = New System.Drawing.Size(723, 40)
        Me.Lbl_P06_01.TabIndex = 321
        Me.Lbl_P06_01.Text = "Agua fría"
        Me.Lbl_P06_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TPanel
        '
        Me.TPanel.Alto_fijo = 384
        Me.TPanel.Ancho_fijo = 725
        Me.TPanel.Controls.Add(Me.TextControl_011)
        Me.TPanel.DATO10 = Nothing
        Me.TPanel.DATO11 = Nothing
        Me.TPanel.DATO11a = Nothing
        Me.TPanel.DATO12 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel.DATO3 = Nothing
        Me.TPanel.DATO8 = CType(Nothing, controles.control_combo_flat)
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
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label12)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 24)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 318
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(560, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "¿De que manera desea describir y justificar esta instalación?"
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
        'Pnl_08_invisible
        '
        Me.Pnl_08_invisible.Controls.Add(Me.TextControl_08_invisible)
        Me.Pnl_08_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_08_invisible.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_08_invisible.Name = "Pnl_08_invisible"
        Me.Pnl_08_invisible.Size = New System.Drawing.Size(816, 528)
        Me.Pnl_08_invisible.TabIndex = 368
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(40, 26)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(712, 424)
        Me.TextControl_08_invisible.TabIndex = 0
        '
        'frm_instal_aguaf
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Pnl_08_invisible)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.panel5)
        Me.Controls.Add(Me.Panel1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 32
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_instal_aguaf"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_instal_aguaf"
        Me.GroupBoxPresion.ResumeLayout(False)
        Me.GroupBoxValvula.ResumeLayout(False)
        Me.GroupBoxPresionMin.ResumeLayout(False)
        Me.GroupBoxCaudal.ResumeLayout(False)
        Me.Ins_Agu_Fri_Red_Cau.ResumeLayout(False)
        Me.Ins_Agu_Fri_Red_Cau_Ubi.ResumeLayout(False)
        Me.WinGroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBoxDerivEntrada.ResumeLayout(False)
        Me.GroupBoxDist_tub.ResumeLayout(False)
        Me.GroupBoxDistrib_int.ResumeLayout(False)
        Me.panel5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.WinGroupBox2.ResumeLayout(False)
        Me.Ins_Agu_Fri_Cal_Pre.ResumeLayout(False)
        Me.Ins_Agu_Fri_Cal_Pre_Gru.ResumeLayout(False)
        Me.Ins_Agu_Fri_Cal_Pre_Otr.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.Pnl_08_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
