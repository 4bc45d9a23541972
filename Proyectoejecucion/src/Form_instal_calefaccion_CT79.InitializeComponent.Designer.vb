Partial Class Form_instal_calefaccion_CT79
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_instal_calefaccion_CT79))
        Me.WinRoundPanel1 = New controles.PanelRedondeado
        Me.WinButton3 = New System.Windows.Forms.Button
        Me.WinButton2 = New System.Windows.Forms.Button
        Me.WinButton1 = New System.Windows.Forms.Button
        Me.Lkl_Seguinte = New System.Windows.Forms.LinkLabel
        Me.Lkl_Anterior = New System.Windows.Forms.LinkLabel
        Me.progressCaracteristicas = New controles.BarraProgreso
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel_perdidas = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label_generacion_calor = New System.Windows.Forms.Label
        Me.Panel_generacion_calor = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label_sistema_emision = New System.Windows.Forms.Label
        Me.Panel_sist_calefaccion = New System.Windows.Forms.Panel
        Me.Label_sistema_calefaccion = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Control_ir_a_01 = New controles.Control_ir_a
        Me.lbl_info = New System.Windows.Forms.Label
        Me.Ins_Cal_Con_Ext = New System.Windows.Forms.Panel
        Me.txt_exterior_temp_terreno = New System.Windows.Forms.TextBox
        Me.txt_exterior_temp_exterior = New System.Windows.Forms.TextBox
        Me.txt_exterior_temp_locales_no_calefactados = New System.Windows.Forms.TextBox
        Me.lbl_exterior_temp_locales_no_calefactados = New System.Windows.Forms.Label
        Me.lbl_exterior_temp_terreno = New System.Windows.Forms.Label
        Me.txt_exterior_temp_grados_dia = New System.Windows.Forms.TextBox
        Me.lbl_exterior_temp_grados_dia = New System.Windows.Forms.Label
        Me.lbl_exterior_temp_exterior = New System.Windows.Forms.Label
        Me.Ctrl_interrogacion_01 = New System.Windows.Forms.Label
        Me.Ctrl_interrogacion_02 = New System.Windows.Forms.Label
        Me.Label_temp_ext = New System.Windows.Forms.Label
        Me.Ins_Cal_Con_Int = New System.Windows.Forms.Panel
        Me.txt_interior_local_calefactado = New System.Windows.Forms.TextBox
        Me.lbl_interior_local_calefactado = New System.Windows.Forms.Label
        Me.Ctrl_interrogacion_03 = New System.Windows.Forms.Label
        Me.Label_temp_int = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.panel_locales = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Control_ir_a_02 = New controles.Control_ir_a
        Me.lb_sup_info = New System.Windows.Forms.Label
        Me.Label_superficies = New System.Windows.Forms.Label
        Me.Panel_superficies = New System.Windows.Forms.Panel
        Me.lb_sup_construida = New System.Windows.Forms.Label
        Me.lb_sup_util = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label_tipo_edif = New System.Windows.Forms.Label
        Me.Label_destino_vivienda = New System.Windows.Forms.Label
        Me.Panel_tipo_edif = New System.Windows.Forms.Panel
        Me.Label_Descripcion_Edif = New System.Windows.Forms.Label
        Me.Panel_destino_viv = New System.Windows.Forms.Panel
        Me.Label_normativa = New System.Windows.Forms.Label
        Me.Panel_normativa = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Panel_pot_calef = New System.Windows.Forms.Panel
        Me.Label_calculo_potencia = New System.Windows.Forms.Label
        Me.Panel_combustible = New System.Windows.Forms.Panel
        Me.Label_combustible = New System.Windows.Forms.Label
        Me.Label_redes_tuberias = New System.Windows.Forms.Label
        Me.Panel_redes_tuberias = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel_justificacion_eleccion = New System.Windows.Forms.Panel
        Me.Label_justificacion = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel_bombas = New System.Windows.Forms.Panel
        Me.Label_bombas_aceleradoras = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Panel_vaso_expansion = New System.Windows.Forms.Panel
        Me.Label_vaso_expansion = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Panel_chimeneas = New System.Windows.Forms.Panel
        Me.Label_chimeneas = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Lbox_local = New System.Windows.Forms.ListBox
        Me.Lbox_modelo = New System.Windows.Forms.ListBox
        Me.Lbox_elementos = New System.Windows.Forms.ListBox
        Me.lb_tabla_calef = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LabelPlanos = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lb_titulo = New System.Windows.Forms.Label
        Me.lb_cierra_form = New System.Windows.Forms.Label
        Me.Pnl_08_invisible = New System.Windows.Forms.Panel
        Me.TextControl_08_invisible = New controles.TextControl_01
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Lbl_P06_01 = New System.Windows.Forms.Label
        Me.TPanel = New controles.TransPanel(Me.components)
        Me.TextControl_011 = New controles.TextControl_01
        Me.Gbx_tipo_justificacion = New controles.Groupb
        Me.Label4 = New System.Windows.Forms.Label
        Me.Radio_01_asistencia = New controles.control_radio_flat
        Me.Radio_01_texto = New controles.control_radio_flat
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Ins_Cal_Con_Ext.SuspendLayout()
        Me.Ins_Cal_Con_Int.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel_superficies.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Pnl_08_invisible.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.TPanel.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.WinButton3)
        Me.WinRoundPanel1.Controls.Add(Me.WinButton2)
        Me.WinRoundPanel1.Controls.Add(Me.WinButton1)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(162, 183, 201)
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 72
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
        'Lkl_Seguinte
        '
        Me.Lkl_Seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_Seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Seguinte.LinkColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Lkl_Seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_Seguinte.Name = "Lkl_Seguinte"
        Me.Lkl_Seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_Seguinte.TabIndex = 71
        Me.Lkl_Seguinte.TabStop = True
        Me.Lkl_Seguinte.Text = "&Siguiente"
        '
        'Lkl_Anterior
        '
        Me.Lkl_Anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_Anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_Anterior.LinkColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Lkl_Anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_Anterior.Name = "Lkl_Anterior"
        Me.Lkl_Anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_Anterior.TabIndex = 70
        Me.Lkl_Anterior.TabStop = True
        Me.Lkl_Anterior.Text = "&Anterior"
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(121, 147, 169)
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 1
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 69
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Controls.Add(Me.Label1)
        Me.Panel6.Controls.Add(Me.Panel_perdidas)
        Me.Panel6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel6.Location = New System.Drawing.Point(8, 32)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(818, 520)
        Me.Panel6.TabIndex = 67
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(704, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 36)
        Me.Label15.TabIndex = 125
        Me.Label15.Text = "Número de elementos"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(516, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(180, 36)
        Me.Label14.TabIndex = 123
        Me.Label14.Text = "Emisores"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(376, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(136, 36)
        Me.Label13.TabIndex = 121
        Me.Label13.Text = "Ganancias Térmicas (W)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(251, 251, 253)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(8, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 36)
        Me.Label2.TabIndex = 115
        Me.Label2.Text = "Denominación del local"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(236, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 36)
        Me.Label1.TabIndex = 118
        Me.Label1.Text = "Pérdidas Térmicas (W)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_perdidas
        '
        Me.Panel_perdidas.AutoScroll = True
        Me.Panel_perdidas.Location = New System.Drawing.Point(8, 48)
        Me.Panel_perdidas.Name = "Panel_perdidas"
        Me.Panel_perdidas.Size = New System.Drawing.Size(800, 432)
        Me.Panel_perdidas.TabIndex = 127
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label_generacion_calor)
        Me.Panel5.Controls.Add(Me.Panel_generacion_calor)
        Me.Panel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel5.Location = New System.Drawing.Point(8, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(818, 520)
        Me.Panel5.TabIndex = 66
        '
        'Label_generacion_calor
        '
        Me.Label_generacion_calor.Location = New System.Drawing.Point(8, 0)
        Me.Label_generacion_calor.Name = "Label_generacion_calor"
        Me.Label_generacion_calor.Size = New System.Drawing.Size(168, 16)
        Me.Label_generacion_calor.TabIndex = 89
        Me.Label_generacion_calor.Text = "Generación de calor"
        '
        'Panel_generacion_calor
        '
        Me.Panel_generacion_calor.AutoScroll = True
        Me.Panel_generacion_calor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_generacion_calor.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_generacion_calor.Location = New System.Drawing.Point(16, 16)
        Me.Panel_generacion_calor.Name = "Panel_generacion_calor"
        Me.Panel_generacion_calor.Size = New System.Drawing.Size(376, 424)
        Me.Panel_generacion_calor.TabIndex = 86
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label_sistema_emision)
        Me.Panel4.Controls.Add(Me.Panel_sist_calefaccion)
        Me.Panel4.Controls.Add(Me.Label_sistema_calefaccion)
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel4.Location = New System.Drawing.Point(8, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(818, 520)
        Me.Panel4.TabIndex = 65
        '
        'Label_sistema_emision
        '
        Me.Label_sistema_emision.Location = New System.Drawing.Point(184, 0)
        Me.Label_sistema_emision.Name = "Label_sistema_emision"
        Me.Label_sistema_emision.Size = New System.Drawing.Size(376, 16)
        Me.Label_sistema_emision.TabIndex = 85
        Me.Label_sistema_emision.Text = "Sistema de emisión y distribución de calor en los locales"
        '
        'Panel_sist_calefaccion
        '
        Me.Panel_sist_calefaccion.AutoScroll = True
        Me.Panel_sist_calefaccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_sist_calefaccion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_sist_calefaccion.Location = New System.Drawing.Point(8, 24)
        Me.Panel_sist_calefaccion.Name = "Panel_sist_calefaccion"
        Me.Panel_sist_calefaccion.Size = New System.Drawing.Size(376, 416)
        Me.Panel_sist_calefaccion.TabIndex = 84
        '
        'Label_sistema_calefaccion
        '
        Me.Label_sistema_calefaccion.BackColor = System.Drawing.Color.White
        Me.Label_sistema_calefaccion.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_sistema_calefaccion.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label_sistema_calefaccion.Location = New System.Drawing.Point(0, 0)
        Me.Label_sistema_calefaccion.Name = "Label_sistema_calefaccion"
        Me.Label_sistema_calefaccion.Size = New System.Drawing.Size(432, 24)
        Me.Label_sistema_calefaccion.TabIndex = 83
        Me.Label_sistema_calefaccion.Text = "Sistema de calefacción"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Control_ir_a_01)
        Me.Panel3.Controls.Add(Me.lbl_info)
        Me.Panel3.Controls.Add(Me.Ins_Cal_Con_Ext)
        Me.Panel3.Controls.Add(Me.Label_temp_ext)
        Me.Panel3.Controls.Add(Me.Ins_Cal_Con_Int)
        Me.Panel3.Controls.Add(Me.Label_temp_int)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel3.Location = New System.Drawing.Point(8, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(818, 520)
        Me.Panel3.TabIndex = 64
        '
        'Control_ir_a_01
        '
        Me.Control_ir_a_01.BackColor = System.Drawing.Color.White
        Me.Control_ir_a_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_01.Location = New System.Drawing.Point(456, 48)
        Me.Control_ir_a_01.Name = "Control_ir_a_01"
        Me.Control_ir_a_01.Size = New System.Drawing.Size(32, 24)
        Me.Control_ir_a_01.TabIndex = 344
        '
        'lbl_info
        '
        Me.lbl_info.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_info.Location = New System.Drawing.Point(488, 40)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(264, 40)
        Me.lbl_info.TabIndex = 341
        Me.lbl_info.Text = "La temperatura exterior y la temperatura del terreno se han obtenido de los datos generales, para modificarlos pulse en la imagen"
        Me.lbl_info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ins_Cal_Con_Ext
        '
        Me.Ins_Cal_Con_Ext.AutoScroll = True
        Me.Ins_Cal_Con_Ext.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ins_Cal_Con_Ext.Controls.Add(Me.txt_exterior_temp_terreno)
        Me.Ins_Cal_Con_Ext.Controls.Add(Me.txt_exterior_temp_exterior)
        Me.Ins_Cal_Con_Ext.Controls.Add(Me.txt_exterior_temp_locales_no_calefactados)
        Me.Ins_Cal_Con_Ext.Controls.Add(Me.lbl_exterior_temp_locales_no_calefactados)
        Me.Ins_Cal_Con_Ext.Controls.Add(Me.lbl_exterior_temp_terreno)
        Me.Ins_Cal_Con_Ext.Controls.Add(Me.txt_exterior_temp_grados_dia)
        Me.Ins_Cal_Con_Ext.Controls.Add(Me.lbl_exterior_temp_grados_dia)
        Me.Ins_Cal_Con_Ext.Controls.Add(Me.lbl_exterior_temp_exterior)
        Me.Ins_Cal_Con_Ext.Controls.Add(Me.Ctrl_interrogacion_01)
        Me.Ins_Cal_Con_Ext.Controls.Add(Me.Ctrl_interrogacion_02)
        Me.Ins_Cal_Con_Ext.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Ins_Cal_Con_Ext.Location = New System.Drawing.Point(16, 40)
        Me.Ins_Cal_Con_Ext.Name = "Ins_Cal_Con_Ext"
        Me.Ins_Cal_Con_Ext.Size = New System.Drawing.Size(368, 240)
        Me.Ins_Cal_Con_Ext.TabIndex = 108
        '
        'txt_exterior_temp_terreno
        '
        Me.txt_exterior_temp_terreno.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.txt_exterior_temp_terreno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_exterior_temp_terreno.Location = New System.Drawing.Point(16, 152)
        Me.txt_exterior_temp_terreno.Name = "txt_exterior_temp_terreno"
        Me.txt_exterior_temp_terreno.Size = New System.Drawing.Size(240, 24)
        Me.txt_exterior_temp_terreno.TabIndex = 346
        Me.txt_exterior_temp_terreno.Tag = "3"
        Me.txt_exterior_temp_terreno.Text = ""
        '
        'txt_exterior_temp_exterior
        '
        Me.txt_exterior_temp_exterior.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.txt_exterior_temp_exterior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_exterior_temp_exterior.Location = New System.Drawing.Point(16, 32)
        Me.txt_exterior_temp_exterior.Name = "txt_exterior_temp_exterior"
        Me.txt_exterior_temp_exterior.Size = New System.Drawing.Size(240, 24)
        Me.txt_exterior_temp_exterior.TabIndex = 345
        Me.txt_exterior_temp_exterior.Tag = "1"
        Me.txt_exterior_temp_exterior.Text = ""
        '
        'txt_exterior_temp_locales_no_calefactados
        '
        Me.txt_exterior_temp_locales_no_calefactados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_exterior_temp_locales_no_calefactados.Location = New System.Drawing.Point(16, 204)
        Me.txt_exterior_temp_locales_no_calefactados.Name = "txt_exterior_temp_locales_no_calefactados"
        Me.txt_exterior_temp_locales_no_calefactados.Size = New System.Drawing.Size(240, 24)
        Me.txt_exterior_temp_locales_no_calefactados.TabIndex = 7
        Me.txt_exterior_temp_locales_no_calefactados.Tag = "4"
        Me.txt_exterior_temp_locales_no_calefactados.Text = ""
        '
        'lbl_exterior_temp_locales_no_calefactados
        '
        Me.lbl_exterior_temp_locales_no_calefactados.Location = New System.Drawing.Point(16, 180)
        Me.lbl_exterior_temp_locales_no_calefactados.Name = "lbl_exterior_temp_locales_no_calefactados"
        Me.lbl_exterior_temp_locales_no_calefactados.Size = New System.Drawing.Size(312, 24)
        Me.lbl_exterior_temp_locales_no_calefactados.TabIndex = 6
        Me.lbl_exterior_temp_locales_no_calefactados.Tag = "4"
        Me.lbl_exterior_temp_locales_no_calefactados.Text = "Temperatura en locales no calefactados"
        Me.lbl_exterior_temp_locales_no_calefactados.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_exterior_temp_terreno
        '
        Me.lbl_exterior_temp_terreno.Location = New System.Drawing.Point(16, 122)
        Me.lbl_exterior_temp_terreno.Name = "lbl_exterior_temp_terreno"
        Me.lbl_exterior_temp_terreno.Size = New System.Drawing.Size(312, 24)
        Me.lbl_exterior_temp_terreno.TabIndex = 4
        Me.lbl_exterior_temp_terreno.Tag = "3"
        Me.lbl_exterior_temp_terreno.Text = "Temperatura del Terreno"
        Me.lbl_exterior_temp_terreno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_exterior_temp_grados_dia
        '
        Me.txt_exterior_temp_grados_dia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_exterior_temp_grados_dia.Location = New System.Drawing.Point(16, 88)
        Me.txt_exterior_temp_grados_dia.Name = "txt_exterior_temp_grados_dia"
        Me.txt_exterior_temp_grados_dia.Size = New System.Drawing.Size(240, 24)
        Me.txt_exterior_temp_grados_dia.TabIndex = 3
        Me.txt_exterior_temp_grados_dia.Tag = "2"
        Me.txt_exterior_temp_grados_dia.Text = ""
        '
        'lbl_exterior_temp_grados_dia
        '
        Me.lbl_exterior_temp_grados_dia.Location = New System.Drawing.Point(16, 64)
        Me.lbl_exterior_temp_grados_dia.Name = "lbl_exterior_temp_grados_dia"
        Me.lbl_exterior_temp_grados_dia.Size = New System.Drawing.Size(304, 24)
        Me.lbl_exterior_temp_grados_dia.TabIndex = 2
        Me.lbl_exterior_temp_grados_dia.Tag = "2"
        Me.lbl_exterior_temp_grados_dia.Text = "Grados día anuales"
        Me.lbl_exterior_temp_grados_dia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_exterior_temp_exterior
        '
        Me.lbl_exterior_temp_exterior.Location = New System.Drawing.Point(16, 8)
        Me.lbl_exterior_temp_exterior.Name = "lbl_exterior_temp_exterior"
        Me.lbl_exterior_temp_exterior.Size = New System.Drawing.Size(304, 24)
        Me.lbl_exterior_temp_exterior.TabIndex = 0
        Me.lbl_exterior_temp_exterior.Tag = "1"
        Me.lbl_exterior_temp_exterior.Text = "Temperatura Exterior"
        Me.lbl_exterior_temp_exterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ctrl_interrogacion_01
        '
        Me.Ctrl_interrogacion_01.BackColor = System.Drawing.Color.Transparent
        Me.Ctrl_interrogacion_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_interrogacion_01.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_interrogacion_01.ForeColor = System.Drawing.Color.White
        Me.Ctrl_interrogacion_01.Image = CType(resources.GetObject("Ctrl_interrogacion_01.Image"), System.Drawing.Image)
        Me.Ctrl_interrogacion_01.Location = New System.Drawing.Point(336, 72)
        Me.Ctrl_interrogacion_01.Name = "Ctrl_interrogacion_01"
        Me.Ctrl_interrogacion_01.Size = New System.Drawing.Size(26, 26)
        Me.Ctrl_interrogacion_01.TabIndex = 348
        Me.Ctrl_interrogacion_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ctrl_interrogacion_02
        '
        Me.Ctrl_interrogacion_02.BackColor = System.Drawing.Color.Transparent
        Me.Ctrl_interrogacion_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_interrogacion_02.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_interrogacion_02.ForeColor = System.Drawing.Color.White
        Me.Ctrl_interrogacion_02.Image = CType(resources.GetObject("Ctrl_interrogacion_02.Image"), System.Drawing.Image)
        Me.Ctrl_interrogacion_02.Location = New System.Drawing.Point(336, 168)
        Me.Ctrl_interrogacion_02.Name = "Ctrl_interrogacion_02"
        Me.Ctrl_interrogacion_02.Size = New System.Drawing.Size(26, 26)
        Me.Ctrl_interrogacion_02.TabIndex = 349
        Me.Ctrl_interrogacion_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_temp_ext
        '
        Me.Label_temp_ext.BackColor = System.Drawing.Color.White
        Me.Label_temp_ext.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_temp_ext.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label_temp_ext.Location = New System.Drawing.Point(16, 16)
        Me.Label_temp_ext.Name = "Label_temp_ext"
        Me.Label_temp_ext.Size = New System.Drawing.Size(368, 24)
        Me.Label_temp_ext.TabIndex = 107
        Me.Label_temp_ext.Text = "Condiciones exteriores"
        '
        'Ins_Cal_Con_Int
        '
        Me.Ins_Cal_Con_Int.AutoScroll = True
        Me.Ins_Cal_Con_Int.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ins_Cal_Con_Int.Controls.Add(Me.txt_interior_local_calefactado)
        Me.Ins_Cal_Con_Int.Controls.Add(Me.lbl_interior_local_calefactado)
        Me.Ins_Cal_Con_Int.Controls.Add(Me.Ctrl_interrogacion_03)
        Me.Ins_Cal_Con_Int.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Ins_Cal_Con_Int.Location = New System.Drawing.Point(16, 336)
        Me.Ins_Cal_Con_Int.Name = "Ins_Cal_Con_Int"
        Me.Ins_Cal_Con_Int.Size = New System.Drawing.Size(368, 104)
        Me.Ins_Cal_Con_Int.TabIndex = 110
        '
        'txt_interior_local_calefactado
        '
        Me.txt_interior_local_calefactado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_interior_local_calefactado.Location = New System.Drawing.Point(16, 40)
        Me.txt_interior_local_calefactado.Name = "txt_interior_local_calefactado"
        Me.txt_interior_local_calefactado.Size = New System.Drawing.Size(240, 24)
        Me.txt_interior_local_calefactado.TabIndex = 9
        Me.txt_interior_local_calefactado.Tag = "1"
        Me.txt_interior_local_calefactado.Text = ""
        '
        'lbl_interior_local_calefactado
        '
        Me.lbl_interior_local_calefactado.Location = New System.Drawing.Point(16, 16)
        Me.lbl_interior_local_calefactado.Name = "lbl_interior_local_calefactado"
        Me.lbl_interior_local_calefactado.Size = New System.Drawing.Size(312, 24)
        Me.lbl_interior_local_calefactado.TabIndex = 8
        Me.lbl_interior_local_calefactado.Tag = "1"
        Me.lbl_interior_local_calefactado.Text = "Temperatura interior en locales calefactados"
        '
        'Ctrl_interrogacion_03
        '
        Me.Ctrl_interrogacion_03.BackColor = System.Drawing.Color.Transparent
        Me.Ctrl_interrogacion_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_interrogacion_03.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_interrogacion_03.ForeColor = System.Drawing.Color.White
        Me.Ctrl_interrogacion_03.Image = CType(resources.GetObject("Ctrl_interrogacion_03.Image"), System.Drawing.Image)
        Me.Ctrl_interrogacion_03.Location = New System.Drawing.Point(336, 40)
        Me.Ctrl_interrogacion_03.Name = "Ctrl_interrogacion_03"
        Me.Ctrl_interrogacion_03.Size = New System.Drawing.Size(26, 26)
        Me.Ctrl_interrogacion_03.TabIndex = 350
        Me.Ctrl_interrogacion_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_temp_int
        '
        Me.Label_temp_int.BackColor = System.Drawing.Color.White
        Me.Label_temp_int.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_temp_int.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label_temp_int.Location = New System.Drawing.Point(16, 312)
        Me.Label_temp_int.Name = "Label_temp_int"
        Me.Label_temp_int.Size = New System.Drawing.Size(368, 24)
        Me.Label_temp_int.TabIndex = 109
        Me.Label_temp_int.Text = "Condiciones interiores"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.panel_locales)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(818, 520)
        Me.Panel2.TabIndex = 63
        '
        'panel_locales
        '
        Me.panel_locales.AutoScroll = True
        Me.panel_locales.Location = New System.Drawing.Point(56, 48)
        Me.panel_locales.Name = "panel_locales"
        Me.panel_locales.Size = New System.Drawing.Size(712, 440)
        Me.panel_locales.TabIndex = 112
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(584, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 24)
        Me.Label17.TabIndex = 111
        Me.Label17.Text = "Volumen (m³)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(416, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 24)
        Me.Label16.TabIndex = 110
        Me.Label16.Text = "Superficie (m²)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(120, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(288, 24)
        Me.Label8.TabIndex = 109
        Me.Label8.Text = "Nombre del local"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 40)
        Me.Label7.TabIndex = 108
        Me.Label7.Text = "Seleccione si el local está calefacctado"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Control_ir_a_02)
        Me.Panel1.Controls.Add(Me.lb_sup_info)
        Me.Panel1.Controls.Add(Me.Label_superficies)
        Me.Panel1.Controls.Add(Me.Panel_superficies)
        Me.Panel1.Controls.Add(Me.Label_tipo_edif)
        Me.Panel1.Controls.Add(Me.Label_destino_vivienda)
        Me.Panel1.Controls.Add(Me.Panel_tipo_edif)
        Me.Panel1.Controls.Add(Me.Label_Descripcion_Edif)
        Me.Panel1.Controls.Add(Me.Panel_destino_viv)
        Me.Panel1.Controls.Add(Me.Label_normativa)
        Me.Panel1.Controls.Add(Me.Panel_normativa)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(818, 520)
        Me.Panel1.TabIndex = 62
        '
        'Control_ir_a_02
        '
        Me.Control_ir_a_02.BackColor = System.Drawing.Color.White
        Me.Control_ir_a_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a_02.Location = New System.Drawing.Point(408, 120)
        Me.Control_ir_a_02.Name = "Control_ir_a_02"
        Me.Control_ir_a_02.Size = New System.Drawing.Size(32, 24)
        Me.Control_ir_a_02.TabIndex = 345
        '
        'lb_sup_info
        '
        Me.lb_sup_info.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_sup_info.Location = New System.Drawing.Point(448, 120)
        Me.lb_sup_info.Name = "lb_sup_info"
        Me.lb_sup_info.Size = New System.Drawing.Size(332, 28)
        Me.lb_sup_info.TabIndex = 113
        Me.lb_sup_info.Text = "Estas superficies se obtienen del programa de necesidades, pulse en la imagen para modificar datos"
        '
        'Label_superficies
        '
        Me.Label_superficies.Location = New System.Drawing.Point(400, 28)
        Me.Label_superficies.Name = "Label_superficies"
        Me.Label_superficies.Size = New System.Drawing.Size(128, 16)
        Me.Label_superficies.TabIndex = 99
        Me.Label_superficies.Text = "Superficies"
        '
        'Panel_superficies
        '
        Me.Panel_superficies.AutoScroll = True
        Me.Panel_superficies.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_superficies.Controls.Add(Me.lb_sup_construida)
        Me.Panel_superficies.Controls.Add(Me.lb_sup_util)
        Me.Panel_superficies.Controls.Add(Me.Label10)
        Me.Panel_superficies.Controls.Add(Me.Label18)
        Me.Panel_superficies.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_superficies.Location = New System.Drawing.Point(400, 44)
        Me.Panel_superficies.Name = "Panel_superficies"
        Me.Panel_superficies.Size = New System.Drawing.Size(392, 72)
        Me.Panel_superficies.TabIndex = 98
        '
        'lb_sup_construida
        '
        Me.lb_sup_construida.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.lb_sup_construida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sup_construida.Location = New System.Drawing.Point(200, 40)
        Me.lb_sup_construida.Name = "lb_sup_construida"
        Me.lb_sup_construida.Size = New System.Drawing.Size(184, 24)
        Me.lb_sup_construida.TabIndex = 8
        Me.lb_sup_construida.Text = "0"
        Me.lb_sup_construida.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_sup_util
        '
        Me.lb_sup_util.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.lb_sup_util.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sup_util.Location = New System.Drawing.Point(200, 8)
        Me.lb_sup_util.Name = "lb_sup_util"
        Me.lb_sup_util.Size = New System.Drawing.Size(184, 24)
        Me.lb_sup_util.TabIndex = 7
        Me.lb_sup_util.Text = "0"
        Me.lb_sup_util.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(208, 16)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Superficie construída (m²)"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(144, 16)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Superficie útil (m²)"
        '
        'Label_tipo_edif
        '
        Me.Label_tipo_edif.Location = New System.Drawing.Point(8, 136)
        Me.Label_tipo_edif.Name = "Label_tipo_edif"
        Me.Label_tipo_edif.Size = New System.Drawing.Size(128, 16)
        Me.Label_tipo_edif.TabIndex = 86
        Me.Label_tipo_edif.Text = "Tipo de edificación"
        '
        'Label_destino_vivienda
        '
        Me.Label_destino_vivienda.Location = New System.Drawing.Point(8, 28)
        Me.Label_destino_vivienda.Name = "Label_destino_vivienda"
        Me.Label_destino_vivienda.Size = New System.Drawing.Size(208, 16)
        Me.Label_destino_vivienda.TabIndex = 85
        Me.Label_destino_vivienda.Text = "El edificio se destina a vivienda:"
        '
        'Panel_tipo_edif
        '
        Me.Panel_tipo_edif.AutoScroll = True
        Me.Panel_tipo_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_tipo_edif.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_tipo_edif.Location = New System.Drawing.Point(8, 152)
        Me.Panel_tipo_edif.Name = "Panel_tipo_edif"
        Me.Panel_tipo_edif.Size = New System.Drawing.Size(384, 88)
        Me.Panel_tipo_edif.TabIndex = 84
        '
        'Label_Descripcion_Edif
        '
        Me.Label_Descripcion_Edif.BackColor = System.Drawing.Color.White
        Me.Label_Descripcion_Edif.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Descripcion_Edif.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label_Descripcion_Edif.Location = New System.Drawing.Point(8, 4)
        Me.Label_Descripcion_Edif.Name = "Label_Descripcion_Edif"
        Me.Label_Descripcion_Edif.Size = New System.Drawing.Size(296, 24)
        Me.Label_Descripcion_Edif.TabIndex = 74
        Me.Label_Descripcion_Edif.Text = "Descripcion del edificio a calefactar"
        '
        'Panel_destino_viv
        '
        Me.Panel_destino_viv.AutoScroll = True
        Me.Panel_destino_viv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_destino_viv.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_destino_viv.Location = New System.Drawing.Point(8, 44)
        Me.Panel_destino_viv.Name = "Panel_destino_viv"
        Me.Panel_destino_viv.Size = New System.Drawing.Size(384, 72)
        Me.Panel_destino_viv.TabIndex = 75
        '
        'Label_normativa
        '
        Me.Label_normativa.BackColor = System.Drawing.Color.White
        Me.Label_normativa.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_normativa.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label_normativa.Location = New System.Drawing.Point(8, 248)
        Me.Label_normativa.Name = "Label_normativa"
        Me.Label_normativa.Size = New System.Drawing.Size(384, 24)
        Me.Label_normativa.TabIndex = 108
        Me.Label_normativa.Text = "Normativa"
        '
        'Panel_normativa
        '
        Me.Panel_normativa.AutoScroll = True
        Me.Panel_normativa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_normativa.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_normativa.Location = New System.Drawing.Point(8, 272)
        Me.Panel_normativa.Name = "Panel_normativa"
        Me.Panel_normativa.Size = New System.Drawing.Size(384, 240)
        Me.Panel_normativa.TabIndex = 109
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Panel_pot_calef)
        Me.Panel8.Controls.Add(Me.Label_calculo_potencia)
        Me.Panel8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel8.Location = New System.Drawing.Point(8, 32)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(818, 520)
        Me.Panel8.TabIndex = 61
        '
        'Panel_pot_calef
        '
        Me.Panel_pot_calef.AutoScroll = True
        Me.Panel_pot_calef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_pot_calef.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_pot_calef.Location = New System.Drawing.Point(16, 40)
        Me.Panel_pot_calef.Name = "Panel_pot_calef"
        Me.Panel_pot_calef.Size = New System.Drawing.Size(384, 320)
        Me.Panel_pot_calef.TabIndex = 98
        '
        'Label_calculo_potencia
        '
        Me.Label_calculo_potencia.BackColor = System.Drawing.Color.White
        Me.Label_calculo_potencia.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_calculo_potencia.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label_calculo_potencia.Location = New System.Drawing.Point(8, 16)
        Me.Label_calculo_potencia.Name = "Label_calculo_potencia"
        Me.Label_calculo_potencia.Size = New System.Drawing.Size(296, 24)
        Me.Label_calculo_potencia.TabIndex = 97
        Me.Label_calculo_potencia.Text = "Calculo de la potencia de calefacción"
        '
        'Panel_combustible
        '
        Me.Panel_combustible.AutoScroll = True
        Me.Panel_combustible.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_combustible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_combustible.Location = New System.Drawing.Point(8, 24)
        Me.Panel_combustible.Name = "Panel_combustible"
        Me.Panel_combustible.Size = New System.Drawing.Size(384, 400)
        Me.Panel_combustible.TabIndex = 100
        '
        'Label_combustible
        '
        Me.Label_combustible.BackColor = System.Drawing.Color.White
        Me.Label_combustible.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_combustible.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label_combustible.Location = New System.Drawing.Point(8, 8)
        Me.Label_combustible.Name = "Label_combustible"
        Me.Label_combustible.Size = New System.Drawing.Size(296, 16)
        Me.Label_combustible.TabIndex = 99
        Me.Label_combustible.Text = "Combustible"
        '
        'Label_redes_tuberias
        '
        Me.Label_redes_tuberias.BackColor = System.Drawing.Color.White
        Me.Label_redes_tuberias.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_redes_tuberias.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label_redes_tuberias.Location = New System.Drawing.Point(0, 288)
        Me.Label_redes_tuberias.Name = "Label_redes_tuberias"
        Me.Label_redes_tuberias.Size = New System.Drawing.Size(176, 16)
        Me.Label_redes_tuberias.TabIndex = 95
        Me.Label_redes_tuberias.Text = "Redes de tuberías"
        '
        'Panel_redes_tuberias
        '
        Me.Panel_redes_tuberias.AutoScroll = True
        Me.Panel_redes_tuberias.BackColor = System.Drawing.Color.White
        Me.Panel_redes_tuberias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_redes_tuberias.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_redes_tuberias.Location = New System.Drawing.Point(8, 320)
        Me.Panel_redes_tuberias.Name = "Panel_redes_tuberias"
        Me.Panel_redes_tuberias.Size = New System.Drawing.Size(376, 112)
        Me.Panel_redes_tuberias.TabIndex = 96
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Panel_justificacion_eleccion)
        Me.Panel7.Controls.Add(Me.Label_justificacion)
        Me.Panel7.Controls.Add(Me.Label_redes_tuberias)
        Me.Panel7.Controls.Add(Me.Panel_redes_tuberias)
        Me.Panel7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel7.Location = New System.Drawing.Point(8, 32)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(818, 520)
        Me.Panel7.TabIndex = 68
        '
        'Panel_justificacion_eleccion
        '
        Me.Panel_justificacion_eleccion.AutoScroll = True
        Me.Panel_justificacion_eleccion.BackColor = System.Drawing.Color.White
        Me.Panel_justificacion_eleccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_justificacion_eleccion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_justificacion_eleccion.Location = New System.Drawing.Point(8, 64)
        Me.Panel_justificacion_eleccion.Name = "Panel_justificacion_eleccion"
        Me.Panel_justificacion_eleccion.Size = New System.Drawing.Size(376, 200)
        Me.Panel_justificacion_eleccion.TabIndex = 114
        '
        'Label_justificacion
        '
        Me.Label_justificacion.BackColor = System.Drawing.Color.White
        Me.Label_justificacion.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_justificacion.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label_justificacion.Location = New System.Drawing.Point(8, 16)
        Me.Label_justificacion.Name = "Label_justificacion"
        Me.Label_justificacion.Size = New System.Drawing.Size(464, 24)
        Me.Label_justificacion.TabIndex = 113
        Me.Label_justificacion.Text = "Justificación de la elección de unidades emisoras de calor"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Panel_combustible)
        Me.Panel9.Controls.Add(Me.Label_combustible)
        Me.Panel9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel9.Location = New System.Drawing.Point(8, 32)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(818, 520)
        Me.Panel9.TabIndex = 73
        '
        'Panel_bombas
        '
        Me.Panel_bombas.AutoScroll = True
        Me.Panel_bombas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_bombas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_bombas.Location = New System.Drawing.Point(8, 16)
        Me.Panel_bombas.Name = "Panel_bombas"
        Me.Panel_bombas.Size = New System.Drawing.Size(384, 488)
        Me.Panel_bombas.TabIndex = 100
        '
        'Label_bombas_aceleradoras
        '
        Me.Label_bombas_aceleradoras.BackColor = System.Drawing.Color.White
        Me.Label_bombas_aceleradoras.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_bombas_aceleradoras.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label_bombas_aceleradoras.Location = New System.Drawing.Point(8, 0)
        Me.Label_bombas_aceleradoras.Name = "Label_bombas_aceleradoras"
        Me.Label_bombas_aceleradoras.Size = New System.Drawing.Size(296, 24)
        Me.Label_bombas_aceleradoras.TabIndex = 99
        Me.Label_bombas_aceleradoras.Text = "Bombas aceleradoras de calefacción"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Panel_bombas)
        Me.Panel10.Controls.Add(Me.Label_bombas_aceleradoras)
        Me.Panel10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel10.Location = New System.Drawing.Point(8, 32)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(818, 520)
        Me.Panel10.TabIndex = 74
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Panel_vaso_expansion)
        Me.Panel11.Controls.Add(Me.Label_vaso_expansion)
        Me.Panel11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel11.Location = New System.Drawing.Point(8, 32)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(818, 520)
        Me.Panel11.TabIndex = 75
        '
        'Panel_vaso_expansion
        '
        Me.Panel_vaso_expansion.AutoScroll = True
        Me.Panel_vaso_expansion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_vaso_expansion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_vaso_expansion.Location = New System.Drawing.Point(8, 48)
        Me.Panel_vaso_expansion.Name = "Panel_vaso_expansion"
        Me.Panel_vaso_expansion.Size = New System.Drawing.Size(384, 152)
        Me.Panel_vaso_expansion.TabIndex = 104
        '
        'Label_vaso_expansion
        '
        Me.Label_vaso_expansion.BackColor = System.Drawing.Color.White
        Me.Label_vaso_expansion.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_vaso_expansion.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label_vaso_expansion.Location = New System.Drawing.Point(8, 24)
        Me.Label_vaso_expansion.Name = "Label_vaso_expansion"
        Me.Label_vaso_expansion.Size = New System.Drawing.Size(296, 24)
        Me.Label_vaso_expansion.TabIndex = 103
        Me.Label_vaso_expansion.Text = "Vaso de expansión"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Panel_chimeneas)
        Me.Panel12.Controls.Add(Me.Label_chimeneas)
        Me.Panel12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel12.Location = New System.Drawing.Point(8, 32)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(818, 520)
        Me.Panel12.TabIndex = 76
        '
        'Panel_chimeneas
        '
        Me.Panel_chimeneas.AutoScroll = True
        Me.Panel_chimeneas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_chimeneas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_chimeneas.Location = New System.Drawing.Point(16, 48)
        Me.Panel_chimeneas.Name = "Panel_chimeneas"
        Me.Panel_chimeneas.Size = New System.Drawing.Size(376, 344)
        Me.Panel_chimeneas.TabIndex = 118
        '
        'Label_chimeneas
        '
        Me.Label_chimeneas.BackColor = System.Drawing.Color.White
        Me.Label_chimeneas.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_chimeneas.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label_chimeneas.Location = New System.Drawing.Point(16, 24)
        Me.Label_chimeneas.Name = "Label_chimeneas"
        Me.Label_chimeneas.Size = New System.Drawing.Size(296, 16)
        Me.Label_chimeneas.TabIndex = 117
        Me.Label_chimeneas.Text = "Chimeneas"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Lbox_local)
        Me.Panel13.Controls.Add(Me.Lbox_modelo)
        Me.Panel13.Controls.Add(Me.Lbox_elementos)
        Me.Panel13.Controls.Add(Me.lb_tabla_calef)
        Me.Panel13.Controls.Add(Me.Label12)
        Me.Panel13.Controls.Add(Me.Label9)
        Me.Panel13.Controls.Add(Me.Label11)
        Me.Panel13.Controls.Add(Me.LabelPlanos)
        Me.Panel13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel13.Location = New System.Drawing.Point(8, 32)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(818, 520)
        Me.Panel13.TabIndex = 77
        '
        'Lbox_local
        '
        Me.Lbox_local.BackColor = System.Drawing.Color.White
        Me.Lbox_local.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbox_local.Enabled = False
        Me.Lbox_local.ItemHeight = 16
        Me.Lbox_local.Location = New System.Drawing.Point(8, 64)
        Me.Lbox_local.Name = "Lbox_local"
        Me.Lbox_local.Size = New System.Drawing.Size(312, 290)
        Me.Lbox_local.TabIndex = 129
        '
        'Lbox_modelo
        '
        Me.Lbox_modelo.BackColor = System.Drawing.Color.White
        Me.Lbox_modelo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbox_modelo.Enabled = False
        Me.Lbox_modelo.ItemHeight = 16
        Me.Lbox_modelo.Location = New System.Drawing.Point(320, 64)
        Me.Lbox_modelo.Name = "Lbox_modelo"
        Me.Lbox_modelo.Size = New System.Drawing.Size(248, 290)
        Me.Lbox_modelo.TabIndex = 128
        '
        'Lbox_elementos
        '
        Me.Lbox_elementos.BackColor = System.Drawing.Color.White
        Me.Lbox_elementos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbox_elementos.Enabled = False
        Me.Lbox_elementos.ItemHeight = 16
        Me.Lbox_elementos.Location = New System.Drawing.Point(568, 64)
        Me.Lbox_elementos.Name = "Lbox_elementos"
        Me.Lbox_elementos.Size = New System.Drawing.Size(176, 290)
        Me.Lbox_elementos.TabIndex = 127
        '
        'lb_tabla_calef
        '
        Me.lb_tabla_calef.BackColor = System.Drawing.Color.White
        Me.lb_tabla_calef.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_tabla_calef.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.lb_tabla_calef.Location = New System.Drawing.Point(8, 16)
        Me.lb_tabla_calef.Name = "lb_tabla_calef"
        Me.lb_tabla_calef.Size = New System.Drawing.Size(362, 22)
        Me.lb_tabla_calef.TabIndex = 133
        Me.lb_tabla_calef.Text = "Tabla resumen de calefacción"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label12.Location = New System.Drawing.Point(568, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(176, 24)
        Me.Label12.TabIndex = 132
        Me.Label12.Text = "nº elementos"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(8, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(312, 24)
        Me.Label9.TabIndex = 131
        Me.Label9.Text = "Local"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(320, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(248, 24)
        Me.Label11.TabIndex = 130
        Me.Label11.Text = "Modelo radiador"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPlanos
        '
        Me.LabelPlanos.BackColor = System.Drawing.Color.White
        Me.LabelPlanos.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPlanos.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.LabelPlanos.Location = New System.Drawing.Point(8, 320)
        Me.LabelPlanos.Name = "LabelPlanos"
        Me.LabelPlanos.Size = New System.Drawing.Size(160, 16)
        Me.LabelPlanos.TabIndex = 117
        Me.LabelPlanos.Text = "Planos"
        Me.LabelPlanos.Visible = False
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lb_titulo.TabIndex = 336
        Me.lb_titulo.Text = "Memoria de instalaciones para vivienda unifamiliar.  Calefacción"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 340
        '
        'Pnl_08_invisible
        '
        Me.Pnl_08_invisible.Controls.Add(Me.TextControl_08_invisible)
        Me.Pnl_08_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_08_invisible.Location = New System.Drawing.Point(8, 32)
        Me.Pnl_08_invisible.Name = "Pnl_08_invisible"
        Me.Pnl_08_invisible.Size = New System.Drawing.Size(818, 520)
        Me.Pnl_08_invisible.TabIndex = 369
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(88, 40)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(664, 160)
        Me.TextControl_08_invisible.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(560, 16)
        Me.Label3.TabIndex = 0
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
        Me.Panel0.Size = New System.Drawing.Size(818, 520)
        Me.Panel0.TabIndex = 370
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
        Me.Lbl_P06_01.Text = "Calefacción"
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
        Me.TextControl_011.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 384)
        Me.TextControl_011.TabIndex = 1
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label4)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 24)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 318
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(560, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "¿De que manera desea describir y justificar esta instalación?"
        '
        'Radio_01_asistencia
        '
        Me.Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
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
        Me.Radio_01_texto.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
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
        'Form_instal_calefaccion_CT79
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Lkl_Seguinte)
        Me.Controls.Add(Me.Lkl_Anterior)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Pnl_08_invisible)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 35
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_instal_calefaccion_CT79"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_instal_calefaccion_CT79"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Ins_Cal_Con_Ext.ResumeLayout(False)
        Me.Ins_Cal_Con_Int.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel_superficies.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Pnl_08_invisible.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
