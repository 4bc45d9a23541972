Partial Class Form_estudio_bas_seguridad_salud
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_estudio_bas_seguridad_salud))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Control_ir_a_01 = New controles.Control_ir_a()
        Me.lbl_info = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox4_ = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox3_ = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox2_ = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1_ = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tb_coordinador = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.WinRoundPanel1 = New controles.PanelRedondeado()
        Me.Btn_rematar = New System.Windows.Forms.Button()
        Me.btn_grabar_datos = New System.Windows.Forms.Button()
        Me.Btn_visualizar = New System.Windows.Forms.Button()
        Me.progressCaracteristicas = New controles.BarraProgreso()
        Me.Lkl_seguinte = New System.Windows.Forms.LinkLabel()
        Me.Lkl_anterior = New System.Windows.Forms.LinkLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel_emplazamiento_obra = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel_maquinaria_pesada = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel_instalaciones_sanitarias = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel_fases_obra = New System.Windows.Forms.Panel()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel_riesgos_especiales = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel_riesgos_evitables = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel_medios_auxiliares = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel_demoliciones_equipos = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel_demoliciones_medidas = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel_demoliciones_riesgos = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel_movimientos_tierras_equipos = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel_movimientos_tierras_medidas = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel_movimientos_tierras_riesgos = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel_cimentacion_equipos = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel_cimentacion_medidas = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel_cimentacion_riesgos = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel_cubierta_equipo = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel_cubierta_medidas = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel_cubierta_riesgos = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel_cerramientos_equipo = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel_cerramientos_medidas = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel_cerramientos_riesgos = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel_acabados_equipo = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Panel_acabados_medidas = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel_acabados_riesgos = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel_instalaciones_equipo = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Panel_instalaciones_medidas = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Panel_instalaciones_riesgos = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel_todo_equipos = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Panel_todo_medidas = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Panel_todo_riesgos = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel_previsiones_equipos = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Panel_previsiones_medidas = New System.Windows.Forms.Panel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Panel_previsiones_riesgos = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label_Tipo = New System.Windows.Forms.Label()
        Me.lb_cierra_form = New System.Windows.Forms.Label()
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01()
        Me.Gbx_tipo_justificacion = New controles.Groupb()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Radio_01_asistencia = New controles.control_radio_flat()
        Me.Radio_01_texto = New controles.control_radio_flat()
        Me.TextControl_INVISIBLE = New controles.TextControl_01()
        Me.Panel_invisible = New System.Windows.Forms.Panel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel_fases_obra.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.Panel_invisible.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(392, 24)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Presupuestos de Ejecución por Contrata"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(360, 16)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "¿Presupuesto de ejecución material (PEM)?"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Control_ir_a_01)
        Me.GroupBox1.Controls.Add(Me.lbl_info)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.TextBox10)
        Me.GroupBox1.Controls.Add(Me.TextBox11)
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TextBox4_)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox3_)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox2_)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBox1_)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(768, 224)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        '
        'Control_ir_a_01
        '
        Me.Control_ir_a_01.BackColor = System.Drawing.Color.White
        Me.Control_ir_a_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_01.Location = New System.Drawing.Point(365, 188)
        Me.Control_ir_a_01.Name = "Control_ir_a_01"
        Me.Control_ir_a_01.Size = New System.Drawing.Size(32, 24)
        Me.Control_ir_a_01.TabIndex = 343
        '
        'lbl_info
        '
        Me.lbl_info.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_info.Location = New System.Drawing.Point(400, 184)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(360, 32)
        Me.lbl_info.TabIndex = 342
        Me.lbl_info.Text = "Los datos del presupuesto se obtienen del presupuesto del Proyecto Básico, para m" & _
            "odificarlos pulse la imagen"
        Me.lbl_info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Location = New System.Drawing.Point(544, 120)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(72, 24)
        Me.TextBox4.TabIndex = 169
        Me.TextBox4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Location = New System.Drawing.Point(544, 88)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(72, 24)
        Me.TextBox3.TabIndex = 168
        Me.TextBox3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(544, 56)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(72, 24)
        Me.TextBox2.TabIndex = 167
        Me.TextBox2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(544, 24)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(72, 24)
        Me.TextBox1.TabIndex = 166
        Me.TextBox1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TextBox1.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Location = New System.Drawing.Point(632, 120)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(128, 24)
        Me.TextBox5.TabIndex = 51
        Me.TextBox5.Text = ""
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Location = New System.Drawing.Point(632, 88)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(128, 24)
        Me.TextBox6.TabIndex = 50
        Me.TextBox6.Text = ""
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.Location = New System.Drawing.Point(632, 56)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(128, 24)
        Me.TextBox10.TabIndex = 49
        Me.TextBox10.Text = ""
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Location = New System.Drawing.Point(632, 24)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(128, 24)
        Me.TextBox11.TabIndex = 48
        Me.TextBox11.Text = ""
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Location = New System.Drawing.Point(632, 160)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(128, 24)
        Me.TextBox9.TabIndex = 47
        Me.TextBox9.Text = ""
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(24, 168)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(360, 16)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "Presupuesto Ejecución por Contrata (PEC)"
        '
        'TextBox4_
        '
        Me.TextBox4_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4_.Location = New System.Drawing.Point(408, 120)
        Me.TextBox4_.Name = "TextBox4_"
        Me.TextBox4_.Size = New System.Drawing.Size(96, 24)
        Me.TextBox4_.TabIndex = 41
        Me.TextBox4_.Text = "16"
        Me.TextBox4_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox4_.Visible = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(24, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(360, 16)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "% I.V.A."
        '
        'TextBox3_
        '
        Me.TextBox3_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3_.Location = New System.Drawing.Point(408, 88)
        Me.TextBox3_.Name = "TextBox3_"
        Me.TextBox3_.Size = New System.Drawing.Size(96, 24)
        Me.TextBox3_.TabIndex = 39
        Me.TextBox3_.Text = "13"
        Me.TextBox3_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox3_.Visible = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(360, 16)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "% Beneficio industrial"
        '
        'TextBox2_
        '
        Me.TextBox2_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2_.Location = New System.Drawing.Point(408, 56)
        Me.TextBox2_.Name = "TextBox2_"
        Me.TextBox2_.Size = New System.Drawing.Size(96, 24)
        Me.TextBox2_.TabIndex = 37
        Me.TextBox2_.Text = "6"
        Me.TextBox2_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox2_.Visible = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(360, 16)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "% Gastos generales"
        '
        'TextBox1_
        '
        Me.TextBox1_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1_.Location = New System.Drawing.Point(408, 24)
        Me.TextBox1_.Name = "TextBox1_"
        Me.TextBox1_.Size = New System.Drawing.Size(96, 24)
        Me.TextBox1_.TabIndex = 35
        Me.TextBox1_.Text = ""
        Me.TextBox1_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox1_.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Location = New System.Drawing.Point(24, 304)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(768, 120)
        Me.GroupBox2.TabIndex = 37
        Me.GroupBox2.TabStop = False
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(632, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 16)
        Me.Label17.TabIndex = 47
        Me.Label17.Text = "días"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(632, 56)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 16)
        Me.Label18.TabIndex = 46
        Me.Label18.Text = "trabajadores"
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Location = New System.Drawing.Point(416, 56)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(192, 24)
        Me.TextBox7.TabIndex = 37
        Me.TextBox7.Text = ""
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(24, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(360, 16)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Número de trabajadores que trabajan simultáneamente"
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Location = New System.Drawing.Point(416, 24)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(192, 24)
        Me.TextBox8.TabIndex = 35
        Me.TextBox8.Text = ""
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(24, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(360, 16)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Plazo de ejecución previsto"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 280)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(392, 24)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Duración de la obra"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.tb_coordinador)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(816, 520)
        Me.Panel1.TabIndex = 48
        '
        'tb_coordinador
        '
        Me.tb_coordinador.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_coordinador.Location = New System.Drawing.Point(440, 432)
        Me.tb_coordinador.Name = "tb_coordinador"
        Me.tb_coordinador.Size = New System.Drawing.Size(192, 24)
        Me.tb_coordinador.TabIndex = 39
        Me.tb_coordinador.Text = ""
        Me.tb_coordinador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(48, 440)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(360, 16)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Coordinador de Seguridad y Salud"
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
        Me.WinRoundPanel1.TabIndex = 52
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
        Me.progressCaracteristicas.TabIndex = 49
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
        Me.Lkl_seguinte.TabIndex = 51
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
        Me.Lkl_anterior.TabIndex = 50
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_anterior.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.GroupBox4)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(816, 520)
        Me.Panel2.TabIndex = 53
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.TextBox12)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Location = New System.Drawing.Point(24, 64)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(768, 128)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(24, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(360, 32)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "(suma de los días de trabajo del total de los trabajadores en la obra)"
        '
        'TextBox12
        '
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Location = New System.Drawing.Point(416, 24)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(224, 24)
        Me.TextBox12.TabIndex = 35
        Me.TextBox12.Text = ""
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(24, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(360, 24)
        Me.Label25.TabIndex = 34
        Me.Label25.Text = "Número aproximado de jornadas "
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(24, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(392, 24)
        Me.Label26.TabIndex = 33
        Me.Label26.Text = "Jornadas"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(24, 208)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(392, 16)
        Me.Label27.TabIndex = 36
        Me.Label27.Text = "Tipo de obra"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton2)
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Location = New System.Drawing.Point(24, 232)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(768, 96)
        Me.GroupBox4.TabIndex = 37
        Me.GroupBox4.TabStop = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(544, 32)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(64, 16)
        Me.RadioButton2.TabIndex = 49
        Me.RadioButton2.Text = "No"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(424, 32)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(64, 16)
        Me.RadioButton1.TabIndex = 48
        Me.RadioButton1.Text = "Sí"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(24, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(360, 32)
        Me.Label31.TabIndex = 34
        Me.Label31.Text = "¿Es una obra de túneles, galerías, conducciones subterráneas o presas?"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel_emplazamiento_obra)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.Location = New System.Drawing.Point(8, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(816, 520)
        Me.Panel3.TabIndex = 54
        '
        'Panel_emplazamiento_obra
        '
        Me.Panel_emplazamiento_obra.AutoScroll = True
        Me.Panel_emplazamiento_obra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_emplazamiento_obra.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_emplazamiento_obra.Location = New System.Drawing.Point(24, 72)
        Me.Panel_emplazamiento_obra.Name = "Panel_emplazamiento_obra"
        Me.Panel_emplazamiento_obra.Size = New System.Drawing.Size(496, 344)
        Me.Panel_emplazamiento_obra.TabIndex = 42
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(24, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(496, 16)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Características y condicionantes del emplazamiento donde se realizará la obra"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(24, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(392, 24)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Descripción y emplazamiento de la obra"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel_maquinaria_pesada)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Panel_instalaciones_sanitarias)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Panel_fases_obra)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel4.Location = New System.Drawing.Point(8, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(816, 520)
        Me.Panel4.TabIndex = 55
        '
        'Panel_maquinaria_pesada
        '
        Me.Panel_maquinaria_pesada.AutoScroll = True
        Me.Panel_maquinaria_pesada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_maquinaria_pesada.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_maquinaria_pesada.Location = New System.Drawing.Point(24, 328)
        Me.Panel_maquinaria_pesada.Name = "Panel_maquinaria_pesada"
        Me.Panel_maquinaria_pesada.Size = New System.Drawing.Size(496, 176)
        Me.Panel_maquinaria_pesada.TabIndex = 47
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(16, 304)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(392, 24)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "Maquinaria pesada de obra"
        '
        'Panel_instalaciones_sanitarias
        '
        Me.Panel_instalaciones_sanitarias.AutoScroll = True
        Me.Panel_instalaciones_sanitarias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_instalaciones_sanitarias.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_instalaciones_sanitarias.Location = New System.Drawing.Point(24, 200)
        Me.Panel_instalaciones_sanitarias.Name = "Panel_instalaciones_sanitarias"
        Me.Panel_instalaciones_sanitarias.Size = New System.Drawing.Size(496, 104)
        Me.Panel_instalaciones_sanitarias.TabIndex = 45
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(16, 176)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(392, 24)
        Me.Label15.TabIndex = 43
        Me.Label15.Text = "Instalaciones provisionales y asistencia sanitaria"
        '
        'Panel_fases_obra
        '
        Me.Panel_fases_obra.AutoScroll = True
        Me.Panel_fases_obra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_fases_obra.Controls.Add(Me.CheckBox7)
        Me.Panel_fases_obra.Controls.Add(Me.CheckBox6)
        Me.Panel_fases_obra.Controls.Add(Me.CheckBox5)
        Me.Panel_fases_obra.Controls.Add(Me.CheckBox4)
        Me.Panel_fases_obra.Controls.Add(Me.CheckBox3)
        Me.Panel_fases_obra.Controls.Add(Me.CheckBox2)
        Me.Panel_fases_obra.Controls.Add(Me.CheckBox1)
        Me.Panel_fases_obra.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_fases_obra.Location = New System.Drawing.Point(24, 24)
        Me.Panel_fases_obra.Name = "Panel_fases_obra"
        Me.Panel_fases_obra.Size = New System.Drawing.Size(496, 152)
        Me.Panel_fases_obra.TabIndex = 42
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(10, 125)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox7.TabIndex = 6
        Me.CheckBox7.Text = "Instalaciones"
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(10, 105)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox6.TabIndex = 5
        Me.CheckBox6.Text = "Acabados"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(10, 85)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = "Albañilería y cerramientos"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(10, 65)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "Cubiertas"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(10, 45)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Cimentación y estructuras"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(10, 25)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Movimiento de tierras"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(10, 5)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Demoliciones"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(24, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(496, 16)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "Características generales de la obra y fases de las que consta"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Panel_riesgos_especiales)
        Me.Panel5.Controls.Add(Me.Label53)
        Me.Panel5.Controls.Add(Me.Panel_riesgos_evitables)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.Panel_medios_auxiliares)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel5.Location = New System.Drawing.Point(8, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(816, 520)
        Me.Panel5.TabIndex = 56
        '
        'Panel_riesgos_especiales
        '
        Me.Panel_riesgos_especiales.AutoScroll = True
        Me.Panel_riesgos_especiales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_riesgos_especiales.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_riesgos_especiales.Location = New System.Drawing.Point(8, 320)
        Me.Panel_riesgos_especiales.Name = "Panel_riesgos_especiales"
        Me.Panel_riesgos_especiales.Size = New System.Drawing.Size(400, 160)
        Me.Panel_riesgos_especiales.TabIndex = 49
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(8, 296)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(392, 24)
        Me.Label53.TabIndex = 48
        Me.Label53.Text = "Trabajos con riesgos especiales"
        '
        'Panel_riesgos_evitables
        '
        Me.Panel_riesgos_evitables.AutoScroll = True
        Me.Panel_riesgos_evitables.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_riesgos_evitables.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_riesgos_evitables.Location = New System.Drawing.Point(8, 208)
        Me.Panel_riesgos_evitables.Name = "Panel_riesgos_evitables"
        Me.Panel_riesgos_evitables.Size = New System.Drawing.Size(400, 80)
        Me.Panel_riesgos_evitables.TabIndex = 47
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 184)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(392, 24)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "Riesgos evitables completamente y medidas adoptadas"
        '
        'Panel_medios_auxiliares
        '
        Me.Panel_medios_auxiliares.AutoScroll = True
        Me.Panel_medios_auxiliares.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_medios_auxiliares.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_medios_auxiliares.Location = New System.Drawing.Point(8, 40)
        Me.Panel_medios_auxiliares.Name = "Panel_medios_auxiliares"
        Me.Panel_medios_auxiliares.Size = New System.Drawing.Size(400, 136)
        Me.Panel_medios_auxiliares.TabIndex = 45
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(392, 24)
        Me.Label20.TabIndex = 43
        Me.Label20.Text = "Medios auxiliares"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Panel_demoliciones_equipos)
        Me.Panel6.Controls.Add(Me.Label34)
        Me.Panel6.Controls.Add(Me.Panel_demoliciones_medidas)
        Me.Panel6.Controls.Add(Me.Label33)
        Me.Panel6.Controls.Add(Me.Panel_demoliciones_riesgos)
        Me.Panel6.Controls.Add(Me.Label32)
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel6.Location = New System.Drawing.Point(8, 32)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(816, 520)
        Me.Panel6.TabIndex = 57
        '
        'Panel_demoliciones_equipos
        '
        Me.Panel_demoliciones_equipos.AutoScroll = True
        Me.Panel_demoliciones_equipos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_demoliciones_equipos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_demoliciones_equipos.Location = New System.Drawing.Point(0, 336)
        Me.Panel_demoliciones_equipos.Name = "Panel_demoliciones_equipos"
        Me.Panel_demoliciones_equipos.Size = New System.Drawing.Size(392, 168)
        Me.Panel_demoliciones_equipos.TabIndex = 51
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(0, 312)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(392, 24)
        Me.Label34.TabIndex = 50
        Me.Label34.Text = "Equipos de protección individual (EPIs)"
        '
        'Panel_demoliciones_medidas
        '
        Me.Panel_demoliciones_medidas.AutoScroll = True
        Me.Panel_demoliciones_medidas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_demoliciones_medidas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_demoliciones_medidas.Location = New System.Drawing.Point(400, 48)
        Me.Panel_demoliciones_medidas.Name = "Panel_demoliciones_medidas"
        Me.Panel_demoliciones_medidas.Size = New System.Drawing.Size(400, 256)
        Me.Panel_demoliciones_medidas.TabIndex = 49
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(400, 24)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(392, 24)
        Me.Label33.TabIndex = 48
        Me.Label33.Text = "Medidas preventivas y protecciones colectivas"
        '
        'Panel_demoliciones_riesgos
        '
        Me.Panel_demoliciones_riesgos.AutoScroll = True
        Me.Panel_demoliciones_riesgos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_demoliciones_riesgos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_demoliciones_riesgos.Location = New System.Drawing.Point(0, 48)
        Me.Panel_demoliciones_riesgos.Name = "Panel_demoliciones_riesgos"
        Me.Panel_demoliciones_riesgos.Size = New System.Drawing.Size(392, 256)
        Me.Panel_demoliciones_riesgos.TabIndex = 47
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 24)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(280, 24)
        Me.Label32.TabIndex = 46
        Me.Label32.Text = "Riesgos"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(256, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(288, 16)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "DEMOLICIONES"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Panel_movimientos_tierras_equipos)
        Me.Panel7.Controls.Add(Me.Label37)
        Me.Panel7.Controls.Add(Me.Panel_movimientos_tierras_medidas)
        Me.Panel7.Controls.Add(Me.Label36)
        Me.Panel7.Controls.Add(Me.Panel_movimientos_tierras_riesgos)
        Me.Panel7.Controls.Add(Me.Label35)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel7.Location = New System.Drawing.Point(8, 32)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(816, 520)
        Me.Panel7.TabIndex = 58
        '
        'Panel_movimientos_tierras_equipos
        '
        Me.Panel_movimientos_tierras_equipos.AutoScroll = True
        Me.Panel_movimientos_tierras_equipos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_movimientos_tierras_equipos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_movimientos_tierras_equipos.Location = New System.Drawing.Point(8, 400)
        Me.Panel_movimientos_tierras_equipos.Name = "Panel_movimientos_tierras_equipos"
        Me.Panel_movimientos_tierras_equipos.Size = New System.Drawing.Size(392, 104)
        Me.Panel_movimientos_tierras_equipos.TabIndex = 53
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(128, 376)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(144, 24)
        Me.Label37.TabIndex = 52
        Me.Label37.Text = "Equipos"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_movimientos_tierras_medidas
        '
        Me.Panel_movimientos_tierras_medidas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_movimientos_tierras_medidas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_movimientos_tierras_medidas.Location = New System.Drawing.Point(408, 32)
        Me.Panel_movimientos_tierras_medidas.Name = "Panel_movimientos_tierras_medidas"
        Me.Panel_movimientos_tierras_medidas.Size = New System.Drawing.Size(392, 344)
        Me.Panel_movimientos_tierras_medidas.TabIndex = 51
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(568, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(120, 24)
        Me.Label36.TabIndex = 50
        Me.Label36.Text = "Medidas"
        '
        'Panel_movimientos_tierras_riesgos
        '
        Me.Panel_movimientos_tierras_riesgos.AutoScroll = True
        Me.Panel_movimientos_tierras_riesgos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_movimientos_tierras_riesgos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_movimientos_tierras_riesgos.Location = New System.Drawing.Point(8, 32)
        Me.Panel_movimientos_tierras_riesgos.Name = "Panel_movimientos_tierras_riesgos"
        Me.Panel_movimientos_tierras_riesgos.Size = New System.Drawing.Size(392, 344)
        Me.Panel_movimientos_tierras_riesgos.TabIndex = 49
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(152, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(104, 24)
        Me.Label35.TabIndex = 48
        Me.Label35.Text = "Riesgos"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(272, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(264, 16)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "MOVIMIENTOS TIERRAS"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Panel_cimentacion_equipos)
        Me.Panel8.Controls.Add(Me.Label40)
        Me.Panel8.Controls.Add(Me.Panel_cimentacion_medidas)
        Me.Panel8.Controls.Add(Me.Label39)
        Me.Panel8.Controls.Add(Me.Panel_cimentacion_riesgos)
        Me.Panel8.Controls.Add(Me.Label38)
        Me.Panel8.Controls.Add(Me.Label23)
        Me.Panel8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel8.Location = New System.Drawing.Point(8, 32)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(816, 520)
        Me.Panel8.TabIndex = 59
        '
        'Panel_cimentacion_equipos
        '
        Me.Panel_cimentacion_equipos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_cimentacion_equipos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cimentacion_equipos.Location = New System.Drawing.Point(8, 320)
        Me.Panel_cimentacion_equipos.Name = "Panel_cimentacion_equipos"
        Me.Panel_cimentacion_equipos.Size = New System.Drawing.Size(392, 184)
        Me.Panel_cimentacion_equipos.TabIndex = 55
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(152, 303)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(104, 24)
        Me.Label40.TabIndex = 54
        Me.Label40.Text = "Equipos"
        '
        'Panel_cimentacion_medidas
        '
        Me.Panel_cimentacion_medidas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_cimentacion_medidas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cimentacion_medidas.Location = New System.Drawing.Point(408, 24)
        Me.Panel_cimentacion_medidas.Name = "Panel_cimentacion_medidas"
        Me.Panel_cimentacion_medidas.Size = New System.Drawing.Size(392, 272)
        Me.Panel_cimentacion_medidas.TabIndex = 53
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(552, 8)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(104, 24)
        Me.Label39.TabIndex = 52
        Me.Label39.Text = "Medidas"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_cimentacion_riesgos
        '
        Me.Panel_cimentacion_riesgos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_cimentacion_riesgos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cimentacion_riesgos.Location = New System.Drawing.Point(8, 24)
        Me.Panel_cimentacion_riesgos.Name = "Panel_cimentacion_riesgos"
        Me.Panel_cimentacion_riesgos.Size = New System.Drawing.Size(392, 272)
        Me.Panel_cimentacion_riesgos.TabIndex = 51
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(152, 8)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(104, 24)
        Me.Label38.TabIndex = 50
        Me.Label38.Text = "Riesgos"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(272, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(264, 24)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "CIMENTACION Y ESTRUCTURAS"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Panel_cubierta_equipo)
        Me.Panel9.Controls.Add(Me.Label43)
        Me.Panel9.Controls.Add(Me.Panel_cubierta_medidas)
        Me.Panel9.Controls.Add(Me.Label42)
        Me.Panel9.Controls.Add(Me.Panel_cubierta_riesgos)
        Me.Panel9.Controls.Add(Me.Label41)
        Me.Panel9.Controls.Add(Me.Label24)
        Me.Panel9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel9.Location = New System.Drawing.Point(8, 32)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(816, 520)
        Me.Panel9.TabIndex = 60
        '
        'Panel_cubierta_equipo
        '
        Me.Panel_cubierta_equipo.AutoScroll = True
        Me.Panel_cubierta_equipo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_cubierta_equipo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cubierta_equipo.Location = New System.Drawing.Point(8, 392)
        Me.Panel_cubierta_equipo.Name = "Panel_cubierta_equipo"
        Me.Panel_cubierta_equipo.Size = New System.Drawing.Size(392, 112)
        Me.Panel_cubierta_equipo.TabIndex = 55
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(144, 376)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(104, 16)
        Me.Label43.TabIndex = 54
        Me.Label43.Text = "Equipos"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_cubierta_medidas
        '
        Me.Panel_cubierta_medidas.AutoScroll = True
        Me.Panel_cubierta_medidas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_cubierta_medidas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cubierta_medidas.Location = New System.Drawing.Point(408, 40)
        Me.Panel_cubierta_medidas.Name = "Panel_cubierta_medidas"
        Me.Panel_cubierta_medidas.Size = New System.Drawing.Size(392, 328)
        Me.Panel_cubierta_medidas.TabIndex = 53
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(560, 16)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(104, 24)
        Me.Label42.TabIndex = 52
        Me.Label42.Text = "Medidas"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_cubierta_riesgos
        '
        Me.Panel_cubierta_riesgos.AutoScroll = True
        Me.Panel_cubierta_riesgos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_cubierta_riesgos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cubierta_riesgos.Location = New System.Drawing.Point(8, 40)
        Me.Panel_cubierta_riesgos.Name = "Panel_cubierta_riesgos"
        Me.Panel_cubierta_riesgos.Size = New System.Drawing.Size(392, 328)
        Me.Panel_cubierta_riesgos.TabIndex = 51
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(144, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(104, 24)
        Me.Label41.TabIndex = 50
        Me.Label41.Text = "Riesgos"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(288, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(240, 24)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "CUBIERTAS"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Panel_cerramientos_equipo)
        Me.Panel10.Controls.Add(Me.Label46)
        Me.Panel10.Controls.Add(Me.Panel_cerramientos_medidas)
        Me.Panel10.Controls.Add(Me.Label45)
        Me.Panel10.Controls.Add(Me.Panel_cerramientos_riesgos)
        Me.Panel10.Controls.Add(Me.Label44)
        Me.Panel10.Controls.Add(Me.Label28)
        Me.Panel10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel10.Location = New System.Drawing.Point(8, 32)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(816, 520)
        Me.Panel10.TabIndex = 61
        '
        'Panel_cerramientos_equipo
        '
        Me.Panel_cerramientos_equipo.AutoScroll = True
        Me.Panel_cerramientos_equipo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_cerramientos_equipo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cerramientos_equipo.Location = New System.Drawing.Point(8, 352)
        Me.Panel_cerramientos_equipo.Name = "Panel_cerramientos_equipo"
        Me.Panel_cerramientos_equipo.Size = New System.Drawing.Size(392, 152)
        Me.Panel_cerramientos_equipo.TabIndex = 59
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(72, 328)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(224, 16)
        Me.Label46.TabIndex = 58
        Me.Label46.Text = "Equipo de proteccion individual"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_cerramientos_medidas
        '
        Me.Panel_cerramientos_medidas.AutoScroll = True
        Me.Panel_cerramientos_medidas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_cerramientos_medidas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cerramientos_medidas.Location = New System.Drawing.Point(408, 40)
        Me.Panel_cerramientos_medidas.Name = "Panel_cerramientos_medidas"
        Me.Panel_cerramientos_medidas.Size = New System.Drawing.Size(392, 280)
        Me.Panel_cerramientos_medidas.TabIndex = 57
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(544, 24)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(144, 16)
        Me.Label45.TabIndex = 56
        Me.Label45.Text = "Medidas"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_cerramientos_riesgos
        '
        Me.Panel_cerramientos_riesgos.AutoScroll = True
        Me.Panel_cerramientos_riesgos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_cerramientos_riesgos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_cerramientos_riesgos.Location = New System.Drawing.Point(8, 40)
        Me.Panel_cerramientos_riesgos.Name = "Panel_cerramientos_riesgos"
        Me.Panel_cerramientos_riesgos.Size = New System.Drawing.Size(392, 280)
        Me.Panel_cerramientos_riesgos.TabIndex = 55
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(128, 16)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(144, 16)
        Me.Label44.TabIndex = 54
        Me.Label44.Text = "Riesgos"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(264, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(288, 24)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "ALBAÑILERIA Y CERRAMIENTOS"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Panel_acabados_equipo)
        Me.Panel11.Controls.Add(Me.Label49)
        Me.Panel11.Controls.Add(Me.Panel_acabados_medidas)
        Me.Panel11.Controls.Add(Me.Label48)
        Me.Panel11.Controls.Add(Me.Panel_acabados_riesgos)
        Me.Panel11.Controls.Add(Me.Label47)
        Me.Panel11.Controls.Add(Me.Label29)
        Me.Panel11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel11.Location = New System.Drawing.Point(8, 32)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(816, 520)
        Me.Panel11.TabIndex = 62
        '
        'Panel_acabados_equipo
        '
        Me.Panel_acabados_equipo.AutoScroll = True
        Me.Panel_acabados_equipo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_acabados_equipo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_acabados_equipo.Location = New System.Drawing.Point(8, 320)
        Me.Panel_acabados_equipo.Name = "Panel_acabados_equipo"
        Me.Panel_acabados_equipo.Size = New System.Drawing.Size(392, 184)
        Me.Panel_acabados_equipo.TabIndex = 61
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(128, 304)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(144, 16)
        Me.Label49.TabIndex = 60
        Me.Label49.Text = "Equipos"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_acabados_medidas
        '
        Me.Panel_acabados_medidas.AutoScroll = True
        Me.Panel_acabados_medidas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_acabados_medidas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_acabados_medidas.Location = New System.Drawing.Point(408, 40)
        Me.Panel_acabados_medidas.Name = "Panel_acabados_medidas"
        Me.Panel_acabados_medidas.Size = New System.Drawing.Size(392, 256)
        Me.Panel_acabados_medidas.TabIndex = 59
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(528, 16)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(144, 16)
        Me.Label48.TabIndex = 58
        Me.Label48.Text = "Medidas preventivas"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_acabados_riesgos
        '
        Me.Panel_acabados_riesgos.AutoScroll = True
        Me.Panel_acabados_riesgos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_acabados_riesgos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_acabados_riesgos.Location = New System.Drawing.Point(8, 40)
        Me.Panel_acabados_riesgos.Name = "Panel_acabados_riesgos"
        Me.Panel_acabados_riesgos.Size = New System.Drawing.Size(392, 256)
        Me.Panel_acabados_riesgos.TabIndex = 57
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(128, 16)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(144, 16)
        Me.Label47.TabIndex = 56
        Me.Label47.Text = "Riesgos"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(304, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(200, 16)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "ACABADOS"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Panel_instalaciones_equipo)
        Me.Panel12.Controls.Add(Me.Label52)
        Me.Panel12.Controls.Add(Me.Panel_instalaciones_medidas)
        Me.Panel12.Controls.Add(Me.Label51)
        Me.Panel12.Controls.Add(Me.Panel_instalaciones_riesgos)
        Me.Panel12.Controls.Add(Me.Label50)
        Me.Panel12.Controls.Add(Me.Label30)
        Me.Panel12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel12.Location = New System.Drawing.Point(8, 32)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(816, 520)
        Me.Panel12.TabIndex = 63
        '
        'Panel_instalaciones_equipo
        '
        Me.Panel_instalaciones_equipo.AutoScroll = True
        Me.Panel_instalaciones_equipo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_instalaciones_equipo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_instalaciones_equipo.Location = New System.Drawing.Point(8, 328)
        Me.Panel_instalaciones_equipo.Name = "Panel_instalaciones_equipo"
        Me.Panel_instalaciones_equipo.Size = New System.Drawing.Size(392, 168)
        Me.Panel_instalaciones_equipo.TabIndex = 63
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(56, 304)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(272, 16)
        Me.Label52.TabIndex = 62
        Me.Label52.Text = "Equipo de protección individual (EPIs)"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_instalaciones_medidas
        '
        Me.Panel_instalaciones_medidas.AutoScroll = True
        Me.Panel_instalaciones_medidas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_instalaciones_medidas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_instalaciones_medidas.Location = New System.Drawing.Point(408, 32)
        Me.Panel_instalaciones_medidas.Name = "Panel_instalaciones_medidas"
        Me.Panel_instalaciones_medidas.Size = New System.Drawing.Size(392, 256)
        Me.Panel_instalaciones_medidas.TabIndex = 61
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(528, 8)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(144, 16)
        Me.Label51.TabIndex = 60
        Me.Label51.Text = "Medidas preventivas"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_instalaciones_riesgos
        '
        Me.Panel_instalaciones_riesgos.AutoScroll = True
        Me.Panel_instalaciones_riesgos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_instalaciones_riesgos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_instalaciones_riesgos.Location = New System.Drawing.Point(8, 32)
        Me.Panel_instalaciones_riesgos.Name = "Panel_instalaciones_riesgos"
        Me.Panel_instalaciones_riesgos.Size = New System.Drawing.Size(392, 256)
        Me.Panel_instalaciones_riesgos.TabIndex = 59
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(128, 8)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(144, 16)
        Me.Label50.TabIndex = 58
        Me.Label50.Text = "Riesgos"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(304, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(200, 16)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "INSTALACIONES"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Panel_todo_equipos)
        Me.Panel13.Controls.Add(Me.Label54)
        Me.Panel13.Controls.Add(Me.Panel_todo_medidas)
        Me.Panel13.Controls.Add(Me.Label55)
        Me.Panel13.Controls.Add(Me.Panel_todo_riesgos)
        Me.Panel13.Controls.Add(Me.Label56)
        Me.Panel13.Controls.Add(Me.Label57)
        Me.Panel13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel13.Location = New System.Drawing.Point(8, 32)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(816, 520)
        Me.Panel13.TabIndex = 64
        '
        'Panel_todo_equipos
        '
        Me.Panel_todo_equipos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_todo_equipos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_todo_equipos.Location = New System.Drawing.Point(8, 328)
        Me.Panel_todo_equipos.Name = "Panel_todo_equipos"
        Me.Panel_todo_equipos.Size = New System.Drawing.Size(392, 176)
        Me.Panel_todo_equipos.TabIndex = 62
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(152, 312)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(104, 16)
        Me.Label54.TabIndex = 61
        Me.Label54.Text = "Equipos"
        '
        'Panel_todo_medidas
        '
        Me.Panel_todo_medidas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_todo_medidas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_todo_medidas.Location = New System.Drawing.Point(408, 24)
        Me.Panel_todo_medidas.Name = "Panel_todo_medidas"
        Me.Panel_todo_medidas.Size = New System.Drawing.Size(392, 480)
        Me.Panel_todo_medidas.TabIndex = 60
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(552, 8)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(168, 16)
        Me.Label55.TabIndex = 59
        Me.Label55.Text = "Medidas preventivas"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_todo_riesgos
        '
        Me.Panel_todo_riesgos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_todo_riesgos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_todo_riesgos.Location = New System.Drawing.Point(8, 24)
        Me.Panel_todo_riesgos.Name = "Panel_todo_riesgos"
        Me.Panel_todo_riesgos.Size = New System.Drawing.Size(392, 280)
        Me.Panel_todo_riesgos.TabIndex = 58
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(152, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(104, 24)
        Me.Label56.TabIndex = 57
        Me.Label56.Text = "Riesgos"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(288, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(240, 24)
        Me.Label57.TabIndex = 56
        Me.Label57.Text = "TODA LA OBRA"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Panel_previsiones_equipos)
        Me.Panel14.Controls.Add(Me.Label58)
        Me.Panel14.Controls.Add(Me.Panel_previsiones_medidas)
        Me.Panel14.Controls.Add(Me.Label59)
        Me.Panel14.Controls.Add(Me.Panel_previsiones_riesgos)
        Me.Panel14.Controls.Add(Me.Label60)
        Me.Panel14.Controls.Add(Me.Label61)
        Me.Panel14.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel14.Location = New System.Drawing.Point(8, 32)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(816, 520)
        Me.Panel14.TabIndex = 65
        '
        'Panel_previsiones_equipos
        '
        Me.Panel_previsiones_equipos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_previsiones_equipos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_previsiones_equipos.Location = New System.Drawing.Point(408, 336)
        Me.Panel_previsiones_equipos.Name = "Panel_previsiones_equipos"
        Me.Panel_previsiones_equipos.Size = New System.Drawing.Size(392, 168)
        Me.Panel_previsiones_equipos.TabIndex = 62
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(520, 320)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(88, 56)
        Me.Label58.TabIndex = 61
        Me.Label58.Text = "Equipos"
        '
        'Panel_previsiones_medidas
        '
        Me.Panel_previsiones_medidas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_previsiones_medidas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_previsiones_medidas.Location = New System.Drawing.Point(408, 24)
        Me.Panel_previsiones_medidas.Name = "Panel_previsiones_medidas"
        Me.Panel_previsiones_medidas.Size = New System.Drawing.Size(392, 288)
        Me.Panel_previsiones_medidas.TabIndex = 60
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(552, 8)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(168, 16)
        Me.Label59.TabIndex = 59
        Me.Label59.Text = "Medidas preventivas"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_previsiones_riesgos
        '
        Me.Panel_previsiones_riesgos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_previsiones_riesgos.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_previsiones_riesgos.Location = New System.Drawing.Point(8, 24)
        Me.Panel_previsiones_riesgos.Name = "Panel_previsiones_riesgos"
        Me.Panel_previsiones_riesgos.Size = New System.Drawing.Size(392, 480)
        Me.Panel_previsiones_riesgos.TabIndex = 58
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(112, 8)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(104, 24)
        Me.Label60.TabIndex = 57
        Me.Label60.Text = "Riesgos"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(208, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(368, 24)
        Me.Label61.TabIndex = 56
        Me.Label61.Text = "PREVISIONES PARA TRABAJOS FUTUROS"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Tipo
        '
        Me.Label_Tipo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label_Tipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Tipo.ForeColor = System.Drawing.Color.White
        Me.Label_Tipo.Location = New System.Drawing.Point(4, 8)
        Me.Label_Tipo.Name = "Label_Tipo"
        Me.Label_Tipo.Size = New System.Drawing.Size(825, 24)
        Me.Label_Tipo.TabIndex = 317
        Me.Label_Tipo.Text = "Estudio Básico de Seguridad y Salud"
        Me.Label_Tipo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.TPanel)
        Me.Panel0.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel0.Location = New System.Drawing.Point(8, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(816, 520)
        Me.Panel0.TabIndex = 10
        Me.Panel0.Tag = "11"
        '
        'TPanel
        '
        Me.TPanel.Alto_fijo = CType(384, Short)
        Me.TPanel.Ancho_fijo = CType(725, Short)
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
        Me.TextControl_011.Tag = "12"
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label62)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 24)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 318
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(8, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(560, 16)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "¿De que manera desea describir y justificar esta instalación?"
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
        'TextControl_INVISIBLE
        '
        Me.TextControl_INVISIBLE.Location = New System.Drawing.Point(14, 18)
        Me.TextControl_INVISIBLE.Name = "TextControl_INVISIBLE"
        Me.TextControl_INVISIBLE.Size = New System.Drawing.Size(725, 384)
        Me.TextControl_INVISIBLE.TabIndex = 320
        '
        'Panel_invisible
        '
        Me.Panel_invisible.Controls.Add(Me.TextControl_INVISIBLE)
        Me.Panel_invisible.Location = New System.Drawing.Point(36, 54)
        Me.Panel_invisible.Name = "Panel_invisible"
        Me.Panel_invisible.Size = New System.Drawing.Size(752, 434)
        Me.Panel_invisible.TabIndex = 373
        '
        'Form_estudio_bas_seguridad_salud
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 640)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Label_Tipo)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.Panel_invisible)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel13)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 43
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_estudio_bas_seguridad_salud"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_estudio_bas_seguridad_salud"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel_fases_obra.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.Panel_invisible.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
